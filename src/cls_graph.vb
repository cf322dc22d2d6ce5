' Configures a DevExpress swift-plot chart for display: it clears it, adds titles, draws alarm
' rows as dashed vertical lines, styles each series from per-tester-field preference rows, draws
' legend markers, sets the date range, pads series at both ends, adds a date axis and zooms. No
' state is kept between calls; each method works on the chart or dataset passed in, and the
' diagram is cast to SwiftPlotDiagram, so the chart must use a swift-plot view. The fake-point and
' secondary-axis methods read existing series points, so the data series must be added and filled
' first.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DorsaVel.dset_vsc_presentation


Public Class cls_graph

    ''' <summary>
    ''' Removes data series, titles and the alarm lines on the primary X axis; secondary X axes are
    ''' not touched here, since set_secondary_date_axis clears those itself.
    ''' </summary>
    Public Sub clear_graph(ByVal chart As DevExpress.XtraCharts.ChartControl)
        chart.Series.Clear()
        chart.Titles.Clear()
        Dim diagram As SwiftPlotDiagram = chart.Diagram
        diagram.AxisX.ConstantLines.Clear()
    End Sub

    ''' <summary>
    ''' Draws one dashed constant line per group of alarms, where a group is a run of rows each
    ''' within a minute of the row before it, and names the line with the joined field values.
    ''' </summary>
    Public Sub create_alarms(ByVal chart As DevExpress.XtraCharts.ChartControl, ByVal dtbl_alarms As dset_vsc_presentation.qvscv_base_alarms_by_testerDataTable)

        Dim diagram As DevExpress.XtraCharts.SwiftPlotDiagram = chart.Diagram
        Dim line As DevExpress.XtraCharts.ConstantLine
        Dim lines As DevExpress.XtraCharts.ConstantLineCollection = diagram.AxisX.ConstantLines
        ' The far-past start makes the first row always open a new line, so the Else branch never
        ' runs while line is still Nothing.
        Dim prev_date As Date = "1/1/1971"
        Dim counter As Integer
        Dim dr_alarm As dset_vsc_presentation.qvscv_base_alarms_by_testerRow

        lines.Clear()
        counter = 0
        line = Nothing

        For Each dr_alarm In dtbl_alarms

            ' DateDiff counts minute boundaries crossed: with rows "A" at 10:00, "B" at 10:01 and
            ' "C" at 10:03, B gives 1 and joins A ("A, B"), while C gives 2 and starts a new line.
            If DateDiff(DateInterval.Minute, prev_date, dr_alarm("entry_date")) > 1 Then
                line = New ConstantLine(CStr(dr_alarm("field_value")), CDate(dr_alarm("entry_date")))
                line.ShowInLegend = False
                line.ShowBehind = False
                line.LineStyle.DashStyle = DashStyle.Dash
                line.Title.Alignment = ConstantLineTitleAlignment.Far
                lines.Add(line)
                counter = counter + 1
            Else
                ' Appends to the most recently added line, so grouping depends on the row order of
                ' the table.
                line.Name = line.Name & ", " & dr_alarm("field_value")
            End If

            ' Updated on every row, so a long chain of alarms each a minute apart collapses into
            ' one line however long it spans.
            prev_date = dr_alarm("entry_date")

        Next

        counter = counter

    End Sub

    Public Sub create_chart_title(ByVal title As String, ByVal chart As DevExpress.XtraCharts.ChartControl)

        Dim chart_title As New DevExpress.XtraCharts.ChartTitle

        chart_title.Text = title
        chart.Titles.Add(chart_title)

    End Sub

    ''' <summary>
    ''' The stored color is read as a packed ARGB integer; with no preference row the series keeps
    ''' its current color.
    ''' </summary>
    Public Sub set_series_line_color(ByVal tester_id As Integer, ByVal tester_field_id As Integer, ByVal view As DevExpress.XtraCharts.SwiftPlotSeriesView, ByVal Dset_vsc_presentation As dset_vsc_presentation)

        Dim drow_preference As qvscd_tester_field_preferenceRow = get_tester_field_preference_row(tester_id, tester_field_id, Dset_vsc_presentation)

        If Not IsNothing(drow_preference) Then

            Dim myColor As Color = Color.FromArgb(drow_preference("color"))
            view.Color = myColor


        End If


    End Sub

    ''' <summary>
    ''' Sets the series line width from the preference row; with no matching row the view is left
    ''' unchanged.
    ''' </summary>
    Public Sub set_series_line_thickness(ByVal tester_id As Integer, ByVal tester_field_id As Integer, ByVal view As DevExpress.XtraCharts.SwiftPlotSeriesView, ByVal Dset_vsc_presentation As dset_vsc_presentation)

        Dim drow_preference As qvscd_tester_field_preferenceRow = get_tester_field_preference_row(tester_id, tester_field_id, Dset_vsc_presentation)

        If Not IsNothing(drow_preference) Then
            Dim myInteger As Integer = drow_preference("line_thickness")
            view.LineStyle.Thickness = myInteger
        End If


    End Sub

    Public Sub set_series_dash_style(ByVal tester_id As Integer, ByVal tester_field_id As Integer, ByVal view As DevExpress.XtraCharts.SwiftPlotSeriesView, ByVal Dset_vsc_presentation As dset_vsc_presentation)


        Dim drow_preference As qvscd_tester_field_preferenceRow = get_tester_field_preference_row(tester_id, tester_field_id, Dset_vsc_presentation)

        If Not IsNothing(drow_preference) Then

            ' The dash style code maps through qvscpr_dash_style to an integer that is cast
            ' straight to the DevExpress DashStyle enum.
            Dim dash_value As Integer = get_dash_value(drow_preference("dash_style_code"), Dset_vsc_presentation)
            view.LineStyle.DashStyle = CType(dash_value, DevExpress.XtraCharts.DashStyle)

        End If

    End Sub

    ''' <summary>
    ''' Builds a 20x5 legend marker that mimics the series dash style; any style other than Solid,
    ''' Dot or Dash leaves a blank transparent bitmap.
    ''' </summary>
    Public Sub set_legend_dash_style_and_color(ByVal e As DevExpress.XtraCharts.CustomDrawSeriesEventArgs)

        Dim image As Bitmap = New Bitmap(20, 5)
        Dim dash_style As DashStyle = CType(DirectCast(e.Series.View, SwiftPlotSeriesView).LineStyle.DashStyle, DashStyle)

        Using gr As Graphics = Graphics.FromImage(image)

            If dash_style = DashStyle.Solid Then
                Using brush As New SolidBrush(e.LegendDrawOptions.Color)
                    gr.FillRectangle(brush, New Rectangle(New Point(0, 0), image.Size))
                End Using
            ElseIf dash_style = DashStyle.Dot Then
                Using brush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DottedDiamond, e.LegendDrawOptions.Color, Color.Transparent)
                    gr.FillRectangle(brush, New Rectangle(New Point(0, 0), image.Size))
                End Using
            ElseIf dash_style = DashStyle.Dash Then
                Using brush As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DashedHorizontal, e.LegendDrawOptions.Color, Color.Transparent)
                    gr.FillRectangle(brush, New Rectangle(New Point(0, 0), image.Size))
                End Using
            End If


        End Using


        e.LegendMarkerImage = image
        ' Hands ownership of the bitmap to the chart, which disposes it after drawing.
        e.DisposeLegendMarkerImage = True


    End Sub

    ''' <summary>
    ''' Returns 1 when the code has no row; with several matches only the first is used.
    ''' </summary>
    Private Function get_dash_value(ByVal dash_style_code As String, ByVal Dset_vsc_presentation As dset_vsc_presentation) As Integer

        Dim dash_value As Integer = 1
        Dim drow_dash_style() As DataRow = Dset_vsc_presentation.qvscpr_dash_style.Select("dash_style_code='" & dash_style_code & "'")

        If drow_dash_style.Length > 0 Then
            dash_value = drow_dash_style(0).Item("dash_value")
        End If

        Return dash_value

    End Function

    ''' <summary>
    ''' Returns Nothing when the tester has no preference for this field, which callers treat as
    ''' "leave the default style".
    ''' </summary>
    Private Function get_tester_field_preference_row(ByVal tester_id As Integer, ByVal tester_field_id As Integer, ByVal Dset_vsc_presentation As dset_vsc_presentation) As qvscd_tester_field_preferenceRow

        Dim row_preference As qvscd_tester_field_preferenceRow = Nothing
        Dim selected_drow() As DataRow = Dset_vsc_presentation.qvscd_tester_field_preference.Select("tester_field_id=" & tester_field_id & " AND tester_id = " & tester_id)

        If selected_drow.Length > 0 Then
            row_preference = selected_drow(0)
        End If

        Return row_preference

    End Function

    Public Sub set_chart_date_range(ByVal chart As DevExpress.XtraCharts.ChartControl, ByVal min_date As Date, ByVal max_date As Date)

        ' Skips the range when both dates fall in the same whole second, which avoids setting a
        ' zero-width axis.
        If Not DateDiff(DateInterval.Second, min_date, max_date) = 0 Then

            Dim diagram As SwiftPlotDiagram = chart.Diagram
            diagram.AxisX.Range.SetMinMaxValues(min_date, max_date)

        End If

    End Sub

    ''' <summary>
    ''' When the tester's data starts at or before the chart start, a point carrying each series'
    ''' first value is placed at the chart start so the line reaches the left edge. For example, a
    ''' chart start of 08:00 and a tester start of 07:59 give -1 &lt;= 0, so the point is added.
    ''' Every series must already have at least one point.
    ''' </summary>
    Public Sub set_fake_min_point(ByVal chart As DevExpress.XtraCharts.ChartControl, ByVal chart_min_date As Date, ByVal tester_min_date As Date)

        Dim FAKE_min_point As SeriesPoint
        Dim current_series As Series

        If DateDiff(DateInterval.Minute, chart_min_date, tester_min_date) <= 0 Then

            For Each current_series In chart.Series
                FAKE_min_point = New SeriesPoint(chart_min_date, New Double() {current_series.Points(0).Values(0)})
                current_series.Points.Add(FAKE_min_point)
            Next

        End If


    End Sub

    Public Sub set_fake_max_point(ByVal chart As DevExpress.XtraCharts.ChartControl, ByVal chart_max_date As Date, ByVal tester_max_date As Date)

        Dim FAKE_max_point As SeriesPoint
        Dim current_series As Series

        ' Mirror of the minimum case: a point carrying the last value is placed at the chart end
        ' when the tester data reaches that far.
        If DateDiff(DateInterval.Minute, chart_max_date, tester_max_date) >= 0 Then

            For Each current_series In chart.Series
                FAKE_max_point = New SeriesPoint(chart_max_date, New Double() {current_series.Points(current_series.Points.Count - 1).Values(0)})
                current_series.Points.Add(FAKE_max_point)
            Next

        End If


    End Sub

    ''' <summary>
    ''' Adds a hidden series bound to a transparent secondary X axis, so dates appear as dd-MMM-yyyy
    ''' labels at -45 degrees beside the primary axis. Its two points span min_date to max_date and
    ''' take their values from the first and last points of the first series, which must therefore
    ''' have points.
    ''' </summary>
    Public Sub set_secondary_date_axis(ByVal chart As DevExpress.XtraCharts.ChartControl, ByVal min_date As Date, ByVal max_date As Date)

        If chart.Series.Count > 0 Then
            Dim data_count As Integer

            Dim secondary_axisX As New DevExpress.XtraCharts.SwiftPlotDiagramSecondaryAxisX("sax")

            'This series contains two points used for showing axis labels.
            Dim FAKE_series As New DevExpress.XtraCharts.Series("fakeSeries", DevExpress.XtraCharts.ViewType.SwiftPlot)
            FAKE_series.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
            FAKE_series.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
            FAKE_series.View.Color = Color.Transparent

            Dim view As DevExpress.XtraCharts.SwiftPlotSeriesView = FAKE_series.View
            FAKE_series.ShowInLegend = False

            Dim diagram As SwiftPlotDiagram = chart.Diagram
            diagram.SecondaryAxesX.Clear()
            diagram.SecondaryAxesX.Add(secondary_axisX)
            view.AxisX = secondary_axisX
            secondary_axisX.DateTimeGridAlignment = DevExpress.XtraCharts.DateTimeMeasurementUnit.Minute
            secondary_axisX.DateTimeMeasureUnit = DevExpress.XtraCharts.DateTimeMeasurementUnit.Minute
            secondary_axisX.GridSpacingAuto = True
            secondary_axisX.Range.Auto = True
            secondary_axisX.Range.ScrollingRange.Auto = True
            secondary_axisX.Label.Angle = -45
            secondary_axisX.Label.Antialiasing = True
            secondary_axisX.DateTimeOptions.Format = DevExpress.XtraCharts.DateTimeFormat.Custom
            secondary_axisX.DateTimeOptions.FormatString = "dd-MMM-yyyy"
            secondary_axisX.Color = Color.Transparent

            'Set min/max points
            data_count = chart.Series(0).Points.Count
            FAKE_series.Points.Add(New SeriesPoint(min_date, New Double() {Convert.ToDouble(chart.Series(0).Points(0).Values(0))}))
            FAKE_series.Points.Add(New SeriesPoint(max_date, New Double() {Convert.ToDouble(chart.Series(0).Points(data_count - 1).Values(0))}))

            chart.Series.Add(FAKE_series)

        End If


    End Sub

    Public Sub zoom_in(ByVal chart As DevExpress.XtraCharts.ChartControl)
        ' Zooms around the control's centre, using integer division for the pixel coordinates.
        CType(chart, IChartContainer).Chart.PerformZoomIn(New Point(chart.Width \ 2, chart.Height \ 2))
    End Sub

    Public Sub zoom_out(ByVal chart As DevExpress.XtraCharts.ChartControl)
        CType(chart, IChartContainer).Chart.PerformZoomOut(New Point(chart.Width \ 2, chart.Height \ 2))
    End Sub

End Class
