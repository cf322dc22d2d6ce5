Partial Public Class dset_vsc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_testerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.status_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_code' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.status_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interval_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.interval_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interval_code' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.interval_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.group_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_number' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.group_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property received_packet_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.received_packet_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'received_packet_size' in table 'qvscd_tester' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.received_packet_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_version() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.group_versionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_version' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.group_versionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property snapshot_received_packet_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.snapshot_received_packet_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'snapshot_received_packet_size' in table 'qvscd_tester' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.snapshot_received_packet_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_version_out_of_date() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.group_version_out_of_dateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_version_out_of_date' in table 'qvscd_tester' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.group_version_out_of_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_connection_ok() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.is_connection_okColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_connection_ok' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.is_connection_okColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_intervalRow() As qvsca_intervalRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_qvsca_interval")),qvsca_intervalRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_qvsca_interval"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_statusRow() As qvsca_statusRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_qvsca_status")),qvsca_statusRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_qvsca_status"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_tester_typeRow() As qvsca_tester_typeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_qvsca_tester_type")),qvsca_tester_typeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_qvsca_tester_type"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.tester_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_nameNull()
            Me(Me.tableqvscd_tester.tester_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.tester_type_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_type_codeNull()
            Me(Me.tableqvscd_tester.tester_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismac_addressNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.mac_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmac_addressNull()
            Me(Me.tableqvscd_tester.mac_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isip_addressNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.ip_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setip_addressNull()
            Me(Me.tableqvscd_tester.ip_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsportNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetportNull()
            Me(Me.tableqvscd_tester.portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstatus_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.status_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstatus_codeNull()
            Me(Me.tableqvscd_tester.status_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterval_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.interval_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterval_codeNull()
            Me(Me.tableqvscd_tester.interval_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_numberNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.group_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_numberNull()
            Me(Me.tableqvscd_tester.group_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreceived_packet_sizeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.received_packet_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreceived_packet_sizeNull()
            Me(Me.tableqvscd_tester.received_packet_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_versionNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.group_versionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_versionNull()
            Me(Me.tableqvscd_tester.group_versionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issnapshot_received_packet_sizeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.snapshot_received_packet_sizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsnapshot_received_packet_sizeNull()
            Me(Me.tableqvscd_tester.snapshot_received_packet_sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_version_out_of_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.group_version_out_of_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_version_out_of_dateNull()
            Me(Me.tableqvscd_tester.group_version_out_of_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_connection_okNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.is_connection_okColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_connection_okNull()
            Me(Me.tableqvscd_tester.is_connection_okColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_data_entryRows() As qvscd_data_entryRow()
            If (Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester") Is Nothing) Then
                Return New qvscd_data_entryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester")),qvscd_data_entryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscv_pivot_tableRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_pivot_table As qvscv_pivot_tableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_pivot_table = CType(Me.Table,qvscv_pivot_tableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_pivot_table.tester_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscv_pivot_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_pivot_table.field_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_name' in table 'qvscv_pivot_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.field_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_pivot_table.field_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_value' in table 'qvscv_pivot_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.field_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_pivot_table.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'qvscv_pivot_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property order_precedence() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_pivot_table.order_precedenceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'order_precedence' in table 'qvscv_pivot_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.order_precedenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_on_table() As Boolean
            Get
                Return CType(Me(Me.tableqvscv_pivot_table.show_on_tableColumn),Boolean)
            End Get
            Set
                Me(Me.tableqvscv_pivot_table.show_on_tableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_pivot_table.tester_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_idNull()
            Me(Me.tableqvscv_pivot_table.tester_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_pivot_table.field_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_nameNull()
            Me(Me.tableqvscv_pivot_table.field_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_pivot_table.field_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_valueNull()
            Me(Me.tableqvscv_pivot_table.field_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_pivot_table.entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscv_pivot_table.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorder_precedenceNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_pivot_table.order_precedenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorder_precedenceNull()
            Me(Me.tableqvscv_pivot_table.order_precedenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscv_base_last_tester_mode_by_tester_idRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_base_last_tester_mode_by_tester_id As qvscv_base_last_tester_mode_by_tester_idDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_base_last_tester_mode_by_tester_id = CType(Me.Table,qvscv_base_last_tester_mode_by_tester_idDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.tester_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscv_base_last_tester_mode_by_tester_"& _ 
                            "id' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property string_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.string_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'string_value' in table 'qvscv_base_last_tester_mode_by_test"& _ 
                            "er_id' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.string_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_last_tester_mode_by_tester_id.tester_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_idNull()
            Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.tester_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstring_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_last_tester_mode_by_tester_id.string_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstring_valueNull()
            Me(Me.tableqvscv_base_last_tester_mode_by_tester_id.string_valueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscd_data_entryRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscd_data_entry As qvscd_data_entryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_data_entry = CType(Me.Table,qvscd_data_entryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_entry_id() As Integer
            Get
                Return CType(Me(Me.tableqvscd_data_entry.data_entry_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscd_data_entry.data_entry_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_field_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.tester_field_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_field_id' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.tester_field_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.tester_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeric_value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.numeric_valueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeric_value' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.numeric_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property string_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.string_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'string_value' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.string_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_event() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry.is_eventColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_event' in table 'qvscd_data_entry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry.is_eventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvscd_testerRow() As qvscd_testerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_data_entry_qvscd_tester")),qvscd_testerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_data_entry_qvscd_tester"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvscd_tester_fieldRow() As qvscd_tester_fieldRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_data_entry_qvscd_tester_field")),qvscd_tester_fieldRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_data_entry_qvscd_tester_field"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_field_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.tester_field_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_field_idNull()
            Me(Me.tableqvscd_data_entry.tester_field_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.tester_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_idNull()
            Me(Me.tableqvscd_data_entry.tester_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumeric_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.numeric_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumeric_valueNull()
            Me(Me.tableqvscd_data_entry.numeric_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstring_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.string_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstring_valueNull()
            Me(Me.tableqvscd_data_entry.string_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.entry_dateColumn)
        End Function
        
    End Class
    
End Class
