Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The grids of the setup forms as a user works them: a cell edited and a row removed with the Delete
''' key (frm_tester_type_setup), lookups and column pages (frm_tester_field_setup), and the unbound tick
''' boxes of frm_tester_event_type that filter the main window's events.
''' </summary>
Public Class GridFormTests

    ''' <summary>
    ''' Each test starts on its own fresh database copy, with the settings override pointing at it,
    ''' so the rows these tests add or remove never reach another test.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub Tester_type_setup_saves_an_edited_cell_and_a_row_removed_with_the_Delete_key_but_not_while_a_cell_is_edited()
        ' With BASE already in the template (see the expected result below), adding T1 and T2
        ' gives the grid its three rows.
        add_tester_type("T1")
        add_tester_type("T2")
        Dim form As New frm_tester_type_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvsca_tester_typeGridControl
            Assert.Equal(3, form.grd_tester_type.RowCount)
            ' The row is found by the code it displays, so the step does not depend on the grid's
            ' sort order.
            Type_into(grid, Row_showing(grid, form.coltester_type_code, "T1"), form.coldescription, "Tester one")

            ' Delete in an open cell editor belongs to the editor's text.
            Dim t2 As Integer = Row_showing(grid, form.coltester_type_code, "T2")
            ' Start_editing leaves the description editor open, so the Delete that follows reaches
            ' the table's OnKeyDown while a cell is being edited.
            Dim table As DataGridView = Start_editing(grid, t2, form.coldescription)
            Press_key(grid, Keys.Delete)
            Assert.Equal(3, form.grd_tester_type.RowCount)
            ' CancelEdit then EndEdit throws away the editor's text and closes it, so the next
            ' Delete is taken by the grid rather than the editor.
            table.CancelEdit()
            table.EndEdit()

            ' With no editor open, Delete removes the focused row, taking the count from 3 to 2.
            Focus_row(grid, t2)
            Press_key(grid, Keys.Delete)
            Assert.Equal(2, form.grd_tester_type.RowCount)
            ' Answering records the text of any modal that opens and closes it with Cancel, so an
            ' empty list means saving showed no message.
            Assert.Empty(Dialogs.Answering(Sub() form.SaveToolStripMenuItem.PerformClick()))

            ' BASE stays, T1 keeps its typed description and T2 is gone; each expected string
            ' pairs the code with the description.
            Assert.Equal({"BASE|Fields common to all testers", "T1|Tester one"},
                         describe(TestDatabase.Table("SELECT tester_type_code, description FROM dbo.qvsca_tester_type ORDER BY tester_type_code")))
        Finally
            ' This runs even after a failed assertion, answering No to any save prompt so no form
            ' is left open for the next test.
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_type_setup_reports_a_removal_the_database_refuses_and_keeps_it_pending_on_closing()
        ' The tester added here is what makes the database refuse T1's removal; the message names
        ' the foreign key from qvscd_tester to qvsca_tester_type.
        add_tester("Line 1")
        Dim form As New frm_tester_type_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvsca_tester_typeGridControl
            Focus_row(grid, Row_showing(grid, form.coltester_type_code, "T1"))
            Press_key(grid, Keys.Delete)

            ' The single OK answer closes the error box, and Assert.Single below proves exactly
            ' one message showed.
            Dim reported As List(Of String) = Dialogs.Answering(Sub() form.SaveToolStripMenuItem.PerformClick(), DialogResult.OK)
            Assert.Contains("fk_qvscd_tester_qvsca_tester_type", Assert.Single(reported), StringComparison.OrdinalIgnoreCase)
            ' The refused delete leaves T1 in the database, so the count is still 1.
            Assert.Equal(1, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvsca_tester_type WHERE tester_type_code = 'T1'"))

            ' The removal is still unsaved: closing asks, and Cancel keeps the form open.
            Assert.Equal({"Do you want to save any changes?"}, Dialogs.Answering(Sub() form.Close(), DialogResult.Cancel))
            ' Cancel on the save prompt stops the close, so the form is not disposed.
            Assert.False(form.IsDisposed)
            ' Yes saves again; the refusal is reported and the form stays open with the removal.
            Assert.Equal(2, Dialogs.Answering(Sub() form.Close(), DialogResult.Yes, DialogResult.OK).Count)
            Assert.False(form.IsDisposed)
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_setup_lookups_show_descriptions_offer_only_active_event_types_and_save_the_chosen_code()
        ' With STEP inactive, the event type lookup should offer only the two active types checked
        ' below.
        TestDatabase.Execute("UPDATE dbo.qvscpr_event_type SET active = false WHERE event_type_code = 'STEP'")
        Dim main As New frm_main
        Dim form As frm_tester_field_setup = Nothing
        Try
            ' Main's data tables are filled before the field setup form is built with main.
            main.populate_data_tables()
            form = New frm_tester_field_setup(main)
            form.Show()
            Dim grid As GridControl = form.Qvscd_tester_fieldGridControl

            Dim mode As Integer = Row_showing(grid, form.colfield_name, "mode")
            ' Cell_value reads the cell's Value, which for these lookup columns is the
            ' description; the code stored in the database appears only in the query below.
            Assert.Equal("Character (1 byte)", Cell_value(grid, mode, form.colstream_data_type_code))
            Assert.Equal("Mode change", Cell_value(grid, mode, form.colevent_type_code))
            ' Choices opens the cell's drop-down editor, reads its items and cancels, so the row
            ' is left unchanged.
            Assert.Equal({"Mode change", "Alarm"}, Choices(grid, mode, form.colevent_type_code))

            ' Type_into picks Alarm by its text from the list and fails if the list does not offer
            ' it.
            Type_into(grid, Row_showing(grid, form.colfield_name, "group_version"), form.colevent_type_code, "Alarm")
            Assert.Empty(Dialogs.Answering(Sub() form.SaveToolStripMenuItem.PerformClick()))

            ' The grid shows Alarm, but the column saved is the code ALARM.
            Assert.Equal("ALARM", TestDatabase.Scalar("SELECT event_type_code FROM dbo.qvscd_tester_field WHERE field_name = 'group_version'"))
        Finally
            Close_without_saving(form, main)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_setup_pages_show_the_permanent_columns_then_the_pages_own_in_the_order_added()
        Dim main As New frm_main
        Dim form As frm_tester_field_setup = Nothing
        Try
            main.populate_data_tables()
            form = New frm_tester_field_setup(main)
            form.Show()
            ' Page 1 shows these 4 columns plus 5 of its own (9 in all), page 2 the same 4 plus 4
            ' of its own (8).
            Dim permanent() As String = {"order_precedence", "group_version", "field_name", "field_description"}
            Dim page_1() As String = permanent.Concat({"stream_data_type_code", "data_type_count", "database_data_type_code", "is_lookup", "event_type_code"}).ToArray()
            Dim page_2() As String = permanent.Concat({"is_constant_line", "calculation_formula", "is_convert_minutes_to_hours_and_minutes_field", "tester_field_type_code"}).ToArray()
            Assert.Equal(page_1, Shown_columns(form.grd_tester_field))

            ' Next stops at the last page and Back at the first.
            For Each click As Integer In {1, 2}
                ' Two clicks each way: the second proves that Next on the last page, and Back on
                ' the first, change nothing.
                form.btn_next.PerformClick()
                Assert.Equal("Page 2 of 2", form.lbl_page.Text)
                Assert.Equal(page_2, Shown_columns(form.grd_tester_field))
            Next
            For Each click As Integer In {1, 2}
                form.btn_back.PerformClick()
                Assert.Equal("Page 1 of 2", form.lbl_page.Text)
                Assert.Equal(page_1, Shown_columns(form.grd_tester_field))
            Next
        Finally
            Close_without_saving(form, main)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_setup_Delete_key_removes_the_focused_field_only_when_confirmed()
        Dim main As New frm_main
        Dim form As frm_tester_field_setup = Nothing
        Try
            main.populate_data_tables()
            form = New frm_tester_field_setup(main)
            form.Show()
            Dim grid As GridControl = form.Qvscd_tester_fieldGridControl
            ' The template holds six fields for this grid.
            Assert.Equal(6, form.grd_tester_field.RowCount)
            Focus_row(grid, Row_showing(grid, form.colfield_name, "mode"))

            ' Answering No to the confirmation leaves all six rows.
            Assert.Equal({"Are you sure you want to delete the selected rows?"}, Dialogs.Answering(Sub() Press_key(grid, Keys.Delete), DialogResult.No))
            Assert.Equal(6, form.grd_tester_field.RowCount)

            ' Yes removes the focused row, taking the count from 6 to 5.
            Assert.Equal({"Are you sure you want to delete the selected rows?"}, Dialogs.Answering(Sub() Press_key(grid, Keys.Delete), DialogResult.Yes))
            Assert.Equal(5, form.grd_tester_field.RowCount)
            ' The row is gone from the dataset's table as well, not just from the grid view.
            Assert.DoesNotContain("mode", describe(form.Dset_vsc_presentation.qvscd_tester_field, "field_name"))
        Finally
            Close_without_saving(form, main)
        End Try
    End Sub

    <Fact>
    Public Sub Event_type_ticks_are_kept_for_the_next_opening_and_all_or_none_ticked_show_every_event()
        Dim tester_id As Integer = add_tester("Line 1")
        Dim alarm As Integer = add_field("alarm_code", "event_type_code = 'ALARM'")
        ' One entry per event type: a mode entry with text RUN and an alarm entry with value 5.
        add_entries(tester_id & ", " & mode_field() & ", null, 'RUN', '2024-05-01 10:00', true",
                    tester_id & ", " & alarm & ", 5, null, '2024-05-01 10:05', true")
        Using main As New frm_main
            main.Show()
            ' The tester is set directly, and the events tab is selected, so the events grid shows
            ' this tester's two entries.
            main.drow_to_view = main.Dset_vsc_presentation.qvscd_tester.FindBytester_id(tester_id)
            main.tab_control.SelectedTab = main.tp_events

            ' Every type starts ticked; Alarm is unticked, and stays so at the next opening.
            Dim form As frm_tester_event_type = Open_event_types(main)
            ' The row index is kept and reused after reopening; the ticks below show Alarm stays
            ' in position 1.
            Dim alarm_row As Integer = Row_showing(form.Qvscpr_event_typeGridControl, form.coldescription, "Alarm")
            Assert.Equal({True, True, True}, Ticks(form))
            ' Click_cell makes the cell current before the click, and a click on the focused row's
            ' check box toggles it.
            Click_cell(form.Qvscpr_event_typeGridControl, alarm_row, form.custom_is_selected)
            form.btn_ok.PerformClick()
            Assert.Equal({"Mode change"}, Shown_events(main))
            form = Open_event_types(main)
            ' The unticked Alarm is remembered at the next opening.
            Assert.Equal({True, False, True}, Ticks(form))

            ' Ticked again, every event shows.
            Click_cell(form.Qvscpr_event_typeGridControl, alarm_row, form.custom_is_selected)
            form.btn_ok.PerformClick()
            Assert.Equal("Event Types: All", main.lbl_event_type_filter.Text)
            Assert.Equal({"Mode change", "Alarm"}, Shown_events(main))

            ' With none ticked the filter is cleared too.
            form = Open_event_types(main)
            ' Clicking each of the three rows unticks the two still ticked.
            For row As Integer = 0 To 2
                Click_cell(form.Qvscpr_event_typeGridControl, row, form.custom_is_selected)
            Next
            Assert.Equal({False, False, False}, Ticks(form))
            form.btn_ok.PerformClick()
            ' None ticked behaves like all ticked: the label reads All and both events show.
            Assert.Equal("Event Types: All", main.lbl_event_type_filter.Text)
            Assert.Equal({"Mode change", "Alarm"}, Shown_events(main))
            main.Close()
        End Using
    End Sub

#Region "Working a grid as a user"

    ''' <summary>
    ''' Single fails if the form did not open, or if an earlier one was never closed.
    ''' </summary>
    Private Shared Function Open_event_types(ByVal main As frm_main) As frm_tester_event_type
        main.btn_choose_event_types.PerformClick()
        Return Application.OpenForms.OfType(Of frm_tester_event_type)().Single()
    End Function

    ''' <summary>The event types of the main window's event grid rows.</summary>
    Private Shared Function Shown_events(ByVal main As frm_main) As String()
        ' Reads each row's description in view order, so the result follows the grid's filter and
        ' sort.
        Return Enumerable.Range(0, main.grd_events.RowCount).Select(Function(r) CStr(main.grd_events.GetDataRow(r)("description"))).ToArray()
    End Function

    ''' <summary>The Show tick of each event type row, as the grid shows it.</summary>
    Private Shared Function Ticks(ByVal form As frm_tester_event_type) As Boolean()
        Dim grid As GridControl = form.Qvscpr_event_typeGridControl
        ' The tick column is unbound, so its state is read from the table cell rather than from
        ' the data rows.
        Return Enumerable.Range(0, form.grd_event_type.RowCount).Select(Function(r) CBool(Cell_value(grid, r, form.custom_is_selected))).ToArray()
    End Function

    ''' <summary>The field names of the shown columns, left to right.</summary>
    Private Shared Function Shown_columns(ByVal view As GridView) As String()
        ' Hidden columns are dropped and the rest are ordered by VisibleIndex, so the result is
        ' the left-to-right order on screen.
        Return view.Columns.Cast(Of GridColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).Select(Function(c) c.FieldName).ToArray()
    End Function

    Private Shared Function Cell_value(ByVal grid As GridControl, ByVal row As Integer, ByVal column As GridColumn) As Object
        Dim table As DataGridView = Table_of(grid)
        ' The DataGridView indexer takes the column first, then the row.
        Return table(Table_column(table, column), row).Value
    End Function

    ''' <summary>The texts a lookup cell's drop-down offers.</summary>
    Private Shared Function Choices(ByVal grid As GridControl, ByVal row As Integer, ByVal column As GridColumn) As String()
        Dim table As DataGridView = Start_editing(grid, row, column)
        ' DirectCast throws unless the editor is a ComboBox, so this works only for lookup
        ' columns.
        Dim offered() As String = DirectCast(table.EditingControl, ComboBox).Items.Cast(Of Object)().Select(Function(item) CStr(item)).ToArray()
        table.CancelEdit()
        table.EndEdit()
        Return offered
    End Function

#End Region

End Class
