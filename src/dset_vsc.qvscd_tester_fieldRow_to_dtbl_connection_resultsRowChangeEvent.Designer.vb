Option Strict Off
Option Explicit On

Partial Public Class dset_vsc
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qvscd_tester_fieldRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function Isgroup_numberNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field.group_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgroup_numberNull()
            Me(Me.tableqvscd_tester_field.group_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvsca_tester_field_lookup_valueRows() As qvsca_tester_field_lookup_valueRow()
            If (Me.Table.ChildRelations("FK_qvsca_tester_field_lookup_value_qvscd_tester_field") Is Nothing) Then
                Return New qvsca_tester_field_lookup_valueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvsca_tester_field_lookup_value_qvscd_tester_field")),qvsca_tester_field_lookup_valueRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_data_entryRows() As qvscd_data_entryRow()
            If (Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester_field") Is Nothing) Then
                Return New qvscd_data_entryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_data_entry_qvscd_tester_field")),qvscd_data_entryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_settingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvsca_settings As qvsca_settingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_settings = CType(Me.Table,qvsca_settingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property settings_id() As Integer
            Get
                Return CType(Me(Me.tableqvsca_settings.settings_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvsca_settings.settings_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datalogging_pc_mac_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datalogging_pc_mac_address' in table 'qvsca_settings' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ethernet_data_updated_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_settings.ethernet_data_updated_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ethernet_data_updated_date' in table 'qvsca_settings' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_settings.ethernet_data_updated_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_reminded_about_update_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_settings.last_reminded_about_update_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_reminded_about_update_date' in table 'qvsca_settings' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_settings.last_reminded_about_update_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property how_often_to_remind_about_update_in_days() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_settings.how_often_to_remind_about_update_in_daysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'how_often_to_remind_about_update_in_days' in table 'qvsca_setti"& _ 
                            "ngs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_settings.how_often_to_remind_about_update_in_daysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdatalogging_pc_mac_addressNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdatalogging_pc_mac_addressNull()
            Me(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isethernet_data_updated_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_settings.ethernet_data_updated_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setethernet_data_updated_dateNull()
            Me(Me.tableqvsca_settings.ethernet_data_updated_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islast_reminded_about_update_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_settings.last_reminded_about_update_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlast_reminded_about_update_dateNull()
            Me(Me.tableqvsca_settings.last_reminded_about_update_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishow_often_to_remind_about_update_in_daysNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_settings.how_often_to_remind_about_update_in_daysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethow_often_to_remind_about_update_in_daysNull()
            Me(Me.tableqvsca_settings.how_often_to_remind_about_update_in_daysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtbl_connection_resultsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtbl_connection_results As dtbl_connection_resultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtbl_connection_results = CType(Me.Table,dtbl_connection_resultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtbl_connection_results.tester_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_name' in table 'dtbl_connection_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtbl_connection_results.tester_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtbl_connection_results.ip_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'dtbl_connection_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtbl_connection_results.ip_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property port() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtbl_connection_results.portColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'port' in table 'dtbl_connection_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtbl_connection_results.portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property result() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtbl_connection_results.resultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'result' in table 'dtbl_connection_results' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtbl_connection_results.resultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtbl_connection_results.tester_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_nameNull()
            Me(Me.tabledtbl_connection_results.tester_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isip_addressNull() As Boolean
            Return Me.IsNull(Me.tabledtbl_connection_results.ip_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setip_addressNull()
            Me(Me.tabledtbl_connection_results.ip_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsportNull() As Boolean
            Return Me.IsNull(Me.tabledtbl_connection_results.portColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetportNull()
            Me(Me.tabledtbl_connection_results.portColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresultNull() As Boolean
            Return Me.IsNull(Me.tabledtbl_connection_results.resultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresultNull()
            Me(Me.tabledtbl_connection_results.resultColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_data_typeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_data_typeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_data_typeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_data_typeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_intervalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_intervalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_intervalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_intervalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_statusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_statusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_statusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_statusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_tester_field_lookup_valueRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_tester_field_lookup_valueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_tester_field_lookup_valueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_tester_field_lookup_valueRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_tester_typeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_tester_typeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_tester_typeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_tester_typeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_testerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscd_testerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscd_testerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscd_testerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_pivot_tableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscv_pivot_tableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscv_pivot_tableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscv_pivot_tableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_last_tester_mode_by_tester_idRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscv_base_last_tester_mode_by_tester_idRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscv_base_last_tester_mode_by_tester_idRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscv_base_last_tester_mode_by_tester_idRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_data_entryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscd_data_entryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscd_data_entryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscd_data_entryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_alarms_by_testerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscv_base_alarms_by_testerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscv_base_alarms_by_testerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscv_base_alarms_by_testerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_min_max_entry_date_by_testerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscv_base_min_max_entry_date_by_testerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscv_base_min_max_entry_date_by_testerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscv_base_min_max_entry_date_by_testerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_tester_fieldRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscd_tester_fieldRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscd_tester_fieldRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscd_tester_fieldRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_settingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvsca_settingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvsca_settingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvsca_settingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtbl_connection_resultsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtbl_connection_resultsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtbl_connection_resultsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtbl_connection_resultsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub dtbl_connection_resultsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtbl_connection_resultsRowChangeEvent)
    
    Public Delegate Sub qvsca_data_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_data_typeRowChangeEvent)
    
    Public Delegate Sub qvsca_intervalRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_intervalRowChangeEvent)
    
    Public Delegate Sub qvsca_settingsRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_settingsRowChangeEvent)
    
    Public Delegate Sub qvsca_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_statusRowChangeEvent)
    
    Public Delegate Sub qvsca_tester_field_lookup_valueRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_tester_field_lookup_valueRowChangeEvent)
    
    Public Delegate Sub qvsca_tester_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_tester_typeRowChangeEvent)
    
    Public Delegate Sub qvscd_data_entryRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_data_entryRowChangeEvent)
    
    Public Delegate Sub qvscd_testerRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_testerRowChangeEvent)
    
    Public Delegate Sub qvscd_tester_fieldRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_tester_fieldRowChangeEvent)
    
    Public Delegate Sub qvscv_base_alarms_by_testerRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_base_alarms_by_testerRowChangeEvent)
    
    Public Delegate Sub qvscv_base_last_tester_mode_by_tester_idRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_base_last_tester_mode_by_tester_idRowChangeEvent)
    
    Public Delegate Sub qvscv_base_min_max_entry_date_by_testerRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_base_min_max_entry_date_by_testerRowChangeEvent)
    
    Public Delegate Sub qvscv_pivot_tableRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_pivot_tableRowChangeEvent)
    
End Class
