''' <summary>
''' Warns that database administrator rights are needed, then, if a user-override connection string
''' is set, runs a user-chosen .sql script through cls_sql, refreshes tester field preferences,
''' reports the outcome and closes the form.
''' </summary>
Public Class frm_upgrade_wizard

    Private Sub btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_next.Click
        MsgBox("This Windows user account must be an administrator to the database in order to perform the upgrade action. Please ensure that the proper permissions are granted.")
        ' An empty override skips the script step entirely; the form still closes below.
        If Not My.Settings.vscConnectionString_UserOverride.Equals("") Then
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor
            Try
                With open_file_dialog
                    .FileName = ""
                    .Filter = "SQL files (*.sql)|*.sql"
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim _sql As New cls_sql
                        ' An empty returned string means success; any other text is shown as the
                        ' error.
                        Dim _error_message As String = _sql.execute_sql_file(.FileName)
                        ' Runs even when the script reported an error.
                        _stored_procedures.qvscs_update_tester_field_preferences()
                        If Not _error_message.Equals("") Then
                            MsgBox(_error_message)
                        Else
                            MsgBox("The script was executed successfully.")
                        End If
                    End If
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            Finally
            End Try
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
        End If
        Me.Close()
    End Sub
End Class
