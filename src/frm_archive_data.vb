''' <summary>
''' Fills the tester table when the form loads and shows it in a grid; the user then picks a row,
''' whose id and name go to frm_archive_data_2, which opens as this form closes. Any load failure is
''' shown in a message box and logged rather than rethrown.
''' </summary>
Public Class frm_archive_data

    Private Sub frm_archive_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Qvscd_testerTableAdapter.Fill(Me.Dset_vsc_presentation.qvscd_tester)
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        If Not IsNothing(Me.grd_tester.GetFocusedDataRow) Then
            ' CInt and CStr throw here if the focused row's tester_id or tester_name is DBNull.
            Dim new_frm_archive_data_2 As frm_archive_data_2 = New frm_archive_data_2(CInt(Me.grd_tester.GetFocusedDataRow.Item("tester_id")), CStr(Me.grd_tester.GetFocusedDataRow.Item("tester_name")))
            new_frm_archive_data_2.Show()
            Me.Close()
        Else
            MsgBox("There are no testers selected.")
        End If
    End Sub

End Class
