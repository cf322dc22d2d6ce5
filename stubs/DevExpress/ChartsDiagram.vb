' Stands in for DevExpress WinForms (v10.1) XtraCharts diagram types (SwiftPlotDiagram, its axes, Range,
' ScrollingRange, axis labels, constant lines and titles), written from the program's calls in cls_graph.vb,
' frm_main.Properties_and_helpers.vb and frm_main.Methods_and_events.vb.
Imports System.Globalization

Namespace DevExpress.XtraCharts

    Public Enum DateTimeMeasurementUnit
        Millisecond
        Minute
    End Enum

    Public Enum DateTimeFormat
        General
        Custom
    End Enum

    Public Enum ConstantLineTitleAlignment
        Near
        Far
    End Enum

    Public Class DateTimeOptions
        Public Property Format As DateTimeFormat = DateTimeFormat.General
        Public Property FormatString As String = ""

        Friend Function FormatDate(ByVal value As Date) As String
            Return value.ToString(If(Format = DateTimeFormat.Custom, FormatString, "g"))
        End Function
    End Class

    Public Class AxisLabel
        ''' <summary>Degrees; a negative angle draws the label rising to the right and ending at its tick.</summary>
        Public Property Angle As Integer
        Public Property Antialiasing As Boolean
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
    End Class

    ''' <summary>The title shows the constant line's Name.</summary>
    Public Class ConstantLineTitle
        Public Property Alignment As ConstantLineTitleAlignment = ConstantLineTitleAlignment.Near
    End Class

    ''' <summary>
    ''' A vertical line across the diagram at AxisValue of the X axis that holds it. Constant lines never show
    ''' in the legend; ShowInLegend is kept only.
    ''' </summary>
    Public Class ConstantLine
        Public Sub New(ByVal name As String, ByVal axisValue As Object)
            Me.Name = name
            Me.AxisValue = axisValue
        End Sub

        Public Property Name As String = ""
        Public Property AxisValue As Object
        Public Property ShowInLegend As Boolean = True
        Public Property ShowBehind As Boolean
        Public ReadOnly Property LineStyle As New LineStyle
        Public ReadOnly Property Title As New ConstantLineTitle
    End Class

    ''' <summary>An axis's constant lines (the program names this type).</summary>
    Public Class ConstantLineCollection
        Inherits ChartElementCollection(Of ConstantLine)

        Friend Sub New(ByVal changed As Action)
            MyBase.New(changed)
        End Sub
    End Class

    ''' <summary>
    ''' The whole extent the axis may be scrolled or zoomed out over: the axis's data. Auto is kept only.
    ''' </summary>
    Public Class ScrollingRange
        Private ReadOnly _axis As AxisBase

        Friend Sub New(ByVal axis As AxisBase)
            _axis = axis
        End Sub

        Public Property Auto As Boolean = True

        Public ReadOnly Property MinValue As Object
            Get
                Return _axis.DataEdge(False)
            End Get
        End Property

        Public ReadOnly Property MaxValue As Object
            Get
                Return _axis.DataEdge(True)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The shown part of an axis. While Auto it follows the axis's data; setting MinValue, MaxValue or
    ''' SetMinMaxValues fixes it, and zooming moves it within the ScrollingRange.
    ''' </summary>
    Public Class Range
        Private _auto As Boolean = True
        Private _min As Object
        Private _max As Object

        Friend ReadOnly Axis As AxisBase

        Friend Sub New(ByVal axis As AxisBase)
            Me.Axis = axis
            ScrollingRange = New ScrollingRange(axis)
        End Sub

        Public ReadOnly Property ScrollingRange As ScrollingRange

        Public Property Auto As Boolean
            Get
                Return _auto
            End Get
            Set(ByVal value As Boolean)
                _auto = value
                Changed()
            End Set
        End Property

        Public Property MinValue As Object
            Get
                Return If(_auto, Axis.DataEdge(False), _min)
            End Get
            Set(ByVal value As Object)
                SetMinMaxValues(value, MaxValue)
            End Set
        End Property

        Public Property MaxValue As Object
            Get
                Return If(_auto, Axis.DataEdge(True), _max)
            End Get
            Set(ByVal value As Object)
                SetMinMaxValues(MinValue, value)
            End Set
        End Property

        Public Sub SetMinMaxValues(ByVal minValue As Object, ByVal maxValue As Object)
            _min = minValue
            _max = maxValue
            _auto = False
            Changed()
        End Sub

        ''' <summary>The shown range as numbers (dates as OLE automation dates); False when there is none.</summary>
        Friend Function GetShown(ByRef min As Double, ByRef max As Double) As Boolean
            Dim data_min, data_max As Double
            Dim has_data As Boolean = Axis.GetDataExtent(data_min, data_max)
            If _auto Then
                min = data_min
                max = data_max
                Return has_data
            End If
            min = ToNumber(_min)
            max = ToNumber(_max)
            If Double.IsNaN(min) Then min = If(has_data, data_min, max)
            If Double.IsNaN(max) Then max = If(has_data, data_max, min)
            Return Not Double.IsNaN(min) AndAlso Not Double.IsNaN(max)
        End Function

        Friend Sub Changed()
            Axis.Changed()
        End Sub

        Friend Shared Function ToNumber(ByVal value As Object) As Double
            If value Is Nothing OrElse value Is DBNull.Value Then Return Double.NaN
            If TypeOf value Is Date Then Return CDate(value).ToOADate()
            Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class AxisBase
        Friend Diagram As SwiftPlotDiagram

        Public Sub New()
            Range = New Range(Me)
            ConstantLines = New ConstantLineCollection(AddressOf Changed)
        End Sub

        Public ReadOnly Property Range As Range
        Public ReadOnly Property ConstantLines As ConstantLineCollection
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property DateTimeOptions As New DateTimeOptions
        Public Property DateTimeGridAlignment As DateTimeMeasurementUnit = DateTimeMeasurementUnit.Millisecond
        Public Property DateTimeMeasureUnit As DateTimeMeasurementUnit = DateTimeMeasurementUnit.Millisecond
        Public Property GridSpacingAuto As Boolean = True
        ''' <summary>The colour of the axis line; labels keep theirs.</summary>
        Public Property Color As Color = Color.Gray

        ''' <summary>Dates on the X axes, numbers on the Y axis (dates as OLE automation dates).</summary>
        Friend Function FromNumber(ByVal value As Double) As Object
            If TypeOf Me Is SwiftPlotDiagramAxisY Then Return value
            Return Date.FromOADate(value)
        End Function

        Friend Function GetDataExtent(ByRef min As Double, ByRef max As Double) As Boolean
            If Diagram Is Nothing OrElse Diagram.Chart Is Nothing Then Return False
            Return Diagram.Chart.GetDataExtent(Me, min, max)
        End Function

        ''' <summary>The smallest (or largest) value of the axis's data; Nothing when it has none.</summary>
        Friend Function DataEdge(ByVal largest As Boolean) As Object
            Dim min, max As Double
            If Not GetDataExtent(min, max) Then Return Nothing
            Return FromNumber(If(largest, max, min))
        End Function

        Friend Sub Changed()
            Diagram?.Changed()
        End Sub
    End Class

    Public Class SwiftPlotDiagramAxisX
        Inherits AxisBase
    End Class

    Public Class SwiftPlotDiagramSecondaryAxisX
        Inherits AxisBase

        Public Sub New(ByVal name As String)
        End Sub
    End Class

    Public Class SwiftPlotDiagramAxisY
        Inherits AxisBase
    End Class

    Public Class SwiftPlotDiagram
        Implements System.ComponentModel.ISupportInitialize

        Friend Chart As ChartControl

        Public Sub New()
            AxisX.Diagram = Me
            AxisY.Diagram = Me
            SecondaryAxesX = New ChartElementCollection(Of SwiftPlotDiagramSecondaryAxisX)(AddressOf Changed, Sub(axis) axis.Diagram = Me)
        End Sub

        Public ReadOnly Property AxisX As New SwiftPlotDiagramAxisX
        Public ReadOnly Property AxisY As New SwiftPlotDiagramAxisY
        Public ReadOnly Property SecondaryAxesX As ChartElementCollection(Of SwiftPlotDiagramSecondaryAxisX)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>The primary X axis, then the secondary ones.</summary>
        Friend Function XAxes() As List(Of AxisBase)
            Dim axes As New List(Of AxisBase) From {AxisX}
            axes.AddRange(SecondaryAxesX)
            Return axes
        End Function

        Friend Sub Changed()
            Chart?.Changed()
        End Sub
    End Class

End Namespace
