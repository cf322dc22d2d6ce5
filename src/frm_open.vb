Imports System.Windows.Forms.Cursor
Public Class frm_open

    Dim _frm_main As frm_main

    Dim _drow_to_view As dset_vsc_presentation.qvscd_testerRow

    ''' <summary>
    ''' initializes this instance of this frm.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal frm_main As frm_main)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _frm_main = frm_main

    End Sub

    ''' <summary>
    ''' opens tester, hiding the forms
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub open_tester_with_form_closing_events()

        'hide the frm_open 
        Me.Visible = False
        ' Lets the hide take effect on screen before the slow load in open_tester blocks the UI
        ' thread.
        Application.DoEvents()

        open_tester()
        ' Runs even when opening failed, because open_tester shows its own errors instead of
        ' throwing them.
        Me.Close()

    End Sub
    ''' <summary>
    ''' opens the tester in parent frm.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub open_tester()

        Cursor.Current = Cursors.WaitCursor

        Try
            _frm_main.drow_to_view = Me.grd_tester.GetFocusedDataRow()
            _frm_main.refresh_graph_and_table(Date.MinValue, Date.MinValue, True)

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Cursor.Current = Cursors.Default


    End Sub

    ''' <summary>
    ''' load qvscd_tester
    ''' </summary>
    Private Sub frm_open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            ' Tester types load first so the Tester Type lookup can show descriptions for the
            ' rows.
            Me.Qvsca_tester_typeTableAdapter.FillBy_not_in_base(Me.Dset_vsc_presentation.qvsca_tester_type)
            Me.Qvscd_testerTableAdapter.Fill(Me.Dset_vsc_presentation.qvscd_tester)

        Catch ex As SqlClient.SqlException

            ' Database errors are only logged, leaving the grid empty with no message; any other
            ' error is also shown.
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

    End Sub
   


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        open_tester_with_form_closing_events()

    End Sub
    Private Sub grd_tester_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_tester.DoubleClick

        open_tester_with_form_closing_events()

    End Sub

End Class
