Namespace dset_vsc_presentationTableAdapters
    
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
            Me._commandCollection = New System.Data.IDbCommand(7) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_insert_tester_default_preferences"
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_ethernet_data_updated_date"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@new_date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, 23, 3, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_get_min_max_date_for_tester"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@min_date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.InputOutput, 23, 3, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@max_date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.InputOutput, 23, 3, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_delete_tester_data"
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_delete_previous_snapshot"
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_tester_field_preferences"
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_tester_group_version_and_receieved_packet_sizes"
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_type_code", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_version_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@received_packet_size_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@snapshot_received_packet_size_from_stream", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.vscConnectionString)
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).CommandText = "dbo.qvscs_update_tester_delete_fields"
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tester_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@max_deletion_date", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, 23, 3, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_insert_tester_default_preferences() As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),System.Data.SqlClient.SqlCommand)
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
        Public Overridable Function qvscs_update_ethernet_data_updated_date(ByVal new_date As Global.System.Nullable(Of Date)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(1),System.Data.SqlClient.SqlCommand)
            If (new_date.HasValue = true) Then
                command.Parameters(1).Value = CType(new_date.Value,Date)
            Else
                command.Parameters(1).Value = System.DBNull.Value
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
        Public Overridable Function qvscs_get_min_max_date_for_tester(ByVal tester_id As Global.System.Nullable(Of Integer), ByRef min_date As Global.System.Nullable(Of Date), ByRef max_date As Global.System.Nullable(Of Date)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(2),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (min_date.HasValue = true) Then
                command.Parameters(2).Value = CType(min_date.Value,Date)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (max_date.HasValue = true) Then
                command.Parameters(3).Value = CType(max_date.Value,Date)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(System.DBNull))) Then
                min_date = New Global.System.Nullable(Of Date)()
            Else
                min_date = New Global.System.Nullable(Of Date)(CType(command.Parameters(2).Value,Date))
            End If
            If ((command.Parameters(3).Value Is Nothing)  _
                        OrElse (command.Parameters(3).Value.GetType Is GetType(System.DBNull))) Then
                max_date = New Global.System.Nullable(Of Date)()
            Else
                max_date = New Global.System.Nullable(Of Date)(CType(command.Parameters(3).Value,Date))
            End If
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function qvscs_delete_tester_data() As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(3),System.Data.SqlClient.SqlCommand)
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
        Public Overridable Function qvscs_delete_previous_snapshot(ByVal tester_id As Global.System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(4),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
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
        Public Overridable Function qvscs_update_tester_field_preferences() As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(5),System.Data.SqlClient.SqlCommand)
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
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(6),System.Data.SqlClient.SqlCommand)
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
        Public Overridable Function qvscs_update_tester_delete_fields(ByVal tester_id As Global.System.Nullable(Of Integer), ByVal max_deletion_date As Global.System.Nullable(Of Date)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(7),System.Data.SqlClient.SqlCommand)
            If (tester_id.HasValue = true) Then
                command.Parameters(1).Value = CType(tester_id.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (max_deletion_date.HasValue = true) Then
                command.Parameters(2).Value = CType(max_deletion_date.Value,Date)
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
    End Class
    
End Namespace
