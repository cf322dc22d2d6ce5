' Edits per-field tester display preferences in a DevExpress grid bound to the qvscd_tester_field
' table, where each row stores its color as an ARGB integer. On load it fills the lookup tables
' and the field table, then shows only BASE rows plus rows of the type picked in the combo box.
' Color cells are painted with their stored color and changed through a color dialog. Saving
' writes the rows back, reloads the main form's copy of the table and redraws its chart and table,
' and closing asks to save while the dataset still has changes.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Public Class frm_tester_default_field_preference
    ''' <summary>
    ''' Kept so save_data can reload the main form's table and chart after a save.
    ''' </summary>
    Private _frm_main As frm_main

    Public Sub New(ByVal frm_main As frm_main)
        InitializeComponent()

        _frm_main = frm_main
    End Sub

    Private Sub choose_color_for_current_row()

        color_dialog.AllowFullOpen = False
        color_dialog.ShowHelp = True

        Dim data_row_view As DataRowView = grd_tester_field.GetRow(grd_tester_field.FocusedRowHandle)
        ' Leaves without opening the dialog when the focused handle gives no row.
        If data_row_view Is Nothing Then Exit Sub

        ' The stored Int32 is an ARGB value; for example, -16776961 (0xFF0000FF) preselects opaque
        ' blue. A null color leaves the dialog's previous color selected.
        If Not IsDBNull(data_row_view("color")) Then color_dialog.Color = System.Drawing.Color.FromArgb(CType(data_row_view("color"), Int32))


        ' The row is written only on OK, and that write marks it modified so HasChanges sees it.
        If color_dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then data_row_view("color") = color_dialog.Color.ToArgb()

    End Sub

    Private Sub filter_tester_type(ByVal tester_type_code As String)

        ' Single quotes are doubled so the value stays a literal; for example, O'X becomes 'O''X'.
        Qvscd_tester_fieldBindingSource.Filter = "tester_type_code in ('BASE', '" & Replace(tester_type_code, "'", "''") & "')"

    End Sub

    Private Sub save_data()

        Try

            Me.Validate()
            ' Pending grid edits are committed to the DataTable first, or Update would not send
            ' them.
            Qvscd_tester_fieldBindingSource.EndEdit()
            Qvscd_tester_fieldTableAdapter.Update(Dset_vsc_presentation.qvscd_tester_field)

            'update grid in main form
            _frm_main.Qvscd_tester_fieldTableAdapter.Fill(_frm_main.Dset_vsc_presentation.qvscd_tester_field)
            ' The False argument is passed through unchanged.
            _frm_main.refresh_graph_and_table(_frm_main.chart_min_date, _frm_main.chart_max_date, False)
        Catch ex As Exception
            ' On failure the rows stay pending, so HasChanges remains true for FormClosing to
            ' check.
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try

    End Sub

    Private Sub set_color(ByVal apperance As DevExpress.Utils.AppearanceObject, ByVal the_color As Color)
        ' Back, gradient and fore colors all match, so the cell shows a solid swatch with its
        ' number hidden.
        apperance.BackColor = the_color
        apperance.BackColor2 = the_color
        apperance.ForeColor = the_color

    End Sub

    Private Sub frm_tester_field_preference_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits the row being edited so it counts in HasChanges.
        Qvscd_tester_fieldBindingSource.EndEdit()

        If Dset_vsc_presentation.HasChanges Then


            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    ' save_data catches its own errors, so remaining changes mean the save failed
                    ' and closing is cancelled.
                    If Dset_vsc_presentation.HasChanges Then e.Cancel = True
                Case MsgBoxResult.No
                    'continue as normal
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select

        End If

    End Sub

    Private Sub frm_tester_field_preference_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Qvscpr_dash_styleTableAdapter.Fill(Dset_vsc_presentation.qvscpr_dash_style)

            Qvsca_tester_typeTableAdapter.Fill(Dset_vsc_presentation.qvsca_tester_type)

            Qvscd_tester_fieldTableAdapter.FillBy_group_number_2(Dset_vsc_presentation.qvscd_tester_field)

            ' The selected value is converted implicitly to String.
            filter_tester_type(Tester_typeComboBox.SelectedValue)


        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try

    End Sub

    Private Sub btn_choose_type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_choose_type.Click

        filter_tester_type(Tester_typeComboBox.SelectedValue)

    End Sub

    Private Sub grd_tester_field_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grd_tester_field.CustomDrawCell

        If e.Column.Name.Equals("colcolor") Then

            If Not IsDBNull(e.CellValue) Then
                ' CellValue is converted implicitly to Int32.
                set_color(e.Appearance, System.Drawing.Color.FromArgb(e.CellValue))
            Else
                set_color(e.Appearance, Color.White)
            End If
        End If
    End Sub

    Private Sub btn_choose_color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_choose_color.Click
        'open a dialog box for the color picker
        choose_color_for_current_row()
    End Sub

    Private Sub grd_tester_field_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles grd_tester_field.RowCellClick

        If e.Column.Name.Equals("colcolor") Then
            ' Clicking a color cell opens the same picker as the button.
            choose_color_for_current_row()
        End If

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        save_data()
        ' Close still raises FormClosing, which asks again if the save failed.
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub grd_tester_field_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grd_tester_field.FocusedRowChanged
        ' This is rechecked on every focus change, so show_on_graph is locked only while a CHAR
        ' row is focused.
        If "CHAR".Equals(grd_tester_field.GetFocusedRowCellValue(grd_tester_field.Columns("database_data_type_code"))) Then
            grd_tester_field.Columns("show_on_graph").OptionsColumn.AllowEdit = False
        Else
            grd_tester_field.Columns("show_on_graph").OptionsColumn.AllowEdit = True
        End If
    End Sub
End Class
