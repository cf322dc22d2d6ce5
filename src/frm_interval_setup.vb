' Loads interval rows into an editable grid and writes the user's changes back to the database.
' Load fills the shared dataset table, and every save path goes through save_data. Closing the
' form checks that same dataset for unsaved changes. Errors are shown to the user and logged
' rather than rethrown.
Imports DevExpress.Utils
Public Class frm_interval_setup
    Private stored_procedures As New dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter

    Private Sub save_data()
        ' Save data

        Try
            ' Validate and EndEdit push any in-progress cell edit into the dataset first, so
            ' UpdateAll does not miss the last edit.
            Me.Validate()
            Me.Qvsca_intervalBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_presentation)
            ' The updated-date stamp runs only when UpdateAll did not throw.
            stored_procedures.qvscs_update_ethernet_data_updated_date(Now)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub frm_interval_setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' EndEdit runs first so that HasChanges also sees an edit still pending in the binding
        ' source.
        Me.Qvsca_intervalBindingSource.EndEdit()
        If Me.Dset_vsc_presentation.HasChanges Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    Call save_data()
                    ' If save_data failed, the changes remain, so the close is cancelled and the
                    ' unsaved data is kept.
                    If Me.Dset_vsc_presentation.HasChanges Then e.Cancel = True
                Case MsgBoxResult.No

                Case MsgBoxResult.Cancel
                    e.Cancel = True

            End Select
        End If
    End Sub

    Private Sub frm_interval_setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Qvsca_intervalTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_interval)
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
        ' If the save failed, the close prompt runs again because the dataset still has changes.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

#Region "Grid Key Press"

    Private Sub Qvsca_intervalGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvsca_intervalGridControl.ProcessGridKey
        ' Delete is ignored while a cell is being edited, so the key edits text there. Deleted
        ' rows only leave the database on the next save.
        If e.KeyCode = Keys.Delete And grd_interval.IsEditing = False Then
            Select Case MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    grd_interval.DeleteSelectedRows()

            End Select
        End If
    End Sub

#End Region
End Class
