Imports DevExpress.XtraGrid

''' <summary>
''' The Admin menu's setup screens, each worked through its own form as a user does (load, edit, save,
''' the rows read back from the database), and the choice of the database from the user's site on a
''' first start on the domain.
''' </summary>
Public Class AdminScreenTests

    ''' <summary>
    ''' The constructor writes this date to ethernet_data_updated_date, so a test can prove that a
    ''' save moved the date on by comparing the stored date against it.
    ''' </summary>
    Private Const old_date As String = "2000-01-01"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on a fresh database with
    ''' ZT9000 and its single group-2 field added and the updated date set back.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
        ' A type of its own, with one operational field, so the screens that leave BASE out have one to show.
        TestDatabase.Execute("INSERT INTO dbo.qvsca_tester_type (tester_type_code, description, active) VALUES ('ZT9000', 'ZT 9000', true)")
        ' The field is in group 2, not BASE's group 0. This is why the Snapshot list in the tester
        ' field test shows only the six BASE rows for ZT9000.
        TestDatabase.Execute("INSERT INTO dbo.qvscd_tester_field (tester_type_code, field_name, field_description, order_precedence, data_type_count, stream_data_type_code, database_data_type_code, group_version, tester_field_type_code, group_number) " &
                             "VALUES ('ZT9000', 'temperature', 'Temperature', 7, 1, 'SIGNED', 'LONG', 0, 'NORMAL', 2)")
        TestDatabase.Execute("UPDATE dbo.qvsca_settings SET ethernet_data_updated_date = '" & old_date & "'")
    End Sub

    <Fact>
    Public Sub Tester_type_setup_saves_a_type_typed_in_the_new_row()
        Dim form As New frm_tester_type_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvsca_tester_typeGridControl
            ' The grid's row count includes the new-item row, hence the minus one, leaving two
            ' types, one of them ZT9000.
            Assert.Equal(2, Table_of(grid).RowCount - 1)

            ' Row index 2 is the new-item row after the two existing types, so typing there adds a
            ' type.
            Type_into(grid, 2, form.coltester_type_code, "ZT5000")
            Type_into(grid, 2, form.coldescription, "ZT 5000")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal("ZT 5000", TestDatabase.Scalar("SELECT description FROM dbo.qvsca_tester_type WHERE tester_type_code = 'ZT5000'"))
            ' No value is typed for active, so True shows that a new type is stored active by
            ' default.
            Assert.Equal(True, TestDatabase.Scalar("SELECT active FROM dbo.qvsca_tester_type WHERE tester_type_code = 'ZT5000'"))
        Finally
            ' This sits in Finally, so a failed assertion still closes the form before the next
            ' test.
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Event_type_setup_deletes_with_the_Delete_key_after_asking_and_closing_asks_to_save()
        TestDatabase.Execute("INSERT INTO dbo.qvscpr_event_type (event_type_code, description, active) VALUES ('SPARE', 'Spare', true)")
        Dim form As New frm_event_type
        Try
            form.Show()
            Dim grid As GridControl = form.Qvscpr_event_typeGridControl
            ' The test inserts SPARE itself, so the delete never touches the seeded event types.
            Focus_row(grid, Row_showing(grid, form.colevent_type_code, "SPARE"))

            ' The returned list holds the dialog texts shown while the key press ran, each
            ' answered Yes. A single entry means exactly one confirmation was asked.
            Dim asked As List(Of String) = Dialogs.Answering(Sub() Press_key(grid, Keys.Delete), DialogResult.Yes)
            Assert.Equal({"Are you sure you want to delete the selected rows?"}, asked)
            ' Three rows remain on screen, matching the three rows counted in the database once
            ' the close has saved.
            Assert.Equal(3, form.grd_event_type.RowCount)

            ' The deletion is not saved yet, so closing must ask to save. Answering Yes is what
            ' writes the delete that the counts below confirm.
            asked = Dialogs.Answering(Sub() form.Close(), DialogResult.Yes)
            Assert.Equal({"Do you want to save any changes?"}, asked)
            Assert.True(form.IsDisposed)
            Assert.Equal(0, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscpr_event_type WHERE event_type_code = 'SPARE'"))
            Assert.Equal(3, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscpr_event_type"))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_setup_adds_a_snapshot_field_to_the_chosen_type_pages_its_columns_and_marks_the_definitions_updated()
        Dim main As New frm_main
        Dim form As frm_tester_field_setup = Nothing
        Try
            ' The field setup form is built with main and works against main's data set, so main's
            ' tables are loaded first. A later assertion checks that the saved field reached
            ' main's data set.
            main.populate_data_tables()
            form = New frm_tester_field_setup(main)
            form.Show()
            ' The columns are split over two pages, and the form opens on the first.
            Assert.Equal("Page 1 of 2", form.lbl_page.Text)

            form.Tester_typeComboBox.SelectedValue = "ZT9000"
            form.cbox_data_stream_type.Text = "Snapshot"
            form.btn_choose_type.PerformClick()
            ' The BASE fields (group 0) only: the type's field is operational.
            Assert.Equal(6, form.grd_tester_field.RowCount)

            ' The added row takes index 6, after the six BASE rows.
            form.btn_add.PerformClick()
            Assert.Equal(7, form.grd_tester_field.RowCount)
            Type_into(form.Qvscd_tester_fieldGridControl, 6, form.colfield_name, "peak_load")
            ' The combo shows a description, but the save stores the code, LONG, as the assertion
            ' below expects.
            Type_into(form.Qvscd_tester_fieldGridControl, 6, form.colstream_data_type_code, "Long integer (4 bytes)")
            form.btn_next.PerformClick()
            Assert.Equal("Page 2 of 2", form.lbl_page.Text)
            Assert.False(form.colstream_data_type_code.Visible)
            Assert.True(form.colcalculation_formula.Visible)
            Assert.True(form.colfield_name.Visible)
            ' The field type column appears only on page 2, so the test has to page forward to set
            ' it.
            Type_into(form.Qvscd_tester_fieldGridControl, 6, form.coltester_field_type_code, "Normal")
            form.btn_back.PerformClick()
            Assert.Equal("Page 1 of 2", form.lbl_page.Text)
            Assert.True(form.colstream_data_type_code.Visible)
            Assert.False(form.colcalculation_formula.Visible)

            ' In the saved row, group 3 comes from choosing the Snapshot stream type, and NORMAL
            ' from the Normal description.
            form.SaveToolStripMenuItem.PerformClick()

            Dim saved As DataTable = TestDatabase.Table("SELECT tester_type_code, group_number, order_precedence, stream_data_type_code, tester_field_type_code FROM dbo.qvscd_tester_field WHERE field_name = 'peak_load'")
            ' group_number and order_precedence come back as Short, so they are widened to
            ' Integer; otherwise they would not equal the Integer literals in the expected array.
            Assert.Equal({"ZT9000", 3, 7, "LONG", "NORMAL"}, saved.Rows(0).ItemArray.Select(Function(v) CObj(If(TypeOf v Is Short, CInt(v), v))).ToArray())
            Assert.Equal(1, main.Dset_vsc_presentation.qvscd_tester_field.Select("field_name = 'peak_load'").Length)
            ' Saving a field definition must push ethernet_data_updated_date past old_date.
            Assert.True(CDate(TestDatabase.Scalar("SELECT ethernet_data_updated_date FROM dbo.qvsca_settings")) > CDate(old_date))

            ' Removed and saved again, the field is gone.
            Focus_row(form.Qvscd_tester_fieldGridControl, 6)
            ' Removing the row and then Save & Exit deletes it from the database and disposes the
            ' form.
            form.btn_remove.PerformClick()
            form.SaveExitToolStripMenuItem.PerformClick()
            Assert.True(form.IsDisposed)
            Assert.Equal(0, TestDatabase.Scalar("SELECT count(*) FROM dbo.qvscd_tester_field WHERE field_name = 'peak_load'"))
        Finally
            ' Both forms are closed even after a failure. form is still Nothing if its constructor
            ' threw.
            Close_without_saving(form, main)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_type_setup_saves_a_new_type()
        Dim form As New frm_tester_field_type_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvscpr_tester_field_typeGridControl
            ' Row 2 is the new-item row after the two existing field types.
            Type_into(grid, 2, form.coltester_field_type_code, "HIDDEN")
            Type_into(grid, 2, form.coldescription, "Hidden")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal("Hidden", TestDatabase.Scalar("SELECT description FROM dbo.qvscpr_tester_field_type WHERE tester_field_type_code = 'HIDDEN'"))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Event_type_setup_saves_an_edited_description()
        Dim form As New frm_event_type
        Try
            form.Show()
            Dim grid As GridControl = form.Qvscpr_event_typeGridControl
            Type_into(grid, Row_showing(grid, form.colevent_type_code, "ALARM"), form.coldescription, "Tester alarm")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal("Tester alarm", TestDatabase.Scalar("SELECT description FROM dbo.qvscpr_event_type WHERE event_type_code = 'ALARM'"))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Interval_setup_saves_a_new_interval_and_marks_the_definitions_updated()
        Dim form As New frm_interval_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvsca_intervalGridControl
            ' Row 5 is the new-item row after the five existing intervals. The value is typed as
            ' the text "2" and must come back as the number 2.
            Type_into(grid, 5, form.colinterval_code, "2MINUTE")
            Type_into(grid, 5, form.coldescription, "Every 2 minutes")
            Type_into(grid, 5, form.colvalue, "2")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal(2, TestDatabase.Scalar("SELECT value FROM dbo.qvsca_interval WHERE interval_code = '2MINUTE'"))
            Assert.True(CDate(TestDatabase.Scalar("SELECT ethernet_data_updated_date FROM dbo.qvsca_settings")) > CDate(old_date))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Tester_field_lookup_values_saves_a_value_under_the_chosen_field_and_marks_the_definitions_updated()
        Dim form As New frm_tester_field_lookup_value
        Try
            form.Show()
            Dim fields As GridControl = form.Qvscd_tester_fieldGridControl
            ' Focusing the Mode field makes the lower grid show that field's lookup values, which
            ' are empty at first.
            Focus_row(fields, Row_showing(fields, form.colfield_description, "Mode"))
            Dim values As GridControl = form.Qvsca_tester_field_lookup_valueGridControl
            Assert.Equal(0, form.grd_tester_field_lookup_value.RowCount)

            ' The value is typed into row 0 of an empty grid, so it becomes a new lookup value for
            ' the focused field.
            Type_into(values, 0, form.collookup_value, "1")
            Type_into(values, 0, form.colreturn_value, "RUN")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal(61, TestDatabase.Scalar("SELECT tester_field_id FROM dbo.qvsca_tester_field_lookup_value WHERE lookup_value = '1' AND return_value = 'RUN'"))
            Assert.True(CDate(TestDatabase.Scalar("SELECT ethernet_data_updated_date FROM dbo.qvsca_settings")) > CDate(old_date))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Default_tester_field_preferences_saves_colour_thickness_dash_and_shows_and_refreshes_the_main_window()
        Dim main As New frm_main
        Dim form As frm_tester_default_field_preference = Nothing
        Try
            main.populate_data_tables()
            form = New frm_tester_default_field_preference(main)
            form.Show()
            Dim grid As GridControl = form.Qvscd_tester_fieldGridControl
            Dim row As Integer = Row_showing(grid, form.colfield_description, "Temperature")
            Focus_row(grid, row)

            ' The dialog is answered from inside: Red is set on the form's color_dialog before OK,
            ' so the form takes it as the user's pick.
            Dialogs.Answering(Sub() form.btn_choose_color.PerformClick(),
                              New Action(Of Form)(Sub(dialog)
                                                      form.color_dialog.Color = Color.Red
                                                      dialog.DialogResult = DialogResult.OK
                                                  End Sub))
            Type_into(grid, row, form.colline_thickness, "4")
            Type_into(grid, row, form.coldash_style_code, "Dash")
            ' A click toggles show_on_graph. The expected True for show_on_graph and False for
            ' show_on_table follow from that one click.
            Click_cell(grid, row, form.colshow_on_graph)
            form.SaveToolStripMenuItem.PerformClick()

            Dim saved As DataRow = TestDatabase.Table("SELECT color, line_thickness, dash_style_code, show_on_graph, show_on_table FROM dbo.qvscd_tester_field WHERE field_name = 'temperature'").Rows(0)
            ' The colour is stored as the text of its ARGB integer, and the dash style shown as
            ' Dash is stored as the code DASH.
            Assert.Equal({CObj(Color.Red.ToArgb().ToString()), 4, "DASH", True, False}, saved.ItemArray)
            ' The save must also refresh main's copy of the field, not only the database row.
            Assert.Equal("DASH", main.Dset_vsc_presentation.qvscd_tester_field.Select("field_name = 'temperature'")(0)("dash_style_code"))
        Finally
            Close_without_saving(form, main)
        End Try
    End Sub

    <Fact>
    Public Sub Diagnostics_table_setup_saves_a_new_table()
        Dim form As New frm_diagnostics_table_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvscr_diagnostics_tableGridControl
            ' Row 3 is the new-item row after the three existing diagnostics tables.
            Type_into(grid, 3, form.coltable_name, "qvscd_tester_field")
            Type_into(grid, 3, form.colsort_order, "4")
            form.SaveToolStripMenuItem.PerformClick()

            ' sort_order is typed as "4" and must come back as the number 4.
            Assert.Equal(4, TestDatabase.Scalar("SELECT sort_order FROM dbo.qvscr_diagnostics_table WHERE table_name = 'qvscd_tester_field'"))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub Diagnostics_field_setup_saves_a_where_parameter_of_a_chosen_table()
        Dim form As New frm_diagnostics_field_setup
        Try
            form.Show()
            Dim grid As GridControl = form.Qvscr_diagnostics_table_where_parameterGridControl
            ' The column shows table names, but the save stores the chosen table's id, which the
            ' assertion below reads back.
            Type_into(grid, 5, form.coldiagnostics_table_id, "qvscd_tester")
            Type_into(grid, 5, form.colfield_name, "tester_type_code")
            Type_into(grid, 5, form.colsort_order, "2")
            form.SaveToolStripMenuItem.PerformClick()

            Assert.Equal(1, TestDatabase.Scalar("SELECT diagnostics_table_id FROM dbo.qvscr_diagnostics_table_where_parameter WHERE field_name = 'tester_type_code'"))
        Finally
            Close_without_saving(form)
        End Try
    End Sub

    <Fact>
    Public Sub The_site_in_the_users_name_picks_the_database_and_a_name_without_one_is_reported()
        ' The test changes a process-wide variable and saved user settings, so both are kept here
        ' and restored in Finally.
        Dim saved_override As String = My.Settings.vscConnectionString_UserOverride
        Dim saved_site As String = Environment.GetEnvironmentVariable("ADSYSTEMINFO_SITE")
        Try
            Environment.SetEnvironmentVariable("ADSYSTEMINFO_SITE", "UK")
            ' With site UK no dialog appears. A new MySettings instance reads the stored settings,
            ' so the override must have been saved, not only set in memory.
            Assert.Empty(Dialogs.Answering(AddressOf set_database_string_based_on_users_site))
            Assert.Equal("Data Source=sql-uk.example;Initial Catalog=VirtualStripChart;Integrated Security=True", New My.MySettings().vscConnectionString_UserOverride)

            ' A site the code does not list falls through to the development database.
            Environment.SetEnvironmentVariable("ADSYSTEMINFO_SITE", "Antarctica")
            ' A site that is not listed gives the development database.
            set_database_string_based_on_users_site()
            Assert.Equal("Data Source=sql-hq.example;Initial Catalog=dev_VirtualStripChart;Integrated Security=True", My.Settings("vscConnectionString"))

            ' No OU in the name: reported and logged, and the string chosen before stays.
            Environment.SetEnvironmentVariable("ADSYSTEMINFO_SITE", Nothing)
            ' With no site the lookup fails with an index error. Its message is shown once and
            ' answered OK, and the override chosen before is kept.
            Assert.Equal({"Index was outside the bounds of the array."}, Dialogs.Answering(AddressOf set_database_string_based_on_users_site, DialogResult.OK))
            Assert.Equal("Data Source=sql-hq.example;Initial Catalog=dev_VirtualStripChart;Integrated Security=True", My.Settings.vscConnectionString_UserOverride)
            ' The last Application log entry must come from the program's event source and name
            ' get_user_site.
            Dim log As EventLogEntryCollection = New EventLog("Application").Entries
            Assert.Equal(event_viewer_source_name, log(log.Count - 1).Source)
            Assert.Contains("get_user_site", log(log.Count - 1).Message)
        Finally
            Environment.SetEnvironmentVariable("ADSYSTEMINFO_SITE", saved_site)
            ' The saved override is put back and written out, so later runs see the setting as it
            ' was.
            My.Settings.SetUserOverride("vscConnectionString", saved_override)
            My.Settings.Save()
        End Try
    End Sub

End Class
