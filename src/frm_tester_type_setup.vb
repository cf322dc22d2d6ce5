''' <summary>
''' Edits tester type rows in a grid bound to the qvsca_tester_type table, which is filled on load.
''' Changes are written back through the table adapter from either save menu item, or on close if
''' the dataset still has pending changes. Pressing Delete outside a cell edit removes the selected
''' rows. Load and save errors are shown in a message box instead of being raised.
''' </summary>
Public Class frm_tester_type_setup

    Private Sub save_data()

        Try
            ' Validate commits the focused editor's value and EndEdit commits the current row, so
            ' Update sees the latest edit.
            Me.Validate()
            Me.Qvsca_tester_typeBindingSource.EndEdit()
            ' If Update throws, the rows stay pending and HasChanges remains true, which the
            ' closing handler relies on.
            Me.Qvsca_tester_typeTableAdapter.Update(Me.Dset_vsc_presentation.qvsca_tester_type)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub frm_tester_type_setup_FormClosing(ByVal sender As Object, _
                                                  ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                Handles Me.FormClosing

        ' Flushes an in-progress row edit so that HasChanges counts it.
        Me.Qvsca_tester_typeBindingSource.EndEdit()

        If Me.Dset_vsc_presentation.HasChanges Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    Call save_data()
                    ' A failed save leaves changes pending, so the close is cancelled rather than
                    ' losing them.
                    If Me.Dset_vsc_presentation.HasChanges Then e.Cancel = True
                ' No lets the form close and discards the pending changes.
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub

    Private Sub frm_tester_type_setup_Load(ByVal sender As Object, _
                                           ByVal e As System.EventArgs) _
                Handles MyBase.Load

        Try
            Me.Qvsca_tester_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvsca_tester_type)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Qvsca_tester_typeGridControl_ProcessGridKey(ByVal sender As Object, _
                                                            ByVal e As System.Windows.Forms.KeyEventArgs) _
                Handles Qvsca_tester_typeGridControl.ProcessGridKey
        ' While a cell is being edited, Delete acts on the cell text instead of removing rows.
        If e.KeyCode = Keys.Delete And Not grd_tester_type.IsEditing Then
            grd_tester_type.DeleteSelectedRows()
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                Handles SaveToolStripMenuItem.Click

        Call save_data()

    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                Handles SaveExitToolStripMenuItem.Click

        Call save_data()
        ' Close still raises FormClosing, so a failed save prompts the user again.
        Me.Close()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub


End Class
