Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraCharts
Imports NPOI.SS.UserModel

''' <summary>
''' Viewing a tester in the main window: opening it from frm_open, the graph, the table and the
''' events tabs, the field preferences, zoom, Change View, Export Table and the software-out-of-date reminder.
''' </summary>
Public Class ViewingTests

    ''' <summary>
    ''' The constructor keeps the tester id and pressure's field id for tests that add readings or
    ''' look up preferences later.
    ''' </summary>
    Private ReadOnly tester_id As Integer
    Private ReadOnly pressure As Integer

    ''' <summary>
    ''' Tester "Line 1" (type T1, version 1) read on 1 May at 06:00 and on 2 May from 09:00 to 11:00: pressure
    ''' (red, 3 thick, dotted by its preference) and temperature (blue) on the graph and the table, an alarm
    ''' of 5 at 10:30 and a mode change to RUN at 09:30. "Line 2" has no readings.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
        ' Both testers are inactive, so the timer poll in First_minute has no tester to record.
        tester_id = add_tester("Line 1", "active = false, group_version = 1")
        add_tester("Line 2", "active = false, group_version = 1")
        ' Pressure and temperature are shown on the graph and the table. alarm_code gets neither
        ' setting and is expected only as an event and a constant line.
        pressure = add_field("pressure", "show_on_graph = true, show_on_table = true")
        Dim temperature As Integer = add_field("temperature", "show_on_graph = true, show_on_table = true")
        Dim alarm As Integer = add_field("alarm_code", "event_type_code = 'ALARM'")
        ' Colours are stored as ARGB integers in text form, here red at thickness 3 with DOT style
        ' for pressure.
        add_preferences(tester_id & ", " & pressure & ", '" & Color.Red.ToArgb() & "', 3, 'DOT', true, true",
                        tester_id & ", " & temperature & ", '" & Color.Blue.ToArgb() & "', 2, 'SOLID', true, true")
        ' The date text is "2024-05-0" followed by the time argument, so "2 09:00" becomes
        ' '2024-05-02 09:00'. is_event is always false here.
        Dim reading As Func(Of Integer, String, String, String) = Function(field, value, time) tester_id & ", " & field & ", " & value & ", null, '2024-05-0" & time & "', false"
        ' The alarm row's only "false" is its is_event, so Replace turns that reading into an
        ' event.
        add_entries(reading(pressure, "10", "1 06:00"), reading(pressure, "12", "2 09:00"), reading(pressure, "15", "2 10:00"), reading(pressure, "11", "2 11:00"),
                    reading(temperature, "19", "1 06:00"), reading(temperature, "20", "2 09:00"), reading(temperature, "22", "2 10:00"), reading(temperature, "21", "2 11:00"),
                    reading(alarm, "5", "2 10:30").Replace("false", "true"),
                    tester_id & ", " & mode_field() & ", null, 'RUN', '2024-05-02 09:30', true")
    End Sub

    <Fact>
    Public Sub Double_clicking_a_tester_in_Open_shows_its_information_and_its_last_day_on_the_graph_and_Close_empties_them()
        Using main As New frm_main
            main.Show()
            main.OpenToolStripMenuItem.PerformClick()
            Dim open As frm_open = Application.OpenForms.OfType(Of frm_open)().Single()
            Dim testers As DataGridView = Table_of(open.Qvscd_testerGridControl)
            Assert.Equal({"Line 1|Test tester T1", "Line 2|Test tester T1"},
                         Enumerable.Range(0, testers.RowCount).Select(Function(row) Cell_text(testers, row, open.coltester_name) & "|" & Cell_text(testers, row, open.coltester_type)).ToArray())

            testers.CurrentCell = testers(0, 0)
            Assert.Empty(Dialogs.Answering(Sub() Invoke_on(testers, "OnDoubleClick", EventArgs.Empty)))
            Assert.True(open.IsDisposed)
            Assert.Equal(tester_id, main.drow_to_view.tester_id)
            Assert.Equal("Line 1", main.grd_tester.GetFocusedRowCellValue(main.coltester_name))
            ' The minimum and maximum entry dates are the oldest and newest seeded readings, at 1
            ' 06:00 and 2 11:00.
            Assert.Equal(At("1 06:00"), main.grd_tester.GetFocusedRowCellValue(main.colmin_entry_date))
            Assert.Equal(At("2 11:00"), main.grd_tester.GetFocusedRowCellValue(main.colmax_entry_date))
            Dim diagram As SwiftPlotDiagram = main.chart.Diagram
            ' The graph shows the last day: it ends at the newest reading, 2 11:00, and starts 24
            ' hours earlier at 1 11:00, not at the oldest reading.
            Assert.Equal({At("1 11:00"), At("2 11:00")}, {CDate(diagram.AxisX.Range.MinValue), CDate(diagram.AxisX.Range.MaxValue)})
            ' Series are named by field description, which add_field sets to the name in capitals,
            ' followed by a series named fakeSeries.
            Assert.Equal({"PRESSURE", "TEMPERATURE", "fakeSeries"}, main.chart.Series.Cast(Of Series)().Select(Function(s) s.Name).ToArray())

            ' Close is expected to clear the viewed tester, the grid, the series and the constant
            ' lines.
            main.CloseToolStripMenuItem.PerformClick()
            Assert.Null(main.drow_to_view)
            Assert.Equal(0, main.grd_tester.RowCount)
            Assert.Empty(main.chart.Series)
            Assert.Empty(diagram.AxisX.ConstantLines)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_graph_draws_each_field_in_its_preferences_style_with_the_alarm_as_a_line_and_Refresh_moves_to_the_newest_readings()
        Using main As New frm_main
            Open_tester(main, 0)
            ' Pressure has 12, 15 and 11 inside the range. 11 is repeated at the range end, and
            ' the 1 11:00 point takes 12, the first value in the range, not the older 10 from 1
            ' 06:00.
            Dim diagram As SwiftPlotDiagram = main.chart.Diagram
            ' The lines are carried on to both ends of the range, older readings existing.
            Assert.Equal({"2 09:00=12", "2 10:00=15", "2 11:00=11", "2 11:00=11", "1 11:00=12"}, Points_of(main.chart.Series(0)))
            Dim pressure_view As SwiftPlotSeriesView = main.chart.Series(0).View
            ' CObj makes both arrays Object arrays, so the DashStyle value compares next to the
            ' integers.
            Assert.Equal({Color.Red.ToArgb(), 3, DashStyle.Dot}, {pressure_view.Color.ToArgb(), pressure_view.LineStyle.Thickness, CObj(pressure_view.LineStyle.DashStyle)})
            Dim temperature_view As SwiftPlotSeriesView = main.chart.Series(1).View
            Assert.Equal({Color.Blue.ToArgb(), 2, DashStyle.Solid}, {temperature_view.Color.ToArgb(), temperature_view.LineStyle.Thickness, CObj(temperature_view.LineStyle.DashStyle)})
            ' The alarm is drawn as a constant line named after its value, 5, at 2 10:30.
            Assert.Equal({"5@2 10:30"}, diagram.AxisX.ConstantLines.Select(Function(l) l.Name & "@" & CDate(l.AxisValue).ToString("d HH:mm")).ToArray())
            Assert.False(main.lbl_no_data.Visible)

            ' A new pressure reading at 2 12:00 should move the range forward one hour on Refresh,
            ' to 1 12:00 through 2 12:00.
            add_entries(tester_id & ", " & pressure & ", 13, null, '2024-05-02 12:00', false")
            main.btn_refresh.PerformClick()
            Assert.Equal({At("1 12:00"), At("2 12:00")}, {CDate(diagram.AxisX.Range.MinValue), CDate(diagram.AxisX.Range.MaxValue)})
            Assert.Contains("2 12:00=13", Points_of(main.chart.Series(0)))
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_table_tab_shows_field_names_across_and_entry_dates_down()
        Using main As New frm_main
            Open_tester(main, 0)
            main.tab_control.SelectedTab = main.tp_table
            ' DoEvents lets the tab change be processed before the pivot is read.
            Application.DoEvents()

            Dim pivot As DataGridView = main.pivot_grid_control.Controls.OfType(Of DataGridView)().Single()
            Assert.True(main.pivot_grid_control.Visible)
            Assert.Equal({"Entry Date", "mode", "pressure", "temperature"}, pivot.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).ToArray())
            ' Rows follow the graph's range: the 1 May 06:00 readings are left out. A field with
            ' no reading at a row's time shows an empty cell, and the alarm at 2 10:30 gives no
            ' row or column.
            Assert.Equal({At("2 09:00").ToString() & "||12|20", At("2 09:30").ToString() & "|RUN||", At("2 10:00").ToString() & "||15|22", At("2 11:00").ToString() & "||11|21"},
                         pivot.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))).ToArray())
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Choose_Event_Types_filters_the_events_and_clicking_an_events_graph_cell_centres_the_graph_on_it()
        Using main As New frm_main
            Open_tester(main, 0)
            main.tab_control.SelectedTab = main.tp_events
            ' Both events are listed in time order: the mode change at 09:30, then the alarm at
            ' 10:30.
            Assert.Equal({"Mode change|RUN", "Alarm|5"}, Event_rows(main))

            main.btn_choose_event_types.PerformClick()
            Dim choose As frm_tester_event_type = Application.OpenForms.OfType(Of frm_tester_event_type)().Single()
            Dim mode_row As Integer = Row_showing(choose.Qvscpr_event_typeGridControl, choose.coldescription, "Mode change")
            ' Clicking the selection cell of the Mode change row unticks it. The label afterwards
            ' lists the types still chosen, Alarm and Step change.
            Click_cell(choose.Qvscpr_event_typeGridControl, mode_row, choose.custom_is_selected)
            choose.btn_ok.PerformClick()
            Assert.True(choose.IsDisposed)
            Assert.Equal({"Alarm|5"}, Event_rows(main))
            Assert.Equal("Event Types: Alarm, Step change", main.lbl_event_type_filter.Text)

            ' Clicking the chart cell of the remaining alarm event (2 10:30) switches to the graph
            ' tab, with 12 hours on each side of the event: 1 22:30 to 2 22:30.
            Click_cell(main.Qvscv_eventGridControl, 0, main.view_chart)
            Assert.Same(main.tp_graph, main.tab_control.SelectedTab)
            Dim diagram As SwiftPlotDiagram = main.chart.Diagram
            Assert.Equal({At("1 22:30"), At("2 22:30")}, {CDate(diagram.AxisX.Range.MinValue), CDate(diagram.AxisX.Range.MaxValue)})
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub A_colour_chosen_in_Field_Preferences_and_saved_redraws_the_fields_line()
        Using main As New frm_main
            Open_tester(main, 0)
            main.btn_tester_field_preferences.PerformClick()
            Dim preferences As frm_tester_field_preferences = Application.OpenForms.OfType(Of frm_tester_field_preferences)().Single()
            Dim pressure_row As Integer = Row_showing(preferences.Qvscd_tester_field_preferenceGridControl, preferences.unbound_tester_field_description, "PRESSURE")

            Dim offered As Color
            ' This runs while the colour dialog is open. It records the colour the dialog was
            ' given, picks green, and closes the dialog with OK.
            Dim chosen As Action(Of Form) = Sub(dialog)
                                                offered = preferences.color_dialog.Color
                                                preferences.color_dialog.Color = Color.Green
                                                dialog.DialogResult = DialogResult.OK
                                            End Sub
            Dialogs.Answering(Sub() Click_cell(preferences.Qvscd_tester_field_preferenceGridControl, pressure_row, preferences.colcolor), chosen)
            ' The dialog opened on the preference's stored red.
            Assert.Equal(Color.Red.ToArgb(), offered.ToArgb())
            Assert.Empty(Dialogs.Answering(Sub() preferences.SaveToolStripMenuItem.PerformClick()))

            ' The saved colour is green's ARGB value as text, and the PRESSURE series is expected
            ' to be redrawn in green without reopening the tester.
            Assert.Equal(CStr(Color.Green.ToArgb()), TestDatabase.Scalar("SELECT color FROM dbo.qvscd_tester_field_preference WHERE tester_field_id = " & pressure))
            Dim view As SwiftPlotSeriesView = main.chart.Series.Cast(Of Series)().Single(Function(s) s.Name = "PRESSURE").View
            Assert.Equal(Color.Green.ToArgb(), view.Color.ToArgb())
            preferences.Close()
            Assert.True(preferences.IsDisposed)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Zoom_in_halves_the_shown_day_and_zoom_out_shows_it_again()
        Using main As New frm_main
            Open_tester(main, 0)
            Dim diagram As SwiftPlotDiagram = main.chart.Diagram

            main.btn_zoom_in.PerformClick()
            Dim shown As TimeSpan = CDate(diagram.AxisX.Range.MaxValue) - CDate(diagram.AxisX.Range.MinValue)
            ' Zooming in on the 24-hour range should leave 12 hours, compared to 3 decimal places.
            Assert.Equal(12, shown.TotalHours, 3)
            main.btn_zoom_out.PerformClick()
            ' Zooming out should bring back 1 11:00 to 2 11:00, within one second.
            Assert.Equal(At("1 11:00"), CDate(diagram.AxisX.Range.MinValue), TimeSpan.FromSeconds(1))
            Assert.Equal(At("2 11:00"), CDate(diagram.AxisX.Range.MaxValue), TimeSpan.FromSeconds(1))
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Change_View_refuses_bad_values_and_applies_good_ones_showing_no_data_for_an_empty_range()
        Using main As New frm_main
            Open_tester(main, 0)
            main.btn_change_view.PerformClick()
            Dim change As frm_configure_axis_values = Application.OpenForms.OfType(Of frm_configure_axis_values)().Single()
            ' The dialog opens on the current range, with a Y range of 0 to 100.
            Assert.Equal({At("1 11:00"), At("2 11:00")}, {change.de_min_date.DateTime, change.de_max_date.DateTime})
            Assert.Equal({"0", "100"}, {change.tbox_min_value.Text, change.tbox_max_value.Text})

            change.tbox_min_value.Text = "low"
            ' Each bad input is answered with OK. The checks shown come in order: numbers first,
            ' then minimum below maximum, then the dates.
            Assert.Equal({"Y Axis values must be numeric."}, Dialogs.Answering(Sub() change.btn_ok.PerformClick(), DialogResult.OK))
            change.tbox_min_value.Text = "200"
            Assert.Equal({"The minimum value must be less than the maximum value."}, Dialogs.Answering(Sub() change.btn_ok.PerformClick(), DialogResult.OK))
            change.tbox_min_value.Text = "5"
            ' 3 00:00 lies after the current maximum date of 2 11:00, which triggers the date
            ' message.
            change.de_min_date.DateTime = At("3 00:00")
            Assert.Equal({"The minimum date must be prior to the maximum date."}, Dialogs.Answering(Sub() change.btn_ok.PerformClick(), DialogResult.OK))
            Assert.False(change.IsDisposed)
            Dim diagram As SwiftPlotDiagram = main.chart.Diagram
            ' After the refused attempts the dialog is still open and the graph's range has not
            ' moved.
            Assert.Equal(At("2 11:00"), CDate(diagram.AxisX.Range.MaxValue))

            change.de_max_date.DateTime = At("4 00:00")
            change.tbox_max_value.Text = "50"
            Assert.Empty(Dialogs.Answering(Sub() change.btn_ok.PerformClick()))
            Assert.True(change.IsDisposed)
            ' The 3–4 May range holds no readings, so no series is drawn and lbl_no_data shows,
            ' while the Y range of 5 to 50 is still applied.
            Assert.Equal({At("3 00:00"), At("4 00:00")}, {CDate(diagram.AxisX.Range.MinValue), CDate(diagram.AxisX.Range.MaxValue)})
            Assert.Equal({5.0, 50.0}, {CDbl(diagram.AxisY.Range.MinValue), CDbl(diagram.AxisY.Range.MaxValue)})
            Assert.Empty(main.chart.Series)
            Assert.True(main.lbl_no_data.Visible)
            main.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Export_Table_saves_the_pivot_as_an_xlsx_workbook()
        ' A unique temporary file name keeps test runs apart; the file is deleted in Finally even
        ' when an assertion fails.
        Dim file As String = Path.Combine(Path.GetTempPath(), "viewing_" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using main As New frm_main
            Try
                Open_tester(main, 0)
                Assert.Equal({"Select the file location"}, Dialogs.Answering(Sub() main.ExportTableToolStripMenuItem.PerformClick(),
                                                                             Choosing_file(main.save_file_dialog, file, "Office 2007 Excel File")))

                Dim sheet As ISheet
                Using stream As FileStream = System.IO.File.OpenRead(file)
                    sheet = New NPOI.XSSF.UserModel.XSSFWorkbook(stream).GetSheetAt(0)
                End Using
                Assert.Equal({"Entry Date", "mode", "pressure", "temperature"}, sheet.GetRow(0).Cells.Select(Function(c) c.StringCellValue).ToArray())
                ' LastRowNum is zero-based, so 4 means a header row plus four data rows, like the
                ' pivot.
                Assert.Equal(4, sheet.LastRowNum)
                Dim first As IRow = sheet.GetRow(1)
                ' Dates are written as date cells and numbers as numeric cells. The mode cell of
                ' the first row is left empty, and the second row (09:30) holds RUN.
                Assert.Equal(At("2 09:00"), CDate(first.GetCell(0).DateCellValue))
                Assert.Equal({12.0, 20.0}, {first.GetCell(2).NumericCellValue, first.GetCell(3).NumericCellValue})
                Assert.Equal("RUN", sheet.GetRow(2).GetCell(1).StringCellValue)
                main.Close()
            Finally
                System.IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_first_minute_lists_out_of_date_testers_once_until_the_reminder_interval_has_passed()
        TestDatabase.Execute("UPDATE dbo.qvscd_tester SET group_version_out_of_date = true WHERE tester_name = 'Line 2'")
        ' The last reminder was 8 days ago and the interval is 7 days, so a reminder is due.
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET last_reminded_about_update_date = CAST(CURRENT_DATE - 8 AS timestamp), how_often_to_remind_about_update_in_days = 7")
        Using main As New frm_main
            main.Show()
            First_minute(main)
            Dim reminder As frm_software_out_of_date = Application.OpenForms.OfType(Of frm_software_out_of_date)().Single()
            Assert.Equal(1, reminder.grd_testers_with_new_code.RowCount)
            Assert.Equal("Line 2", CType(reminder.grd_testers_with_new_code.GetRow(0), DataRowView)("tester_name"))
            ' The reminder date is moved to today. That is why the second window below, within 7
            ' days, shows no reminder.
            Assert.Equal(Date.Today, CDate(TestDatabase.Scalar("SELECT last_reminded_about_update_date FROM dbo.qvsca_settings")))

            reminder.ExitToolStripMenuItem.PerformClick()
            Assert.True(reminder.IsDisposed)
            main.Close()
        End Using
        Using main As New frm_main
            main.Show()
            First_minute(main)
            Assert.Empty(Application.OpenForms.OfType(Of frm_software_out_of_date)())
            main.Close()
        End Using
    End Sub

#Region "Helpers"

    ''' <summary>The main window's timer ticks once, and its poll (with no tester recording) is let finish.</summary>
    Private Shared Sub First_minute(ByVal main As frm_main)
        ' The tick is raised through OnTick rather than by waiting for the timer.
        Invoke_on(main.tmr_log_data, "OnTick", EventArgs.Empty)
        ' IsBusy stays true until the worker's completion has run on this thread, so the loop
        ' pumps messages with DoEvents. One more DoEvents then processes anything that completion
        ' posted.
        Do While main._background_worker_log_data.IsBusy
            Application.DoEvents()
        Loop
        Application.DoEvents()
    End Sub

    Private Shared Function Event_rows(ByVal main As frm_main) As String()
        Dim table As DataGridView = Table_of(main.Qvscv_eventGridControl)
        ' Each event row becomes its description and value joined by "|".
        Return Enumerable.Range(0, table.RowCount).Select(Function(row) Cell_text(table, row, main.coldescription) & "|" & Cell_text(table, row, main.colvalue)).ToArray()
    End Function

    Private Shared Function Points_of(ByVal series As Series) As String()
        ' Each point becomes its argument as "d HH:mm", in the invariant culture, followed by "="
        ' and its first value.
        Return series.Points.Cast(Of SeriesPoint)().Select(Function(p) CDate(p.Argument).ToString("d HH:mm", CultureInfo.InvariantCulture) & "=" & p.Values(0)).ToArray()
    End Function

#End Region

End Class
