Imports System.Data.SqlClient
Imports DorsaVel.dset_vsc_presentationTableAdapters

''' <summary>
''' The TableAdapters as the program's classes use them: the logger's table loading, the packet
''' parser's procedures, and a TableAdapterManager saving a setup screen's edits in one transaction.
''' </summary>
Public Class TableAdapterTests

    Public Sub New()
        ' xUnit builds a new instance of the class for every test, so TestDatabase.Fresh runs
        ' before each one. Each test then sees only the rows Fresh provides plus the rows the test
        ' adds itself.
        TestDatabase.Fresh()
    End Sub

    ''' <summary>A dset_vsc with the data types and field definitions loaded, as the logger holds it.</summary>
    Private Shared Function field_definitions() As dset_vsc
        ' The parser tests look up field rows with FindBytester_field_id, which finds a row only
        ' if the table was filled. Both tables are therefore loaded before the dataset is handed
        ' to cls_packet_parser.
        Dim data As New dset_vsc
        Call New dset_vscTableAdapters.qvsca_data_typeTableAdapter().Fill(data.qvsca_data_type)
        Call New dset_vscTableAdapters.qvscd_tester_fieldTableAdapter().Fill(data.qvscd_tester_field)
        Return data
    End Function

    ''' <summary>A TableAdapterManager saving the interval table, set up as frm_interval_setup sets it up.</summary>
    Private Shared Function interval_manager() As TableAdapterManager
        ' With BackupDataSetBeforeUpdate off, UpdateAll works on the dataset itself and makes no
        ' copy. InsertUpdateDelete sends new rows first, then edits, then deletes, so in the
        ' failing test the insert and the edit have already reached the database when the delete
        ' fails.
        Return New TableAdapterManager With {
            .BackupDataSetBeforeUpdate = False,
            .qvsca_intervalTableAdapter = New qvsca_intervalTableAdapter,
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
    End Function

    <Fact>
    Public Sub The_logger_loads_the_settings_and_every_admin_table_when_created()
        ' The expected lookup text "id|1|ON" is built from the id returned here, so it does not
        ' depend on how ids are numbered.
        Dim volts As Integer = add_field("volts")
        TestDatabase.Execute($"INSERT INTO dbo.qvsca_tester_field_lookup_value (tester_field_id, lookup_value, return_value) VALUES ({volts}, '1', 'ON')")
        TestDatabase.Execute("INSERT INTO dbo.qvsca_status (status_code, description) VALUES ('HOLD', 'Held')")
        ' Four testers are added, but only "polled" is expected in the logger's qvscd_tester
        ' table. The inactive one, the one with status HOLD and the one marked deleted must all be
        ' left out by the logger's load.
        add_tester("polled")
        add_tester("inactive", "active = false")
        add_tester("held", "status_code = 'HOLD'")
        add_tester("deleted", "is_deleted = true")

        Dim logger As New cls_ethernet_communications

        ' vsc_dataset is a private instance field, so it is read by reflection. Renaming that
        ' field breaks this test at run time, not at compile time.
        Dim data As dset_vsc = CType(GetType(cls_ethernet_communications).GetField("vsc_dataset", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(logger), dset_vsc)
        Assert.Equal(1, data.qvsca_settings.Count)
        ' The counts are compared with live COUNT(*) queries rather than fixed numbers, so the
        ' test holds however many data types, intervals and fields the fresh database seeds.
        Assert.Equal(CInt(TestDatabase.Scalar("SELECT COUNT(*) FROM dbo.qvsca_data_type")), data.qvsca_data_type.Count)
        Assert.Equal(CInt(TestDatabase.Scalar("SELECT COUNT(*) FROM dbo.qvsca_interval")), data.qvsca_interval.Count)
        Assert.Equal({$"{volts}|1|ON"}, describe(data.qvsca_tester_field_lookup_value, "tester_field_id", "lookup_value", "return_value"))
        Assert.Equal({"polled"}, describe(data.qvscd_tester, "tester_name"))
        Assert.Equal(CInt(TestDatabase.Scalar("SELECT COUNT(*) FROM dbo.qvscd_tester_field")), data.qvscd_tester_field.Count)
    End Sub

    <Fact>
    Public Sub The_parser_flags_a_changed_value_as_an_event_and_not_a_repeated_one()
        Dim tester As Integer = add_tester("a")
        ' A saved RUN reading for the mode field gives the parser an earlier value to compare each
        ' new value with.
        add_entries($"{tester}, {mode_field()}, NULL, 'RUN', '2024-01-01 10:00', NULL")
        Dim data As dset_vsc = field_definitions()
        Dim parser As New cls_packet_parser(data)
        Dim mode As dset_vsc.qvscd_tester_fieldRow = data.qvscd_tester_field.FindBytester_field_id(mode_field())

        Dim changed As dset_vsc.qvscd_data_entryRow = parser.parse_byte_stream(Text.Encoding.ASCII.GetBytes("STOP"), tester, mode, 1, 4, Date.Now)
        ' After STOP was just parsed, this packet is expected to come back as RUN with is_event
        ' null. So the value is compared with the reading saved in the database (RUN), not with
        ' the previous parse call (STOP).
        Dim repeated As dset_vsc.qvscd_data_entryRow = parser.parse_byte_stream({&H52, &H55, &H4E, &H0}, tester, mode, 1, 4, Date.Now)

        Assert.Equal("STOP", changed.string_value)
        Assert.True(changed.is_event)
        Assert.Equal("RUN", repeated.string_value)
        ' An unchanged value leaves is_event null rather than setting it to False.
        Assert.True(repeated.Isis_eventNull())
    End Sub

    <Fact>
    Public Sub The_parser_applies_the_fields_formula_to_the_value_read_keeps_the_sign_of_a_SIGNED_one_and_all_of_a_large_one()
        ' With '$ / 10', a raw 1000 is expected to give 100, so $ in the formula stands for the
        ' value read from the stream.
        Dim pressure As Integer = add_field("pressure", "calculation_formula = '$ / 10'")
        ' The SIGNED setting replaces the UNSIGNED stream type that add_field gives every field.
        Dim current As Integer = add_field("current", "stream_data_type_code = 'SIGNED'")
        Dim energy As Integer = add_field("energy")
        Dim data As dset_vsc = field_definitions()
        Dim parser As New cls_packet_parser(data)

        ' UNSIGNED is little-endian: E8 03 is 1000.
        Dim entry As dset_vsc.qvscd_data_entryRow = parser.parse_byte_stream({&HE8, &H3}, -1, data.qvscd_tester_field.FindBytester_field_id(pressure), 1, 2, Date.Now)

        ' These calls pass tester id -1, which no test inserts, so the parser has no saved reading
        ' to compare with.
        Assert.Equal(100.0, entry.numeric_value)
        ' SIGNED is two's complement: 18 FC is -1000.
        entry = parser.parse_byte_stream({&H18, &HFC}, -1, data.qvscd_tester_field.FindBytester_field_id(current), 1, 2, Date.Now)
        Assert.Equal(-1000.0, entry.numeric_value)
        ' Without a formula the value is kept as read: 00 00 00 80 is 2147483648, past Int32.
        entry = parser.parse_byte_stream({&H0, &H0, &H0, &H80}, -1, data.qvscd_tester_field.FindBytester_field_id(energy), 1, 4, Date.Now)
        ' 2147483648 is Int32.MaxValue + 1, so this value survives only if the four bytes are
        ' never held in a 32-bit signed integer.
        Assert.Equal(2147483648.0, entry.numeric_value)
    End Sub

    <Fact>
    Public Sub UpdateAll_saves_an_insert_an_edit_and_a_delete()
        Dim data As New dset_vsc_presentation
        Dim manager As TableAdapterManager = interval_manager()
        ' Fill loads the seeded intervals. The FindByinterval_code calls below return Nothing, and
        ' then fail on the member access, if 1HOUR, 30MINUTE or 5MINUTE are not seeded.
        manager.qvsca_intervalTableAdapter.Fill(data.qvsca_interval)
        data.qvsca_interval.Addqvsca_intervalRow("2HOUR", "Every 2 hours", 120)
        data.qvsca_interval.FindByinterval_code("1HOUR").description = "Hourly"
        data.qvsca_interval.FindByinterval_code("30MINUTE").Delete()

        ' UpdateAll returns the total number of rows saved: one insert, one edit and one delete
        ' make 3.
        Assert.Equal(3, manager.UpdateAll(data))

        ' After a successful save the dataset has no pending changes left.
        Assert.False(data.HasChanges)
        Dim saved As String() = describe(TestDatabase.Table("SELECT interval_code, description, value FROM dbo.qvsca_interval"))
        Assert.Contains("2HOUR|Every 2 hours|120", saved)
        Assert.Contains("1HOUR|Hourly|60", saved)
        Assert.DoesNotContain(saved, Function(s) s.StartsWith("30MINUTE|"))
    End Sub

    <Fact>
    Public Sub A_failing_UpdateAll_leaves_the_database_unchanged()
        ' This tester's interval_code refers to 5MINUTE, which is why the database refuses the
        ' later delete of that interval.
        add_tester("a", "interval_code = '5MINUTE'")
        ' ORDER BY 1 sorts by interval_code, so the before and after arrays compare element by
        ' element.
        Dim before As String() = describe(TestDatabase.Table("SELECT interval_code, description, value FROM dbo.qvsca_interval ORDER BY 1"))
        Dim data As New dset_vsc_presentation
        Dim manager As TableAdapterManager = interval_manager()
        manager.qvsca_intervalTableAdapter.Fill(data.qvsca_interval)
        data.qvsca_interval.Addqvsca_intervalRow("2HOUR", "Every 2 hours", 120)
        data.qvsca_interval.FindByinterval_code("1HOUR").description = "Hourly"
        ' A tester still uses this interval.
        data.qvsca_interval.FindByinterval_code("5MINUTE").Delete()

        ' The adapters use SqlClient, so the refused delete surfaces as a SqlException.
        Assert.Throws(Of SqlException)(Sub() manager.UpdateAll(data))

        ' Under InsertUpdateDelete, the 2HOUR insert and the Hourly edit ran before the delete
        ' failed. An identical table therefore shows that all three changes were undone together.
        Assert.Equal(before, describe(TestDatabase.Table("SELECT interval_code, description, value FROM dbo.qvsca_interval ORDER BY 1")))
        ' After the failure the dataset still holds its added, edited and deleted rows.
        Assert.True(data.HasChanges)
    End Sub
End Class
