' Stand-in for SQL Server's bcp utility, as cls_database_data_transfer runs it:
'   bcp "<select>" queryout "<file>" -S <server> -T -N -E
'   bcp "<db>.dbo.<table>" in "<file>" -S "<server>" -T -n -E
' It talks to the SQL Server stand-in through System.Data.SqlClient with the SQL login
' dorsavel/dorsavel (-T, a Windows trusted login, has no meaning here). The file is its own format:
' a DataTable written as XML with its schema, so column types and NULLs come back as they went out.
' -N, -n and -E are accepted and need nothing: "in" always inserts the file's identity values.
' Exit code 0 on success; otherwise 1 with the message on stderr.
Module bcp

    Function Main(ByVal args() As String) As Integer
        Try
            Dim server As String = args(Array.IndexOf(args, "-S") + 1)
            If args(1) = "queryout" Then
                Console.WriteLine(query_out(server, args(0), args(2)) & " rows copied.")
            Else
                Console.WriteLine(copy_in(server, args(0), args(2)) & " rows copied.")
            End If
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("bcp: " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' The database is the first of the query's three-part names, e.g. "VirtualStripChart" in
    ''' "select t.* from VirtualStripChart.dbo.t".
    ''' </summary>
    Private Function query_out(ByVal server As String, ByVal query As String, ByVal file As String) As Integer
        Dim database As String = Regex.Match(query, "(\w+)\.dbo\.", RegexOptions.IgnoreCase).Groups(1).Value
        Dim table As New DataTable("row")
        Using connection As New SqlConnection(connection_string(server, database))
            connection.Open()
            Using command As New SqlCommand(query, connection)
                command.CommandTimeout = 0
                Using reader As SqlDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
        End Using
        ' Dates are written as they are, without the local time zone offset.
        For Each column As DataColumn In table.Columns
            If column.DataType Is GetType(Date) Then column.DateTimeMode = DataSetDateTime.Unspecified
        Next
        table.WriteXml(file, XmlWriteMode.WriteSchema)
        Return table.Rows.Count
    End Function

    ''' <summary>
    ''' Inserts every row of the file by column name into the table, in one transaction. Each
    ''' parameter carries the column's type, so NULLs reach the database typed.
    ''' </summary>
    Private Function copy_in(ByVal server As String, ByVal table_name As String, ByVal file As String) As Integer
        Dim table As New DataTable()
        table.ReadXml(file)
        Dim names As New List(Of String)
        For Each column As DataColumn In table.Columns
            names.Add(column.ColumnName)
        Next
        Dim sql As String = "INSERT INTO " & table_name & " (" & String.Join(", ", names) & ") VALUES (@p" & String.Join(", @p", Enumerable.Range(0, names.Count)) & ")"
        Using connection As New SqlConnection(connection_string(server, table_name.Split("."c)(0)))
            connection.Open()
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Using command As New SqlCommand(sql, connection, transaction)
                    command.CommandTimeout = 0
                    For i As Integer = 0 To table.Columns.Count - 1
                        command.Parameters.Add("@p" & i, sql_type(table.Columns(i).DataType))
                    Next
                    For Each row As DataRow In table.Rows
                        For i As Integer = 0 To table.Columns.Count - 1
                            command.Parameters(i).Value = row(i)
                        Next
                        command.ExecuteNonQuery()
                    Next
                End Using
                transaction.Commit()
            End Using
        End Using
        Return table.Rows.Count
    End Function

    Private Function connection_string(ByVal server As String, ByVal database As String) As String
        Dim builder As New SqlConnectionStringBuilder()
        builder.DataSource = server
        builder.InitialCatalog = database
        builder.UserID = "dorsavel"
        builder.Password = "dorsavel"
        Return builder.ConnectionString
    End Function

    Private Function sql_type(ByVal data_type As Type) As SqlDbType
        Select Case Type.GetTypeCode(data_type)
            Case TypeCode.Boolean : Return SqlDbType.Bit
            Case TypeCode.Int32 : Return SqlDbType.Int
            Case TypeCode.Double : Return SqlDbType.Float
            Case TypeCode.DateTime : Return SqlDbType.DateTime
            Case TypeCode.String : Return SqlDbType.NVarChar
            Case Else
                Throw New NotSupportedException("Column type " & data_type.Name & " is not supported.")
        End Select
    End Function

End Module
