Imports System.Data.SqlClient
Imports DorsaVel.dset_vsc_presentationTableAdapters

''' <summary>
''' The program's own adapters through the SQL Server stand-in: fill, update, procedures, transactions, errors.
''' </summary>
Public Class SqlServerStandInTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub A_typed_table_fills_with_the_reference_rows()
        Dim data As New dset_vsc_presentation
        Call New qvsca_tester_typeTableAdapter().Fill(data.qvsca_tester_type)
        Assert.Contains(data.qvsca_tester_type.Rows.Cast(Of dset_vsc_presentation.qvsca_tester_typeRow)(), Function(r) r.tester_type_code = "BASE")
    End Sub

    <Fact>
    Public Sub An_update_inserts_changes_and_deletes_rows_and_reads_back_the_new_ids()
        Dim tester As Integer = add_tester("a")
        Dim volts As Integer = add_field("volts")
        add_entries($"{tester}, {volts}, 1.5, NULL, '2024-01-01 10:00', NULL", $"{tester}, {volts}, NULL, 'RUN', '2024-01-01 10:01', true")
        Dim data As New dset_vsc
        Dim adapter As New dset_vscTableAdapters.qvscd_data_entryTableAdapter
        adapter.Fill(data.qvscd_data_entry)

        Dim changed As dset_vsc.qvscd_data_entryRow = data.qvscd_data_entry.Rows.Cast(Of dset_vsc.qvscd_data_entryRow)().Single(Function(r) Not r.Isnumeric_valueNull)
        changed.numeric_value = 3.25
        data.qvscd_data_entry.Rows.Cast(Of dset_vsc.qvscd_data_entryRow)().Single(Function(r) r.Isnumeric_valueNull).Delete()
        Dim number As dset_vsc.qvscd_data_entryRow = data.qvscd_data_entry.Newqvscd_data_entryRow()
        number.tester_id = tester
        number.tester_field_id = volts
        number.numeric_value = 2.5
        number.entry_date = New Date(2024, 1, 1, 10, 2, 0)
        data.qvscd_data_entry.Addqvscd_data_entryRow(number)
        Dim text As dset_vsc.qvscd_data_entryRow = data.qvscd_data_entry.Newqvscd_data_entryRow()
        text.tester_id = tester
        text.tester_field_id = volts
        text.string_value = "STOP"
        text.is_event = True
        data.qvscd_data_entry.Addqvscd_data_entryRow(text)

        Assert.Equal(4, adapter.Update(data.qvscd_data_entry))

        Assert.True(number.data_entry_id > changed.data_entry_id AndAlso text.data_entry_id > number.data_entry_id)
        Assert.Equal({$"{changed.data_entry_id}|3.25|null|2024-01-01 10:00|null", $"{number.data_entry_id}|2.5|null|2024-01-01 10:02|null",
                      $"{text.data_entry_id}|null|STOP|null|True"},
                     describe(TestDatabase.Table("SELECT data_entry_id, numeric_value, string_value, entry_date, is_event FROM dbo.qvscd_data_entry ORDER BY data_entry_id")))
    End Sub

    <Fact>
    Public Sub Changing_a_row_that_changed_underneath_is_a_concurrency_violation()
        add_entries($"{add_tester("a")}, {add_field("volts")}, 1.5, NULL, '2024-01-01 10:00', NULL")
        Dim data As New dset_vsc
        Dim adapter As New dset_vscTableAdapters.qvscd_data_entryTableAdapter
        adapter.Fill(data.qvscd_data_entry)
        TestDatabase.Execute("UPDATE dbo.qvscd_data_entry SET numeric_value = 9")

        data.qvscd_data_entry(0).numeric_value = 3

        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(data.qvscd_data_entry))
        Assert.Equal(9.0, CDbl(TestDatabase.Scalar("SELECT numeric_value FROM dbo.qvscd_data_entry")))
    End Sub

    <Fact>
    Public Sub A_procedure_call_returns_its_output_parameters_by_name_and_a_zero_status()
        Dim doubled As Integer = add_field("doubled", "calculation_formula = '$ * 2'")
        Using connection As New SqlConnection(TestDatabase.ConnectionString), command As New SqlCommand("dbo.qvscs_convert_data_entry_value", connection)
            command.CommandType = CommandType.StoredProcedure
            ' Given in another order than the procedure declares them.
            Dim numeric_value As SqlParameter = command.Parameters.Add("@numeric_value", SqlDbType.Float)
            numeric_value.Direction = ParameterDirection.InputOutput
            numeric_value.Value = DBNull.Value
            command.Parameters.Add("@tester_field_id", SqlDbType.Int).Value = doubled
            command.Parameters.Add("@value_to_convert", SqlDbType.Int).Value = 21
            Dim status As SqlParameter = command.Parameters.Add("@RETURN_VALUE", SqlDbType.Int)
            status.Direction = ParameterDirection.ReturnValue
            connection.Open()

            command.ExecuteNonQuery()

            Assert.Equal(42.0, CDbl(numeric_value.Value))
            Assert.Equal(0, CInt(status.Value))
        End Using
    End Sub

    <Fact>
    Public Sub A_rolled_back_transaction_leaves_nothing_behind_and_the_connection_goes_on()
        Dim tester As Integer = add_tester("a")
        Dim volts As Integer = add_field("volts")
        Dim adapter As New dset_vscTableAdapters.qvscd_data_entryTableAdapter
        Using connection As New SqlConnection(TestDatabase.ConnectionString)
            connection.Open()
            Dim transaction As SqlTransaction = connection.BeginTransaction()
            adapter.Connection = connection
            adapter.Transaction = transaction
            adapter.Insert(volts, tester, 1.5, Nothing, New Date(2024, 1, 1), Nothing)
            Assert.Equal(1, adapter.GetData().Count)

            transaction.Rollback()
            adapter.Transaction = Nothing

            Assert.Equal(0, adapter.GetData().Count)
        End Using
    End Sub

    <Fact>
    Public Sub A_database_error_reaches_the_program_as_a_SqlException_with_its_message()
        Dim broken As Integer = add_field("broken", "calculation_formula = '$ / 0'")
        Dim doubled As Integer = add_field("doubled", "calculation_formula = '$ * 2'")
        Dim procedures As New dset_vscTableAdapters.StoredProcedureTableAdapter
        Dim numeric_value As Double?

        Dim e As SqlException = Assert.Throws(Of SqlException)(Sub() procedures.qvscs_convert_data_entry_value(5, broken, numeric_value))
        Assert.Contains("division by zero", e.Message)

        ' The next call on the same adapter works.
        procedures.qvscs_convert_data_entry_value(5, doubled, numeric_value)
        Assert.Equal(10.0, numeric_value.Value)
    End Sub
End Class
