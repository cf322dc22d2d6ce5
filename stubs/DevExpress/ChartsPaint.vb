' Stands in for DevExpress WinForms (v10.1) XtraCharts ChartControl: the GDI+ drawing of the SwiftPlot chart
' (titles, legend, axes and their labels, series lines, constant lines), written from the program's calls in
' cls_graph.vb and frm_main.Methods_and_events.vb.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Namespace DevExpress.XtraCharts

    Partial Public Class ChartControl

        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Firebrick, Color.ForestGreen, Color.DarkOrange,
            Color.MediumPurple, Color.Teal, Color.Goldenrod, Color.HotPink, Color.SaddleBrown, Color.SlateGray}
        ''' <summary>Date label steps in seconds, from one second to a year.</summary>
        Private Shared ReadOnly DateSteps As Double() = {1, 2, 5, 10, 15, 30, 60, 120, 300, 600, 900, 1800, 3600, 7200,
            10800, 21600, 43200, 86400, 172800, 604800, 1209600, 2592000, 7776000, 31536000}
        ''' <summary>
        ''' In this stub every constant line is drawn in this one colour. In DevExpress each
        ''' ConstantLine has its own Color property.
        ''' </summary>
        Private Shared ReadOnly ConstantLineColor As Color = Color.FromArgb(192, 0, 0)
        ''' <summary>Seconds of each DateTimeMeasurementUnit, by its value.</summary>
        Private Shared ReadOnly UnitSeconds As Double() = {0, 60}

        ''' <summary>The diagram's area at the last paint on screen; zooming reads it.</summary>
        Private _last_plot As Rectangle

        Private Class AxisTick
            Public Position As Single
            Public Text As String
        End Class

        Private Function SeriesColor(ByVal current_series As Series, ByVal index As Integer) As Color
            If current_series.View.Color <> Color.Empty Then Return current_series.View.Color
            Return Palette(index Mod Palette.Length)
        End Function

        Private Function RaiseAxisLabel(ByVal axis As AxisBase, ByVal value As Object, ByVal text As String) As String
            Dim e As New CustomDrawAxisLabelEventArgs(New AxisLabelItem(axis, value, text))
            RaiseEvent CustomDrawAxisLabel(Me, e)
            Return e.Item.Text
        End Function

        Private Shared Function LabelHeight(ByVal size As SizeF, ByVal angle As Integer) As Single
            Dim radians As Double = angle * Math.PI / 180
            Return CSng(Math.Abs(size.Width * Math.Sin(radians)) + Math.Abs(size.Height * Math.Cos(radians)))
        End Function

        ''' <summary>Draws the whole chart into bounds, on screen or on a printed page.</summary>
        Friend Sub DrawChart(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal on_screen As Boolean)
            BuildBoundSeries()
            g.FillRectangle(Brushes.White, bounds)
            Dim diagram As SwiftPlotDiagram = _diagram
            If bounds.Width < 60 OrElse bounds.Height < 60 Then Return
            g.SmoothingMode = SmoothingMode.AntiAlias

            ' Every title is drawn in 12-point bold black here. In DevExpress each ChartTitle has
            ' its own font and text colour.
            Using title_font As New Font(Font.FontFamily, 12, FontStyle.Bold), text_brush As New SolidBrush(Color.Black)
                ' Titles, centred at the top.
                Dim top As Single = bounds.Top + 6
                For Each title As ChartTitle In Titles
                    Dim size As SizeF = g.MeasureString(title.Text, title_font)
                    g.DrawString(title.Text, title_font, text_brush, bounds.Left + (bounds.Width - size.Width) / 2, top)
                    top += size.Height + 2
                Next
                top += 8

                ' Each series with its colour; the legend entries with the marker CustomDrawSeries gives.
                Dim drawn_series As New List(Of CustomDrawSeriesEventArgs)
                Dim legend_entries As New List(Of CustomDrawSeriesEventArgs)
                Dim legend_width As Single = 0
                For index As Integer = 0 To _series.Count - 1
                    Dim current_series As Series = _series(index)
                    Dim e As New CustomDrawSeriesEventArgs(current_series, New DrawOptions(SeriesColor(current_series, index)))
                    RaiseEvent CustomDrawSeries(Me, e)
                    drawn_series.Add(e)
                    If current_series.ShowInLegend Then
                        legend_entries.Add(e)
                        legend_width = Math.Max(legend_width, g.MeasureString(current_series.Name, Font).Width + 34)
                    ElseIf e.DisposeLegendMarkerImage AndAlso e.LegendMarkerImage IsNot Nothing Then
                        e.LegendMarkerImage.Dispose()
                    End If
                Next

                ' Room below the diagram: the primary X labels, then each secondary X axis's labels.
                Dim text_height As Single = g.MeasureString("0", Font).Height
                Dim x_axes As List(Of AxisBase) = diagram.XAxes()
                Dim axis_heights As New List(Of Single)
                Dim left_room As Single = 0
                For Each axis As AxisBase In x_axes
                    Dim min, max As Double
                    Dim sample As SizeF = g.MeasureString(If(axis.Range.GetShown(min, max), axis.DateTimeOptions.FormatDate(Date.FromOADate(min)), "0"), Font)
                    axis_heights.Add(LabelHeight(sample, axis.Label.Angle) + 6)
                    If axis.Label.Angle < 0 Then left_room = Math.Max(left_room, CSng(sample.Width * Math.Cos(axis.Label.Angle * Math.PI / 180)))
                Next
                Dim bottom As Single = bounds.Bottom - 8
                For Each height As Single In axis_heights
                    bottom -= height
                Next
                Dim right As Single = bounds.Right - 10 - If(legend_width > 0, legend_width + 16, 0)

                ' Y axis range and labels, which set the left edge.
                Dim y_min, y_max As Double
                If Not diagram.AxisY.Range.GetShown(y_min, y_max) Then
                    y_min = 0
                    y_max = 1
                ElseIf diagram.AxisY.Range.Auto Then
                    Dim pad As Double = (y_max - y_min) * 0.05
                    y_min -= pad
                    y_max += pad
                End If
                If y_max <= y_min Then
                    y_min -= 1
                    y_max += 1
                End If
                Dim y_ticks As List(Of AxisTick) = NumberTicks(diagram.AxisY, y_min, y_max, top, bottom)
                Dim y_label_width As Single = 0
                For Each tick As AxisTick In y_ticks
                    y_label_width = Math.Max(y_label_width, g.MeasureString(tick.Text, Font).Width)
                Next
                Dim plot As New RectangleF(bounds.Left + Math.Max(y_label_width + 12, left_room + 4), top, 0, bottom - top)
                plot.Width = right - plot.Left
                If plot.Width < 20 OrElse plot.Height < 20 Then Return
                If on_screen Then _last_plot = Rectangle.Round(plot)

                ' Grid lines, axis lines and labels.
                Using grid_pen As New Pen(Color.Gainsboro), axis_pen As New Pen(Color.Gray)
                    For Each tick As AxisTick In y_ticks
                        g.DrawLine(grid_pen, plot.Left, tick.Position, plot.Right, tick.Position)
                        Dim size As SizeF = g.MeasureString(tick.Text, Font)
                        g.DrawString(tick.Text, Font, text_brush, plot.Left - 4 - size.Width, tick.Position - size.Height / 2)
                    Next
                    g.DrawLine(axis_pen, plot.Left, plot.Top, plot.Left, plot.Bottom)

                    Dim label_top As Single = plot.Bottom + 3
                    For index As Integer = 0 To x_axes.Count - 1
                        Dim axis As AxisBase = x_axes(index)
                        Dim min, max As Double
                        If axis.Range.GetShown(min, max) AndAlso max > min Then
                            For Each tick As AxisTick In DateTicks(g, axis, min, max, plot)
                                If axis Is diagram.AxisX Then g.DrawLine(grid_pen, tick.Position, plot.Top, tick.Position, plot.Bottom)
                                DrawAxisLabel(g, tick, label_top, axis.Label, text_brush)
                            Next
                        End If
                        If axis.Color.A > 0 Then
                            Using line_pen As New Pen(axis.Color)
                                g.DrawLine(line_pen, plot.Left, label_top - 3, plot.Right, label_top - 3)
                            End Using
                        End If
                        label_top += axis_heights(index)
                    Next
                End Using

                ' Series and constant lines, clipped to the diagram.
                Dim saved_clip As Region = g.Clip
                g.SetClip(plot)
                DrawConstantLines(g, diagram, plot, True)
                For Each e As CustomDrawSeriesEventArgs In drawn_series
                    DrawSeries(g, e.Series, e.LegendDrawOptions.Color, plot, y_min, y_max)
                Next
                DrawConstantLines(g, diagram, plot, False)
                g.Clip = saved_clip

                ' Legend at the diagram's top right.
                If legend_entries.Count > 0 Then
                    Dim row_height As Single = Math.Max(text_height, 12) + 2
                    Dim legend As New RectangleF(bounds.Right - 10 - legend_width - 8, plot.Top, legend_width + 8, row_height * legend_entries.Count + 8)
                    g.FillRectangle(Brushes.White, legend)
                    g.DrawRectangle(Pens.Gray, legend.X, legend.Y, legend.Width, legend.Height)
                    For index As Integer = 0 To legend_entries.Count - 1
                        Dim row_top As Single = legend.Top + 4 + index * row_height
                        Dim marker As New RectangleF(legend.Left + 6, row_top + (row_height - 5) / 2, 20, 5)
                        Dim e As CustomDrawSeriesEventArgs = legend_entries(index)
                        If e.LegendMarkerImage IsNot Nothing Then
                            g.DrawImage(e.LegendMarkerImage, marker)
                            If e.DisposeLegendMarkerImage Then e.LegendMarkerImage.Dispose()
                        Else
                            Using marker_pen As New Pen(e.LegendDrawOptions.Color, 2)
                                marker_pen.DashStyle = e.Series.View.LineStyle.ToGdiDashStyle()
                                g.DrawLine(marker_pen, marker.Left, marker.Top + 2, marker.Right, marker.Top + 2)
                            End Using
                        End If
                        g.DrawString(e.Series.Name, Font, text_brush, marker.Right + 4, row_top)
                    Next
                End If
            End Using
        End Sub

        ''' <summary>Y ticks at a round step, about one per 40 pixels.</summary>
        Private Function NumberTicks(ByVal axis As AxisBase, ByVal min As Double, ByVal max As Double, ByVal top As Single, ByVal bottom As Single) As List(Of AxisTick)
            Dim ticks As New List(Of AxisTick)
            Dim wanted As Double = Math.Max(2, (bottom - top) / 40)
            Dim raw_step As Double = (max - min) / wanted
            Dim magnitude As Double = Math.Pow(10, Math.Floor(Math.Log10(raw_step)))
            Dim tick_step As Double = magnitude * 10
            For Each factor As Double In New Double() {1, 2, 2.5, 5, 10}
                If magnitude * factor >= raw_step Then
                    tick_step = magnitude * factor
                    Exit For
                End If
            Next
            Dim decimals As Integer = Math.Max(0, Math.Min(15, CInt(-Math.Floor(Math.Log10(tick_step))) + 1))
            Dim value As Double = Math.Ceiling(min / tick_step) * tick_step
            While value <= max + tick_step * 0.0001 AndAlso ticks.Count < 200
                Dim rounded As Double = Math.Round(value, decimals)
                Dim tick As New AxisTick
                tick.Position = CSng(bottom - (rounded - min) / (max - min) * (bottom - top))
                tick.Text = RaiseAxisLabel(axis, rounded, rounded.ToString())
                ticks.Add(tick)
                value += tick_step
            End While
            Return ticks
        End Function

        ''' <summary>
        ''' Date ticks at the smallest round step (not finer than the axis's grid alignment and measure unit)
        ''' whose labels fit across the diagram.
        ''' </summary>
        Private Function DateTicks(ByVal g As Graphics, ByVal axis As AxisBase, ByVal min As Double, ByVal max As Double, ByVal plot As RectangleF) As List(Of AxisTick)
            Dim ticks As New List(Of AxisTick)
            Dim sample As SizeF = g.MeasureString(axis.DateTimeOptions.FormatDate(Date.FromOADate(min)), Font)
            Dim radians As Double = axis.Label.Angle * Math.PI / 180
            Dim spacing As Double = Math.Abs(sample.Width * Math.Cos(radians)) + Math.Abs(sample.Height * Math.Sin(radians)) + 16
            Dim min_seconds As Double = Date.FromOADate(min).Ticks / TimeSpan.TicksPerSecond
            Dim max_seconds As Double = Date.FromOADate(max).Ticks / TimeSpan.TicksPerSecond
            ' Here the measure unit only limits how fine the label step may be, so a Minute unit
            ' gives steps of 60 seconds or more. DevExpress also rounds the series' arguments to
            ' the measure unit.
            Dim smallest As Double = Math.Max(UnitSeconds(axis.DateTimeGridAlignment), UnitSeconds(axis.DateTimeMeasureUnit))
            Dim tick_step As Double = DateSteps(DateSteps.Length - 1)
            For Each candidate As Double In DateSteps
                If candidate >= smallest AndAlso (max_seconds - min_seconds) / candidate * spacing <= plot.Width Then
                    tick_step = candidate
                    Exit For
                End If
            Next
            Dim seconds As Double = Math.Ceiling(min_seconds / tick_step) * tick_step
            While seconds <= max_seconds AndAlso ticks.Count < 200
                Dim value As New Date(CLng(seconds) * TimeSpan.TicksPerSecond)
                Dim tick As New AxisTick
                tick.Position = CSng(plot.Left + (seconds - min_seconds) / (max_seconds - min_seconds) * plot.Width)
                tick.Text = RaiseAxisLabel(axis, value, axis.DateTimeOptions.FormatDate(value))
                ticks.Add(tick)
                seconds += tick_step
            End While
            Return ticks
        End Function

        Private Sub DrawAxisLabel(ByVal g As Graphics, ByVal tick As AxisTick, ByVal top As Single, ByVal label As AxisLabel, ByVal brush As Brush)
            Dim size As SizeF = g.MeasureString(tick.Text, Font)
            Dim saved_hint As TextRenderingHint = g.TextRenderingHint
            If label.Antialiasing Then g.TextRenderingHint = TextRenderingHint.AntiAlias
            If label.Angle = 0 Then
                g.DrawString(tick.Text, Font, brush, tick.Position - size.Width / 2, top)
            Else
                Dim saved As GraphicsState = g.Save()
                g.TranslateTransform(tick.Position, top + 2)
                g.RotateTransform(label.Angle)
                ' A rising label ends at its tick; a falling one starts there.
                g.DrawString(tick.Text, Font, brush, If(label.Angle < 0, -size.Width, 0), -size.Height / 2)
                g.Restore(saved)
            End If
            g.TextRenderingHint = saved_hint
        End Sub

        Private Sub DrawSeries(ByVal g As Graphics, ByVal current_series As Series, ByVal colour As Color, ByVal plot As RectangleF, ByVal y_min As Double, ByVal y_max As Double)
            Dim x_min, x_max As Double
            If colour.A = 0 OrElse current_series.Points.Count = 0 Then Return
            If Not AxisXOf(current_series).Range.GetShown(x_min, x_max) OrElse x_max <= x_min Then Return

            ' Points in argument order (a stable sort), so points added later at an earlier date join the line
            ' where they belong.
            Dim ordered As New List(Of KeyValuePair(Of Double, Double))
            For Each point As SeriesPoint In current_series.Points
                Dim x As Double = Range.ToNumber(point.Argument)
                If Double.IsNaN(x) OrElse point.Values Is Nothing OrElse point.Values.Length = 0 Then Continue For
                ordered.Add(New KeyValuePair(Of Double, Double)(x, point.Values(0)))
            Next
            Dim points As New List(Of PointF)
            For Each point As KeyValuePair(Of Double, Double) In ordered.OrderBy(Function(p) p.Key)
                Dim x As Double = plot.Left + (point.Key - x_min) / (x_max - x_min) * plot.Width
                Dim y As Double = plot.Bottom - (point.Value - y_min) / (y_max - y_min) * plot.Height
                points.Add(New PointF(CSng(Math.Max(-100000, Math.Min(100000, x))), CSng(Math.Max(-100000, Math.Min(100000, y)))))
            Next

            Dim view As SwiftPlotSeriesView = current_series.View
            Using pen As New Pen(colour, Math.Max(1, view.LineStyle.Thickness))
                pen.DashStyle = view.LineStyle.ToGdiDashStyle()
                If points.Count = 1 Then
                    g.FillEllipse(New SolidBrush(colour), points(0).X - 2, points(0).Y - 2, 4, 4)
                Else
                    g.DrawLines(pen, points.ToArray())
                End If
            End Using
        End Sub

        ''' <summary>The X axes' constant lines that go behind (or in front of) the series, with their titles.</summary>
        Private Sub DrawConstantLines(ByVal g As Graphics, ByVal diagram As SwiftPlotDiagram, ByVal plot As RectangleF, ByVal behind As Boolean)
            For Each axis As AxisBase In diagram.XAxes()
                Dim min, max As Double
                If Not axis.Range.GetShown(min, max) OrElse max <= min Then Continue For
                For Each line As ConstantLine In axis.ConstantLines
                    If line.ShowBehind <> behind Then Continue For
                    Dim value As Double = Range.ToNumber(line.AxisValue)
                    If Double.IsNaN(value) OrElse value < min OrElse value > max Then Continue For
                    Dim x As Single = CSng(plot.Left + (value - min) / (max - min) * plot.Width)
                    Using pen As New Pen(ConstantLineColor, Math.Max(1, line.LineStyle.Thickness)), brush As New SolidBrush(ConstantLineColor)
                        pen.DashStyle = line.LineStyle.ToGdiDashStyle()
                        g.DrawLine(pen, x, plot.Top, x, plot.Bottom)
                        ' The title runs up along the right of the line, at its top (Far) or bottom (Near).
                        Dim text As String = line.Name
                        Dim size As SizeF = g.MeasureString(text, Font)
                        Dim saved As GraphicsState = g.Save()
                        g.TranslateTransform(x, If(line.Title.Alignment = ConstantLineTitleAlignment.Far, plot.Top + 4 + size.Width, plot.Bottom - 4))
                        g.RotateTransform(-90)
                        g.DrawString(text, Font, brush, 0, 1)
                        g.Restore(saved)
                    End Using
                Next
            Next
        End Sub

    End Class

End Namespace
