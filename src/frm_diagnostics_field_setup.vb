Public Class frm_diagnostics_field_setup

    'Pre: A record is selected to be saved from record_binding_source, and record_binding_source is also valid and bound to the record_table_adapter.
    'Post: The selected record is saved to the database using the table_adapter to perfrom an insert/update query. The results are then 
    '      saved back to the record_binding_source and record_data_set.
    Private Sub save_data()
        Try
            Me.Validate()
            ' Validate commits the grid's open cell editor and EndEdit commits the current row, so
            ' UpdateAll sees the last edit.
            Me.Qvscr_diagnostics_table_where_parameterBindingSource.EndEdit()
            ' Only the where-parameter table is written; the lookup table has no adapter in the
            ' manager. On failure the message is shown and the changes stay pending.
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_diagnostics)
        Catch exception As Exception
            MsgBox(exception.Message)
        End Try
    End Sub

    'Pre: Form is being closed and the record_data_set is valid and bound to the record_table_adapter.
    'Post: Pending edits in the binding source are ended first so that the changes stored within the control are comitted back to the
    '      binding source. Then, if there are changes, the user is asked if they want to save them. Opionally, the saving process is ran.
    '      The user can choose to cancel and return to the form which cancels the form close event.
    Private Sub frm_diagnostics_field_setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Qvscr_diagnostics_table_where_parameterBindingSource.EndEdit()
        If Me.Dset_vsc_diagnostics.HasChanges Then
            Dim iresult As Integer = MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
            Select Case iresult
                Case MsgBoxResult.Yes
                    save_data()
                    If Me.Dset_vsc_diagnostics.HasChanges Then e.Cancel = True
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub frm_diagnostics_field_setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled before the grid rows so the lookup column can show table names.
        Me.Qvscr_diagnostics_tableTableAdapter.Fill(Me.Dset_vsc_diagnostics.qvscr_diagnostics_table)
        Try
            Me.Qvscr_diagnostics_table_where_parameterTableAdapter.Fill(Me.Dset_vsc_diagnostics.qvscr_diagnostics_table_where_parameter)
        Catch exception As Exception
            MsgBox(exception.Message)
            error_logger.WriteErrorToFile(exception.Message, exception.StackTrace)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        save_data()
        ' If the save failed, HasChanges is still true, so closing asks again.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Qvscr_diagnostics_table_where_parameterGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscr_diagnostics_table_where_parameterGridControl.ProcessGridKey
        ' Skipped while a cell is being edited, so Delete still removes text inside the cell.
        If e.KeyCode = Keys.Delete And Not grd_diagnostics_table_where_parameter.IsEditing Then
            'Confirm with user before deleting selection.
            Dim iresult As MsgBoxResult = MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
            Select Case iresult
                Case MsgBoxResult.Yes
                    ' Rows are only marked deleted here; the database changes on save.
                    grd_diagnostics_table_where_parameter.DeleteSelectedRows()
                Case MsgBoxResult.No

            End Select
        End If
    End Sub

End Class
