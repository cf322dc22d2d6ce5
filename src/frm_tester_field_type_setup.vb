''' <summary>
''' Edits the tester field type table in a grid. On load, the table adapter fills that table in the
''' dataset, and the grid edits its rows through the binding source. save_data commits the pending
''' edit and writes every dataset change back through the table adapter manager. The menu items
''' save, close, or do both. Closing asks about unsaved changes and stays open on Cancel or a failed
''' save. Delete removes the selected rows after a prompt; they reach the database only on the next
''' save.
''' </summary>
Public Class frm_tester_field_type_setup

    'save data to database 
    Private Sub save_data()
        Try
            ' Validate pushes the focused cell's value before EndEdit commits the current row, so
            ' the last typed value is included in UpdateAll.
            Me.Validate()
            Me.Qvscpr_tester_field_typeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_presentation)

        Catch ex As Exception
            ' Errors are shown and logged but not rethrown, so callers cannot tell that the save
            ' failed.
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    'save button
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    'save and exit button
    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        save_data()
        ' Even if the save failed, closing goes through FormClosing, which sees the pending
        ' changes and prompts again.
        Me.Close()
    End Sub

    'exit button
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub frm_tester_field_type_setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Ending the edit first makes a row still being typed count in HasChanges.
        Me.Qvscpr_tester_field_typeBindingSource.EndEdit()

        If Me.Dset_vsc_presentation.HasChanges() = True Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    ' A failed save leaves changes pending, so keep the form open.
                    If Me.Dset_vsc_presentation.HasChanges() = True Then
                        e.Cancel = True
                    End If
                ' No closes the form and drops the pending changes.
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    'event handler for form load - fill the grid
    Private Sub frm_tester_field_type_setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'load the tester_field_type table
            Me.Qvscpr_tester_field_typeTableAdapter.Fill(Me.Dset_vsc_presentation.qvscpr_tester_field_type)

        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub Qvscpr_tester_field_typeGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscpr_tester_field_typeGridControl.ProcessGridKey
        'delete selected row(s)
        If e.KeyCode = Keys.Delete And grd_tester_field_type.IsEditing = False Then
            Dim result As MsgBoxResult
            result = MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)
            Select Case result
                Case MsgBoxResult.Yes
                    grd_tester_field_type.DeleteSelectedRows()
            End Select
        End If
    End Sub
End Class
