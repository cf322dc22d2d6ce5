' Holds the main form's shared state and helper routines for viewing one tester at a time: the
' selected tester row, the chart's visible date window and the table adapters the form reads
' through. A tester is opened by setting drow_to_view. set_min_max_dates then fixes the chart
' window from the stored data, and set_graph_esthetics styles the chart within that window.
' close_currently_opened_tester undoes this and disables the menu items. The constructor and
' change_data_adapter_connection_strings handle the database connection, the latter repointing the
' adapters at the user override string and rebuilding the graph, communication and stored
' procedure helpers. Most failures are shown in a message box and written to the error log rather
' than rethrown.
Imports System
Imports System.Data
Imports System.Configuration
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars

Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Custom events settings. change_data_adapter_connection_strings replaces this with a new
    ''' empty table.
    ''' </summary>
    Private _dtbl_custom_events_settings As dset_vsc_presentation.custom_events_settingsDataTable = New dset_vsc_presentation.custom_events_settingsDataTable
    ''' <summary>
    ''' Runs the stored procedure calls used here. It is recreated whenever the connection string is
    ''' changed.
    ''' </summary>
    Private _stored_procedures As dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter = New dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter
    ''' <summary>
    ''' The chart window defaults to today through tomorrow. set_min_max_dates also falls back to
    ''' these values when its query fails.
    ''' </summary>
    Private _chart_min_date As DateTime = Today
    Private _chart_max_date As DateTime = Today.AddDays(1)
    ''' <summary>
    ''' Passed to poll_testers as the interval. Nothing in this file changes it from 0.
    ''' </summary>
    Private _interval_iteration_in_minutes As Integer = 0
    Private _is_event_click As Boolean = False

    ''' <summary>
    ''' The tester currently open. Nothing means no tester is open, which is why capture_snapshot
    ''' and the get_*_being_viewed helpers test for it first.
    ''' </summary>
    Public Property drow_to_view() As dset_vsc_presentation.qvscd_testerRow
        Get
            Return _drow_to_view
        End Get
        Set(ByVal value As dset_vsc_presentation.qvscd_testerRow)
            _drow_to_view = value
        End Set
    End Property

    ''' <summary>
    ''' set_graph_esthetics reads the window through these properties. set_min_max_dates and
    ''' apply_axis_values write the backing fields directly.
    ''' </summary>
    Public Property chart_min_date() As DateTime
        Get
            Return _chart_min_date
        End Get
        Set(ByVal value As DateTime)
            _chart_min_date = value
        End Set
    End Property

    Public Property chart_max_date() As DateTime
        Get
            Return _chart_max_date
        End Get
        Set(ByVal value As DateTime)
            _chart_max_date = value
        End Set
    End Property

    Sub New()
        InitializeComponent()
        'create the class that will do all the graphing functionality
        cls_graph = New cls_graph()

        ' Only on this domain is the connection string picked from the user's site. The settings
        ' flag guards this so it happens once, and storing "True" keeps any later override in
        ' place on the next start.
        If get_domain.Equals("ZALTADOR") Then
            If get_user_database_string_set_setting_value() = "False" Then
                'if the setting vaule is "False" that means that the database 
                'connection string in the app.config user overide has not been set yet
                'so set the connection string to be based on the site the user has selected
                set_database_string_based_on_users_site()

                'change the setting value 
                set_user_database_string_set_setting_value("True")
            End If

            ' The admin menu is shown only for the listed account names and hidden for every other
            ' user or domain.
            Select Case get_user_name()
                Case "jdoe", "asmith"
                    AdminToolStripMenuItem.Visible = True
                Case Else
                    AdminToolStripMenuItem.Visible = False
            End Select
        Else
            AdminToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Needs both an open tester and a communication object, otherwise it does nothing. Answering
    ''' Yes deletes the stored snapshot and polls group 3 for this tester. Answering No keeps the
    ''' existing snapshot. Either way the snapshot form opens when show_screen is True.
    ''' </summary>
    Private Sub capture_snapshot(ByVal show_screen As Boolean)
        Dim frm_snapshot As frm_snapshot

        If Not IsNothing(_drow_to_view) And Not IsNothing(cls_ethernet) Then
            Cursor.Current = Cursors.WaitCursor

            Try
                If DialogResult.Yes = MessageBox.Show("Would you like to get a new snapshot?", "New Snapshot", MessageBoxButtons.YesNo, MessageBoxIcon.Information) Then
                    _stored_procedures.qvscs_delete_previous_snapshot(_drow_to_view("tester_id"))
                    cls_ethernet.poll_testers(_interval_iteration_in_minutes, cls_packet_data_definitions.CONST_group_number_3, _drow_to_view("tester_id"), _drow_to_view("is_connection_ok"))
                End If

                If show_screen Then
                    frm_snapshot = New frm_snapshot(_drow_to_view("tester_id"), _drow_to_view("tester_name"))
                    frm_snapshot.Show()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                ' The tester id and name are added to the logged message so the failure can be
                ' traced to one tester.
                error_logger.WriteErrorToFile("Tester ID: " & _drow_to_view("tester_id") & ", Tester Name: " & _drow_to_view("tester_name") & vbCr & vbLf & ex.Message, ex.StackTrace)
            End Try

            ' The Catch does not rethrow, so the cursor is restored even after a failure.
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Keeps the cached row and the grid's focused row in step. Any other status, such as
    ''' CONNECTION_NO_CHANGE, leaves both untouched.
    ''' </summary>
    Private Sub change_tester_status(ByVal status As String)
        Select Case status
            Case "CONNECTION_OK"
                _drow_to_view("is_connection_ok") = True
                grd_tester.GetFocusedDataRow("is_connection_ok") = True
            Case "CONNECTION_BAD"
                _drow_to_view("is_connection_ok") = False
                grd_tester.GetFocusedDataRow("is_connection_ok") = False
        End Select
    End Sub

    ''' <summary>
    ''' After this, get_tester_id_being_viewed returns -1 and the status helper reports
    ''' CONNECTION_NO_CHANGE.
    ''' </summary>
    Private Sub close_currently_opened_tester()
        _drow_to_view = Nothing
        cls_graph.clear_graph(Me.chart)
        Me.Dset_vsc_presentation.qvscv_pivot_table.Rows.Clear()
        Me.Dset_vsc_presentation.qvscv_tester_information.Clear()
        Me.pivot_grid_control.Visible = False

        Me.set_menu_items_enable(False)
    End Sub

    Private Sub display_software_out_of_date_message()
        Try
            ' Shown only when some tester is out of date and more days have passed than settings
            ' row 0 allows. For example, a reminder 10 days ago with a 7-day interval shows the
            ' message, but exactly 7 days does not. A missing settings row throws, and the Catch
            ' below handles it.
            If is_software_out_of_date() And _
               DateDiff(DateInterval.Day, CDate(Me.Dset_vsc_presentation.qvsca_settings.Rows(0).Item("last_reminded_about_update_date")), Today) > Me.Dset_vsc_presentation.qvsca_settings.Rows(0).Item("how_often_to_remind_about_update_in_days") Then


                ' The tester table is refilled so the reminder form gets current rows. The
                ' out-of-date check above used the rows loaded before this fill.
                Me.Qvscd_testerTableAdapter.Fill(Me.Dset_vsc_presentation.qvscd_tester)
                ' Closes any earlier reminder window so only one is open at a time.
                If Not IsNothing(_frm_software_out_of_date) Then
                    _frm_software_out_of_date.Close()
                End If
                Me._frm_software_out_of_date = New frm_software_out_of_date(Me.Dset_vsc_presentation.qvscd_tester)
                Me._frm_software_out_of_date.Show()

                'set the field in the settings table to the current date so the message to pop is delayed
                Me.Dset_vsc_presentation.qvsca_settings.Rows(0).Item("last_reminded_about_update_date") = Today
                ' Saving today's date makes the next reminder wait the full interval again.
                Me.Qvsca_settingsTableAdapter.Update(Me.Dset_vsc_presentation)

            End If
        Catch ex As Exception
            ' Nested so that a failure while reporting the error cannot escape this method.
            Try
                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            Catch ex_console As Exception

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' True as soon as any tester row has its group version flagged out of date. An empty table
    ''' gives False.
    ''' </summary>
    Private Function is_software_out_of_date() As Boolean
        is_software_out_of_date = False
        For Each drow As dset_vsc_presentation.qvscd_testerRow In Me.Dset_vsc_presentation.qvscd_tester.Rows
            If drow.Item("group_version_out_of_date") = True Then
                is_software_out_of_date = True
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Finds the field by series name and the open tester's type, so drow_to_view must be set.
    ''' Apostrophes are doubled for the filter syntax, so Operator's temp becomes 'Operator''s
    ''' temp'. The first match wins, and -1 means no field matched.
    ''' </summary>
    Private Function get_tester_field_id(ByVal series_name As String) As Integer
        Dim drows = Me.Dset_vsc_presentation.qvscd_tester_field.Select("field_description='" & Replace(series_name, "'", "''") & "' AND tester_type_code='" & drow_to_view("tester_type_code") & "'")
        If (drows.Length > 0) Then
            Return drows(0).Item("tester_field_id")
        End If
        Return -1
    End Function

    ''' <summary>
    ''' -1 stands for "no tester open".
    ''' </summary>
    Private Function get_tester_id_being_viewed() As Integer
        If Not IsNothing(_drow_to_view) Then
            Return _drow_to_view("tester_id")
        End If
        Return -1
    End Function

    ''' <summary>
    ''' Returns one of three statuses. CONNECTION_NO_CHANGE is the value change_tester_status
    ''' ignores.
    ''' </summary>
    Private Function get_status_of_tester_being_viewed() As String
        If Not IsNothing(_drow_to_view) Then
            If _drow_to_view.Item("is_connection_ok") = True Then
                Return "CONNECTION_OK"
            Else
                Return "CONNECTION_BAD"
            End If
        End If

        Return "CONNECTION_NO_CHANGE"
    End Function

    ''' <summary>
    ''' The title and date axes are set from the chart window before the series are styled. Alarms
    ''' are drawn whether or not data exists.
    ''' </summary>
    Private Sub set_graph_esthetics(ByVal drow_to_view As dset_vsc_presentation.qvscd_testerRow)
        Me.cls_graph.create_chart_title(drow_to_view("tester_name"), Me.chart)
        Me.cls_graph.set_secondary_date_axis(Me.chart, chart_min_date, chart_max_date)
        Me.cls_graph.set_chart_date_range(Me.chart, chart_min_date, chart_max_date)
        Me.set_series_attributes()

        ' An empty chart table shows the no-data label and skips the fake end points.
        If Me.Dset_vsc_presentation.qvscv_chart.Rows.Count = 0 Then
            Me.lbl_no_data.Visible = True
        Else
            Me.lbl_no_data.Visible = False
            ' The fake points are placed using both the visible window and the tester's full data
            ' range.
            Me.cls_graph.set_fake_max_point(Me.chart, Me.chart_max_date, _tester_max_date)
            Me.cls_graph.set_fake_min_point(Me.chart, Me.chart_min_date, _tester_min_date)
        End If


        Me.cls_graph.create_alarms(Me.chart, Me.Dset_vsc_presentation.qvscv_base_alarms_by_tester)
    End Sub

    ''' <summary>
    ''' Snapshot controls change only on the one domain. Zoom controls change only on the graph tab,
    ''' and field preferences change on every tab except events. Otherwise those controls keep their
    ''' state. Tabs are matched by their text.
    ''' </summary>
    Private Sub set_menu_items_enable(ByVal value As Boolean)
        Me.CloseToolStripMenuItem.Enabled = value
        Me.ExportDiagnosticsToolStripMenuItem.Enabled = value
        Me.ExportTableToolStripMenuItem.Enabled = value
        Me.PrintGraphToolStripMenuItem.Enabled = value
        Me.btn_refresh.Visible = value
        Me.lbl_refresh.Visible = value
        Me.btn_change_view.Visible = value
        Me.lbl_change_view.Visible = value

        If get_domain.Equals("ZALTADOR") Then
            Me.btn_snapshot.Visible = value
            Me.lbl_snapshot.Visible = value
        End If

        If tab_control.SelectedTab.Text.Equals(Me.tp_graph.Text) Then
            Me.lbl_zoom_in.Visible = value
            Me.lbl_zoom_out.Visible = value
            Me.btn_zoom_in.Visible = value
            Me.btn_zoom_out.Visible = value
        End If

        If Not tab_control.SelectedTab.Text.Equals(Me.tp_events.Text) Then
            Me.btn_tester_field_preferences.Visible = value
            Me.lbl_tester_field_preferences.Visible = value
        End If

    End Sub

    Private Sub set_min_max_dates(ByVal tester_id As Integer)
        Try
            ' The procedure gets both window fields, and whatever they hold afterwards is taken as
            ' the tester's full data range.
            _stored_procedures.qvscs_get_min_max_date_for_tester(tester_id, _chart_min_date, _chart_max_date)
            Me._tester_min_date = _chart_min_date
            Me._tester_max_date = _chart_max_date

            ' A span of one day or more, or under one minute, becomes the 24 hours ending at the
            ' latest date. For example, 30 hours of data shows only its last 24 hours, and 30
            ' seconds of data shows the day before its end. A span between these bounds is shown
            ' whole.
            If DateDiff(DateInterval.Day, _chart_min_date, _chart_max_date) >= 1 Or DateDiff(DateInterval.Minute, _chart_min_date, _chart_max_date) < 1 Then
                _chart_min_date = DateAdd(DateInterval.Day, -1, _chart_max_date)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            ' On failure both the window and the tester range fall back to today through tomorrow.
            _chart_min_date = Today
            _chart_max_date = Today.AddDays(1)

            Me._tester_min_date = _chart_min_date
            Me._tester_max_date = _chart_max_date
        End Try
    End Sub

    ''' <summary>
    ''' A series whose name matches no field is styled with id -1. Each series view must be a swift
    ''' plot view or DirectCast throws.
    ''' </summary>
    Private Sub set_series_attributes()
        Dim tester_field_id As Integer

        For Each series As DevExpress.XtraCharts.Series In Me.chart.Series
            tester_field_id = Me.get_tester_field_id(series.Name)

            Me.cls_graph.set_series_line_color(drow_to_view("tester_id"), tester_field_id, DirectCast(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView), Me.Dset_vsc_presentation)
            Me.cls_graph.set_series_line_thickness(drow_to_view("tester_id"), tester_field_id, DirectCast(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView), Me.Dset_vsc_presentation)
            Me.cls_graph.set_series_dash_style(drow_to_view("tester_id"), tester_field_id, DirectCast(series.View, DevExpress.XtraCharts.SwiftPlotSeriesView), Me.Dset_vsc_presentation)
        Next


    End Sub

    ''' <summary>
    ''' Entry point for user-chosen axis limits. The chart is refreshed with the new dates, and then
    ''' the Y range is set on the diagram. Errors are logged and the cursor is still restored.
    ''' </summary>
    Public Sub apply_axis_values(ByVal min_date As Date, ByVal max_date As Date, ByVal min_value As Integer, ByVal max_value As Integer)
        Cursor.Current = Cursors.WaitCursor

        Try
            _chart_min_date = min_date
            _chart_max_date = max_date
            _min_y_axis_value = min_value
            _max_y_axis_value = max_value
            refresh_graph_and_table(_chart_min_date, _chart_max_date, False)

            'set the Y axis min and max
            Dim diagram As SwiftPlotDiagram = chart.Diagram
            Dim yaxis As SwiftPlotDiagramAxisY = diagram.AxisY
            yaxis.Range.MinValue = _min_y_axis_value
            yaxis.Range.MaxValue = _max_y_axis_value
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Points every adapter at the user override string. The settings table is refilled at once
    ''' because the reminder logic reads its first row. The helpers are rebuilt so none keeps state
    ''' from the old server.
    ''' </summary>
    Public Sub change_data_adapter_connection_strings()
        Me.Qvsca_data_typeTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvsca_tester_typeTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscpr_dash_styleTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvsca_settingsTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvsca_settingsTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_settings)
        Me.Qvscd_testerTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscd_tester_fieldTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscv_pivot_tableTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscv_base_alarms_by_testerTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscv_chartTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscv_eventTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscpr_dash_styleTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscv_tester_informationTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride
        Me.Qvscd_tester_field_preferenceTableAdapter.Connection.ConnectionString = My.Settings.vscConnectionString_UserOverride

        'recreate graph
        Me.cls_graph = New cls_graph()

        'recreate the comm class for the new computer
        cls_ethernet = New cls_ethernet_communications()
        Me._dtbl_custom_events_settings = New dset_vsc_presentation.custom_events_settingsDataTable
        Me._stored_procedures = New dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter
    End Sub

    ''' <summary>
    ''' Determines if My.Settings.vscConnectionString_UserOverride is able to connect to a database server.
    ''' </summary>
    ''' <returns>A boolean value</returns>
    Public Function is_connection_string_able_to_connect_to_db()
        'create the sql connection object with the connection string present in the app.config under My.Settings
        Dim sql_connection As SqlConnection
        Dim is_connect As Boolean = False

        'change the timeout property so that it equals 1 so it will not take up 
        'much time trying to connect to the server
        Dim connect_string As SqlConnectionStringBuilder = New SqlConnectionStringBuilder(My.Settings.vscConnectionString_UserOverride)
        ' A one-second timeout makes an unreachable server fail fast. A malformed connection
        ' string throws from the builder above, outside the Try, so that error reaches the caller.
        connect_string.ConnectTimeout = 1

        sql_connection = New SqlClient.SqlConnection(connect_string.ConnectionString)

        ' Any failure to open leaves is_connect False. A successful open is closed at once, since
        ' this only tests reachability.
        Try
            'Attempt to open the connection
            sql_connection.Open()

            'close the connection
            sql_connection.Close()

            'if an error has not been thrown then it is ok to connect to the database
            'so set is_connect to True
            is_connect = True
        Catch ex As Exception
            'An error was thrown, so is_connect stays False
        End Try

        'return the boolean value
        Return is_connect
    End Function
End Class
