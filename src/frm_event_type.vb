''' <summary>
''' Edits the qvscpr_event_type table through a grid bound to Dset_vsc_presentation. Load fills the
''' table, and save_data writes changes back through TableAdapterManager when the user picks Save,
''' Save &amp; Exit, or agrees to save while closing. The FormClosing check also cancels the close
''' when the user picks Cancel or when changes are still pending after a save attempt. Pressing
''' Delete outside cell editing asks for confirmation before removing the selected rows.
''' </summary>
Public Class frm_event_type

#Region " Private members "

    Private Sub save_data()
        'save informations here
        Try
            ' Validate and EndEdit push the pending cell edit into the dataset before UpdateAll
            ' writes it; errors are shown and logged but not rethrown, so callers must check
            ' HasChanges to learn whether saving worked.
            Me.Validate()
            Me.Qvscpr_event_typeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_presentation)

        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

#Region " Private methods "

    Private Sub frm_event_type_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Ending the edit first makes an edit still in progress count in HasChanges.
        Me.Qvscpr_event_typeBindingSource.EndEdit()
        If Me.Dset_vsc_presentation.HasChanges Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    Me.save_data()
                    ' Changes remaining here mean save_data failed, so the form stays open rather
                    ' than losing them.
                    If Me.Dset_vsc_presentation.HasChanges Then
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub frm_event_type_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Qvscpr_event_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvscpr_event_type)

        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Me.save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        Me.save_data()
        ' Close raises FormClosing, so a failed save prompts the user again.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Qvscpr_event_typeGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscpr_event_typeGridControl.ProcessGridKey
        ' Requiring no active edit lets Delete act on the text inside a cell instead of removing
        ' rows.
        If e.KeyCode = Keys.Delete And Not grd_event_type.IsEditing Then
            Select Case MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
                Case vbYes
                    grd_event_type.DeleteSelectedRows()
            End Select
        End If
    End Sub

#End Region

End Class
