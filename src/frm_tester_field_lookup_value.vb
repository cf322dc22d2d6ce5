' Edits tester field lookup values in a grid bound to the typed dataset, with tester types and
' tester fields loaded alongside. Load fills all three tables. save_data, run from the menu items
' or when closing, pushes grid edits to the database and then calls a stored procedure with the
' current time. Closing the form asks about unsaved changes and stays open if a save leaves rows
' pending.
Imports DorsaVel.dset_vsc_presentationTableAdapters
Public Class frm_tester_field_lookup_value
    Private stored_procedures As New StoredProcedureTableAdapter

    Private Sub save_data()
        Try
            Me.Validate()
            ' Commits the grid's pending row edit so Update sees it.
            Qvsca_tester_field_lookup_valueBindingSource.EndEdit()
            Qvsca_tester_field_lookup_valueTableAdapter.Update(Dset_vsc.qvsca_tester_field_lookup_value)
            ' Runs only when Update did not throw, since an exception skips to the Catch block.
            stored_procedures.qvscs_update_ethernet_data_updated_date(Date.Now)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub frm_tester_field_lookup_value_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Ends any in-progress edit first, so HasChanges counts it.
        Qvsca_tester_field_lookup_valueBindingSource.EndEdit()
        If (Dset_vsc.HasChanges = True) Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    ' Update accepts the rows it saved, so leftover changes in this table mean
                    ' save_data failed and the form stays open.
                    If Dset_vsc.qvsca_tester_field_lookup_value.GetChanges() IsNot Nothing Then
                        e.Cancel = True
                    End If

                ' No leaves the changes unsaved and lets the form close.
                Case MsgBoxResult.No

                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub

    Private Sub frm_tester_field_lookup_value_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Qvsca_tester_typeTableAdapter.Fill(Dset_vsc.qvsca_tester_type)
            Qvsca_tester_field_lookup_valueTableAdapter.Fill(Dset_vsc.qvsca_tester_field_lookup_value)
            Qvscd_tester_fieldTableAdapter.Fill(Dset_vsc.qvscd_tester_field)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        save_data()
        ' Close raises FormClosing; if the save failed, changes remain and the user is prompted
        ' again.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Qvsca_tester_field_lookup_valueGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvsca_tester_field_lookup_valueGridControl.ProcessGridKey
        ' A Delete pressed while editing a cell edits that cell instead of deleting rows.
        If e.KeyCode = Keys.Delete And grd_tester_field_lookup_value.IsEditing = False Then
            Select Case MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    grd_tester_field_lookup_value.DeleteSelectedRows()
            End Select
        End If
    End Sub
End Class
