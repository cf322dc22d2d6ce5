Imports DorsaVel.dset_vsc_presentationTableAdapters

''' <summary>
''' The rules of the database's stored procedures and views (db/), through the program's own adapters,
''' on the rows each test inserts.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Two adapter sets: the presentation dataset's procedures and the dset_vsc procedures that the
    ''' logger uses.
    ''' </summary>
    Private ReadOnly procedures As StoredProcedureTableAdapter
    Private ReadOnly logger_procedures As dset_vscTableAdapters.StoredProcedureTableAdapter

    Public Sub New()
        ' The adapters are created after the reset, so they start from an empty state.
        TestDatabase.Fresh()
        procedures = New StoredProcedureTableAdapter
        logger_procedures = New dset_vscTableAdapters.StoredProcedureTableAdapter
    End Sub

    Private Shared Function query(ByVal sql As String) As String()
        ' Flattens each result row with describe, its columns joined by "|". The expected strings
        ' below show dates as yyyy-MM-dd HH:mm.
        Return describe(TestDatabase.Table(sql))
    End Function

#Region "Stored procedures"

    <Fact>
    Public Sub Default_preferences_are_added_for_the_missing_tester_fields_only()
        ' volts carries field-level defaults for the graph, colour, thickness and dash. amps has
        ' none.
        Dim volts As Integer = add_field("volts", "show_on_graph = true, color = '-16776961', line_thickness = 3, dash_style_code = 'DASH'")
        Dim amps As Integer = add_field("amps")
        Dim customised As Integer = add_tester("customised")
        Dim fresh As Integer = add_tester("fresh")
        ' customised already has its own volts preference. fresh has none.
        add_preferences($"{customised}, {volts}, '255', 1, 'DOT', false, true")

        ' The second call must add nothing, so every tester keeps one row per field.
        ' customised/volts keeps its own 255/1/DOT/False values, fresh/volts copies the field's
        ' defaults, and both amps rows get -1/2/SOLID/False.
        procedures.qvscs_insert_tester_default_preferences()
        procedures.qvscs_insert_tester_default_preferences()

        Dim preferences As New dset_vsc_presentation.qvscd_tester_field_preferenceDataTable
        Call New qvscd_tester_field_preferenceTableAdapter().Fill(preferences)
        ' Both sides are sorted, because the adapter's row order is not part of the rule.
        Assert.Equal({$"{customised}|{volts}|255|1|DOT|False", $"{customised}|{amps}|-1|2|SOLID|False",
                      $"{fresh}|{volts}|-16776961|3|DASH|True", $"{fresh}|{amps}|-1|2|SOLID|False"}.OrderBy(Function(s) s),
                     describe(preferences, "tester_id", "tester_field_id", "color", "line_thickness", "dash_style_code", "show_on_graph").OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub The_min_max_dates_are_the_testers_first_and_last_entries_and_now_without_any()
        Dim volts As Integer = add_field("volts")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        Dim without_entries As Integer = add_tester("c")
        ' The entries are added out of date order, and the other tester's earlier reading must not
        ' pull the minimum back to 2023.
        add_entries($"{tester}, {volts}, 1, NULL, '2024-01-02 08:00', NULL", $"{tester}, {volts}, 1, NULL, '2024-01-01 07:30', NULL",
                    $"{tester}, {volts}, 1, NULL, '2024-01-03 09:15', NULL", $"{other}, {volts}, 1, NULL, '2023-12-31 00:00', NULL")
        Dim min_date, max_date As Date?

        ' min_date and max_date come back through the procedure's output parameters.
        procedures.qvscs_get_min_max_date_for_tester(tester, min_date, max_date)
        Assert.Equal(New Date(2024, 1, 1, 7, 30, 0), min_date.Value)
        Assert.Equal(New Date(2024, 1, 3, 9, 15, 0), max_date.Value)

        ' A tester with no readings gets the current time for both values. The check brackets it
        ' between one second before the call and the moment after it.
        Dim before As Date = Date.Now.AddSeconds(-1)
        procedures.qvscs_get_min_max_date_for_tester(without_entries, min_date, max_date)
        Assert.InRange(min_date.Value, before, Date.Now)
        Assert.Equal(min_date, max_date)

        ' The view of the same dates, one row per tester with readings.
        Dim dates As New dset_vsc_presentation.qvscv_tester_min_max_entry_datesDataTable
        ' Fill takes no tester, so the view returns every tester that has readings. Tester c,
        ' which has none, is absent.
        Call New qvscv_tester_min_max_entry_datesTableAdapter().Fill(dates)
        ' The other tester's single reading is both its first and its last.
        Assert.Equal({$"{tester}|2024-01-01 07:30|2024-01-03 09:15", $"{other}|2023-12-31 00:00|2023-12-31 00:00"}.OrderBy(Function(s) s),
                     describe(dates).OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub Deleting_tester_data_removes_what_is_marked_and_nothing_else()
        Dim volts As Integer = add_field("volts")
        ' The tester is flagged deleted, with a deletion date far beyond its readings.
        Dim deleted As Integer = add_tester("deleted", "is_deleted = true, max_deletion_date = '2999-01-01'")
        Dim archived As Integer = add_tester("archived")
        Dim kept As Integer = add_tester("kept")
        add_entries($"{deleted}, {volts}, 1, NULL, '2024-01-01', NULL", $"{archived}, {volts}, 1, NULL, '2024-01-01', NULL",
                    $"{archived}, {volts}, 1, NULL, '2024-01-05', NULL", $"{archived}, {volts}, 1, NULL, '2024-01-10', NULL",
                    $"{kept}, {volts}, 1, NULL, '2024-01-01', NULL")
        ' Every tester gets preferences first, so the check below can see which preferences the
        ' deletion removes.
        procedures.qvscs_insert_tester_default_preferences()
        ' As the archive form marks a tester once its readings up to a date are exported.
        procedures.qvscs_update_tester_delete_fields(archived, New Date(2024, 1, 5))

        ' Tester deleted loses its row, its readings and its preferences. Tester archived loses
        ' its readings of 1 and 5 January, so the marked date is inclusive, but keeps 10 January.
        ' Tester kept is untouched.
        procedures.qvscs_delete_tester_data()

        Assert.Equal({"archived|2024-01-10 00:00", "kept|2024-01-01 00:00"},
                     query("SELECT t.tester_name, d.entry_date FROM dbo.qvscd_data_entry d JOIN dbo.qvscd_tester t ON t.tester_id = d.tester_id ORDER BY 1, 2"))
        Assert.Equal({"archived", "kept"}, query("SELECT tester_name FROM dbo.qvscd_tester ORDER BY 1"))
        Assert.Equal({"archived", "kept"},
                     query("SELECT t.tester_name FROM dbo.qvscd_tester_field_preference p JOIN dbo.qvscd_tester t ON t.tester_id = p.tester_id ORDER BY 1"))
    End Sub

    <Fact>
    Public Sub Deleting_the_previous_snapshot_removes_only_that_testers_snapshot_entries()
        Dim snapshot As Integer = add_field("snapshot", "group_number = 3")
        Dim operational As Integer = add_field("operational", "group_number = 2")
        Dim common As Integer = add_field("common", "group_number = 0")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        add_entries($"{tester}, {snapshot}, 1, NULL, '2024-01-01', NULL", $"{tester}, {operational}, 1, NULL, '2024-01-01', NULL",
                    $"{tester}, {common}, 1, NULL, '2024-01-01', NULL", $"{other}, {snapshot}, 1, NULL, '2024-01-01', NULL")

        ' Only group 3 entries are removed, and only for this tester. Its group 2 and group 0
        ' entries stay, and so does tester b's group 3 entry.
        procedures.qvscs_delete_previous_snapshot(tester)

        Assert.Equal({"a|common", "a|operational", "b|snapshot"},
                     query("SELECT t.tester_name, f.field_name FROM dbo.qvscd_data_entry d JOIN dbo.qvscd_tester t ON t.tester_id = d.tester_id " &
                           "JOIN dbo.qvscd_tester_field f ON f.tester_field_id = d.tester_field_id ORDER BY 1, 2"))
    End Sub

    <Fact>
    Public Sub A_stream_version_above_the_versions_of_BASE_and_the_testers_type_is_out_of_date()
        add_field("volts", "group_version = 1")
        add_field("amps", "group_version = 2")
        add_tester_type("T2")
        add_field("other_type", "tester_type_code = 'T2', group_version = 9")
        Dim tester As Integer = add_tester("a", "tester_type_code = 'BASE'")
        Dim sql As String = "SELECT tester_type_code, group_version, received_packet_size, snapshot_received_packet_size, group_version_out_of_date FROM dbo.qvscd_tester"

        ' Reporting type T1 at version 2 stores the type, version and both packet sizes. A field
        ' at version 2 exists, so the tester is not out of date. T2's version 9 is not counted.
        logger_procedures.qvscs_update_tester_group_version_and_receieved_packet_sizes(tester, "T1", 2, 40, 60)
        Assert.Equal({"T1|2|40|60|False"}, query(sql))

        ' Version 3 is above every version of BASE and T1, so the flag turns True.
        logger_procedures.qvscs_update_tester_group_version_and_receieved_packet_sizes(tester, "T1", 3, 41, 61)
        Assert.Equal({"T1|3|41|61|True"}, query(sql))
    End Sub

    <Fact>
    Public Sub The_last_mode_is_the_testers_latest_mode_entry_and_empty_without_one()
        Dim mode As Integer = mode_field()
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        Dim idle As Integer = add_tester("c")
        ' STOP at 10:05 is this tester's latest mode entry even though it is added first. The
        ' other tester's later RUN at 11:00 must be ignored.
        add_entries($"{tester}, {mode}, NULL, 'STOP', '2024-01-01 10:05', NULL", $"{tester}, {mode}, NULL, 'RUN', '2024-01-01 10:00', NULL",
                    $"{other}, {mode}, NULL, 'RUN', '2024-01-01 11:00', NULL")
        ' The ByRef output must hold a value before the call. The tester with no mode entry must
        ' set it to "", overwriting the earlier STOP.
        Dim last_mode As String = ""

        logger_procedures.qvscs_get_last_mode_entry(tester, last_mode)
        Assert.Equal("STOP", last_mode)

        logger_procedures.qvscs_get_last_mode_entry(idle, last_mode)
        Assert.Equal("", last_mode)
    End Sub

    <Fact>
    Public Sub A_new_value_matches_only_the_latest_stored_value_of_the_tester_and_field()
        Dim state As Integer = add_field("state", "database_data_type_code = 'CHAR'")
        Dim volts As Integer = add_field("volts")
        Dim tester As Integer = add_tester("a")
        Dim fresh As Integer = add_tester("b")
        add_entries($"{tester}, {state}, NULL, 'A', '2024-01-01 10:00', NULL", $"{tester}, {state}, NULL, 'B', '2024-01-01 10:05', NULL",
                    $"{tester}, {volts}, 5, NULL, '2024-01-01 10:05', NULL")
        Dim matches = Function(tester_id As Integer, field_id As Integer, value As String) As Boolean
                          ' Starts at True, so each False below must have been set by the
                          ' procedure.
                          Dim is_match As Boolean? = True
                          logger_procedures.qvscs_does_new_value_match_previous_value(tester_id, field_id, value, is_match)
                          Return is_match.Value
                      End Function

        ' state is CHAR, so values are compared as text. Only the latest value, B at 10:05,
        ' matches, so the earlier A does not. Tester b has no rows, so nothing matches.
        Assert.True(matches(tester, state, "B"))
        Assert.False(matches(tester, state, "A"))
        Assert.True(matches(tester, volts, "5"))
        Assert.False(matches(tester, volts, "6"))
        Assert.False(matches(fresh, state, "B"))
    End Sub

    <Fact>
    Public Sub A_conversion_evaluates_the_fields_formula_with_the_value_for_every_dollar_sign()
        ' Each $ is replaced by the value before evaluation. (212 - 32) * 5 / 9 = 180 * 5 / 9 =
        ' 100, and 3 * 3 + 0.5 = 9.5.
        Dim fahrenheit As Integer = add_field("fahrenheit", "calculation_formula = '($ - 32) * 5 / 9'")
        Dim area As Integer = add_field("area", "calculation_formula = '$ * $ + 0.5'")
        Dim numeric_value As Double?

        logger_procedures.qvscs_convert_data_entry_value(212, fahrenheit, numeric_value)
        Assert.Equal(100.0, numeric_value.Value)

        logger_procedures.qvscs_convert_data_entry_value(3, area, numeric_value)
        Assert.Equal(9.5, numeric_value.Value)
    End Sub

    <Fact>
    Public Sub The_import_cleanup_takes_the_staged_testers_and_preferences_and_clears_overlapping_readings()
        Dim volts As Integer = add_field("volts")
        Dim amps As Integer = add_field("amps")
        Dim tester As Integer = add_tester("old name")
        add_entries($"{tester}, {volts}, 1, NULL, '2024-01-01', NULL", $"{tester}, {volts}, 2, NULL, '2024-01-05', NULL")
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_field_preference (tester_id, tester_field_id, color) VALUES ({tester}, {amps}, '1')")
        ' The staged tester rows rename the existing tester and bring in tester 40.
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_dat (tester_id, tester_name, tester_type_code, active) VALUES ({tester}, 'new name', 'T1', true), (40, 'imported', 'T1', false)")
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_field_preference_dat (tester_field_preference_id, tester_id, tester_field_id, color) VALUES (1, {tester}, {volts}, '7'), (2, 40, {volts}, '8')")
        ' The staged readings span 3 to 7 January, which covers the live reading of 5 January but
        ' not that of 1 January.
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_data_entry_dat (data_entry_id, tester_field_id, tester_id, numeric_value, entry_date) VALUES (1, {volts}, {tester}, 3, '2024-01-03'), (2, {volts}, {tester}, 4, '2024-01-07')")

        Call New dset_vsc_diagnosticsTableAdapters.StoredProceduresTableAdapter().qvscs_data_import_cleanup()

        ' The existing tester takes the staged name and tester 40 is added. The live preferences
        ' are replaced by the staged ones, so the amps row with colour 1 is gone. Of the live
        ' readings only 1 January survives, and the staged readings are not moved in by this step.
        Assert.Equal({$"{tester}|new name", "40|imported"}, query("SELECT tester_id, tester_name FROM dbo.qvscd_tester ORDER BY tester_id"))
        Assert.Equal({$"{tester}|{volts}|7", $"40|{volts}|8"}, query("SELECT tester_id, tester_field_id, color FROM dbo.qvscd_tester_field_preference ORDER BY tester_id"))
        Assert.Equal({"2024-01-01 00:00"}, query("SELECT entry_date FROM dbo.qvscd_data_entry"))
        ' New testers are numbered after the imported ones.
        Assert.True(add_tester("next") > 40)
    End Sub

    <Fact>
    Public Sub The_transfer_passes_take_every_staged_reading_of_known_testers_and_the_staging_is_then_emptied()
        Dim volts As Integer = add_field("volts")
        Dim tester As Integer = add_tester("a")
        ' Six staged readings with ids 10 to 15 and values equal to their ids. Id 13 belongs to
        ' tester 99, which has no row.
        Dim staged = From id In Enumerable.Range(10, 6) Select $"({id}, {volts}, {If(id = 13, 99, tester)}, {id}, '2024-01-01')"
        TestDatabase.Execute("INSERT INTO dbo.qvscd_data_entry_dat (data_entry_id, tester_field_id, tester_id, numeric_value, entry_date) VALUES " & String.Join(", ", staged))
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_dat (tester_id, tester_name, active) VALUES ({tester}, 'a', true)")
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_field_preference_dat (tester_field_preference_id, tester_id) VALUES (1, {tester})")
        Dim import_procedures As New dset_vsc_diagnosticsTableAdapters.StoredProceduresTableAdapter
        Dim ids As New dset_vsc_diagnostics.qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        ' Reads the lowest and highest staged ids, here 10 and 15.
        Call New dset_vsc_diagnosticsTableAdapters.qvscd_data_entry_dat_minimum_and_maximum_idTableAdapter().Fill_Minimum_and_Maximum_ID(ids)

        ' As the import runs them: from the lowest staged id in steps of the pass size until the highest.
        Dim minimum_id As Integer = ids(0).minimum_id
        ' Passes of size 2 start at 10, 12 and 14, and the loop stops at 16. The assertion below
        ' shows that together they move ids 10 to 15.
        Do Until minimum_id > ids(0).maximum_id
            import_procedures.qvscs_data_import_data_entry_transfer(minimum_id, 2)
            minimum_id += 2
        Loop
        ' Only after the last pass are all three staging tables emptied.
        import_procedures.qvscs_data_import_cleanup_delete_dat_tables()

        ' Value 13 is missing because its tester is unknown. The values sort as strings, which
        ' matches numeric order here.
        Assert.Equal({"10", "11", "12", "14", "15"}, query("SELECT numeric_value FROM dbo.qvscd_data_entry ORDER BY 1"))
        Assert.Equal({"0|0|0"}, query("SELECT (SELECT COUNT(*) FROM dbo.qvscd_data_entry_dat), (SELECT COUNT(*) FROM dbo.qvscd_tester_dat), (SELECT COUNT(*) FROM dbo.qvscd_tester_field_preference_dat)"))
    End Sub

#End Region

#Region "Views"

    <Fact>
    Public Sub The_chart_has_the_graphed_numeric_readings_of_the_tester_in_the_range_by_date()
        ' volts is graphed by field default. amps is graphed only through the tester's preference,
        ' and watts by default but turned off. state is text, so it stays out although graphed.
        Dim volts As Integer = add_field("volts", "show_on_graph = true")
        Dim amps As Integer = add_field("amps")
        Dim watts As Integer = add_field("watts", "show_on_graph = true")
        Dim state As Integer = add_field("state", "show_on_graph = true, database_data_type_code = 'CHAR'")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        ' The tester's own preferences turn amps on and watts off.
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_field_preference (tester_id, tester_field_id, show_on_graph) VALUES ({tester}, {amps}, true), ({tester}, {watts}, false)")
        add_entries($"{tester}, {volts}, 1, NULL, '2024-01-01 10:02', NULL", $"{tester}, {amps}, 2, NULL, '2024-01-01 10:01', NULL",
                    $"{tester}, {watts}, 3, NULL, '2024-01-01 10:00', NULL", $"{tester}, {state}, NULL, 'RUN', '2024-01-01 10:00', NULL",
                    $"{tester}, {volts}, 4, NULL, '2024-01-01 09:00', NULL", $"{other}, {volts}, 5, NULL, '2024-01-01 10:00', NULL")

        Dim chart As New dset_vsc_presentation.qvscv_chartDataTable
        ' The range is 10:00 to 11:00, so the volts reading at 09:00 falls outside it.
        Call New qvscv_chartTableAdapter().Fill_by_tester_id_and_date_range(chart, tester, New Date(2024, 1, 1, 10, 0, 0), New Date(2024, 1, 1, 11, 0, 0))

        ' Only amps at 10:01 and volts at 10:02 remain, ordered by date, with descriptions in
        ' upper case. Tester b's reading is excluded.
        Assert.Equal({"AMPS|2|2024-01-01 10:01", "VOLTS|1|2024-01-01 10:02"}, describe(chart, "field_description", "numeric_value", "entry_date"))
    End Sub

    <Fact>
    Public Sub Alarm_lines_are_the_raised_alarm_events_of_the_tester_in_the_range_by_date()
        Dim alarm As Integer = add_field("alarm", "event_type_code = 'ALARM'")
        Dim stage As Integer = add_field("stage", "event_type_code = 'STEP'")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        ' Kept: flagged alarms of this tester in range with a non-zero code, 5 at 10:00 and 3 at
        ' 10:02. Code 0, the unflagged 10:03 row, the STEP event, 09:00 and tester b are all left
        ' out.
        add_entries($"{tester}, {alarm}, 3, NULL, '2024-01-01 10:02', true", $"{tester}, {alarm}, 0, NULL, '2024-01-01 10:01', true",
                    $"{tester}, {alarm}, 5, NULL, '2024-01-01 10:00', true", $"{tester}, {alarm}, 7, NULL, '2024-01-01 10:03', NULL",
                    $"{tester}, {stage}, 2, NULL, '2024-01-01 10:04', true", $"{tester}, {alarm}, 6, NULL, '2024-01-01 09:00', true",
                    $"{other}, {alarm}, 4, NULL, '2024-01-01 10:00', true")

        Dim alarms As New dset_vsc_presentation.qvscv_base_alarms_by_testerDataTable
        Call New qvscv_base_alarms_by_testerTableAdapter().FillBy_tester_id(alarms, tester, New Date(2024, 1, 1, 10, 0, 0), New Date(2024, 1, 1, 11, 0, 0))

        ' field_value repeats the numeric value as text.
        Assert.Equal({$"{tester}|2024-01-01 10:00|5|5", $"{tester}|2024-01-01 10:02|3|3"}, describe(alarms, "tester_id", "entry_date", "field_value", "numeric_value"))
    End Sub

    <Fact>
    Public Sub The_table_has_the_shown_readings_of_the_tester_in_the_range_as_text()
        Dim volts As Integer = add_field("volts", "show_on_table = true")
        Dim state As Integer = add_field("state", "show_on_table = true, database_data_type_code = 'CHAR'")
        Dim amps As Integer = add_field("amps", "show_on_table = true")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        ' The preference turns amps off for this tester, although the field shows on the table by
        ' default.
        TestDatabase.Execute($"INSERT INTO dbo.qvscd_tester_field_preference (tester_id, tester_field_id, show_on_table) VALUES ({tester}, {amps}, false)")
        add_entries($"{tester}, {volts}, 1.5, NULL, '2024-01-01 10:00', NULL", $"{tester}, {state}, NULL, 'RUN', '2024-01-01 10:00', NULL",
                    $"{tester}, {amps}, 2, NULL, '2024-01-01 10:00', NULL", $"{tester}, {volts}, 9, NULL, '2024-01-01 09:00', NULL",
                    $"{other}, {volts}, 7, NULL, '2024-01-01 10:00', NULL")

        Dim pivot As New dset_vsc_presentation.qvscv_pivot_tableDataTable
        Call New qvscv_pivot_tableTableAdapter().FillBy_tester_id(pivot, tester, New Date(2024, 1, 1, 10, 0, 0), New Date(2024, 1, 1, 11, 0, 0))

        ' Only volts and state are left, with values as text such as 1.5 and RUN, and each keeps
        ' its field's order_precedence. Both sides are sorted because row order is not asserted.
        Assert.Equal({"state|RUN|2024-01-01 10:00|2", "volts|1.5|2024-01-01 10:00|1"},
                     describe(pivot, "field_name", "field_value", "entry_date", "order_precedence").OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub Events_are_the_testers_flagged_readings_with_their_type_and_the_times_of_that_poll()
        ' state is a MODE event, so its flagged rows become events. The time fields are joined in
        ' by matching entry_date.
        Dim state As Integer = add_field("state", "event_type_code = 'MODE', database_data_type_code = 'CHAR'")
        Dim total_time As Integer = add_field("total_time")
        Dim step_time As Integer = add_field("step_time")
        Dim test_time As Integer = add_field("test_time")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        add_entries($"{tester}, {state}, NULL, 'RUN', '2024-01-01 10:05', true", $"{tester}, {total_time}, 100, NULL, '2024-01-01 10:05', NULL",
                    $"{tester}, {step_time}, 20, NULL, '2024-01-01 10:05', NULL", $"{tester}, {test_time}, 30, NULL, '2024-01-01 10:05', NULL",
                    $"{tester}, {state}, NULL, 'STOP', '2024-01-01 10:00', true", $"{tester}, {total_time}, 90, NULL, '2024-01-01 10:00', NULL",
                    $"{tester}, {state}, NULL, 'STOP', '2024-01-01 10:10', NULL", $"{other}, {state}, NULL, 'RUN', '2024-01-01 10:00', true")

        Dim events As New dset_vsc_presentation.qvscv_eventDataTable
        ' FillBy_tester_id takes no date range, so every flagged reading of the tester counts.
        Call New qvscv_eventTableAdapter().FillBy_tester_id(events, tester)

        ' At 10:00 only total_time was read, so step and test times are null. The unflagged STOP
        ' at 10:10 and tester b's event are left out. Rows are ordered by date.
        Assert.Equal({"STATE|Mode change|STOP|2024-01-01 10:00|90|null|null", "STATE|Mode change|RUN|2024-01-01 10:05|100|20|30"},
                     describe(events, "field_description", "description", "value", "entry_date", "total_time", "step_time", "test_time"))
    End Sub

    <Fact>
    Public Sub Tester_information_names_the_testers_type_and_interval()
        Dim tester As Integer = add_tester("a", "interval_code = '5MINUTE', is_connection_ok = true")
        add_tester("b")

        Dim information As New dset_vsc_presentation.qvscv_tester_informationDataTable
        Call New qvscv_tester_informationTableAdapter().Fill(information, tester)

        ' One row, for tester a alone, with its type and interval described in words.
        Assert.Equal({$"{tester}|a|Test tester T1|True|Every 5 minutes|True"}, describe(information))
    End Sub

    <Fact>
    Public Sub The_snapshot_is_the_testers_latest_snapshot_poll_in_field_order()
        Dim cycles As Integer = add_field("cycles", "group_number = 3, order_precedence = 3")
        Dim serial As Integer = add_field("serial", "group_number = 0, order_precedence = 1, database_data_type_code = 'CHAR'")
        Dim volts As Integer = add_field("volts", "group_number = 2, order_precedence = 2")
        Dim tester As Integer = add_tester("a")
        Dim other As Integer = add_tester("b")
        ' The latest poll is at 10:00. It replaces the earlier values 5 and SN0.
        add_entries($"{tester}, {cycles}, 5, NULL, '2024-01-01 09:00', NULL", $"{tester}, {serial}, NULL, 'SN0', '2024-01-01 09:30', NULL",
                    $"{tester}, {cycles}, 6, NULL, '2024-01-01 10:00', NULL", $"{tester}, {serial}, NULL, 'SN1', '2024-01-01 10:00', NULL",
                    $"{tester}, {volts}, 12, NULL, '2024-01-01 10:00', NULL", $"{other}, {cycles}, 7, NULL, '2024-01-01 11:00', NULL")

        Dim snapshot As New dset_vsc_frm_snapshot.qvscv_snapshotDataTable
        Call New dset_vsc_frm_snapshotTableAdapters.qvscv_snapshotTableAdapter().Fill(snapshot, tester)

        ' Groups 0 and 3 appear and group 2 (volts) does not. Rows are ordered by
        ' order_precedence: serial at 1, then cycles at 3. Tester b's later poll does not change
        ' tester a's snapshot.
        Assert.Equal({"SERIAL|SN1|1", "CYCLES|6|3"}, describe(snapshot))
    End Sub

#End Region
End Class
