Option Strict Off
Option Explicit On

Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_testerRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function Isis_deletedNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.is_deletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setis_deletedNull()
            Me(Me.tableqvscd_tester.is_deletedColumn) = Global.System.Convert.DBNull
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
        Public Function Ismax_deletion_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester.max_deletion_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmax_deletion_dateNull()
            Me(Me.tableqvscd_tester.max_deletion_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_field_preferenceRows() As qvscd_tester_field_preferenceRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscd_tester") Is Nothing) Then
                Return New qvscd_tester_field_preferenceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscd_tester")),qvscd_tester_field_preferenceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscv_tester_min_max_entry_datesRows() As qvscv_tester_min_max_entry_datesRow()
            If (Me.Table.ChildRelations("qvscd_tester_qvscv_tester_min_max_entry_dates") Is Nothing) Then
                Return New qvscv_tester_min_max_entry_datesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("qvscd_tester_qvscv_tester_min_max_entry_dates")),qvscv_tester_min_max_entry_datesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_statusRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvsca_status As qvsca_statusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_status = CType(Me.Table,qvsca_statusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_code() As String
            Get
                Return CType(Me(Me.tableqvsca_status.status_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_status.status_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_status.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvsca_status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_status.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_status.activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'qvsca_status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_status.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_status.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_status.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_status.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiveNull()
            Me(Me.tableqvsca_status.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_testerRows() As qvscd_testerRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_qvsca_status") Is Nothing) Then
                Return New qvscd_testerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_qvsca_status")),qvscd_testerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_intervalRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvsca_interval As qvsca_intervalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_interval = CType(Me.Table,qvsca_intervalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interval_code() As String
            Get
                Return CType(Me(Me.tableqvsca_interval.interval_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_interval.interval_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_interval.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvsca_interval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_interval.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_interval.valueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'value' in table 'qvsca_interval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_interval.valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_interval.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_interval.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_interval.valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueNull()
            Me(Me.tableqvsca_interval.valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_testerRows() As qvscd_testerRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_qvsca_interval") Is Nothing) Then
                Return New qvscd_testerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_qvsca_interval")),qvscd_testerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_chartRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_chart As qvscv_chartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_chart = CType(Me.Table,qvscv_chartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_chart.field_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_description' in table 'qvscv_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_chart.field_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeric_value() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_chart.numeric_valueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeric_value' in table 'qvscv_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_chart.numeric_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_chart.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'qvscv_chart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_chart.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_chart.field_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_descriptionNull()
            Me(Me.tableqvscv_chart.field_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumeric_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_chart.numeric_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumeric_valueNull()
            Me(Me.tableqvscv_chart.numeric_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_chart.entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscv_chart.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscpr_event_typeRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscpr_event_type As qvscpr_event_typeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscpr_event_type = CType(Me.Table,qvscpr_event_typeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property event_type_code() As String
            Get
                Return CType(Me(Me.tableqvscpr_event_type.event_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvscpr_event_type.event_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscpr_event_type.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvscpr_event_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscpr_event_type.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvscpr_event_type.activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'qvscpr_event_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscpr_event_type.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_event_type.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvscpr_event_type.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_event_type.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiveNull()
            Me(Me.tableqvscpr_event_type.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRows() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_event_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_event_type")),qvscd_tester_fieldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_eventRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscv_event As qvscv_eventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_event = CType(Me.Table,qvscv_eventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.field_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_description' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.field_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'value' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.entry_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_date' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.entry_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_time() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.total_timeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_time' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.total_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property step_time() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.step_timeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'step_time' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.step_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property test_time() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_event.test_timeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'test_time' in table 'qvscv_event' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_event.test_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.field_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_descriptionNull()
            Me(Me.tableqvscv_event.field_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvscv_event.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueNull()
            Me(Me.tableqvscv_event.valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.entry_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscv_event.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_timeNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.total_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_timeNull()
            Me(Me.tableqvscv_event.total_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstep_timeNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.step_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstep_timeNull()
            Me(Me.tableqvscv_event.step_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istest_timeNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_event.test_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settest_timeNull()
            Me(Me.tableqvscv_event.test_timeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscv_base_alarms_by_testerRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscv_base_alarms_by_tester' is DB"& _ 
                            "Null.", e)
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
        Public Property field_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscv_base_alarms_by_tester.field_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_value' in table 'qvscv_base_alarms_by_tester' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscv_base_alarms_by_tester.field_valueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
