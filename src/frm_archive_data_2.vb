''' <summary>
''' Archives one tester's data through a dialog. The constructor loads the tester's date range with
''' a stored procedure and shows it, setting the cut-off picker to the latest date. OK asks for
''' confirmation and a zip path, then runs the export on a background worker while a loading panel
''' shows and the same button acts as Cancel. An empty worker result saves the cut-off date for the
''' tester and closes the form; any other outcome restores the normal layout. The path and dates are
''' fields, set before the worker starts and read by it.
''' </summary>
Public Class frm_archive_data_2
    Friend WithEvents _stored_procedures As dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter
    Private _tester_id As Integer
    Private _tester_name As String
    Private _file_start_date As Date
    Private _file_end_date As Date
    Private _file_name As String
    ''' <summary>
    ''' Set only by the constructor and read only by the Load handler.
    ''' </summary>
    Private _load_failed As Boolean

    Sub New(ByVal tester_id As Integer, ByVal tester_name As String)
        MyBase.New()

        InitializeComponent()

        _stored_procedures = New dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter

        _tester_id = tester_id
        _tester_name = tester_name
        ' Both dates start as today before the query, so the text boxes and picker show today if
        ' the query leaves them unchanged.
        _file_start_date = Today
        _file_end_date = Today

        Try
            _stored_procedures.qvscs_get_min_max_date_for_tester(_tester_id, _file_start_date, _file_end_date)

            txt_tester_name.Text = _tester_name
            txt_file_start_date.Text = _file_start_date.Date
            txt_file_end_date.Text = _file_end_date.Date
            dtp_delete_data_prior_to_date.Value = _file_end_date.Date
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
            ' If the tester's date range can't be loaded, the error is logged and the dialog
            ' closes as soon as it loads.
            _load_failed = True
        End Try
    End Sub

    Private Sub frm_archive_data_2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If _load_failed Then
            Me.Close()
        End If
    End Sub

    Private Function archive_data(ByVal tester_id As Integer, ByVal from_date As Date, ByVal to_date As Date, ByVal export_file_location As String) As String
        Dim diagnostics As cls_drametro_diagnostics = New cls_drametro_diagnostics

        ' The worker is passed to the export, and its returned text becomes the worker's result,
        ' which the completion handler treats as success only when empty.
        Return diagnostics.export_diagnostics(tester_id, from_date, to_date, export_file_location, background_worker)
    End Function

    Private Sub change_visible_status_to_archiving()
        panel_loading.Visible = True
        btn_ok.Text = "Cancel"

        GroupBox1.Visible = False
        lbl_archive.Visible = False
        dtp_delete_data_prior_to_date.Visible = False
    End Sub

    Private Sub change_visible_status_to_normal()
        panel_loading.Visible = False
        btn_ok.Text = "OK"

        lbl_archive.Visible = True
        GroupBox1.Visible = True
        dtp_delete_data_prior_to_date.Visible = True
    End Sub

    Private Sub background_worker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles background_worker.DoWork
        ' The export covers the tester's earliest date through the date chosen in the picker,
        ' written to the zip path picked in the save dialog.
        e.Result = archive_data(_tester_id, _file_start_date, dtp_delete_data_prior_to_date.Value.Date, _file_name)
        ' Copying the pending flag makes e.Cancelled true on completion, so a cancelled run shows
        ' no message and just restores the layout.
        e.Cancel = background_worker.CancellationPending
    End Sub

    Private Sub background_worker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles background_worker.RunWorkerCompleted
        ' An empty result means the export succeeded. Any other text is shown to the user as the
        ' error, and the form stays open, as it does after a Cancel.
        If e.Error Is Nothing AndAlso Not e.Cancelled AndAlso "".Equals(e.Result) Then
            Try
                ' The cut-off date is stored for the tester only after an export that returned no
                ' error text.
                _stored_procedures.qvscs_update_tester_delete_fields(_tester_id, dtp_delete_data_prior_to_date.Value.Date)
                MsgBox("The tester has been archived successfully.")
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
                change_visible_status_to_normal()
            End Try
        Else
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.Message)
                error_logger.WriteErrorToFile(e.Error.Message, e.Error.StackTrace)
            ElseIf Not e.Cancelled Then
                MsgBox(e.Result)
            End If
            change_visible_status_to_normal()
        End If
    End Sub

    Private Sub timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer.Tick
        ' Each tick keeps pumping window messages for as long as the worker is busy.
        While background_worker.IsBusy
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' While an export runs, the button only requests cancellation; the worker still finishes
        ' through the completion handler.
        If background_worker.IsBusy = True Then
            background_worker.CancelAsync()
        Else
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim result As MsgBoxResult = MsgBox("Are you sure you want to archive data?", MsgBoxStyle.YesNo)

            If result = MsgBoxResult.Yes Then
                With save_file_dialog
                    .Title = "Select the file location"
                    .Filter = "Zip Files|*.zip"
                    .OverwritePrompt = True

                    ' Declining either the confirmation or the save dialog leaves the layout
                    ' unchanged and starts nothing.
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        _file_name = .FileName

                        change_visible_status_to_archiving()

                        timer.Start()

                        background_worker.RunWorkerAsync()
                    End If
                End With
            End If

            Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub
End Class
