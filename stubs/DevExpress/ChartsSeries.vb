' Stands in for DevExpress WinForms (v10.1) XtraCharts series types (Series, SeriesPoint, SwiftPlotSeriesView,
' LineStyle, DashStyle and their collections), written from the program's calls in cls_graph.vb and frm_main.2.vb.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' Keeps DevExpress's numbering: the program casts database integers into it and takes 1 as the default.
    ''' </summary>
    Public Enum DashStyle
        Empty = 0
        Solid = 1
        Dash = 2
        Dot = 3
        DashDot = 4
        DashDotDot = 5
    End Enum

    Public Enum ViewType
        SwiftPlot
    End Enum

    Public Enum ScaleType
        Numerical
        DateTime
    End Enum

    Public Class LineStyle
        Public Property DashStyle As DashStyle = DashStyle.Solid
        Public Property Thickness As Integer = 1

        ''' <summary>The GDI+ dash style that draws this style; Empty draws solid.</summary>
        Friend Function ToGdiDashStyle() As Drawing2D.DashStyle
            Select Case DashStyle
                Case DashStyle.Dash : Return Drawing2D.DashStyle.Dash
                Case DashStyle.Dot : Return Drawing2D.DashStyle.Dot
                Case DashStyle.DashDot : Return Drawing2D.DashStyle.DashDot
                Case DashStyle.DashDotDot : Return Drawing2D.DashStyle.DashDotDot
                Case Else : Return Drawing2D.DashStyle.Solid
            End Select
        End Function
    End Class

    ''' <summary>Color.Empty lets the chart take a palette colour.</summary>
    Public Class SeriesViewBase
        Implements System.ComponentModel.ISupportInitialize

        Public Property Color As Color = Color.Empty

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A line through the series points in argument order. AxisX Nothing means the diagram's primary X axis.
    ''' </summary>
    Public Class SwiftPlotSeriesView
        Inherits SeriesViewBase

        Public ReadOnly Property LineStyle As New LineStyle
        Public Property AxisX As SwiftPlotDiagramAxisXBase
    End Class

    Public Class SeriesPoint
        Public Sub New(ByVal argument As Object, ByVal values As Double())
            Me.Argument = argument
            Me.Values = values
        End Sub

        Public ReadOnly Property Argument As Object
        Public ReadOnly Property Values As Double()
    End Class

    Public Class SeriesPointCollection
        Inherits Collection(Of SeriesPoint)

        Friend Owner As SeriesBase

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As SeriesPoint)
            MyBase.InsertItem(index, item)
            Owner?.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner?.Changed()
        End Sub
    End Class

    ''' <summary>
    ''' What a series and the chart's SeriesTemplate share. The template's data members name the data source
    ''' columns the chart builds its series from.
    ''' </summary>
    Public Class SeriesBase
        Private _view As SeriesViewBase = New SwiftPlotSeriesView

        Friend Chart As ChartControl

        Public Property ArgumentScaleType As ScaleType = ScaleType.DateTime
        Public Property ValueScaleType As ScaleType = ScaleType.Numerical
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New List(Of String)

        Public Property View As SeriesViewBase
            Get
                Return _view
            End Get
            Set(ByVal value As SeriesViewBase)
                _view = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            Chart?.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits SeriesBase

        Public Sub New(ByVal name As String, ByVal viewType As ViewType)
            Me.Name = name
            Points.Owner = Me
        End Sub

        Public Property Name As String
        Public Property ShowInLegend As Boolean = True
        Public ReadOnly Property Points As New SeriesPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As ChartControl

        Friend Sub New(ByVal chart As ChartControl)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = _chart
            _chart.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _chart.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Changed()
        End Sub
    End Class

End Namespace
