Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DorsaVel.dset_vsc_presentationTableAdapters

Public Class frm_configure
    Private Const no_selected_rows_message As String = "Please highlight one or more tester rows."

    Private _cls_ethernet As cls_ethernet_communications
    Private _frm_main As frm_main
    Private _stored_procedures As StoredProcedureTableAdapter
    Private _save_failed As Boolean

#Region "Methods"

    Public Sub New(ByVal frm_main As frm_main, ByVal cls_ethernet As cls_ethernet_communications)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _frm_main = frm_main
        _cls_ethernet = cls_ethernet
        _stored_procedures = New StoredProcedureTableAdapter

    End Sub

    Private Function establish_communication_and_add_tester(ByVal drow_tester As dset_vsc_presentation.qvscd_testerRow, ByVal dtbl_connection_results As dset_vsc_presentation.dtbl_connection_resultsDataTable, ByVal add_rows_to_dataset As Boolean) As Boolean

        Dim success As Boolean
        Dim connection_result_string As String
        Dim ip_address As String
        Dim mac_address As String
        Dim port As String
        Dim tester_name As String
        Dim result As MsgBoxResult
        Dim post_connection_string As String

        Try

            mac_address = get_mac_address_of_computer()

            ' The takeover prompt appears only when the row's MAC address is non-empty and differs
            ' from this computer's, and only in that one domain. Answering No returns False before
            ' any connection attempt or result row.
            If Not drow_tester.Item("mac_address").Equals(mac_address) And Not IsDBNull(drow_tester.Item("mac_address")) And get_domain().Equals("ZALTADOR") And Not drow_tester.Item("mac_address").ToString.Equals("") Then
                result = MsgBox("This tester is currently being logged by another computer. Do you want to take over data logging for this tester?", MsgBoxStyle.YesNo, "DrameTro VIRTUAL STRIPCHART(TM) Software")
                If result = MsgBoxResult.No Then
                    Return False
                End If

            End If

            'establish connection
            tester_name = CType(drow_tester.Item("tester_name"), String)
            ip_address = CType(drow_tester.Item("ip_address"), String)
            port = CType(drow_tester.Item("port"), String)
            ' A Nothing result means the connection succeeded. Any other value is a failure
            ' message, and it is shown in the results table as is.
            connection_result_string = _cls_ethernet.connect_to_and_create_tester(ip_address, port, drow_tester)

            'failed attempt
            If Not IsNothing(connection_result_string) Then 'failed attempt

                build_results_row(CType(drow_tester.Item("tester_name"), String), ip_address, port, connection_result_string, dtbl_connection_results)

                'set active to false so that data entries from the tester will not be inserted into the data entry table
                drow_tester.Item("active") = False

            Else 'successful attempt

                post_connection_string = "Connection attempt was successful."
                build_results_row(CType(drow_tester.Item("tester_name"), String), ip_address, port, post_connection_string, dtbl_connection_results)

                ' The flags are set only when the caller asked for rows to be added and the tester
                ' was not already recording. is_connection_ok is never set anywhere else in this
                ' form.
                If add_rows_to_dataset And drow_tester.Item("active") = False Then
                    drow_tester.Item("active") = True
                    drow_tester.Item("is_connection_ok") = True
                End If

                ' The row is saved before the stored procedure runs, which passes this row's
                ' tester_id and packet values.
                save_data()
                If _save_failed Then Return False
                _stored_procedures.qvscs_update_tester_group_version_and_receieved_packet_sizes(drow_tester.Item("tester_id"), CType(drow_tester.Item("tester_type_code"), String), drow_tester.Item("group_version"), drow_tester.Item("received_packet_size"), drow_tester.Item("snapshot_received_packet_size"))

            End If

            ' The return value is the row's active flag, not the connection outcome. A successful
            ' connection on an inactive row with add_rows_to_dataset False still returns False. It
            ' is also False after an exception.
            success = CType(drow_tester.Item("active"), Boolean)

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

        Return success

    End Function

    Private Function establish_communication_and_add_testers(ByVal add_rows_to_dataset As Boolean) As Boolean

        Dim success As Boolean = False

        Cursor.Current = Cursors.WaitCursor

        'build connection_results dataset
        Dim dtbl_connection_results As New dset_vsc_presentation.dtbl_connection_resultsDataTable

        Dim grd_tester_index As Integer = grd_tester.GetFocusedDataSourceRowIndex
        _save_failed = False

        success = establish_communication_and_add_tester(CType(grd_tester.GetFocusedDataRow, dset_vsc_presentation.qvscd_testerRow), dtbl_connection_results, add_rows_to_dataset)

        ' ClearBeforeFill is set, so the tester table is cleared and reloaded from the database.
        ' Local edits that were not saved are replaced.
        If Not _save_failed Then
            populate_tester_data()
            _cls_ethernet.populate_administration_tables()
        End If

        If dtbl_connection_results.Rows.Count > 0 Then

            ' The form is shown modeless, so this method returns while the results are still
            ' visible.
            Dim frm_results As New frm_configure_connection_results(dtbl_connection_results)
            frm_results.Show()

        End If

        Cursor.Current = Cursors.Default

        Return success

    End Function

    Private Sub build_results_row(ByVal tester_name As String, ByVal ip_address As String, ByVal port As String, ByVal result As String, ByVal dtbl_connection_results As dset_vsc_presentation.dtbl_connection_resultsDataTable)

        Dim drow_new_connection_result As dset_vsc_presentation.dtbl_connection_resultsRow = dtbl_connection_results.Newdtbl_connection_resultsRow
        drow_new_connection_result.Item("tester_name") = tester_name
        drow_new_connection_result.Item("ip_address") = ip_address
        drow_new_connection_result.Item("port") = port
        drow_new_connection_result.Item("result") = result

        dtbl_connection_results.Rows.Add(drow_new_connection_result)

    End Sub

    Private Sub save_data()

        Try

            _save_failed = False
            ' Validate and EndEdit commit the cell being edited. Without them the pending grid
            ' edit would be left out of Update.
            Me.Validate()
            Me.Qvscd_testerBindingSource.EndEdit()

            'save changes to database

            Qvscd_testerTableAdapter.Update(Dset_vsc_presentation.qvscd_tester)

            _stored_procedures.qvscs_insert_tester_default_preferences()

            'insert row into table: qvscd_data_entry for the one tester record that I added; this is needed so that the charts can populate
            'I do this to address a bug when displaying tester data: earlier, I had the inner join between "qvscd_tester" and "qvscd_data_entry" in a view;
            'the view was used by the data layer to get all the data that will be used by the charts; when a tester was added, due to the inner join,
            'the first data entry would not be selected into the dataset.  Later, it was changed to an outer join by creating formulas to populate or substitute
            'default values and the problem went away.  However, it seems like it adds a burden to the data layer to constantly have to create formulas to populate
            'and substitute default values.  A better way to do it seems to be to create default records in the administration tables.  Therefore,
            'I've created the stored procedure: qvscs_insert_data_entry and ran it in an administrative window as needed.
            _stored_procedures.qvscs_update_ethernet_data_updated_date(DateTime.Now)

            ' The main form keeps its own copy of the tester table, so it is refilled here to pick
            ' up the saved changes.
            _frm_main.Qvscd_testerTableAdapter.Fill(_frm_main.Dset_vsc_presentation.qvscd_tester)
            _frm_main.update_tester_information_grid()

        Catch ex As Exception

            ' Errors are reported and logged, not rethrown; _save_failed tells callers the save
            ' did not succeed.
            _save_failed = True
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

    End Sub

    ''' <summary>
    ''' Rows are soft-deleted by flagging them, not removing them, so the data stays in the table.
    ''' </summary>
    Private Sub delete_rows()

        Dim result As MsgBoxResult = MsgBox("Are you sure you want to delete the selected row?", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then

            Dim arr_gridview_rows() As Integer = grd_tester.GetSelectedRows
            Dim drow_tester As dset_vsc_presentation.qvscd_testerRow
            For Each index As Integer In arr_gridview_rows

                drow_tester = grd_tester.GetDataRow(index)
                drow_tester.Item("is_deleted") = True
                ' This date must match the #1/1/2999# literal in the binding source filter, which
                ' hides rows with this date. Changing one means changing the other.
                drow_tester.Item("max_deletion_date") = CDate("1/1/2999")

            Next

        End If

        ' This save runs whether or not the user confirmed, so other pending edits are written
        ' either way.
        save_data()

    End Sub

    Private Sub set_focused_tester_row_to_inactive()

        'sets the "active" field of the focused row to false.

        Dim drow_current As dset_vsc_presentation.qvscd_testerRow

        drow_current = grd_tester.GetFocusedDataRow
        If Not IsNothing(drow_current) Then
            drow_current.Item("active") = False
            ' Clearing the MAC address releases the tester from this computer. The takeover prompt
            ' is then skipped for it, and the unbound column shows False.
            drow_current.Item("mac_address") = ""
        End If

    End Sub

    Public Sub populate_tester_data()

        Qvscd_testerTableAdapter.Fill(Dset_vsc_presentation.qvscd_tester)

    End Sub

#End Region

    Private Sub frm_configure_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' EndEdit is needed here so that a cell still being edited counts toward HasChanges.
        Qvscd_testerBindingSource.EndEdit()

        'Confirm changes to be saved
        If Dset_vsc_presentation.HasChanges Then

            ' Yes saves and closes, No closes without saving, and Cancel keeps the form open.
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    If _save_failed Then e.Cancel = True
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select

        End If

    End Sub

    Private Sub frm_configure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The interval lookup table is filled before the testers so that their interval codes
            ' have descriptions to display.
            Qvsca_intervalTableAdapter.Fill(Dset_vsc_presentation.qvsca_interval)
            Qvsca_data_typeTableAdapter.Fill(Dset_vsc_presentation.qvsca_data_type)
            populate_tester_data()
            Qvscd_tester_fieldTableAdapter.Fill(Dset_vsc_presentation.qvscd_tester_field)

            If get_domain().Equals("ZALTADOR") Then
                Me.grd_tester.Columns("unbound_testers_my_computer_is_logging").Visible = True
                grd_tester.Columns.Item("unbound_testers_my_computer_is_logging").VisibleIndex = 6
            End If

        Catch ex As SqlClient.SqlException

            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try


    End Sub

    Private Sub Qvscd_testerGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscd_testerGridControl.ProcessGridKey

        ' While a cell editor is open, Delete goes to the editor instead of removing rows.
        If e.KeyCode = Keys.Delete And Not grd_tester.IsEditing Then
            delete_rows()
        End If

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        save_data()

    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click

        save_data()

        If Not _save_failed Then Me.Close()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub btn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add.Click

        grd_tester.AddNewRow()

    End Sub

    Private Sub btn_remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_remove.Click

        Dim drow_current As dset_vsc_presentation.qvscd_testerRow
        drow_current = grd_tester.GetFocusedDataRow

        If Not IsNothing(drow_current) Then

            'Handles condition where I can add a new row; if I click remove it crashes the program
            If Not grd_tester.IsEditing Then
                delete_rows()
            End If

        End If

    End Sub

    Private Sub grd_tester_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grd_tester.CustomUnboundColumnData
        'The below code sets the "unbound_testers_my_computer_is_logging" value

        If e.Column.FieldName.Equals("unbound_testers_my_computer_is_logging") And e.IsGetData Then

            Dim mac_address As String = get_mac_address_of_computer()

            Dim drow As DataRow
            drow = grd_tester.GetDataRow(e.RowHandle)

            ' A DBNull MAC address compares unequal, so the cell shows False.
            If drow.Item("mac_address").Equals(mac_address) Then
                e.Value = True
            Else
                e.Value = False
            End If

        End If

    End Sub

    Private Sub btn_help_guide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help_guide.Click

        Try

            Dim file_path As String = My.Application.Info.DirectoryPath & "\" & "help.html"
            Dim psi As System.Diagnostics.ProcessStartInfo
            psi = New System.Diagnostics.ProcessStartInfo
            psi.UseShellExecute = True
            psi.FileName = file_path
            System.Diagnostics.Process.Start(psi)

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

    End Sub

    Private Sub btn_enable_recording_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_enable_recording.Click

        If Not IsNothing(grd_tester.GetFocusedDataRow) Then

            Try

                ' Inactive rows go through a connection check before recording starts. Active rows
                ' are switched off without a check. Neither change is written to the database
                ' until it is saved.
                If grd_tester.GetFocusedDataRow.Item("active") = False Then 'Confirmed by the first test below that the flag indicator doesn't switch to true when checked; this condition was needed

                    'Try to establish communication with tester and start recording data; if it fails, set it back to false

                    If grd_tester.RowCount > 0 Then

                        If Not establish_communication_and_add_testers(True) Then
                            set_focused_tester_row_to_inactive()
                        End If

                    Else
                        MsgBox(no_selected_rows_message) 'when a new testrow is added with the "add" button, you can crash the program when clicking the "record" button.
                    End If

                Else 'Testing reveals that always coding into this loop if the check-mark is checked; and then if the flag doesn't switch to false, coding into this code block. I don't know why; may be due to the flag not changing when you click the check-mark; this condition was needed.

                    set_focused_tester_row_to_inactive()

                End If

            Catch ex As Exception

                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

            End Try

        End If

    End Sub

End Class
