Public Class frm_import_diagnostics

    ' declare a private variable for the file path of the file to import
    Private _file_name As String

    ' this methodc is the constructor method. It is called when the calling form creates this instance of the from. In this method, parameters will be used to pass the file name of the file to import.
    Public Sub New(ByVal file_name As String)

        ' excute the standard form initialization code
        InitializeComponent()

        ' assign imported variables
        _file_name = file_name

    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it touches no controls; the returned string reaches
    ''' RunWorkerCompleted through e.Result.
    ''' </summary>
    Private Sub background_worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles background_worker.DoWork

        ' import tester diagnostics to the database
        Dim diagnostics As New cls_drametro_diagnostics()
        e.Result = diagnostics.import_diagnostics(_file_name, background_worker)
        e.Cancel = background_worker.CancellationPending

    End Sub

    ''' <summary>
    ''' On each tick, the first after one second, this loop pumps window messages until the worker
    ''' finishes, so the animation and Cancel button keep responding.
    ''' </summary>
    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick

        ' refresh the messagbox until operation is completed
        While background_worker.IsBusy
            Application.DoEvents()
        End While

    End Sub

    Private Sub background_worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles background_worker.RunWorkerCompleted

        ' An empty string from import_diagnostics means success; any other text is the error
        ' message shown to the user. An exception the worker threw is shown instead.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            error_logger.WriteErrorToFile(e.Error.Message, e.Error.StackTrace)
            Me.Close()
        ElseIf e.Cancelled Then
            ' btn_cancel has told the user and closed the form.
        ElseIf e.Result = "" Then
            MsgBox("The tester has been imported successfully.")
            Me.Close()
        Else
            MsgBox(e.Result)
            Me.Close()
        End If

    End Sub

    Private Sub frm_import_diagnostics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        timer.Start()
        background_worker.RunWorkerAsync()
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        background_worker.CancelAsync()
        MsgBox("The tester import has been canceled.")
        Me.Close()
    End Sub

End Class
