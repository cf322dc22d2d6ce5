''' <summary>
''' Lets the user export one tester's diagnostics for a date range to a chosen zip file, running the
''' export on a background worker. The OK button either asks for a file and starts the worker or,
''' while the worker is busy, asks it to cancel. DoWork passes the worker itself to
''' export_diagnostics, and RunWorkerCompleted reports the outcome and then closes the form.
''' _filename and _tester_id must be set before the worker starts, because DoWork reads them.
''' </summary>
Public Class frm_export_diagnotics_date_range
#Region "Variable Declarations"
    Private _filename As String
    Private _tester_id As Integer
#End Region
#Region "Constructor"
    Public Sub New(ByVal tester_id As Integer, ByVal from_date As Date, ByVal to_date As Date)
        Me.InitializeComponent()
        _filename = ""
        _tester_id = tester_id
        Me.de_min_date.DateTime = from_date
        Me.de_max_date.DateTime = to_date
    End Sub
#End Region
#Region "Export setting"
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' While an export runs, this button acts as Cancel; CancelAsync only sets
        ' CancellationPending, which the export sees through the worker passed to it.
        If Me.background_worker.IsBusy Then
            Me.background_worker.CancelAsync()
        Else
            With Me.save_file_dialog
                .Title = "Select the file location"
                .Filter = "Zip Files|*.zip"
                .OverwritePrompt = True
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    _filename = .FileName
                    Me.panel_loading.Visible = True
                    Me.btn_ok.Text = "Cancel"
                    Me.timer.Start()
                    Me.background_worker.RunWorkerAsync()
                End If
            End With
        End If
    End Sub
    Private Sub background_worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles background_worker.DoWork
        Dim diagnostics As New cls_drametro_diagnostics
        e.Result = diagnostics.export_diagnostics(_tester_id, Me.de_min_date.DateTime, Me.de_max_date.DateTime, _filename, Me.background_worker)
        ' A cancel requested at any point before the export returns still marks the run as
        ' cancelled, so no result message is shown.
        e.Cancel = Me.background_worker.CancellationPending

    End Sub
    Private Sub background_worker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles background_worker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MsgBox("The tester could not be exported: " & e.Error.Message)
        ElseIf e.Cancelled Then
            ' Cancel stopped the export before its next table; the zip keeps the tables saved so far.
        ElseIf Not "".Equals(e.Result) Then
            ' export_diagnostics returns "" on success and otherwise the error message.
            MsgBox(e.Result)
        Else
            MsgBox("The tester has been exported successfully.")
        End If
        ' The form closes after every outcome, including errors and cancellation.
        Me.Close()
    End Sub
#End Region
#Region "Graphical"
    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick
        ' Pumps messages until the worker finishes, so one tick stays in this loop for the whole
        ' export.
        While Me.background_worker.IsBusy
            Application.DoEvents()
        End While
    End Sub
#End Region
End Class
