Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports System.Runtime.InteropServices
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Threading
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

#Region "METHODS"

    'SUMMARY: Polls database for data and adds information to the virtual stripchart grid and graph
    Sub populate_data_tables()
        ' The reference tables are filled once at load, only after the connection check passes.
        Me.Qvsca_settingsTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_settings)
        Me.Qvsca_data_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_data_type)
        Me.Qvsca_tester_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_tester_type)
        Me.Qvscpr_dash_styleTableAdapter.Fill(Me.Dset_vsc_presentation.qvscpr_dash_style)
        Me.Qvscd_testerTableAdapter.Fill(Me.Dset_vsc_presentation.qvscd_tester)
        Me.Qvscd_tester_fieldTableAdapter.Fill(Me.Dset_vsc_presentation.qvscd_tester_field)
    End Sub

    'SUMMARY: Refresh Graph and Table.  This is used when new data is added to the database and when the Refresh Screen button is clicked
    'PARAMETERS: (min_entry_date) - minimum date found on chart and pivot table to refresh
    '            (max_entry_date) - maximum date found on chart and pivot table to refresh
    Sub refresh_graph_and_table(ByVal min_entry_date As DateTime, ByVal max_entry_date As DateTime, ByVal auto_set_min_max_dates As Boolean)
        ' With no tester open, nothing is refilled and the cursor is left unchanged.
        If Not IsNothing(_drow_to_view) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Try
                'If the 'Next' or 'Back' button are pressed the graph should display in the same manner as when it was previously displayed
                'so check the entry dates of data on the database and set the min/max dates of the chart and pivot table
                If auto_set_min_max_dates = True Then
                    ' set_min_max_dates writes _chart_min_date and _chart_max_date from the
                    ' tester's stored data. When this flag is True, the dates passed in are
                    ' ignored, which is why Refresh passes Nothing.
                    set_min_max_dates(_drow_to_view("tester_id"))
                    min_entry_date = _chart_min_date
                    max_entry_date = _chart_max_date
                End If
                ' The range is kept so that Next, Back and tab switches page from the range now on
                ' screen.
                chart_min_date = min_entry_date
                chart_max_date = max_entry_date
                Me.Qvscd_tester_field_preferenceTableAdapter.FillBy_tester_id(Me.Dset_vsc_presentation.qvscd_tester_field_preference, _drow_to_view.Item("tester_id"))
                Me.Qvscv_tester_informationTableAdapter.Fill(Me.Dset_vsc_presentation.qvscv_tester_information, _drow_to_view.Item("tester_id"))
                ' Only the visible tab's table is refilled; the other tabs are filled when they
                ' are selected. The preferences and information tables above are refilled whatever
                ' tab is shown.
                Select Case tab_control.SelectedTab.Name
                    Case tp_events.Name
                        Me.Qvscv_eventTableAdapter.FillBy_tester_id(Me.Dset_vsc_presentation.qvscv_event, drow_to_view.Item("tester_id"))
                    Case tp_graph.Name
                        Me.cls_graph.clear_graph(chart)
                        Me.Qvscv_chartTableAdapter.Fill_by_tester_id_and_date_range(Me.Dset_vsc_presentation.qvscv_chart, _drow_to_view.Item("tester_id"), min_entry_date, max_entry_date)
                        Me.Qvscv_base_alarms_by_testerTableAdapter.FillBy_tester_id(Me.Dset_vsc_presentation.qvscv_base_alarms_by_tester, _drow_to_view.Item("tester_id"), min_entry_date, max_entry_date)
                        ' With no rows in the range this shows the no-data label.
                        set_graph_esthetics(_drow_to_view)
                    Case tp_table.Name
                        Me.Qvscv_pivot_tableTableAdapter.FillBy_tester_id(Me.Dset_vsc_presentation.qvscv_pivot_table, _drow_to_view.Item("tester_id"), min_entry_date, max_entry_date)
                        pivot_grid_control.Visible = True
                End Select
                ' Menu items are enabled only after every fill succeeds; an exception jumps past
                ' this line.
                set_menu_items_enable(True)
            Catch ex As Exception
                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            End Try
            ' This sits outside the Try, so the cursor is restored after an error as well.
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Sub set_event_type_filter(ByVal filter_string As String, ByVal display_string As String)
        ' The filter uses DataView row filter syntax, and an empty string shows every event. The
        ' label text is set separately from the filter expression.
        Me.Qvscv_eventBindingSource.Filter = filter_string
        lbl_event_type_filter.Text = "Event Types: " & display_string
    End Sub

    'SUMMARY: Update the Tester Information grid
    Sub update_tester_information_grid()
        If Not IsNothing(_drow_to_view) Then
            Me.Qvscv_tester_informationTableAdapter.Fill(Me.Dset_vsc_presentation.qvscv_tester_information, _drow_to_view.Item("tester_id"))
        End If
    End Sub

#End Region

#Region "EVENTS"

#Region "FORM"

    'SUMMARY: Stop the data logging timer when the main form closes
    Private Sub frm_main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer prevents new workers from starting during close. Workers already
        ' running are not waited for.
        tmr_log_data.Stop()
    End Sub

    'SUMMARY:  Populate datatables then poll Ethernet for any connected testers
    Private Sub frm_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This must be set before any background worker starts. It stops DevExpress from
            ' raising errors when bound data changes off the UI thread, and the poll worker's
            ' DoWork runs on a worker thread.
            CurrencyDataController.DisableThreadingProblemsDetection = True
            ' The connection is checked before anything reads the database. Without a connection
            ' the lookup tables are not filled and the configure PC screen is shown instead.
            If is_connection_string_able_to_connect_to_db() = True Then
                cls_ethernet = New cls_ethernet_communications
                populate_data_tables()
            Else
                'If there is no connectionstring specified in the config file open the Configure PC screen so that the user can set up system settings
                Dim frm_configure_pc As New frm_configure_pc(Me, False)
                frm_configure_pc.Show()
                ' The main form is hidden while the configure PC screen is open.
                Me.Visible = False
            End If

            ' The timer starts whether or not the connection check passed.
            tmr_log_data.Start()
            Dim diagram As SwiftPlotDiagram = chart.Diagram
            Dim axisy As SwiftPlotDiagramAxisY = diagram.AxisY
            ' CInt rounds the designer's Y range to whole numbers. These values seed the configure
            ' axis values screen. They are skipped if an earlier step throws.
            _min_y_axis_value = CInt(axisy.Range.MinValue)
            _max_y_axis_value = CInt(axisy.Range.MaxValue)
        Catch ex As InvalidOperationException
            MsgBox("The VIRTUAL STRIPCHART(TM) Software application cannot communicate with the database. Please use the Congiure PC screen to establish a connection.")
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        Catch ex As SqlException
            MsgBox("The VIRTUAL STRIPCHART(TM) Software application cannot communicate with the database. Please use the Congiure PC screen to establish a connection.")
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try

    End Sub

    Private Sub tmr_log_data_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_log_data.Tick
        ' Every tick increments the counter before the checks below, so the first tick sees 1.
        _interval_iteration_in_minutes = _interval_iteration_in_minutes + 1

        'The Polling of testers occurs every 1 minute.  If a tester exists for which data has not been updated within the 
        'tester_heartbeat_timeout_minutes_old interval (usually 5 minutes) the tester's status is changed from connected 
        'to disconnected.
        If _background_worker_log_data.IsBusy <> True Then
            ' RunWorkerAsync throws if the worker is still running, so a tick is skipped while the
            ' previous poll is unfinished.
            _background_worker_log_data.RunWorkerAsync()
        End If

        'Every 5 minutes delete testers from the vsc_queue_tester table for which no corresponding vsc_tester table exists
        'The vsc_queue_tester table stores data in queue format to prevent data loss if the user is changing tester status 
        'frequently within the Configure Tester screen (ex: It's possible for the user to flip flop repeatedly between 
        'disconnected and connected).  So it is used as a buffer to prevent data loss.
        If _background_worker_delete_testers.IsBusy <> True And _interval_iteration_in_minutes Mod 5 = 0 Then
            _background_worker_delete_testers.RunWorkerAsync()
        End If

        If (_interval_iteration_in_minutes Mod 480 = 0) Or (_interval_iteration_in_minutes = 1) Then
            display_software_out_of_date_message()
        End If
    End Sub

#End Region

#Region "BUTTONS"

    Private Sub btn_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Not IsNothing(_drow_to_view)) Then
            ' Both ends move back one _page_by_date_interval unit, so the width of the range stays
            ' the same. With an hour unit, 08:00 to 20:00 becomes 07:00 to 19:00. False keeps the
            ' shifted dates instead of reloading them from the data.
            refresh_graph_and_table(DateAdd(_page_by_date_interval, -1, chart_min_date), DateAdd(_page_by_date_interval, -1, chart_max_date), False)
        End If

    End Sub

    Private Sub btn_change_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_change_view.Click
        ' Nothing happens while the user override connection string setting is empty.
        If My.Settings.vscConnectionString_UserOverride.Equals("") = False Then
            Dim frm_configure_axis_values As New frm_configure_axis_values(Me, _chart_min_date, _chart_max_date, _min_y_axis_value, _max_y_axis_value)
            frm_configure_axis_values.Show()
        End If
    End Sub

    Private Sub btn_choose_event_types_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_choose_event_types.Click
        If (Not IsNothing(_drow_to_view)) Then
            Dim frm_tester_event_type As New frm_tester_event_type(Me, _dtbl_custom_events_settings)
            frm_tester_event_type.Show()
        End If
    End Sub

    'SUMMARY:  The Next button increases the min_x_date and max_y_date values and displays the graph
    Private Sub btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Not IsNothing(_drow_to_view)) Then
            ' Both ends move forward one unit, so 08:00 to 20:00 becomes 09:00 to 21:00 with an
            ' hour unit.
            refresh_graph_and_table(DateAdd(_page_by_date_interval, 1, chart_min_date), DateAdd(_page_by_date_interval, 1, chart_max_date), False)
        End If

    End Sub

    Private Sub btn_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_refresh.Click
        If (Not IsNothing(_drow_to_view)) Then
            refresh_graph_and_table(Nothing, Nothing, True)
        End If
    End Sub

    Private Sub btn_snapshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_snapshot.Click
        If (Not IsNothing(_drow_to_view)) Then
            capture_snapshot(True)
        End If

    End Sub

    'SUMMARY: Open the Tester Field Preferences screen
    Private Sub btn_tester_field_preferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tester_field_preferences.Click
        If (Not IsNothing(_drow_to_view)) Then
            Dim frm_tester_field_preferences As New frm_tester_field_preferences(Me, _drow_to_view("tester_id"), _drow_to_view("tester_name"), _drow_to_view("group_version"))
            frm_tester_field_preferences.Show()
        End If
    End Sub

    Private Sub btn_zoom_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_zoom_in.Click
        If Not IsNothing(_drow_to_view) And tab_control.SelectedTab.Name.Equals(tp_graph.Name) Then
            Me.cls_graph.zoom_in(chart)
        End If
    End Sub

    Private Sub btn_zoom_out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_zoom_out.Click
        If Not IsNothing(_drow_to_view) And tab_control.SelectedTab.Name.Equals(tp_graph.Name) Then
            Me.cls_graph.zoom_out(chart)
        End If
    End Sub

#End Region

#Region "MENU ITEMS"

#Region "FILE"

    'SUMMARY:  Open the About screen which displays the terms of use and disclaimer
    Private Sub AboutDorsaVelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutDorsaVelToolStripMenuItem.Click
        Dim frm_about As New frm_about
        frm_about.Show()
    End Sub


    'SUMMARY: Open the Archive Data screen
    Private Sub ArchiveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArchiveDataToolStripMenuItem.Click
        Dim frm_archive_data As New frm_archive_data
        frm_archive_data.Show()
    End Sub


    Private Sub CaptureSnapshotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        capture_snapshot(True)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        close_currently_opened_tester()
    End Sub

    Private Sub ConfigurePCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurePCToolStripMenuItem.Click
        Dim frm_configure_pc As New frm_configure_pc(Me, True)
        frm_configure_pc.Show()
    End Sub

    Private Sub ConfigureTestersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureTestersToolStripMenuItem.Click
        ' Nothing happens while the user override connection string setting is empty, so the
        ' configure screen never opens without it.
        If My.Settings.vscConnectionString_UserOverride.Equals("") = False Then
            Dim ConfigureTesters As New frm_configure(Me, cls_ethernet)
            ConfigureTesters.Show()
        End If
    End Sub

    Private Sub DefaultTesterFieldPreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultTesterFieldPreferencesToolStripMenuItem.Click
        Dim frm_tester_default_field_preference As New frm_tester_default_field_preference(Me)
        frm_tester_default_field_preference.Show()
    End Sub


    'SUMMARY: Open the Diagnostics Field Setup screen
    Private Sub DiagnosticsFieldSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosticsFieldSetupToolStripMenuItem.Click
        Dim frm_diagnostics_field_setup As New frm_diagnostics_field_setup
        frm_diagnostics_field_setup.Show()
    End Sub
    
    'SUMMARY: Open the Diagnostics Table Setup screen
    Private Sub DiagnosticsTableSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosticsTableSetupToolStripMenuItem.Click
        Dim frm_diagnostics_table_setup As New frm_diagnostics_table_setup
        frm_diagnostics_table_setup.Show()
    End Sub

    'SUMMARY: Open the Event Type Setup screen
    Private Sub EventTypeSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventTypeSetupToolStripMenuItem.Click
        Dim frm_event_type As New frm_event_type
        frm_event_type.Show()
    End Sub

    Private Sub ExecuteSQLScriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExecuteSQLScriptToolStripMenuItem.Click
        Dim frm_upgrade_wizard As New frm_upgrade_wizard()
        frm_upgrade_wizard.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    'SUMMARY: Open the Export Diagnostics Date Range screen
    Private Sub ExportDiagnosticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDiagnosticsToolStripMenuItem.Click
        If (Not IsNothing(_drow_to_view)) Then
            ' The export screen receives the tester and the date range currently on the chart.
            capture_snapshot(False)
            Dim frm_export_diagnotics_date_range As New frm_export_diagnotics_date_range(_drow_to_view("tester_id"), _chart_min_date, _chart_max_date)
            frm_export_diagnotics_date_range.Show()
        End If
    End Sub

    'SUMMMARY: Export the pivot table to excel
    Private Sub ExportTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportTableToolStripMenuItem.Click
        If (Not IsNothing(_drow_to_view)) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            'Setting the file name then firstly shows the Pivot Table then displays the export file dialog 
            tab_control.SelectedTab = tp_table
            With save_file_dialog
                ' The file name is cleared so the previous export's name is not offered again.
                save_file_dialog.FileName = ""
                .Title = "Select the file location"
                .Filter = "Office 2003 Excel File|*.xls|Office 2007 Excel File|*.xlsx"
                .OverwritePrompt = True
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' FilterIndex is 1-based and follows the Filter string order: 1 is .xls and 2
                    ' is .xlsx.
                    Select Case .FilterIndex
                        Case 1
                            ' TextExportMode.Value writes cell values rather than their display
                            ' text.
                            pivot_grid_control.ExportToXls(.FileName, TextExportMode.Value)
                        Case 2
                            pivot_grid_control.ExportToXlsx(.FileName, TextExportMode.Value)
                    End Select
                End If
            End With

            Cursor.Current = Cursors.Default
        End If
    End Sub


    Private Sub HelpGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpGuideToolStripMenuItem.Click
        Dim path_to_guide_file As String
        Dim psi As ProcessStartInfo

        Try
            path_to_guide_file = My.Application.Info.DirectoryPath & "\help.html"
            psi = New ProcessStartInfo
            ' Shell execute opens the HTML guide with the associated program. A missing file
            ' raises an exception, which is caught below.
            psi.UseShellExecute = True
            psi.FileName = path_to_guide_file
            Process.Start(psi)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub


    'SUMMARY: Open the Import Diagnostics Screen
    Private Sub ImportDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportDataToolStripMenuItem.Click
        If My.Settings.vscConnectionString_UserOverride.Equals("") = False Then
            Dim frm_import_diagnostics As frm_import_diagnostics

            Try
                With open_file_dialog
                    .FileName = ""
                    .Filter = "Zip files (*.zip)|*.zip|All files|*.*"
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        frm_import_diagnostics = New frm_import_diagnostics(.FileName)
                        frm_import_diagnostics.Show()
                    End If
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            End Try
        End If
    End Sub

    'SUMMARY: Open the Event Interval screen
    Private Sub IntervalSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntervalSetupToolStripMenuItem.Click
        Dim frm_interval_setup As New frm_interval_setup
        frm_interval_setup.Show()
    End Sub


    'SUMMARY: Open the Open Screen screen used to view data from existing testers and diagnostics fields
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If My.Settings.vscConnectionString_UserOverride.Equals("") = False Then
            Dim frm_open As New frm_open(Me)
            frm_open.Show()
        End If
    End Sub

    'SUMMARY: Opens the print preview window where the user can select print options and preview the final document
    'before printing the graph
    Private Sub PrintGraphToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintGraphToolStripMenuItem.Click
        'Setting the file name then firstly shows the Graph  then displays the export file dialog 
        If Not IsNothing(drow_to_view) Then
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' Switching to the graph tab raises tab_control_Selected, which reloads the chart
            ' before it is printed. No reload happens if the graph tab is already selected.
            tab_control.SelectedTab = tp_graph

            If chart.IsPrintingAvailable = False Then
                MessageBox.Show("The 'DevExpress.XtraPrinting.v10.1.dll' is not found", "Error")
                Return
            End If

            ' Clear all links from the PrintingSystem's Link collection.
            printing_system.Links.Clear()

            ' Create a PrintableComponentLink for the first report.
            PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(printing_system)
            PrintableComponentLink1.Component = chart
            PrintableComponentLink1.Landscape = True

            Dim lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(PrintableComponentLink1)
            lookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
            ' The Flat style takes effect only with the default look and feel turned off. It
            ' applies to the preview window only.
            lookAndFeel.UseDefaultLookAndFeel = False

            ' Show the report preview window.
            PrintableComponentLink1.ShowPreview(lookAndFeel)

            Cursor.Current = Cursors.Default
        End If
    End Sub

    'SUMMARY: Open the Tester Field Lookup Value screen
    Private Sub TesterFieldLookupValuesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesterFieldLookupValuesToolStripMenuItem.Click
        Dim frm_tester_field_lookup_value As New frm_tester_field_lookup_value
        frm_tester_field_lookup_value.Show()
    End Sub

    'SUMMARY: Open the Tester Field Setup screen
    Private Sub TesterFieldSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesterFieldSetupToolStripMenuItem.Click
        Dim frm_tester_field_setup As New frm_tester_field_setup(Me)
        frm_tester_field_setup.Show()
    End Sub

    'SUMMARY: Open the Tester Field Type screen
    Private Sub TesterFieldTypeSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesterFieldTypeSetupToolStripMenuItem.Click
        Dim frm_tester_field_type_setup As New frm_tester_field_type_setup
        frm_tester_field_type_setup.Show()
    End Sub

    'SUMMARY: Open the Tester Type Setup screen
    Private Sub TesterTypeSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesterTypeSetupToolStripMenuItem.Click
        Dim frm_tester_type_setup As New frm_tester_type_setup
        frm_tester_type_setup.Show()
    End Sub

#End Region

#End Region

#Region "BACKGROUND WORKER"

    'SUMMARY:  This process is concerned with polling Ethernet Data and updating any existing tester connection information.  
    'The DoWork section pulls information from the Ethernet Communications and changes the tester status when it has changed
    Private Sub _background_worker_log_data_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _background_worker_log_data.DoWork
        ' cls_ethernet stays Nothing when the load-time connection check fails, and the timer
        ' still starts. This guard makes those polls do nothing.
        If Not IsNothing(cls_ethernet) Then
            ' The counter is read on the worker thread when DoWork starts, so it may be one higher
            ' if a tick lands between queuing and running.
            e.Result = cls_ethernet.poll_testers(_interval_iteration_in_minutes, cls_packet_data_definitions.CONST_group_number_2, get_tester_id_being_viewed(), get_status_of_tester_being_viewed())
            ' Any result other than the no-change marker is passed on as the new status.
            If e.Result <> "CONNECTION_NO_CHANGE" Then
                change_tester_status(e.Result)

            End If
        End If
    End Sub

    Private Sub _background_worker_log_data_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles _background_worker_log_data.RunWorkerCompleted
    End Sub

    'SUMMARY:  This process is concerned with polling data and deleting any existing tester information that was created 
    'due to a tester status being changed in the config tester page from disconnected to connected and then back again.  
    'This timing of this thread depends on the value of _interval_iteration_in_minutes.
    Private Sub _background_worker_delete_testers_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _background_worker_delete_testers.DoWork
        Try
            'qvscs_delete_tester_data is a SQL stored procedure that looks through a queue of tester statuses set in the global .Net configurations 
            'and sets the tester status accordingly
            _stored_procedures.qvscs_delete_tester_data()
        Catch ex As Exception
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

#Region "CHART"

    'SUMMARY:  Resets the Y axis range to the scrolling range after a zoom
    Private Sub chart_Zoom(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.ChartZoomEventArgs) Handles chart.Zoom
        Dim diagram As SwiftPlotDiagram = chart.Diagram
        Dim axisy As SwiftPlotDiagramAxisY = diagram.AxisY
        ' The Y range is reset to the full scrolling range after every zoom, so the Y axis never
        ' stays zoomed. The extra 0.1 leaves room above the top value, so a scrolling maximum of
        ' 100 is shown up to 100.1.
        axisy.Range.SetMinMaxValues(axisy.Range.ScrollingRange.MinValue, Convert.ToDouble(axisy.Range.ScrollingRange.MaxValue) + 0.1)
    End Sub

    Private Sub chart_CustomDrawAxisLabel(ByVal sender As System.Object, ByVal e As DevExpress.XtraCharts.CustomDrawAxisLabelEventArgs) Handles chart.CustomDrawAxisLabel
        'SUMMARY:  Change the String representation of the date to minutes and hours
        Try
            Dim label As AxisBase = e.Item.Axis
            Dim labelText As String
            ' Only X axis labels are rewritten, as 24 hour time with the date dropped: 2:05 PM
            ' shows as "14:05".
            If TypeOf label Is SwiftPlotDiagramAxisX Then
                Dim dt As DateTime = CDate(e.Item.AxisValue)
                labelText = ""
                labelText += String.Format("{0:HH:mm}", e.Item.AxisValue)
                e.Item.Text = labelText

            End If
        Catch ex As InvalidCastException
            ' If AxisValue cannot be converted to a date, the label keeps its default text.
            Return
        End Try
    End Sub

    'SUMMARY:  This procedure determines the dashstyle used for each chart
    Private Sub chart_CustomDrawSeries(ByVal sender As System.Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesEventArgs) Handles chart.CustomDrawSeries
        Me.cls_graph.set_legend_dash_style_and_color(e)
    End Sub

#End Region

#Region "GRID"

    'SUMMARY: If the chart or pivot table position is clicked from the event grid an event is selected 
    Private Sub grd_events_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles grd_events.RowCellClick
        Select Case e.Column.Name
            Case "view_chart"
                ' The flag must be set before SelectedTab changes, because tab_control_Selected
                ' runs during that assignment and reads it to centre the range on the clicked
                ' event.
                _is_event_click = True
                tab_control.SelectedTab = tp_graph
            Case "view_table"
                _is_event_click = True
                tab_control.SelectedTab = tp_table
        End Select
    End Sub

    'SUMMARY: Cell changed events
    Private Sub grd_tester_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles grd_tester.CellValueChanged
        If e.Column.Name.Equals("is_connection_ok") Then
            grd_tester.RefreshRow(grd_tester.GetFocusedDataSourceRowIndex)
        End If
    End Sub

    'SUMMARY:  Don't display any images on the left hand side of the grid
    Private Sub grd_tester_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles grd_tester.CustomDrawRowIndicator
        ' An index of -1 draws no image in the row indicator.
        e.Info.ImageIndex = -1
    End Sub

    Private Sub grd_tester_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grd_tester.CustomUnboundColumnData
        ' Every row gets the same tester-wide min and max dates, because the values come from form
        ' fields rather than from the row.
        If e.Column.FieldName.Equals("colmin_entry_date") And e.IsGetData Then
            e.Value = _tester_min_date
        End If
        If e.Column.FieldName.Equals("colmax_entry_date") And e.IsGetData Then
            e.Value = _tester_max_date
        End If

    End Sub

#End Region

#Region "TAB CONTROL"

    'SUMMARY:  When the tab is flipped from the chart to the table and back to the chart, the data on the chart reverts to the defaults
    'set on the configure PC screen (min and max x dates).  We do not want this to happen so the repopulate_datatables() will reset the
    'data on the chart.  If the user is flipping to a new tab after clicking the event grid the _is_event_click flag will be set to true.
    Private Sub tab_control_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tab_control.Selected
        If Not IsNothing(_drow_to_view) And _is_event_click = False Then
            refresh_graph_and_table(chart_min_date, chart_max_date, False)
        ElseIf Not IsNothing(_drow_to_view) And _is_event_click = True Then
            Dim min_x_date As DateTime
            Dim max_y_date As DateTime

            ' This opens a 24 hour window centred on the focused event. For example, an event at
            ' 10:00 gives a range from 22:00 the day before to 22:00 that day.
            min_x_date = DateAdd(DateInterval.Hour, -12, grd_events.GetFocusedDataRow.Item("entry_date"))
            max_y_date = DateAdd(DateInterval.Hour, 12, grd_events.GetFocusedDataRow.Item("entry_date"))
            refresh_graph_and_table(min_x_date, max_y_date, False)
        End If
        ' The flag is cleared after every tab change, so later manual switches keep the current
        ' range instead of re-centring on an event.
        _is_event_click = False

        If e.TabPage.Text.Equals(tp_graph.Text) And Not IsNothing(_drow_to_view) = True Then
            lbl_zoom_in.Visible = True
            lbl_zoom_out.Visible = True
            btn_zoom_in.Visible = True
            btn_zoom_out.Visible = True
        Else
            lbl_zoom_in.Visible = False
            lbl_zoom_out.Visible = False
            btn_zoom_in.Visible = False
            btn_zoom_out.Visible = False
        End If

        If e.TabPage.Text.Equals(tp_events.Text) And Not IsNothing(_drow_to_view) = True Then
            btn_tester_field_preferences.Visible = False
            lbl_tester_field_preferences.Visible = False
        Else
            btn_tester_field_preferences.Visible = True
            lbl_tester_field_preferences.Visible = True
        End If
    End Sub
#End Region

#End Region

End Class
