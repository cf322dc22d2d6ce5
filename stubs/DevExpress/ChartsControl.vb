' Stands in for DevExpress WinForms (v10.1) XtraCharts ChartControl, its event arguments and
' XtraCharts.Native (IChartContainer, Chart), written from the program's calls in cls_graph.vb, frm_main.Properties_and_helpers.vb
' and frm_main.Methods_and_events.vb. The chart is painted with GDI+ (ChartsPaint.vb).
Imports System.ComponentModel

Namespace DevExpress.XtraCharts

    Public Class AxisLabelItem
        Friend Sub New(ByVal axis As AxisBase, ByVal axisValue As Object, ByVal text As String)
            Me.Axis = axis
            Me.AxisValue = axisValue
            Me.Text = text
        End Sub

        Public ReadOnly Property Axis As AxisBase
        Public ReadOnly Property AxisValue As Object
        Public Property Text As String
    End Class

    Public Class CustomDrawAxisLabelEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal item As AxisLabelItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As AxisLabelItem
    End Class

    Public Class DrawOptions
        Friend Sub New(ByVal color As Color)
            Me.Color = color
        End Sub

        Public ReadOnly Property Color As Color
    End Class

    Public Class CustomDrawSeriesEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal series As Series, ByVal legendDrawOptions As DrawOptions)
            Me.Series = series
            Me.LegendDrawOptions = legendDrawOptions
        End Sub

        Public ReadOnly Property Series As Series
        Public ReadOnly Property LegendDrawOptions As DrawOptions
        ''' <summary>Drawn in the legend instead of the line swatch.</summary>
        Public Property LegendMarkerImage As Image
        Public Property DisposeLegendMarkerImage As Boolean
    End Class

    ''' <summary>
    ''' The arguments carry no data in this stub. DevExpress's zoom event arguments describe the
    ''' zoom that happened, such as its type and the axis ranges.
    ''' </summary>
    Public Class ChartZoomEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' A SwiftPlot chart: the diagram's primary X axis and secondary X axes over dates, one Y axis, lines for
    ''' the series, constant lines, titles and a legend. Series come from Series and, when DataSource and
    ''' SeriesDataMember are set, one series per distinct SeriesDataMember value built from SeriesTemplate; those
    ''' built series are kept in Series too (at its start) and are built again after the data source changes.
    ''' </summary>
    Partial Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize, Native.IChartContainer, DevExpress.XtraPrinting.IPrintable

        Private _diagram As SwiftPlotDiagram
        Private _data_source As Object
        Private WithEvents _bound_list As IBindingList
        Private _bound_dirty As Boolean
        Private ReadOnly _bound_series As New List(Of Series)
        Private ReadOnly _series As ChartElementCollection(Of Series)
        Private ReadOnly _native_chart As Native.Chart

        Public Event CustomDrawAxisLabel(ByVal sender As Object, ByVal e As CustomDrawAxisLabelEventArgs)
        Public Event CustomDrawSeries(ByVal sender As Object, ByVal e As CustomDrawSeriesEventArgs)
        Public Event Zoom(ByVal sender As Object, ByVal e As ChartZoomEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            _series = New ChartElementCollection(Of Series)(AddressOf Changed, Sub(item) item.Chart = Me)
            Titles = New ChartElementCollection(Of ChartTitle)(AddressOf Changed)
            SeriesTemplate.Chart = Me
            _native_chart = New Native.Chart(Me)
            Diagram = New SwiftPlotDiagram
        End Sub

        Public ReadOnly Property Titles As ChartElementCollection(Of ChartTitle)
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public Property SeriesDataMember As String = ""

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                ' Always True in this stub. DevExpress returns True only when its XtraPrinting
                ' library is available to the chart.
                Return True
            End Get
        End Property

        Public Property Diagram As SwiftPlotDiagram
            Get
                Return _diagram
            End Get
            Set(ByVal value As SwiftPlotDiagram)
                _diagram = value
                value.Chart = Me
                Changed()
            End Set
        End Property

        Public ReadOnly Property Series As ChartElementCollection(Of Series)
            Get
                BuildBoundSeries()
                Return _series
            End Get
        End Property

        ''' <summary>A BindingSource, DataTable, DataView or other list.</summary>
        Public Property DataSource As Object
            Get
                Return _data_source
            End Get
            Set(ByVal value As Object)
                _data_source = value
                _bound_list = TryCast(ListBindingHelper.GetList(value), IBindingList)
                _bound_dirty = True
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Does nothing in this stub, so each change made during initialization invalidates the
        ''' control as usual. DevExpress's ChartControl holds back its updates between BeginInit and
        ''' EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly Property NativeChart As Native.Chart Implements Native.IChartContainer.Chart
            Get
                Return _native_chart
            End Get
        End Property

        Private Sub bound_list_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles _bound_list.ListChanged
            _bound_dirty = True
            Changed()
        End Sub

        Friend Sub Changed()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Replaces the series built from the data source after it has changed: one per SeriesDataMember value,
        ''' in order of first appearance, with a point per row (ArgumentDataMember, first value data member).
        ''' </summary>
        Private Sub BuildBoundSeries()
            If Not _bound_dirty Then Return
            _bound_dirty = False
            For Each old_series As Series In _bound_series
                _series.Remove(old_series)
            Next
            _bound_series.Clear()

            Dim list As IList = TryCast(ListBindingHelper.GetList(_data_source), IList)
            If list Is Nothing OrElse SeriesDataMember = "" OrElse SeriesTemplate.ArgumentDataMember = "" OrElse SeriesTemplate.ValueDataMembers.Count = 0 Then Return
            Dim properties As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(_data_source)
            Dim name_property As PropertyDescriptor = properties.Find(SeriesDataMember, True)
            Dim argument_property As PropertyDescriptor = properties.Find(SeriesTemplate.ArgumentDataMember, True)
            Dim value_property As PropertyDescriptor = properties.Find(SeriesTemplate.ValueDataMembers(0), True)
            If name_property Is Nothing OrElse argument_property Is Nothing OrElse value_property Is Nothing Then Return

            Dim by_name As New Dictionary(Of String, Series)
            Dim template_view As SwiftPlotSeriesView = SeriesTemplate.View
            For Each item As Object In list
                Dim argument As Object = argument_property.GetValue(item)
                Dim value As Object = value_property.GetValue(item)
                If argument Is Nothing OrElse argument Is DBNull.Value OrElse value Is Nothing OrElse value Is DBNull.Value Then Continue For
                Dim name As String = Convert.ToString(name_property.GetValue(item))
                Dim bound As Series = Nothing
                If Not by_name.TryGetValue(name, bound) Then
                    bound = New Series(name, ViewType.SwiftPlot)
                    Dim view As SwiftPlotSeriesView = bound.View
                    ' Only the colour, dash style, line thickness and X axis are copied from the
                    ' template view here. DevExpress applies all of the template's settings to the
                    ' series it generates.
                    view.Color = template_view.Color
                    view.LineStyle.DashStyle = template_view.LineStyle.DashStyle
                    view.LineStyle.Thickness = template_view.LineStyle.Thickness
                    view.AxisX = template_view.AxisX
                    by_name.Add(name, bound)
                    _bound_series.Add(bound)
                End If
                bound.Points.Add(New SeriesPoint(argument, New Double() {Convert.ToDouble(value)}))
            Next

            ' Unlike DevExpress, which keeps series generated from SeriesTemplate out of the
            ' Series collection, this stub inserts them at the start of Series. Code that walks or
            ' counts Series therefore sees them too.
            For index As Integer = 0 To _bound_series.Count - 1
                _series.Insert(index, _bound_series(index))
            Next
        End Sub

        ''' <summary>The X axis a series is drawn against.</summary>
        Friend Function AxisXOf(ByVal current_series As Series) As AxisBase
            If current_series.View.AxisX IsNot Nothing Then Return current_series.View.AxisX
            Return _diagram.AxisX
        End Function

        ''' <summary>
        ''' The smallest and largest argument (X axes) or value (Y axis) of the series on the axis.
        ''' </summary>
        Friend Function GetDataExtent(ByVal axis As AxisBase, ByRef min As Double, ByRef max As Double) As Boolean
            Dim found As Boolean = False
            Dim is_y As Boolean = TypeOf axis Is SwiftPlotDiagramAxisY
            BuildBoundSeries()
            For Each current_series As Series In _series
                If Not is_y AndAlso AxisXOf(current_series) IsNot axis Then Continue For
                For Each point As SeriesPoint In current_series.Points
                    Dim number As Double
                    If is_y Then
                        If point.Values Is Nothing OrElse point.Values.Length = 0 Then Continue For
                        number = point.Values(0)
                    Else
                        number = Range.ToNumber(point.Argument)
                    End If
                    If Double.IsNaN(number) Then Continue For
                    If found Then
                        min = Math.Min(min, number)
                        max = Math.Max(max, number)
                    Else
                        min = number
                        max = number
                        found = True
                    End If
                Next
            Next
            Return found
        End Function

        ''' <summary>
        ''' Zooms every X axis about the point's X position in the diagram: factor 0.5 halves the shown range,
        ''' 2 doubles it within the scrolling range. Then raises Zoom.
        ''' </summary>
        Friend Sub ZoomX(ByVal point As Point, ByVal factor As Double)
            Dim plot As Rectangle = If(_last_plot.Width > 0, _last_plot, ClientRectangle)
            Dim fraction As Double = If(plot.Width > 0, (point.X - plot.Left) / CDbl(plot.Width), 0.5)
            fraction = Math.Max(0, Math.Min(1, fraction))

            For Each axis As AxisBase In _diagram.XAxes()
                Dim min, max, scroll_min, scroll_max As Double
                If Not axis.Range.GetShown(min, max) Then Continue For
                Dim centre As Double = min + (max - min) * fraction
                Dim span As Double = Math.Max((max - min) * factor, 1.0 / (24 * 60))
                Dim new_min As Double = centre - span * fraction
                Dim new_max As Double = new_min + span
                If factor > 1 AndAlso axis.GetDataExtent(scroll_min, scroll_max) Then
                    If new_max - new_min >= scroll_max - scroll_min Then
                        new_min = Math.Min(scroll_min, min)
                        new_max = Math.Max(scroll_max, max)
                    ElseIf new_min < scroll_min Then
                        new_max += scroll_min - new_min
                        new_min = scroll_min
                    ElseIf new_max > scroll_max Then
                        new_min -= new_max - scroll_max
                        new_max = scroll_max
                    End If
                End If
                axis.Range.SetMinMaxValues(axis.FromNumber(new_min), axis.FromNumber(new_max))
            Next
            RaiseEvent Zoom(Me, New ChartZoomEventArgs)
        End Sub

        Private Sub Draw(ByVal graphics As Graphics, ByVal bounds As Rectangle) Implements DevExpress.XtraPrinting.IPrintable.Draw
            DrawChart(graphics, bounds, False)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            DrawChart(e.Graphics, ClientRectangle, True)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _bound_list = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Native

    Public Interface IChartContainer
        ReadOnly Property Chart As Chart
    End Interface

    ''' <summary>The chart's zoom commands.</summary>
    Public Class Chart
        Private ReadOnly _control As ChartControl

        Friend Sub New(ByVal control As ChartControl)
            _control = control
        End Sub

        Public Sub PerformZoomIn(ByVal point As Point)
            _control.ZoomX(point, 0.5)
        End Sub

        Public Sub PerformZoomOut(ByVal point As Point)
            _control.ZoomX(point, 2)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Localization

    ''' <summary>Placeholder: frm_main.vb imports this namespace but uses nothing from it.</summary>
    Public NotInheritable Class ChartLocalizer
        Private Sub New()
        End Sub
    End Class

End Namespace
