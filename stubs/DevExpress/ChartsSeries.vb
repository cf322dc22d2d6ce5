' Stands in for DevExpress WinForms (v10.1) XtraCharts series types (Series, SeriesPoint, SwiftPlotSeriesView,
' LineStyle, DashStyle and their collections), written from the program's calls in cls_graph.vb and frm_main.Properties_and_helpers.vb.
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

    ''' <summary>
    ''' A line through the series points in argument order. AxisX Nothing means the diagram's primary X axis;
    ''' Color.Empty lets the chart take a palette colour.
    ''' </summary>
    Public Class SwiftPlotSeriesView
        Implements System.ComponentModel.ISupportInitialize

        Public Property Color As Color = Color.Empty
        Public ReadOnly Property LineStyle As New LineStyle
        Public Property AxisX As AxisBase

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeriesPoint
        Public Sub New(ByVal argument As Object, ByVal values As Double())
            Me.Argument = argument
            Me.Values = values
        End Sub

        Public ReadOnly Property Argument As Object
        Public ReadOnly Property Values As Double()
    End Class

    ''' <summary>
    ''' What a series and the chart's SeriesTemplate share. The template's data members name the data source
    ''' columns the chart builds its series from.
    ''' </summary>
    Public Class SeriesBase
        Private _view As New SwiftPlotSeriesView

        Friend Chart As ChartControl

        Public Property ArgumentScaleType As ScaleType = ScaleType.DateTime
        Public Property ValueScaleType As ScaleType = ScaleType.Numerical
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New List(Of String)

        Public Property View As SwiftPlotSeriesView
            Get
                Return _view
            End Get
            Set(ByVal value As SwiftPlotSeriesView)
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
            Points = New ChartElementCollection(Of SeriesPoint)(AddressOf Changed)
        End Sub

        Public Property Name As String
        Public Property ShowInLegend As Boolean = True
        Public ReadOnly Property Points As ChartElementCollection(Of SeriesPoint)
    End Class

    ''' <summary>
    ''' A list of the chart's (series, points, titles, constant lines, secondary axes): every change calls
    ''' changed, which redraws the chart, and adopt, where given, links each added item to its owner.
    ''' </summary>
    Public Class ChartElementCollection(Of T)
        Inherits Collection(Of T)

        Private ReadOnly _changed As Action
        Private ReadOnly _adopt As Action(Of T)

        Friend Sub New(ByVal changed As Action, Optional ByVal adopt As Action(Of T) = Nothing)
            _changed = changed
            _adopt = adopt
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            _adopt?.Invoke(item)
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

End Namespace
