' Provides a form for editing one tester's per-field display preferences, such as colour and
' whether a field shows on the graph. Load fills the local dataset with dash styles, the tester,
' its fields and its preferences for one group version. The grid binds to the preference rows and
' pulls description, order and data type for each row from the matching tester field row. Saving
' writes every pending edit back through the table adapter manager, then refills the main form's
' preference table and redraws its graph and table. FormClosing relies on the dataset's HasChanges
' flag to tell whether a save succeeded.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class frm_tester_field_preferences

    ''' <summary>
    ''' Kept so save_data can refill the main form's preference table and redraw it with the main
    ''' form's current chart date range.
    ''' </summary>
    Private _frm_main As frm_main
    Private _tester_id As Integer
    Private _tester_name As String
    ''' <summary>
    ''' Passed to both Load queries together with the tester id to limit fields and preferences to
    ''' one group version.
    ''' </summary>
    Private _group_version As Integer


    Public Sub New(ByVal frm_main As frm_main, ByVal tester_id As Integer, ByVal tester_name As String, ByVal group_version As Integer)
        InitializeComponent()
        _frm_main = frm_main
        _tester_id = tester_id
        _tester_name = tester_name
        _group_version = group_version
    End Sub

    ''' <summary>
    ''' Preselects the focused row's stored colour when it is not null. The row is changed only when
    ''' the dialog returns OK, so Cancel leaves the old value, including DBNull. AllowFullOpen False
    ''' keeps the custom colour panel from opening.
    ''' </summary>
    Private Sub choose_color_for_current_row()
        color_dialog.AllowFullOpen = False
        color_dialog.ShowHelp = True


        Dim dr As DataRowView = CType(grd_tester_field_preference.GetRow(grd_tester_field_preference.FocusedRowHandle), DataRowView)

        If (Not IsDBNull(dr("color"))) Then
            color_dialog.Color = System.Drawing.Color.FromArgb(dr("color"))
        End If

        Dim result As DialogResult = color_dialog.ShowDialog()
        If result = DialogResult.OK Then
            dr("color") = color_dialog.Color.ToArgb ' store integer representation of color rather than the whole object
        End If
    End Sub

    ''' <summary>
    ''' Keeps BASE rows plus the given type. Single quotes are doubled so the value stays inside the
    ''' filter literal, so A'B becomes 'A''B'.
    ''' </summary>
    Private Sub filter_tester_type(ByVal tester_type_code As String)
        Qvscd_tester_field_preferenceBindingSource.Filter = "tester_type_code in ('BASE', '" & Replace(tester_type_code, "'", "''") & "')"
    End Sub

    ''' <summary>
    ''' Back colour, gradient colour and text colour are all set to one colour, so the cell draws as
    ''' a solid swatch with its number hidden.
    ''' </summary>
    Private Sub set_color(ByVal apperance As DevExpress.Utils.AppearanceObject, ByVal the_color As System.Drawing.Color)
        apperance.BackColor = the_color
        apperance.BackColor2 = the_color
        apperance.ForeColor = the_color
    End Sub

    ''' <summary>
    ''' Validate and the two EndEdit calls push pending editor and binding values into the dataset
    ''' before UpdateAll writes it. If anything throws, the error is shown and logged and the
    ''' dataset keeps its changes, which FormClosing checks.
    ''' </summary>
    Private Sub save_data()
        Try
            Me.Validate()
            Me.Qvscd_testerBindingSource.EndEdit()
            Me.Qvscd_tester_field_preferenceBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Dset_vsc_presentation)

            'A hack so the new field prefernces show up on the graph and table - need to force a refresh from database
            'Tried a local update, but couldn't get them to show up
            _frm_main.Qvscd_tester_field_preferenceTableAdapter.Fill(_frm_main.Dset_vsc_presentation.qvscd_tester_field_preference)
            ' The main form is redrawn with its own current min and max dates, so its visible
            ' range stays the same.
            _frm_main.refresh_graph_and_table(_frm_main.chart_min_date, _frm_main.chart_max_date, False)
        Catch ex As Exception
            MsgBox(ex.Message())
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub frm_tester_field_preferences_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Qvscd_tester_field_preferenceBindingSource.EndEdit() 'force current row value from control into underlying binding - binding is only currently pushed to datatable when you navigate to a new row - swtich to a new record in another table etc - this also does that event. That forces the change handler to run.
        If Me.Dset_vsc_presentation.HasChanges Then


            ' Yes saves and closes only if the save cleared HasChanges. No closes and drops the
            ' edits. Cancel keeps the form open.
            Select Case MsgBox("Do you want to save any changes?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    save_data()
                    If Me.Dset_vsc_presentation.HasChanges Then
                        'save failed - keep the form open so the edits are not lost
                        e.Cancel = True
                    End If
                Case MsgBoxResult.No
                    'don't save
                Case MsgBoxResult.Cancel
                    'don't close
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub frm_tester_field_preferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Qvscpr_dash_styleTableAdapter.Fill(Dset_vsc_presentation.qvscpr_dash_style)

            'THIS TESTER MUST BE DISPLAYED WHEN FIRST LOAD FRM_TESTER_FIELD_PREFERENCES
            Qvscd_testerTableAdapter.FillBy_tester_id(Dset_vsc_presentation.qvscd_tester, _tester_id)

            ' The domain name chooses between two query pairs. Both filter by tester id and group
            ' version, and fields and preferences always come from the same variant.
            If (get_domain.Equals("ZALTADOR")) Then 'pass variable to zaltador version that allows inactive fields
                Me.Qvscd_tester_fieldTableAdapter.FillBy_by_tester_id_and_group_version(Dset_vsc_presentation.qvscd_tester_field, _tester_id, _group_version)
                Me.Qvscd_tester_field_preferenceTableAdapter.FillBy_tester_id_and_group_version(Me.Dset_vsc_presentation.qvscd_tester_field_preference, _tester_id, _group_version)
            Else
                Me.Qvscd_tester_fieldTableAdapter.FillBy_normal_only_group_version_and_tester_id(Dset_vsc_presentation.qvscd_tester_field, _tester_id, _group_version)
                Me.Qvscd_tester_field_preferenceTableAdapter.FillBy_normal_only_group_version_and_tester_id(Dset_vsc_presentation.qvscd_tester_field_preference, _tester_id, _group_version)
            End If


            ' Set only when every fill above succeeded, because an exception jumps straight to the
            ' catch.
            lbl_tester_name.Text = _tester_name
        Catch ex As Exception
            MsgBox(ex.Message)
            error_logger.WriteErrorToFile(ex.Message, ex.StackTrace)
        End Try


    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        save_data()
    End Sub

    Private Sub SaveExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveExitToolStripMenuItem.Click
        ' If the save fails, HasChanges stays true, so Close brings up the save prompt again in
        ' FormClosing.
        save_data()
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the colcolor column is painted. A stored ARGB integer becomes its colour, and a null
    ''' cell is painted white.
    ''' </summary>
    Private Sub grd_tester_field_preference_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grd_tester_field_preference.CustomDrawCell
        If e.Column.Name.Equals("colcolor") Then
            If Not IsDBNull(e.CellValue) Then
                set_color(e.Appearance, System.Drawing.Color.FromArgb(e.CellValue))
            Else
                set_color(e.Appearance, System.Drawing.Color.White)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each unbound column is found by looking up the row's tester_field_id in qvscd_tester_field,
    ''' so id 17 gives the filter "tester_field_id = 17". The first match supplies the value, so
    ''' every preference needs its tester field row already loaded. Only reads are handled, so these
    ''' columns never write back.
    ''' </summary>
    Private Sub grd_tester_field_preference_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grd_tester_field_preference.CustomUnboundColumnData
        If e.Column.FieldName.Equals("unbound_tester_field_description") And e.IsGetData Then
            Dim dr1 As DataRow = Me.grd_tester_field_preference.GetDataRow(e.RowHandle)
            Dim rows() As DataRow = Dset_vsc_presentation.qvscd_tester_field.Select("tester_field_id = " & dr1("tester_field_id"))
            e.Value = rows(0)("field_description")
        ElseIf e.Column.FieldName.Equals("unbound_order_precendence") And e.IsGetData Then
            Dim dr1 As DataRow = Me.grd_tester_field_preference.GetDataRow(e.RowHandle)
            Dim rows() As DataRow = Dset_vsc_presentation.qvscd_tester_field.Select("tester_field_id = " & dr1("tester_field_id"))
            e.Value = rows(0)("order_precedence")
        ElseIf e.Column.FieldName.Equals("unbound_database_data_type_code") And e.IsGetData Then
            Dim dr1 As DataRow = Me.grd_tester_field_preference.GetDataRow(e.RowHandle)
            Dim rows() As DataRow = Dset_vsc_presentation.qvscd_tester_field.Select("tester_field_id = " & dr1("tester_field_id"))
            e.Value = rows(0)("database_data_type_code")

        End If

    End Sub

    ''' <summary>
    ''' Clicks on any other column are ignored here. The dialog edits the focused row.
    ''' </summary>
    Private Sub grd_tester_field_preference_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles grd_tester_field_preference.RowCellClick
        If e.Column.Name.Equals("colcolor") Then
            choose_color_for_current_row()
        End If
    End Sub

    Private Sub grd_tester_field_preference_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grd_tester_field_preference.FocusedRowChanged
        ' Depends on the unbound data type lookup above. A null or non-CHAR value leaves
        ' show_on_graph editable, and this is checked again each time focus moves.
        If "CHAR".Equals(grd_tester_field_preference.GetFocusedRowCellValue(grd_tester_field_preference.Columns("unbound_database_data_type_code"))) Then
            grd_tester_field_preference.Columns("show_on_graph").OptionsColumn.AllowEdit = False
        Else
            grd_tester_field_preference.Columns("show_on_graph").OptionsColumn.AllowEdit = True
        End If
    End Sub
End Class
