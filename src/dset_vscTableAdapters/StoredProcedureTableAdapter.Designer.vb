Namespace dset_vscTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class StoredProcedureTableAdapter
        Inherits System.ComponentModel.Component
        
        Private _commandCollection() As System.Data.IDbCommand
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.IDbCommand(4) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_tester_is_connection_ok"
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@is_connection_ok", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, 1, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_tester_group_version_and_receieved_packet_sizes"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_type_code", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_version_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@received_packet_size_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@snapshot_received_packet_size_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_get_last_mode_entry"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@last_mode", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.InputOutput, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_does_new_value_match_previous_value"
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_field_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@new_value", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@is_match", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.InputOutput, 1, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_convert_data_entry_value"
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@value_to_convert", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_field_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@numeric_value", System.Data.SqlDbType.Float, 8, System.Data.ParameterDirection.InputOutput, 53, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_update_tester_is_connection_ok(ByVal tester_id As Global.System.Nullable(Of Integer), ByVal is_connection_ok As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (is_connection_ok.HasValue = true) Then
                command.Parameters(2).Value = CType(is_connection_ok.Value,Boolean)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_update_tester_group_version_and_receieved_packet_sizes(ByVal tester_id As Global.System.Nullable(Of Integer), ByVal tester_type_code As String, ByVal group_version_from_stream As Global.System.Nullable(Of Integer), ByVal received_packet_size_from_stream As Global.System.Nullable(Of Integer), ByVal snapshot_received_packet_size_from_stream As Global.System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(1),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (tester_type_code Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(tester_type_code,String)
            End If
            If (group_version_from_stream.HasValue = true) Then
                command.Parameters(3).Value = CType(group_version_from_stream.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            If (received_packet_size_from_stream.HasValue = true) Then
                command.Parameters(4).Value = CType(received_packet_size_from_stream.Value,Integer)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (snapshot_received_packet_size_from_stream.HasValue = true) Then
                command.Parameters(5).Value = CType(snapshot_received_packet_size_from_stream.Value,Integer)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_get_last_mode_entry(ByVal tester_id As Global.System.Nullable(Of Integer), ByRef last_mode As String) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(2),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (last_mode Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(last_mode,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(System.DBNull))) Then
                last_mode = Nothing
            Else
                last_mode = CType(command.Parameters(2).Value,String)
            End If
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_does_new_value_match_previous_value(ByVal tester_id As Global.System.Nullable(Of Integer), ByVal tester_field_id As Global.System.Nullable(Of Integer), ByVal new_value As String, ByRef is_match As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(3),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (tester_field_id.HasValue = true) Then
                command.Parameters(2).Value = CType(tester_field_id.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (new_value Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(new_value,String)
            End If
            If (is_match.HasValue = true) Then
                command.Parameters(4).Value = CType(is_match.Value,Boolean)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(4).Value Is Nothing)  _
                        OrElse (command.Parameters(4).Value.GetType Is GetType(System.DBNull))) Then
                is_match = New Global.System.Nullable(Of Boolean)()
            Else
                is_match = New Global.System.Nullable(Of Boolean)(CType(command.Parameters(4).Value,Boolean))
            End If
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_convert_data_entry_value(ByVal value_to_convert As Global.System.Nullable(Of Integer), ByVal tester_field_id As Global.System.Nullable(Of Integer), ByRef numeric_value As Global.System.Nullable(Of Double)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(4),System.Data.SqlClient.SqlCommand)
            If (value_to_convert.HasValue = true) Then
                command.Parameters(1).Value = CType(value_to_convert.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (tester_field_id.HasValue = true) Then
                command.Parameters(2).Value = CType(tester_field_id.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (numeric_value.HasValue = true) Then
                command.Parameters(3).Value = CType(numeric_value.Value,Double)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(3).Value Is Nothing)  _
                        OrElse (command.Parameters(3).Value.GetType Is GetType(System.DBNull))) Then
                numeric_value = New Global.System.Nullable(Of Double)()
            Else
                numeric_value = New Global.System.Nullable(Of Double)(CType(command.Parameters(3).Value,Double))
            End If
            Return returnValue
        End Function
    End Class
    
End Namespace
