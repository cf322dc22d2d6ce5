Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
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
    Public Class qvscv_tester_min_max_entry_datesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscv_tester_min_max_entry_datesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscv_tester_min_max_entry_datesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscv_tester_min_max_entry_datesRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class custom_events_settingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As custom_events_settingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As custom_events_settingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As custom_events_settingsRow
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
    
    Public Delegate Sub custom_events_settingsRowChangeEventHandler(ByVal sender As Object, ByVal e As custom_events_settingsRowChangeEvent)
    
    Public Delegate Sub dtbl_connection_resultsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtbl_connection_resultsRowChangeEvent)
    
    Public Delegate Sub qvsca_data_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_data_typeRowChangeEvent)
    
    Public Delegate Sub qvsca_intervalRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_intervalRowChangeEvent)
    
    Public Delegate Sub qvsca_settingsRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_settingsRowChangeEvent)
    
    Public Delegate Sub qvsca_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_statusRowChangeEvent)
    
    Public Delegate Sub qvsca_tester_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_tester_typeRowChangeEvent)
    
    Public Delegate Sub qvscd_data_entryRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_data_entryRowChangeEvent)
    
    Public Delegate Sub qvscd_testerRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_testerRowChangeEvent)
    
    Public Delegate Sub qvscd_tester_fieldRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_tester_fieldRowChangeEvent)
    
    Public Delegate Sub qvscd_tester_field_preferenceRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_tester_field_preferenceRowChangeEvent)
    
    Public Delegate Sub qvscpr_dash_styleRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscpr_dash_styleRowChangeEvent)
    
    Public Delegate Sub qvscpr_event_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscpr_event_typeRowChangeEvent)
    
    Public Delegate Sub qvscpr_tester_field_typeRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscpr_tester_field_typeRowChangeEvent)
    
    Public Delegate Sub qvscv_base_alarms_by_testerRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_base_alarms_by_testerRowChangeEvent)
    
    Public Delegate Sub qvscv_chartRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_chartRowChangeEvent)
    
    Public Delegate Sub qvscv_eventRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_eventRowChangeEvent)
    
    Public Delegate Sub qvscv_pivot_tableRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_pivot_tableRowChangeEvent)
    
    Public Delegate Sub qvscv_tester_informationRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_tester_informationRowChangeEvent)
    
    Public Delegate Sub qvscv_tester_min_max_entry_datesRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscv_tester_min_max_entry_datesRowChangeEvent)
    
End Class
