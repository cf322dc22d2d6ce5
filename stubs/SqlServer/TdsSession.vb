' Part of the stand-in for Microsoft SQL Server: one client connection. It reads the TDS messages Mono's
' System.Data.SqlClient sends (prelogin, login, SQL batch, RPC, transaction manager request, attention),
' runs them on its own PostgreSQL connection and answers with TDS tokens.
Public Class TdsSession

    ' message types
    Private Const SqlBatchMessage As Byte = 1, RpcMessage As Byte = 3, AttentionMessage As Byte = 6
    Private Const TransactionMessage As Byte = 14, LoginMessage As Byte = 16, PreLoginMessage As Byte = 18
    ' tokens and DONE status bits
    Private Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    Private Const SelectCommand As Integer = &HC1
    Private Const SpExecuteSql As Integer = 10

    Private Class Parameter
        Public Name As String                                               ' without the @
        Public Output As Boolean
        Public Type As TdsType
        Public Value As Object
    End Class

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _tokens As New MemoryStream
    Private ReadOnly _w As BinaryWriter
    Private _packetSize As Integer = 4096
    Private _packetId As Byte
    Private _pg As NpgsqlConnection
    Private _transaction As NpgsqlTransaction
    Private _transactionId As Long

    Public Sub New(client As TcpClient)
        _client = client
        _stream = client.GetStream()
        _w = New BinaryWriter(_tokens)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim message As Byte() = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                Try
                    ' A reset request here only rolls back an open transaction; SQL Server also
                    ' resets the rest of the session state, such as SET options and temporary
                    ' tables.
                    If (status And &H8) <> 0 AndAlso _transaction IsNot Nothing Then   ' a pooled connection is reset
                        _transaction.Rollback()
                        _transaction = Nothing
                    End If
                    Select Case type
                        Case PreLoginMessage : PreLogin()
                        Case LoginMessage : Login(message)
                        Case SqlBatchMessage : SqlBatch(message)
                        Case RpcMessage : Rpc(message)
                        Case TransactionMessage : TransactionRequest(message)
                        ' Each message is handled to completion before the next one is read, so an
                        ' attention only gets its acknowledging DONE here; SQL Server also cancels
                        ' the request that is still running.
                        Case AttentionMessage : Done(DoneToken, DoneAttention, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    ErrorToken(If(TypeOf ex Is PostgresException, CType(ex, PostgresException).MessageText, ex.Message))
                    Done(DoneToken, DoneError, 0, 0)
                End Try
                Send(True)
            Loop
        Catch ex As Exception                                               ' the client has gone
            If Not TypeOf ex Is IOException Then Console.WriteLine(ex.Message)
        Finally
            If _pg IsNot Nothing Then _pg.Dispose()
            _client.Close()
        End Try
    End Sub

    ' ---- packets

    ' Reads the packets of one message; returns its data, or Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadFully(header) Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(data) Then Return Nothing
            message.Write(data, 0, data.Length)
        Loop While (header(1) And 1) = 0
        Return message.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim count As Integer = 0
        Do While count < buffer.Length
            Dim read As Integer = _stream.Read(buffer, count, buffer.Length - count)
            If read = 0 Then Return False
            count += read
        Loop
        Return True
    End Function

    ' Sends the tokens written so far as reply packets; until the reply is complete only full packets go.
    Private Sub Send(complete As Boolean)
        Dim data As Byte() = _tokens.ToArray()
        Dim room As Integer = _packetSize - 8
        Dim offset As Integer = 0
        Do While data.Length - offset > room OrElse (complete AndAlso offset < data.Length)
            Dim length As Integer = Math.Min(room, data.Length - offset)
            Dim last As Boolean = complete AndAlso offset + length = data.Length
            Dim header As Byte() = {4, If(last, 1, 0), (length + 8) >> 8, (length + 8) And &HFF, 0, 0, _packetId, 0}
            _packetId = CByte((_packetId + 1) And &HFF)
            _stream.Write(header, 0, 8)
            _stream.Write(data, offset, length)
            offset += length
        Loop
        _tokens.SetLength(0)
        _tokens.Write(data, offset, data.Length - offset)
    End Sub

    ' ---- messages

    Private Sub PreLogin()
        ' options VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS (off), then their data
        _w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 4, 4, 0, 38, 0, 1, &HFF,
                             11, 0, 8, &H34, 0, 0, 2, 0, 0, 0, 0, 0, 0})
    End Sub

    ' LOGIN7: any SQL login is accepted; the database named is the PostgreSQL database worked in.
    Private Sub Login(message As Byte())
        Dim database As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70))
        _pg = Connect(database.ToLowerInvariant())
        Dim packetSize As Integer = BitConverter.ToInt32(message, 8)
        EnvChange(1, database, "master")
        EnvChange(7, TdsType.Collation, New Byte() {})
        EnvChange(4, packetSize.ToString(), _packetSize.ToString())
        Dim program As String = "Microsoft SQL Server"
        _w.Write(CByte(&HAD))                                             ' LOGINACK: TDS 7.4, version 11.0.2100
        _w.Write(CUShort(10 + 2 * program.Length))
        _w.Write(CByte(1))
        _w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(program)
        _w.Write(New Byte() {11, 0, 8, &H34})
        Done(DoneToken, 0, 0, 0)
        Send(True)
        _packetSize = packetSize
    End Sub

    Public Shared Function Connect(database As String) As NpgsqlConnection
        Dim connection As New NpgsqlConnection("Host=127.0.0.1;Port=5432;Username=dorsavel;Password=dorsavel;Search Path=dbo,public;Pooling=false;Database=" & database)
        connection.Open()
        Return connection
    End Function

    Private Sub SqlBatch(message As Byte())
        Dim start As Integer = BitConverter.ToInt32(message, 0)           ' past ALL_HEADERS
        RunSql(Encoding.Unicode.GetString(message, start, message.Length - start), New List(Of Parameter), DoneToken)
    End Sub

    ' One RPC request: sp_executesql, or a procedure that is a PostgreSQL function in schema dbo.
    Private Sub Rpc(message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)                                    ' ALL_HEADERS
        Dim nameLength As Integer = r.ReadUInt16()
        Dim procedure As String = Nothing
        Dim procedureId As Integer = 0
        If nameLength = &HFFFF Then procedureId = r.ReadUInt16() Else procedure = Encoding.Unicode.GetString(r.ReadBytes(2 * nameLength))
        r.ReadUInt16()                                                      ' option flags
        Dim parameters As New List(Of Parameter)
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim p As New Parameter
            p.Name = Encoding.Unicode.GetString(r.ReadBytes(2 * r.ReadByte())).TrimStart("@"c)
            p.Output = (r.ReadByte() And 1) <> 0
            p.Type = TdsType.Read(r)
            p.Value = p.Type.ReadValue(r)
            parameters.Add(p)
        Loop
        If procedureId = SpExecuteSql OrElse String.Equals(procedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            RunSql(CStr(parameters(0).Value), parameters.Skip(2).ToList(), DoneInProcToken)
        ElseIf procedure IsNot Nothing Then
            RunProcedure(procedure, parameters)
        Else
            ' Only sp_executesql is taken by procedure id here; SQL Server also accepts other
            ' well-known ids, such as those of sp_prepare and sp_execute.
            Throw New NotSupportedException("The SQL Server stand-in does not take procedure id " & procedureId)
        End If
        ' The return status is always 0 here, whereas SQL Server sends the value the procedure
        ' returned.
        _w.Write(CByte(&H79))                                             ' RETURNSTATUS 0
        _w.Write(0)
        Dim ordinal As Integer = 0
        For Each p As Parameter In parameters
            If p.Output Then                                                ' RETURNVALUE, in the type it was sent as
                _w.Write(CByte(&HAC))
                _w.Write(CUShort(ordinal))
                BVarChar("@" & p.Name)
                _w.Write(CByte(1))
                _w.Write(0)
                _w.Write(CUShort(1))
                p.Type.Write(_w)
                p.Type.WriteValue(_w, p.Value)
            End If
            ordinal += 1
        Next
        Done(DoneProcToken, 0, 0, 0)
    End Sub

    ' Runs dbo.<procedure>(name => @name, ...) with every parameter received. Output parameters take their
    ' values from the function's one row (INOUT parameters); a void function gives no result set; any other
    ' function's rows are sent as a result set.
    Private Sub RunProcedure(procedure As String, parameters As List(Of Parameter))
        Dim name As String = procedure.Replace("[", "").Replace("]", "").Split("."c).Last().ToLowerInvariant()
        Dim arguments As String = String.Join(", ", parameters.Select(Function(p) p.Name.ToLowerInvariant() & " => @" & p.Name))
        Try
            Using command As NpgsqlCommand = PgCommand("SELECT * FROM dbo." & name & "(" & arguments & ")", parameters)
                Using reader As NpgsqlDataReader = command.ExecuteReader()
                    If parameters.Any(Function(p) p.Output) Then
                        If reader.Read() Then
                            For i As Integer = 0 To reader.FieldCount - 1
                                Dim column As String = reader.GetName(i)
                                For Each p As Parameter In parameters.Where(Function(o) o.Output AndAlso String.Equals(o.Name, column, StringComparison.OrdinalIgnoreCase))
                                    p.Value = reader.GetValue(i)
                                Next
                            Next
                        End If
                    ElseIf reader.GetDataTypeName(0) <> "void" Then
                        Dim rows As Long = SendResultSet(reader)
                        Done(DoneInProcToken, DoneMore Or DoneCount, SelectCommand, rows)
                    End If
                End Using
            End Using
        Catch ex As PostgresException
            ErrorToken(ex.MessageText)
            Done(DoneInProcToken, DoneError Or DoneMore, 0, 0)
        End Try
    End Sub

    ' Transaction manager request: begin, commit or rollback of the connection's PostgreSQL transaction.
    Private Sub TransactionRequest(message As Byte())
        Dim start As Integer = BitConverter.ToInt32(message, 0)
        Dim descriptor As Byte() = BitConverter.GetBytes(_transactionId)
        Select Case BitConverter.ToUInt16(message, start)
            Case 5                                                          ' TM_BEGIN_XACT
                _transaction = _pg.BeginTransaction()
                _transactionId += 1
                EnvChange(8, BitConverter.GetBytes(_transactionId), New Byte() {})
            Case 7                                                          ' TM_COMMIT_XACT
                _transaction.Commit()
                _transaction = Nothing
                EnvChange(9, New Byte() {}, descriptor)
            Case 8                                                          ' TM_ROLLBACK_XACT
                _transaction.Rollback()
                _transaction = Nothing
                EnvChange(10, New Byte() {}, descriptor)
            Case Else
                ' Savepoints and any other transaction manager requests end in an error here,
                ' while SQL Server supports them.
                Throw New NotSupportedException("The SQL Server stand-in does not take transaction request " & BitConverter.ToUInt16(message, start))
        End Select
        Done(DoneToken, 0, 0, 0)
    End Sub

    ' ---- running SQL

    ' Runs the statements of a batch one at a time; each is answered by its result set (if any) and a DONE
    ' token holding the rows it affected. The first error ends the batch.
    Private Sub RunSql(sql As String, parameters As List(Of Parameter), doneKind As Byte)
        Dim statements As List(Of String) = TSql.Statements(sql)
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(i < statements.Count - 1 OrElse doneKind = DoneInProcToken, DoneMore, 0)
            Try
                Using command As NpgsqlCommand = PgCommand(statements(i), parameters)
                    Dim rows As Long = 0
                    Using reader As NpgsqlDataReader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then rows = SendResultSet(reader)
                    End Using
                    Dim statement As NpgsqlStatement = command.Statements(0)
                    Select Case statement.StatementType
                        Case Npgsql.StatementType.Select : Done(doneKind, more Or DoneCount, SelectCommand, rows)
                        Case Npgsql.StatementType.Insert : Done(doneKind, more Or DoneCount, &HC3, statement.Rows)
                        Case Npgsql.StatementType.Delete : Done(doneKind, more Or DoneCount, &HC4, statement.Rows)
                        Case Npgsql.StatementType.Update : Done(doneKind, more Or DoneCount, &HC5, statement.Rows)
                        Case Else : Done(doneKind, more, 0, 0)
                    End Select
                End Using
            Catch ex As PostgresException
                ErrorToken(ex.MessageText)
                Done(doneKind, DoneError Or If(doneKind = DoneInProcToken, DoneMore, 0), 0, 0)
                ' Any PostgreSQL error stops the statements left in the batch; in SQL Server many
                ' statement errors, such as a constraint violation, end only that statement and
                ' the batch goes on.
                Exit For
            End Try
        Next
        If statements.Count = 0 AndAlso doneKind = DoneToken Then Done(DoneToken, 0, 0, 0)
    End Sub

    Private Function PgCommand(sql As String, parameters As List(Of Parameter)) As NpgsqlCommand
        Dim command As New NpgsqlCommand(sql, _pg)
        For Each p As Parameter In parameters
            command.Parameters.Add(New NpgsqlParameter(p.Name, p.Type.PgType()) With {.Value = p.Value})
        Next
        Return command
    End Function

    ' COLMETADATA and one ROW per row; returns the number of rows.
    Private Function SendResultSet(reader As NpgsqlDataReader) As Long
        Dim types(reader.FieldCount - 1) As TdsType
        _w.Write(CByte(&H81))
        _w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            types(i) = TdsType.ForColumn(reader.GetFieldType(i))
            _w.Write(0)                                                     ' user type
            ' Every column is declared nullable and updatable here, whatever the source column;
            ' SQL Server reports each column's real nullability.
            _w.Write(CUShort(&H9))                                          ' nullable, updatable
            types(i).Write(_w)
            BVarChar(reader.GetName(i))
        Next
        Dim rows As Long = 0
        Do While reader.Read()
            _w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                types(i).WriteValue(_w, If(reader.IsDBNull(i), DBNull.Value, reader.GetValue(i)))
            Next
            rows += 1
            If _tokens.Length > 65536 Then Send(False)
        Loop
        Return rows
    End Function

    ' ---- tokens

    Private Sub Done(kind As Byte, status As Integer, command As Integer, rows As Long)
        _w.Write(kind)
        _w.Write(CUShort(status))
        _w.Write(CUShort(command))
        _w.Write(rows)
    End Sub

    Private Sub ErrorToken(message As String)
        Dim server As String = "SqlServerStandIn"
        _w.Write(CByte(&HAA))
        _w.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        _w.Write(50000)                                                     ' number
        _w.Write(CByte(1))                                                  ' state
        _w.Write(CByte(16))                                                 ' class
        _w.Write(CUShort(message.Length))
        _w.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        _w.Write(1)                                                         ' line
    End Sub

    Private Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
        _w.Write(CByte(&HE3))
        _w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        _w.Write(kind)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Private Sub EnvChange(kind As Byte, newValue As Byte(), oldValue As Byte())
        _w.Write(CByte(&HE3))
        _w.Write(CUShort(3 + newValue.Length + oldValue.Length))
        _w.Write(kind)
        _w.Write(CByte(newValue.Length))
        _w.Write(newValue)
        _w.Write(CByte(oldValue.Length))
        _w.Write(oldValue)
    End Sub

    Private Sub BVarChar(text As String)
        _w.Write(CByte(text.Length))
        _w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class
