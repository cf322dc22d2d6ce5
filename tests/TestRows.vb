Imports System.Globalization

''' <summary>
''' The rows the database tests insert into their fresh database (a tester type T1, its testers,
''' fields, preferences and readings), a plain text form of the rows an adapter or query gives back,
''' and the times of the readings.
''' </summary>
Public Module TestRows

    ''' <summary>Adds a tester of type T1 (made on first use) and returns its id; settings are "column = value, ..." set after the insert.</summary>
    Public Function add_tester(ByVal name As String, Optional ByVal settings As String = Nothing) As Integer
        add_tester_type("T1")
        Dim id As Integer = CInt(TestDatabase.Scalar("INSERT INTO dbo.qvscd_tester (tester_name, tester_type_code, active) VALUES ('" & name & "', 'T1', true) RETURNING tester_id"))
        If settings IsNot Nothing Then TestDatabase.Execute("UPDATE dbo.qvscd_tester SET " & settings & " WHERE tester_id = " & id)
        Return id
    End Function

    ''' <summary>
    ''' Adds a T1 field (description = the name in capitals, read as UNSIGNED and stored as LONG, group 2,
    ''' version 1, after the type's other fields) and returns its id; settings as for add_tester.
    ''' </summary>
    Public Function add_field(ByVal name As String, Optional ByVal settings As String = Nothing) As Integer
        add_tester_type("T1")
        Dim id As Integer = CInt(TestDatabase.Scalar(
            "INSERT INTO dbo.qvscd_tester_field (tester_type_code, field_name, field_description, order_precedence, data_type_count, " &
            "stream_data_type_code, database_data_type_code, group_version, tester_field_type_code, group_number) " &
            "VALUES ('T1', '" & name & "', '" & name.ToUpperInvariant() & "', " &
            "(SELECT COALESCE(MAX(order_precedence), 0) + 1 FROM dbo.qvscd_tester_field WHERE tester_type_code = 'T1'), " &
            "1, 'UNSIGNED', 'LONG', 1, 'NORMAL', 2) RETURNING tester_field_id"))
        If settings IsNot Nothing Then TestDatabase.Execute("UPDATE dbo.qvscd_tester_field SET " & settings & " WHERE tester_field_id = " & id)
        Return id
    End Function

    Public Sub add_tester_type(ByVal code As String)
        TestDatabase.Execute("INSERT INTO dbo.qvsca_tester_type (tester_type_code, description) VALUES ('" & code & "', 'Test tester " & code & "') ON CONFLICT DO NOTHING")
    End Sub

    ''' <summary>Adds readings, each given as "tester_id, tester_field_id, numeric_value, string_value, entry_date, is_event".</summary>
    Public Sub add_entries(ByVal ParamArray rows() As String)
        insert_rows("qvscd_data_entry (tester_id, tester_field_id, numeric_value, string_value, entry_date, is_event)", rows)
    End Sub

    ''' <summary>Adds tester field preferences, each given as "tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table".</summary>
    Public Sub add_preferences(ByVal ParamArray rows() As String)
        insert_rows("qvscd_tester_field_preference (tester_id, tester_field_id, color, line_thickness, dash_style_code, show_on_graph, show_on_table)", rows)
    End Sub

    ''' <summary>Inserts the rows, each its values separated by commas, into "table (columns)" of dbo in one statement.</summary>
    Private Sub insert_rows(ByVal table_and_columns As String, ByVal rows() As String)
        TestDatabase.Execute("INSERT INTO dbo." & table_and_columns & " VALUES (" & String.Join("), (", rows) & ")")
    End Sub

    ''' <summary>The id of the BASE field named mode.</summary>
    Public Function mode_field() As Integer
        Return CInt(TestDatabase.Scalar("SELECT tester_field_id FROM dbo.qvscd_tester_field WHERE field_name = 'mode'"))
    End Function

    ''' <summary>
    ''' Each row, in table order, as its columns' values joined by "|" (all columns when none are named):
    ''' dates as yyyy-MM-dd HH:mm, numbers invariant, NULL as null.
    ''' </summary>
    Public Function describe(ByVal table As DataTable, ByVal ParamArray columns() As String) As String()
        If columns.Length = 0 Then columns = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
        Return table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).
            Select(Function(r) String.Join("|", columns.Select(Function(c) text_of(r(c))))).ToArray()
    End Function

    ''' <summary>A time in May 2024, the month of the readings the main window tests add, given as "day HH:mm".</summary>
    Public Function At(ByVal day_and_time As String) As Date
        Return Date.ParseExact("2024-05-0" & day_and_time, "yyyy-MM-d HH:mm", CultureInfo.InvariantCulture)
    End Function

    Private Function text_of(ByVal value As Object) As String
        If IsDBNull(value) Then Return "null"
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm", CultureInfo.InvariantCulture)
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function
End Module
