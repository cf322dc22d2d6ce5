''' <summary>
''' A form for editing tester field rows. On load it fills the presentation dataset's lookup tables
''' and the tester field table, filters the binding source by tester type and data stream type, and
''' splits the grid's columns across two pages. Edits stay in the dataset until save_data writes
''' them back. save_data then reloads the main form's copy of the same table, redraws its chart and
''' table, and records the update time through a stored procedure. Closing with pending changes asks
''' whether to save, and the close is cancelled if a save leaves changes behind.
''' </summary>
Public Class frm_tester_field_setup

    ''' <summary>
    ''' The owning form passed to the constructor; save_data reloads its tester field table and
    ''' redraws its chart and table.
    ''' </summary>
    Private _frm_main As frm_main
    Private _cls_drametro_xgrid_page As cls_drametro_xgrid_page
    ''' <summary>
    ''' Current grid page. The Back and Next handlers keep it between 1 and 2, and lbl_page shows
    ''' it.
    ''' </summary>
    Private _page_number As Integer

    ''' <summary>
    ''' Created in the constructor and used only by save_data to stamp the update time.
    ''' </summary>
    Dim stored_procedures As dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter

    Public Sub New(ByVal frm_main As frm_main)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _frm_main = frm_main

        stored_procedures = New dset_vsc_presentationTableAdapters.StoredProcedureTableAdapter

        _page_number = 1

    End Sub

    ''' <summary>
    ''' The four permanent columns appear on both pages, and each remaining column belongs to page 1
    ''' or page 2. Rebuilding always resets the grid to page 1.
    ''' </summary>
    Private Sub build_page_schema()

        _cls_drametro_xgrid_page = New cls_drametro_xgrid_page(grd_tester_field)

        _cls_drametro_xgrid_page.add_permenant_column("order_precedence")
        _cls_drametro_xgrid_page.add_permenant_column("group_version")
        _cls_drametro_xgrid_page.add_permenant_column("field_name")
        _cls_drametro_xgrid_page.add_permenant_column("field_description")

        _cls_drametro_xgrid_page.add_column_to_page("stream_data_type_code", 1)
        _cls_drametro_xgrid_page.add_column_to_page("data_type_count", 1)
        _cls_drametro_xgrid_page.add_column_to_page("database_data_type_code", 1)
        _cls_drametro_xgrid_page.add_column_to_page("is_lookup", 1)
        _cls_drametro_xgrid_page.add_column_to_page("event_type_code", 1)


        _cls_drametro_xgrid_page.add_column_to_page("is_constant_line", 2)
        _cls_drametro_xgrid_page.add_column_to_page("calculation_formula", 2)
        _cls_drametro_xgrid_page.add_column_to_page("is_convert_minutes_to_hours_and_minutes_field", 2)
        _cls_drametro_xgrid_page.add_column_to_page("tester_field_type_code", 2)

        _page_number = 1

        lbl_page.Text = "Page " & _page_number & " of 2"

        ' change_page(1) is called directly, because the Back handler does nothing
        ' while _page_number is already 1.
        _cls_drametro_xgrid_page.change_page(1)

    End Sub

    ''' <summary>
    ''' BASE rows and rows of the chosen tester type both pass the filter. Group 0 shows for every
    ''' stream type, Operational adds group 2, and any other stream type adds group 3.
    ''' </summary>
    Private Sub filter_tester_type(ByVal tester_type_code As String, ByVal data_stream_type As String)

        If data_stream_type.Equals("Operational") Then
            Qvscd_tester_fieldBindingSource.Filter = "tester_type_code in ('BASE', '" & tester_type_code & "') AND group_number IN (0,2)"
        Else
            Qvscd_tester_fieldBindingSource.Filter = "tester_type_code in ('BASE', '" & tester_type_code & "') AND group_number IN (0,3)"
        End If

    End Sub

    ''' <summary>
    ''' The order matters. Validate commits the active control's value, EndEdit pushes the pending
    ''' row into the table, and only then does Update write to the database. If any step throws, the
    ''' error is shown and logged and the dataset keeps its changes.
    ''' </summary>
    Private Sub save_data()

        Try

            Me.Validate()

            Me.Qvscd_tester_fieldBindingSource.EndEdit()

            Me.Qvscd_tester_fieldTableAdapter.Update(Me.Dset_vsc_presentation.qvscd_tester_field)

            _frm_main.Qvscd_tester_fieldTableAdapter.Fill(_frm_main.Dset_vsc_presentation.qvscd_tester_field)

            _frm_main.refresh_graph_and_table(_frm_main.chart_min_date, _frm_main.chart_max_date, False)

            ' Reached only when the update and refresh did not throw, so the timestamp is set only
            ' after a completed save.
            stored_procedures.qvscs_update_ethernet_data_updated_date(Date.Now)

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

    End Sub

    Private Sub frm_tester_field_setup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A row still being edited would not count in HasChanges until it is committed here.
        Me.Qvscd_tester_fieldBindingSource.EndEdit()

        If Me.Dset_vsc_presentation.HasChanges = True Then
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    ' A caught save error leaves the changes pending, so the close is stopped
                    ' rather than losing them.
                    If Me.Dset_vsc_presentation.HasChanges = True Then
                        e.Cancel = True
                    End If
                ' No closes the form without saving.
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub

    Private Sub frm_tester_field_setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Qvsca_data_typeTableAdapter.Fill(Dset_vsc_presentation.qvsca_data_type)
            Qvscpr_event_typeTableAdapter.FillBy_active(Dset_vsc_presentation.qvscpr_event_type)
            Qvsca_tester_typeTableAdapter.Fill(Dset_vsc_presentation.qvsca_tester_type)
            Qvscpr_tester_field_typeTableAdapter.Fill(Dset_vsc_presentation.qvscpr_tester_field_type)
            Qvscd_tester_fieldTableAdapter.Fill(Dset_vsc_presentation.qvscd_tester_field)

            ' A stream type must be selected first, because the filter below reads its text.
            cbox_data_stream_type.SelectedIndex = 0

            filter_tester_type(Tester_typeComboBox.SelectedValue, cbox_data_stream_type.Text)

            build_page_schema()

        Catch ex As Exception

            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)

        End Try

    End Sub

    Private Sub btn_choose_type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_choose_type.Click

        filter_tester_type(Tester_typeComboBox.SelectedValue, cbox_data_stream_type.Text)

    End Sub

    Private Sub btn_remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_remove.Click

        ' The row leaves the dataset view, and the deletion reaches the database only when
        ' save_data runs Update.
        Me.Qvscd_tester_fieldBindingSource.RemoveCurrent()

    End Sub

    Private Sub btn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add.Click

        Dim row As dset_vsc_presentation.qvscd_tester_fieldRow = Me.Dset_vsc_presentation.qvscd_tester_field.Newqvscd_tester_fieldRow

        row("tester_type_code") = Tester_typeComboBox.SelectedValue

        ' The new order is one above the last visible grid row's value. For example, a last value
        ' of 7 gives the new row 8.
        row("order_precedence") = grd_tester_field.GetDataRow(grd_tester_field.RowCount - 1).Item("order_precedence") + 1

        ' The group number matches the current filter so the added row stays visible: Operational
        ' gives 2, otherwise 3.
        If cbox_data_stream_type.Text.Equals("Operational") Then
            row("group_number") = 2
        Else
            row("group_number") = 3
        End If

        Me.Dset_vsc_presentation.qvscd_tester_field.Rows.Add(row)

    End Sub

    Private Sub Qvscd_tester_fieldGridControl_ProcessGridKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Qvscd_tester_fieldGridControl.ProcessGridKey

        Dim confirm_delete As MsgBoxResult

        ' The check is skipped while a cell editor is open, so Delete then edits text instead of
        ' removing rows.
        If e.KeyCode = Keys.Delete And Not grd_tester_field.IsEditing Then

            confirm_delete = MsgBox("Are you sure you want to delete the selected rows?", MsgBoxStyle.YesNo)

            Select Case confirm_delete

                Case MsgBoxResult.Yes

                    ' Like btn_remove, this changes only the dataset until a save.
                    grd_tester_field.DeleteSelectedRows()

            End Select

        End If

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        save_data()

    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click

        ' If the save fails, changes remain, so FormClosing asks about them again.
        save_data()
        Me.Close()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' Unsaved changes are still caught by the FormClosing prompt.
        Me.Close()

    End Sub

    Private Sub btn_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_back.Click

        ' With two pages, Back only acts from page 2, so going back always shows page 1.
        If _page_number > 1 Then

            _cls_drametro_xgrid_page.change_page(1)
            _page_number = _page_number - 1

            lbl_page.Text = "Page " & _page_number & " of 2"

        End If

    End Sub

    Private Sub btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_next.Click

        ' Next only acts from page 1, so going forward always shows page 2.
        If _page_number < 2 Then

            _cls_drametro_xgrid_page.change_page(2)
            _page_number = _page_number + 1

            lbl_page.Text = "Page " & _page_number & " of 2"

        End If

    End Sub
End Class
