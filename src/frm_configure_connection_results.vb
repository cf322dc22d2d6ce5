Public Class frm_configure_connection_results

    ''' <summary>
    ''' Binds the grid to the caller's table in place of the designer's empty dataset.
    ''' </summary>
    Sub New(ByVal dtbl_connection_results As dset_vsc_presentation.dtbl_connection_resultsDataTable)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Dtbl_connection_resultsBindingSource.DataSource = dtbl_connection_results
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        ' The control box is hidden, so this button closes the dialog.
        Me.Close()
    End Sub

End Class
