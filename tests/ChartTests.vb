Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraCharts
Imports NPOI.SS.UserModel

''' <summary>
''' The main window's graph, table and printing with a tester open: what cls_graph adds to the chart built
''' from qvscv_chart (title, date labels, alarm lines, preference styling), the chart's drawing handlers, the
''' value axis after a zoom, the pivot exported as .xls, and the print preview. (ViewingTests covers the
''' series and preferences on opening, zooming's time range and the .xlsx export.)
''' </summary>
Public Class ChartTests

    ''' <summary>
    ''' A tester of type T1 read from 10:00 to 12:00: pressure (drawn red, 3 thick, dotted by its preference)
    ''' and temperature on the graph and the table, and alarms at 10:30, 10:30:40, 11:15 and 11:16.
    ''' </summary>
    Public Sub New()
        ' Each test resets the database first, so the counts asserted below rest on the rows added
        ' here: one title, two alarm lines and four table rows.
        TestDatabase.Fresh()
        Dim tester_id As Integer = add_tester("Line 1")
        Dim pressure As Integer = add_field("pressure", "show_on_graph = true, show_on_table = true")
        Dim temperature As Integer = add_field("temperature", "show_on_graph = true, show_on_table = true")
        Dim alarm As Integer = add_field("alarm_code", "event_type_code = 'ALARM'")
        ' The preference is a column-list fragment: tester, field, the red ARGB in quotes,
        ' thickness 3, dash code DOT and two true flags. The later tests look for that red among
        ' the pixels of the legend marker. Temperature gets no preference row, so it must keep the
        ' series template's line.
        add_preferences(tester_id & ", " & pressure & ", '" & Color.Red.ToArgb() & "', 3, 'DOT', true, true")
        ' Builds one data-entry fragment: tester, field, numeric value, null text value, a time on
        ' 1 May 2024 and a trailing false flag. Every reading falls on the same day, so the
        ' secondary date axis should show a single day label.
        Dim reading As Func(Of Integer, String, String, String) = Function(field, value, time) tester_id & ", " & field & ", " & value & ", null, '2024-05-01 " & time & "', false"
        ' The alarm rows swap the final false for true, because the alarm-line view keeps only
        ' flagged alarm events. 10:30 and 10:30:40 lie 40 seconds apart and 11:15 and 11:16 lie
        ' one minute apart, so each pair is expected to become one line.
        add_entries(reading(pressure, "12", "10:00"), reading(pressure, "15", "11:00"), reading(pressure, "11", "12:00"),
                    reading(temperature, "20", "10:00"), reading(temperature, "22", "11:00"), reading(temperature, "21", "12:00"),
                    reading(alarm, "5", "10:30").Replace("false", "true"), reading(alarm, "7", "10:30:40").Replace("false", "true"),
                    reading(alarm, "9", "11:15").Replace("false", "true"), reading(alarm, "4", "11:16").Replace("false", "true"))
    End Sub

    <Fact>
    Public Sub Opening_a_tester_titles_the_chart_labels_its_dates_on_a_secondary_axis_groups_close_alarms_and_keeps_defaults_without_preferences()
        Using main As New frm_main
            Open_tester(main, 0)
            Dim chart As ChartControl = main.chart
            Dim diagram As SwiftPlotDiagram = chart.Diagram
            Assert.Equal({"Line 1"}, chart.Titles.Select(Function(t) t.Text).ToArray())

            ' A hidden series from the range's start to its end carries the day labels.
            Dim dates As Series = Series_named(chart, "fakeSeries")
            ' Single() fails unless the diagram holds exactly one secondary X axis, so opening a
            ' tester must not stack a second date axis.
            Dim date_axis As SwiftPlotDiagramSecondaryAxisX = diagram.SecondaryAxesX.Single()
            Assert.False(dates.ShowInLegend)
            Assert.Same(date_axis, DirectCast(dates.View, SwiftPlotSeriesView).AxisX)
            ' Only the first two points are compared: the range's start at 10:00 and its end at
            ' 12:00.
            Assert.Equal({CObj(At("1 10:00")), At("1 12:00")}, dates.Points.Cast(Of SeriesPoint)().Take(2).Select(Function(p) p.Argument).ToArray())
            Assert.Equal("dd-MMM-yyyy", date_axis.DateTimeOptions.FormatString)

            ' An alarm up to a minute after the one before joins its line.
            Assert.Equal({"5, 7@10:30", "9, 4@11:15"}, diagram.AxisX.ConstantLines.Select(Function(l) l.Name & "@" & CDate(l.AxisValue).ToString("HH:mm")).ToArray())
            ' The names checked above trace the grouping. 10:30 starts a line and 10:30:40 is 40 s
            ' later, so code 7 joins it as "5, 7". 11:15 is 45 minutes on, so it starts a new
            ' line. 11:16 is exactly one minute later and still joins, giving "9, 4", so the
            ' one-minute bound is inclusive.
            Assert.All(diagram.AxisX.ConstantLines, Sub(l) Assert.Equal(DashStyle.Dash, l.LineStyle.DashStyle))

            ' A field without a preference keeps the template's line.
            Dim template As SwiftPlotSeriesView = chart.SeriesTemplate.View
            Dim temperature As SwiftPlotSeriesView = Series_named(chart, "TEMPERATURE").View
            ' Colour, thickness and dash style are compared as one array, so a failure shows all
            ' three values together.
            Assert.Equal({template.Color.ToArgb(), template.LineStyle.Thickness, CInt(template.LineStyle.DashStyle)},
                         {temperature.Color.ToArgb(), temperature.LineStyle.Thickness, CInt(temperature.LineStyle.DashStyle)})
            ' Close runs the form's closing handlers before Using disposes it.
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_drawn_chart_labels_times_as_24_hour_clock_dates_below_and_marks_each_legend_entry_in_its_dash_style()
        Using main As New frm_main
            Open_tester(main, 0)
            ' labels records every axis label in drawing order. markers keeps, per series name,
            ' the last legend colour and a copy of the marker image taken during the event.
            Dim labels As New List(Of Tuple(Of AxisBase, String))
            Dim markers As New Dictionary(Of String, Tuple(Of Color, Bitmap))
            ' Recorded after frm_main's own handlers have run.
            AddHandler main.chart.CustomDrawAxisLabel, Sub(sender, e) labels.Add(Tuple.Create(e.Item.Axis, e.Item.Text))
            AddHandler main.chart.CustomDrawSeries, Sub(sender, e) markers(e.Series.Name) = Tuple.Create(e.LegendDrawOptions.Color, New Bitmap(e.LegendMarkerImage))

            ' Drawing to an off-screen bitmap fires the custom-draw events without showing the
            ' form. The bitmap itself is thrown away.
            Using image As New Bitmap(main.chart.Width, main.chart.Height)
                main.chart.DrawToBitmap(image, New Rectangle(Point.Empty, image.Size))
            End Using

            Dim times() As String = labels.Where(Function(l) TypeOf l.Item1 Is SwiftPlotDiagramAxisX).Select(Function(l) l.Item2).ToArray()
            Assert.Contains("11:00", times)
            ' Each time label must be 24-hour HH:mm, with hours 00 to 23 and minutes 00 to 59.
            ' "11:00" passes, while "1:00" or "11:00 AM" would fail.
            Assert.All(times, Sub(text) Assert.Matches("^([01][0-9]|2[0-3]):[0-5][0-9]$", text))
            ' Distinct folds repeated draws of the same day label into one. The whole range lies
            ' on 1 May, so exactly one label is expected, in the format the first test checks.
            Dim days() As String = labels.Where(Function(l) TypeOf l.Item1 Is SwiftPlotDiagramSecondaryAxisX).Select(Function(l) l.Item2).Distinct().ToArray()
            Assert.Equal({At("1 00:00").ToString("dd-MMM-yyyy")}, days)
            ' Value labels only need to parse as numbers in the current culture, so whatever
            ' decimal separator the culture uses is accepted.
            Assert.All(labels.Where(Function(l) TypeOf l.Item1 Is SwiftPlotDiagramAxisY), Sub(l) Assert.True(Double.TryParse(l.Item2, NumberStyles.Float, CultureInfo.CurrentCulture, Nothing)))

            ' Solid fills the swatch with the series colour; dotted leaves gaps between the dots.
            Dim solid As Tuple(Of Color, Bitmap) = markers("TEMPERATURE")
            ' Every pixel of the solid swatch must equal the colour given in LegendDrawOptions. A
            ' single transparent or anti-aliased pixel fails the test.
            Assert.All(Pixels(solid.Item2), Sub(argb) Assert.Equal(solid.Item1.ToArgb(), argb))
            Dim dotted() As Integer = Pixels(markers("PRESSURE").Item2)
            ' The dotted pressure swatch must contain its preference's red and at least one fully
            ' transparent pixel (alpha 0) for the gaps.
            Assert.Contains(Color.Red.ToArgb(), dotted)
            Assert.Contains(dotted, Function(argb) Color.FromArgb(argb).A = 0)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub A_zoom_fits_the_value_axis_to_the_data_with_room_above_the_top_value()
        Using main As New frm_main
            Open_tester(main, 0)
            Dim axis As SwiftPlotDiagramAxisY = DirectCast(main.chart.Diagram, SwiftPlotDiagram).AxisY
            ' The designer's value range until the first zoom.
            Assert.Equal({0.0, 100.0}, {CDbl(axis.Range.MinValue), CDbl(axis.Range.MaxValue)})

            ' Both buttons must leave the same range. The lowest plotted value, 11 (pressure at
            ' 12:00), becomes the minimum, and the highest, 22 (temperature at 11:00), is raised
            ' to 22.1. Alarm codes 4 to 9 lie below 11, so they are not counted. The maximum is
            ' compared to 6 decimal places because it is computed in floating point.
            For Each zoom As Button In {main.btn_zoom_in, main.btn_zoom_out}
                zoom.PerformClick()
                Assert.Equal(11.0, CDbl(axis.Range.MinValue))
                Assert.Equal(22.1, CDbl(axis.Range.MaxValue), 6)
            Next
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Export_table_as_Office_2003_writes_the_pivot_of_dates_down_and_fields_across_to_an_xls_workbook()
        ' A new GUID in the name keeps repeated runs from meeting an old file. The Finally below
        ' deletes the file even when an assertion fails.
        Dim file As String = Path.Combine(Path.GetTempPath(), "pivot_" & Guid.NewGuid().ToString("N") & ".xls")
        Using main As New frm_main
            Try
                Open_tester(main, 0)
                ' The click should show exactly one message, the location prompt. The save dialog
                ' is answered through Choosing_file with the temporary path and the Office 2003
                ' filter entry.
                Assert.Equal({"Select the file location"}, Dialogs.Answering(Sub() main.ExportTableToolStripMenuItem.PerformClick(),
                                                                             Choosing_file(main.save_file_dialog, file, "Office 2003 Excel File")))
                ' Exporting also switches the main window to the table tab.
                Assert.Same(main.tp_table, main.tab_control.SelectedTab)

                Dim workbook As IWorkbook = Workbook_of(file)
                ' HSSFWorkbook is NPOI's type for the binary .xls format. WorkbookFactory picks
                ' the type from the content, so an .xlsx body saved under the .xls name would fail
                ' here.
                Assert.IsType(Of NPOI.HSSF.UserModel.HSSFWorkbook)(workbook)
                ' A header row, then one row per timestamp with pressure and temperature across.
                ' The alarm readings stay out because alarm_code is not set to show on the table.
                Assert.Equal({"Entry Date|pressure|temperature", "2024-05-01 10:00|12|20", "2024-05-01 11:00|15|22", "2024-05-01 12:00|11|21"},
                             Sheet_rows(workbook.GetSheetAt(0)))
                main.Close()
            Finally
                ' File.Delete does not throw when the export never created the file.
                System.IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Print_graph_previews_the_chart_on_a_landscape_page_with_one_link_each_time()
        Using main As New frm_main
            Open_tester(main, 0)
            ' Printing twice checks that a second print still leaves one link in the printing
            ' system rather than adding another each time.
            For Each time As Integer In {1, 2}
                main.PrintGraphToolStripMenuItem.PerformClick()
                ' Single fails if the previous pass left its preview open, which is why each pass
                ' closes it below.
                Dim preview As Form = Application.OpenForms.OfType(Of Form)().Single(Function(f) f.Text = "Print Preview")
                Assert.Same(main.chart, main.PrintableComponentLink1.Component)
                Assert.Equal(1, main.printing_system.Links.Count)
                Dim page As Image = preview.Controls.OfType(Of PictureBox)().Single().Image
                ' A page wider than it is tall means the preview laid the chart out in landscape.
                Assert.True(page.Width > page.Height)

                preview.Close()
                ' The preview must be disposed on close, or the next pass's Single would see two
                ' previews.
                Assert.True(preview.IsDisposed)
            Next
            main.Close()
        End Using
    End Sub

#Region "Helpers"

    Private Shared Function Series_named(ByVal chart As ChartControl, ByVal name As String) As Series
        ' Single fails when the name is missing or shared by two series.
        Return chart.Series.Cast(Of Series)().Single(Function(s) s.Name = name)
    End Function

    Private Shared Function Pixels(ByVal image As Bitmap) As Integer()
        ' Pixels are read column by column. The callers only use All and Contains, so the order
        ' does not matter.
        Return (From x In Enumerable.Range(0, image.Width) From y In Enumerable.Range(0, image.Height) Select image.GetPixel(x, y).ToArgb()).ToArray()
    End Function

    Private Shared Function Workbook_of(ByVal file As String) As IWorkbook
        Using stream As FileStream = System.IO.File.OpenRead(file)
            Return WorkbookFactory.Create(stream)
        End Using
    End Function

    ''' <summary>Each row of the sheet, its cells joined by "|": dates as yyyy-MM-dd HH:mm, numbers invariant.</summary>
    Private Shared Function Sheet_rows(ByVal sheet As ISheet) As String()
        Dim rows As New List(Of String)
        ' LastRowNum is the zero-based index of the last row, so the loop runs To it inclusively.
        For index As Integer = 0 To sheet.LastRowNum
            Dim texts As New List(Of String)
            For Each cell As ICell In sheet.GetRow(index).Cells
                ' Excel stores dates as numeric cells with a date format, so this test must come
                ' before the plain-number branch. Otherwise 2024-05-01 10:00 would come out as its
                ' serial number.
                If cell.CellType = CellType.Numeric AndAlso DateUtil.IsCellDateFormatted(cell) Then
                    texts.Add(CDate(cell.DateCellValue).ToString("yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture))
                ElseIf cell.CellType = CellType.Numeric Then
                    ' Invariant formatting keeps "12" and "20" free of culture-specific
                    ' separators.
                    texts.Add(cell.NumericCellValue.ToString(CultureInfo.InvariantCulture))
                Else
                    ' Every other cell, such as the header texts, is read as a string.
                    texts.Add(cell.StringCellValue)
                End If
            Next
            rows.Add(String.Join("|", texts))
        Next
        Return rows.ToArray()
    End Function

#End Region

End Class
