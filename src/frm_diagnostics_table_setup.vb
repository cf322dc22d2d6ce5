' Loads the qvscr_diagnostics_table rows into a typed dataset when the form opens and shows them
' in a DevExpress grid for editing. Changes are written back through the table adapter manager.
' Save, Save-and-exit and the closing prompt all go through save_data. Closing with unsaved
' changes asks whether to save, and the form stays open if the user cancels or if changes are
' still pending after the save.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_diagnostics_table_setup

    Private Sub save_data()
        Try
            ' Validate and EndEdit push any cell edit still in progress into the dataset, so
            ' UpdateAll does not miss the last edited value. Errors are shown and logged but not
            ' rethrown, so callers can only detect a failed save through HasChanges.
            Me.Validate()
            Me.Qvscr_diagnostics_tableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_diagnostics)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub frm_diagnostics_table_and_field_setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim iRet As Integer

        ' close out the controls that are handling data.
        Me.Qvscr_diagnostics_tableBindingSource.EndEdit()

        ' The EndEdit above makes sure an uncommitted edit counts toward HasChanges.
        If Me.Dset_vsc_diagnostics.HasChanges = True Then
            ' Display the MsgBox.
            iRet = MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
            Select Case iRet
                Case MsgBoxResult.Yes
                    save_data()
                    ' Changes still pending mean the save did not go through, so stay open.
                    If Me.Dset_vsc_diagnostics.HasChanges = True Then e.Cancel = True
                Case MsgBoxResult.No
                    ' do nothing
                Case MsgBoxResult.Cancel
                    ' don't shutdown . . .
                    e.Cancel = True
            End Select
        End If
    End Sub


    Private Sub frm_diagnostics_table_and_field_setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Qvscr_diagnostics_tableTableAdapter.Fill(Me.Dset_vsc_diagnostics.qvscr_diagnostics_table)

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
        ' Close still raises FormClosing, so if the save failed the changes remain and the user is
        ' prompted again.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Qvscr_diagnostics_tableGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscr_diagnostics_tableGridControl.ProcessGridKey
        ' Rows are deleted only when no cell is being edited, so Delete inside an editor still
        ' acts on the text. Deleted rows stay pending until a save.
        If e.KeyCode = Keys.Delete And grd_diagnostics_table.IsEditing = False Then
            Dim result As MsgBoxResult = MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
            Select Case result
                Case MsgBoxResult.Yes
                    Me.grd_diagnostics_table.DeleteSelectedRows()

            End Select
        End If
    End Sub
End Class
