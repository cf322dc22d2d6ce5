' Shows one tester's snapshot rows: the constructor keeps the tester's ID and name, and on load
' the table adapter fills the dataset by that ID before the name is added to the label.
Partial Public Class frm_snapshot

    Private _tester_id As Integer
    Private _tester_name As String

    Public Sub New(ByVal tester_id As Integer, ByVal tester_name As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _tester_id = tester_id
        _tester_name = tester_name
    End Sub

    Private Sub frm_snapshot_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Qvscv_snapshotTableAdapter.Fill(Me.Dset_vsc_frm_snapshot.qvscv_snapshot, _tester_id)
            ' Appends, so the label's designer text stays as a prefix; skipped if the fill throws.
            lbl_tester_name.Text &= _tester_name
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile("Tester ID: " & _tester_id & vbNewLine & vbCr & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
