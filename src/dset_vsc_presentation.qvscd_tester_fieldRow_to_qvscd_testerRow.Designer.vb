Option Strict Off
Option Explicit On

Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_tester_fieldRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstream_data_type_codeNull()
            Me(Me.tableqvscd_tester_field.stream_data_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdatabase_data_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.database_data_type_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdatabase_data_type_codeNull()
            Me(Me.tableqvscd_tester_field.database_data_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isevent_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.event_type_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setevent_type_codeNull()
            Me(Me.tableqvscd_tester_field.event_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_constant_lineNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.is_constant_lineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_constant_lineNull()
            Me(Me.tableqvscd_tester_field.is_constant_lineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscalculation_formulaNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.calculation_formulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcalculation_formulaNull()
            Me(Me.tableqvscd_tester_field.calculation_formulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_thicknessNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.line_thicknessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_thicknessNull()
            Me(Me.tableqvscd_tester_field.line_thicknessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdash_style_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.dash_style_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdash_style_codeNull()
            Me(Me.tableqvscd_tester_field.dash_style_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_convert_minutes_to_hours_and_minutes_fieldNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.is_convert_minutes_to_hours_and_minutes_fieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_convert_minutes_to_hours_and_minutes_fieldNull()
            Me(Me.tableqvscd_tester_field.is_convert_minutes_to_hours_and_minutes_fieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_versionNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.group_versionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_versionNull()
            Me(Me.tableqvscd_tester_field.group_versionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_field_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.tester_field_type_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_field_type_codeNull()
            Me(Me.tableqvscd_tester_field.tester_field_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgroup_numberNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.group_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_numberNull()
            Me(Me.tableqvscd_tester_field.group_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_data_entryRows() As qvscd_data_entryRow()
            If (Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester_field") Is Nothing) Then
                Return New qvscd_data_entryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester_field")),qvscd_data_entryRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_field_preferenceRows() As qvscd_tester_field_preferenceRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscd_tester_field") Is Nothing) Then
                Return New qvscd_tester_field_preferenceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscd_tester_field")),qvscd_tester_field_preferenceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvsca_tester_typeRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvsca_tester_type As qvsca_tester_typeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_tester_type = CType(Me.Table,qvsca_tester_typeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_type_code() As String
            Get
                Return CType(Me(Me.tableqvsca_tester_type.tester_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_tester_type.tester_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_type.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvsca_tester_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_type.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_type.activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'qvsca_tester_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_type.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_type.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_tester_type.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_type.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiveNull()
            Me(Me.tableqvsca_tester_type.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRows() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_tester_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_tester_type")),qvscd_tester_fieldRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_testerRows() As qvscd_testerRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_qvsca_tester_type") Is Nothing) Then
                Return New qvscd_testerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_qvsca_tester_type")),qvscd_testerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvsca_data_typeRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvsca_data_type As qvsca_data_typeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_data_type = CType(Me.Table,qvsca_data_typeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_type_code() As String
            Get
                Return CType(Me(Me.tableqvsca_data_type.data_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_data_type.data_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_data_type.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvsca_data_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_data_type.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property number_of_bytes() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_data_type.number_of_bytesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'number_of_bytes' in table 'qvsca_data_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_data_type.number_of_bytesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_numeric() As Boolean
            Get
                Return CType(Me(Me.tableqvsca_data_type.is_numericColumn),Boolean)
            End Get
            Set
                Me(Me.tableqvsca_data_type.is_numericColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_data_type.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_data_type.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumber_of_bytesNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_data_type.number_of_bytesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumber_of_bytesNull()
            Me(Me.tableqvsca_data_type.number_of_bytesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRowsByFK_qvscd_tester_field_qvsca_data_type() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type")),qvscd_tester_fieldRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRowsByFK_qvscd_tester_field_qvsca_data_type1() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type1") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type1")),qvscd_tester_fieldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscd_testerRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscd_tester As qvscd_testerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_tester = CType(Me.Table,qvscd_testerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Return CType(Me(Me.tableqvscd_tester.tester_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.tester_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_name' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.tester_type_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_type_code' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.mac_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mac_address' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.mac_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.ip_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.ip_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property port() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.portColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'port' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Return CType(Me(Me.tableqvscd_tester.activeColumn),Boolean)
            End Get
            Set
                Me(Me.tableqvscd_tester.activeColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'received_packet_size' in table 'qvscd_tester' is DBNull.", e)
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
        Public Property is_deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.is_deletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_deleted' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.is_deletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property snapshot_received_packet_size() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.snapshot_received_packet_sizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'snapshot_received_packet_size' in table 'qvscd_tester' is DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_version_out_of_date' in table 'qvscd_tester' is DBNull.", e)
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
        Public Property max_deletion_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.max_deletion_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'max_deletion_date' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.max_deletion_dateColumn) = value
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
        Public Property qvsca_statusRow() As qvsca_statusRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_qvsca_status")),qvsca_statusRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_qvsca_status"))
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
        
    End Class
    
End Class
