' Lists the testers whose group version is flagged out of date, showing only each tester's name
' and IP address. The constructor keeps the caller's tester table and sets a row filter on its
' default view. The Load handler then binds the grid to that table and hides every other column.
' Because the filter is set on the caller's own table object, it also affects anything else bound
' to that table's default view.
Imports DevExpress.XtraGrid.Views.Grid
Public Class frm_software_out_of_date
    Private _dtbl_testers As dset_vsc_presentation.qvscd_testerDataTable

    Public Sub New(ByVal dtbl_testers As dset_vsc_presentation.qvscd_testerDataTable)
        MyBase.New()
        Me.InitializeComponent()
        _dtbl_testers = dtbl_testers
        _dtbl_testers.DefaultView.RowFilter = "group_version_out_of_date = true"

    End Sub

    Private Sub frm_software_out_of_date_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A DataTable bound as a data source is shown through its DefaultView, so the filter set
        ' in the constructor applies to this grid.
        GridControl1.DataSource = _dtbl_testers

        ' get rid of all other columns except for those we care about
        Dim column As DevExpress.XtraGrid.Columns.GridColumn
        ' Columns whose field name is neither tester_name nor ip_address fall to Case Else and are
        ' hidden, including the out-of-date flag column itself.
        For Each column In grd_testers_with_new_code.Columns
            ' grab the field name
            Select Case column.FieldName
                Case "tester_name" : column.Caption = "Tester Name" : column.Visible = True
                Case "ip_address" : column.Caption = "IP Address" : column.Visible = True
                Case Else : column.Visible = False
            End Select
        Next column


    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
