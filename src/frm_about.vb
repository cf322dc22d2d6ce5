''' <summary>
''' About screen: shows the program's name, version, copyright and description (the terms of use
''' and disclaimer) as the assembly's own attributes give them, so nothing here needs editing when
''' the version changes.
''' </summary>
Public Class frm_about

    Private Sub frm_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Title falls back to the assembly name when the assembly has no title attribute.
        Me.Text = "About " & My.Application.Info.Title
        Me.lbl_product_name.Text = My.Application.Info.ProductName
        Me.lbl_version.Text = "Version " & My.Application.Info.Version.ToString
        Me.lbl_copyright.Text = My.Application.Info.Copyright
        Me.tbox_description.Text = My.Application.Info.Description
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub

End Class
