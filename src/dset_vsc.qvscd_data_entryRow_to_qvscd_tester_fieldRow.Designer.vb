Option Strict Off
Option Explicit On

Partial Public Class dset_vsc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_data_entryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscd_data_entry.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_eventNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry.is_eventColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_eventNull()
            Me(Me.tableqvscd_data_entry.is_eventColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_alarms_by_testerRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_base_alarms_by_tester As qvscv_base_alarms_by_testerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_base_alarms_by_tester = CType(Me.Table,qvscv_base_alarms_by_testerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_entry_id() As Integer
            Get
                Return CType(Me(Me.tableqvscv_base_alarms_by_tester.data_entry_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscv_base_alarms_by_tester.data_entry_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_alarms_by_tester.tester_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscv_base_alarms_by_tester' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_alarms_by_tester.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'qvscv_base_alarms_by_tester' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeric_value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeric_value' in table 'qvscv_base_alarms_by_tester' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.tester_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_idNull()
            Me(Me.tableqvscv_base_alarms_by_tester.tester_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumeric_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumeric_valueNull()
            Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_min_max_entry_date_by_testerRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_base_min_max_entry_date_by_tester As qvscv_base_min_max_entry_date_by_testerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_base_min_max_entry_date_by_tester = CType(Me.Table,qvscv_base_min_max_entry_date_by_testerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_min_max_entry_date_by_tester.tester_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscv_base_min_max_entry_date_by_test"& _ 
                            "er' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_min_max_entry_date_by_tester.tester_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property min_entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_min_max_entry_date_by_tester.min_entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'min_entry_date' in table 'qvscv_base_min_max_entry_date_by"& _ 
                            "_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_min_max_entry_date_by_tester.min_entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property max_entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_min_max_entry_date_by_tester.max_entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'max_entry_date' in table 'qvscv_base_min_max_entry_date_by"& _ 
                            "_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_min_max_entry_date_by_tester.max_entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_min_max_entry_date_by_tester.tester_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_idNull()
            Me(Me.tableqvscv_base_min_max_entry_date_by_tester.tester_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismin_entry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_min_max_entry_date_by_tester.min_entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmin_entry_dateNull()
            Me(Me.tableqvscv_base_min_max_entry_date_by_tester.min_entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismax_entry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_min_max_entry_date_by_tester.max_entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmax_entry_dateNull()
            Me(Me.tableqvscv_base_min_max_entry_date_by_tester.max_entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscd_tester_fieldRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscd_tester_field As qvscd_tester_fieldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_tester_field = CType(Me.Table,qvscd_tester_fieldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_field_id() As Integer
            Get
                Return CType(Me(Me.tableqvscd_tester_field.tester_field_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscd_tester_field.tester_field_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.tester_type_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_type_code' in table 'qvscd_tester_field' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.tester_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.field_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_name' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.field_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.field_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_description' in table 'qvscd_tester_field' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.field_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property order_precedence() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.order_precedenceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'order_precedence' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.order_precedenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_type_count() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.data_type_countColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'data_type_count' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.data_type_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_on_graph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.show_on_graphColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_on_graph' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.show_on_graphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_on_table() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.show_on_tableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_on_table' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.show_on_tableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property color() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.colorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'color' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.colorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_lookup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.is_lookupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_lookup' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.is_lookupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stream_data_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.stream_data_type_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stream_data_type_code' in table 'qvscd_tester_field' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.stream_data_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property database_data_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.database_data_type_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'database_data_type_code' in table 'qvscd_tester_field' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.database_data_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property event_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.event_type_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'event_type_code' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.event_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_constant_line() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.is_constant_lineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_constant_line' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.is_constant_lineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calculation_formula() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.calculation_formulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'calculation_formula' in table 'qvscd_tester_field' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.calculation_formulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_convert_minutes_to_hours_and_minutes_field() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.is_convert_minutes_to_hours_and_minutes_fieldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_convert_minutes_to_hours_and_minutes_field' in table 'qv"& _ 
                            "scd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.is_convert_minutes_to_hours_and_minutes_fieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_version() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.group_versionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_version' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.group_versionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester_field.group_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group_number' in table 'qvscd_tester_field' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester_field.group_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type() As qvsca_data_typeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_data_type")),qvsca_data_typeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_data_type"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type1() As qvsca_data_typeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_data_type1")),qvsca_data_typeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_data_type1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvsca_tester_typeRow() As qvsca_tester_typeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_tester_type")),qvsca_tester_typeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_qvsca_tester_type"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.tester_type_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_type_codeNull()
            Me(Me.tableqvscd_tester_field.tester_type_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.field_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_nameNull()
            Me(Me.tableqvscd_tester_field.field_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.field_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_descriptionNull()
            Me(Me.tableqvscd_tester_field.field_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isorder_precedenceNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.order_precedenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setorder_precedenceNull()
            Me(Me.tableqvscd_tester_field.order_precedenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdata_type_countNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.data_type_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdata_type_countNull()
            Me(Me.tableqvscd_tester_field.data_type_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_on_graphNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.show_on_graphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_on_graphNull()
            Me(Me.tableqvscd_tester_field.show_on_graphColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_on_tableNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.show_on_tableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_on_tableNull()
            Me(Me.tableqvscd_tester_field.show_on_tableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscolorNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.colorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcolorNull()
            Me(Me.tableqvscd_tester_field.colorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isis_lookupNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.is_lookupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_lookupNull()
            Me(Me.tableqvscd_tester_field.is_lookupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstream_data_type_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.stream_data_type_codeColumn)
        End Function
        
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
        Public Function Isis_convert_minutes_to_hours_and_minutes_fieldNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.is_convert_minutes_to_hours_and_minutes_fieldColumn)
        End Function
        
    End Class
    
End Class
