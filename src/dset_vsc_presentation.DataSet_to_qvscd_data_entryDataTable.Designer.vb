Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableqvscd_data_entry = CType(MyBase.Tables("qvscd_data_entry"),qvscd_data_entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_data_entry) Is Nothing) Then
                Me.tableqvscd_data_entry.InitVars
            End If
        End If
        Me.tableqvscv_pivot_table = CType(MyBase.Tables("qvscv_pivot_table"),qvscv_pivot_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_pivot_table) Is Nothing) Then
                Me.tableqvscv_pivot_table.InitVars
            End If
        End If
        Me.tableqvscd_tester_field = CType(MyBase.Tables("qvscd_tester_field"),qvscd_tester_fieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_tester_field) Is Nothing) Then
                Me.tableqvscd_tester_field.InitVars
            End If
        End If
        Me.tableqvsca_tester_type = CType(MyBase.Tables("qvsca_tester_type"),qvsca_tester_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_tester_type) Is Nothing) Then
                Me.tableqvsca_tester_type.InitVars
            End If
        End If
        Me.tableqvsca_data_type = CType(MyBase.Tables("qvsca_data_type"),qvsca_data_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_data_type) Is Nothing) Then
                Me.tableqvsca_data_type.InitVars
            End If
        End If
        Me.tableqvscd_tester = CType(MyBase.Tables("qvscd_tester"),qvscd_testerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_tester) Is Nothing) Then
                Me.tableqvscd_tester.InitVars
            End If
        End If
        Me.tableqvsca_status = CType(MyBase.Tables("qvsca_status"),qvsca_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_status) Is Nothing) Then
                Me.tableqvsca_status.InitVars
            End If
        End If
        Me.tableqvsca_interval = CType(MyBase.Tables("qvsca_interval"),qvsca_intervalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_interval) Is Nothing) Then
                Me.tableqvsca_interval.InitVars
            End If
        End If
        Me.tableqvscv_chart = CType(MyBase.Tables("qvscv_chart"),qvscv_chartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_chart) Is Nothing) Then
                Me.tableqvscv_chart.InitVars
            End If
        End If
        Me.tableqvscpr_event_type = CType(MyBase.Tables("qvscpr_event_type"),qvscpr_event_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscpr_event_type) Is Nothing) Then
                Me.tableqvscpr_event_type.InitVars
            End If
        End If
        Me.tableqvscv_event = CType(MyBase.Tables("qvscv_event"),qvscv_eventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_event) Is Nothing) Then
                Me.tableqvscv_event.InitVars
            End If
        End If
        Me.tableqvscv_base_alarms_by_tester = CType(MyBase.Tables("qvscv_base_alarms_by_tester"),qvscv_base_alarms_by_testerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_base_alarms_by_tester) Is Nothing) Then
                Me.tableqvscv_base_alarms_by_tester.InitVars
            End If
        End If
        Me.tableqvscd_tester_field_preference = CType(MyBase.Tables("qvscd_tester_field_preference"),qvscd_tester_field_preferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_tester_field_preference) Is Nothing) Then
                Me.tableqvscd_tester_field_preference.InitVars
            End If
        End If
        Me.tableqvscpr_dash_style = CType(MyBase.Tables("qvscpr_dash_style"),qvscpr_dash_styleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscpr_dash_style) Is Nothing) Then
                Me.tableqvscpr_dash_style.InitVars
            End If
        End If
        Me.tableqvscv_tester_information = CType(MyBase.Tables("qvscv_tester_information"),qvscv_tester_informationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_tester_information) Is Nothing) Then
                Me.tableqvscv_tester_information.InitVars
            End If
        End If
        Me.tableqvscpr_tester_field_type = CType(MyBase.Tables("qvscpr_tester_field_type"),qvscpr_tester_field_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscpr_tester_field_type) Is Nothing) Then
                Me.tableqvscpr_tester_field_type.InitVars
            End If
        End If
        Me.tableqvsca_settings = CType(MyBase.Tables("qvsca_settings"),qvsca_settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_settings) Is Nothing) Then
                Me.tableqvsca_settings.InitVars
            End If
        End If
        Me.tableqvscv_tester_min_max_entry_dates = CType(MyBase.Tables("qvscv_tester_min_max_entry_dates"),qvscv_tester_min_max_entry_datesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_tester_min_max_entry_dates) Is Nothing) Then
                Me.tableqvscv_tester_min_max_entry_dates.InitVars
            End If
        End If
        Me.tabledtbl_connection_results = CType(MyBase.Tables("dtbl_connection_results"),dtbl_connection_resultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtbl_connection_results) Is Nothing) Then
                Me.tabledtbl_connection_results.InitVars
            End If
        End If
        Me.tablecustom_events_settings = CType(MyBase.Tables("custom_events_settings"),custom_events_settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustom_events_settings) Is Nothing) Then
                Me.tablecustom_events_settings.InitVars
            End If
        End If
        Me.relationFK_qvscd_data_entry_qvscd_tester_field = Me.Relations("FK_qvscd_data_entry_qvscd_tester_field")
        Me.relationFK_qvscd_tester_field_qvsca_tester_type = Me.Relations("FK_qvscd_tester_field_qvsca_tester_type")
        Me.relationFK_qvscd_tester_field_qvsca_data_type = Me.Relations("FK_qvscd_tester_field_qvsca_data_type")
        Me.relationFK_qvscd_tester_field_qvsca_data_type1 = Me.Relations("FK_qvscd_tester_field_qvsca_data_type1")
        Me.relationFK_qvscd_tester_qvsca_tester_type = Me.Relations("FK_qvscd_tester_qvsca_tester_type")
        Me.relationFK_qvscd_tester_qvsca_status = Me.Relations("FK_qvscd_tester_qvsca_status")
        Me.relationFK_qvscd_tester_qvsca_interval = Me.Relations("FK_qvscd_tester_qvsca_interval")
        Me.relationFK_qvscd_tester_field_qvscpr_event_type = Me.Relations("FK_qvscd_tester_field_qvscpr_event_type")
        Me.relationFK_qvscd_tester_field_preference_qvscd_tester = Me.Relations("FK_qvscd_tester_field_preference_qvscd_tester")
        Me.relationFK_qvscd_tester_field_preference_qvscd_tester_field = Me.Relations("FK_qvscd_tester_field_preference_qvscd_tester_field")
        Me.relationFK_qvscd_tester_field_preference_qvscpr_dash_style = Me.Relations("FK_qvscd_tester_field_preference_qvscpr_dash_style")
        Me.relationFK_qvscd_tester_field_qvscpr_dash_style = Me.Relations("FK_qvscd_tester_field_qvscpr_dash_style")
        Me.relationFK_qvscd_tester_field_qvscpr_tester_field_type = Me.Relations("FK_qvscd_tester_field_qvscpr_tester_field_type")
        Me.relationqvscd_tester_qvscv_tester_min_max_entry_dates = Me.Relations("qvscd_tester_qvscv_tester_min_max_entry_dates")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dset_vsc_presentation"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dset_vsc_presentation.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableqvscd_data_entry = New qvscd_data_entryDataTable()
        MyBase.Tables.Add(Me.tableqvscd_data_entry)
        Me.tableqvscv_pivot_table = New qvscv_pivot_tableDataTable()
        MyBase.Tables.Add(Me.tableqvscv_pivot_table)
        Me.tableqvscd_tester_field = New qvscd_tester_fieldDataTable()
        MyBase.Tables.Add(Me.tableqvscd_tester_field)
        Me.tableqvsca_tester_type = New qvsca_tester_typeDataTable()
        MyBase.Tables.Add(Me.tableqvsca_tester_type)
        Me.tableqvsca_data_type = New qvsca_data_typeDataTable()
        MyBase.Tables.Add(Me.tableqvsca_data_type)
        Me.tableqvscd_tester = New qvscd_testerDataTable()
        MyBase.Tables.Add(Me.tableqvscd_tester)
        Me.tableqvsca_status = New qvsca_statusDataTable()
        MyBase.Tables.Add(Me.tableqvsca_status)
        Me.tableqvsca_interval = New qvsca_intervalDataTable()
        MyBase.Tables.Add(Me.tableqvsca_interval)
        Me.tableqvscv_chart = New qvscv_chartDataTable()
        MyBase.Tables.Add(Me.tableqvscv_chart)
        Me.tableqvscpr_event_type = New qvscpr_event_typeDataTable()
        MyBase.Tables.Add(Me.tableqvscpr_event_type)
        Me.tableqvscv_event = New qvscv_eventDataTable()
        MyBase.Tables.Add(Me.tableqvscv_event)
        Me.tableqvscv_base_alarms_by_tester = New qvscv_base_alarms_by_testerDataTable()
        MyBase.Tables.Add(Me.tableqvscv_base_alarms_by_tester)
        Me.tableqvscd_tester_field_preference = New qvscd_tester_field_preferenceDataTable()
        MyBase.Tables.Add(Me.tableqvscd_tester_field_preference)
        Me.tableqvscpr_dash_style = New qvscpr_dash_styleDataTable()
        MyBase.Tables.Add(Me.tableqvscpr_dash_style)
        Me.tableqvscv_tester_information = New qvscv_tester_informationDataTable()
        MyBase.Tables.Add(Me.tableqvscv_tester_information)
        Me.tableqvscpr_tester_field_type = New qvscpr_tester_field_typeDataTable()
        MyBase.Tables.Add(Me.tableqvscpr_tester_field_type)
        Me.tableqvsca_settings = New qvsca_settingsDataTable()
        MyBase.Tables.Add(Me.tableqvsca_settings)
        Me.tableqvscv_tester_min_max_entry_dates = New qvscv_tester_min_max_entry_datesDataTable()
        MyBase.Tables.Add(Me.tableqvscv_tester_min_max_entry_dates)
        Me.tabledtbl_connection_results = New dtbl_connection_resultsDataTable()
        MyBase.Tables.Add(Me.tabledtbl_connection_results)
        Me.tablecustom_events_settings = New custom_events_settingsDataTable()
        MyBase.Tables.Add(Me.tablecustom_events_settings)
        Me.relationFK_qvscd_data_entry_qvscd_tester_field = New Global.System.Data.DataRelation("FK_qvscd_data_entry_qvscd_tester_field", New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.tester_field_idColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_data_entry.tester_field_idColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_data_entry_qvscd_tester_field)
        Me.relationFK_qvscd_tester_field_qvsca_tester_type = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvsca_tester_type", New Global.System.Data.DataColumn() {Me.tableqvsca_tester_type.tester_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.tester_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvsca_tester_type)
        Me.relationFK_qvscd_tester_field_qvsca_data_type = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvsca_data_type", New Global.System.Data.DataColumn() {Me.tableqvsca_data_type.data_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.database_data_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvsca_data_type)
        Me.relationFK_qvscd_tester_field_qvsca_data_type1 = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvsca_data_type1", New Global.System.Data.DataColumn() {Me.tableqvsca_data_type.data_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.stream_data_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvsca_data_type1)
        Me.relationFK_qvscd_tester_qvsca_tester_type = New Global.System.Data.DataRelation("FK_qvscd_tester_qvsca_tester_type", New Global.System.Data.DataColumn() {Me.tableqvsca_tester_type.tester_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester.tester_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_qvsca_tester_type)
        Me.relationFK_qvscd_tester_qvsca_status = New Global.System.Data.DataRelation("FK_qvscd_tester_qvsca_status", New Global.System.Data.DataColumn() {Me.tableqvsca_status.status_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester.status_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_qvsca_status)
        Me.relationFK_qvscd_tester_qvsca_interval = New Global.System.Data.DataRelation("FK_qvscd_tester_qvsca_interval", New Global.System.Data.DataColumn() {Me.tableqvsca_interval.interval_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester.interval_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_qvsca_interval)
        Me.relationFK_qvscd_tester_field_qvscpr_event_type = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvscpr_event_type", New Global.System.Data.DataColumn() {Me.tableqvscpr_event_type.event_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.event_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvscpr_event_type)
        Me.relationFK_qvscd_tester_field_preference_qvscd_tester = New Global.System.Data.DataRelation("FK_qvscd_tester_field_preference_qvscd_tester", New Global.System.Data.DataColumn() {Me.tableqvscd_tester.tester_idColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field_preference.tester_idColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_preference_qvscd_tester)
        Me.relationFK_qvscd_tester_field_preference_qvscd_tester_field = New Global.System.Data.DataRelation("FK_qvscd_tester_field_preference_qvscd_tester_field", New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.tester_field_idColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field_preference.tester_field_idColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_preference_qvscd_tester_field)
        Me.relationFK_qvscd_tester_field_preference_qvscpr_dash_style = New Global.System.Data.DataRelation("FK_qvscd_tester_field_preference_qvscpr_dash_style", New Global.System.Data.DataColumn() {Me.tableqvscpr_dash_style.dash_style_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field_preference.dash_style_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_preference_qvscpr_dash_style)
        Me.relationFK_qvscd_tester_field_qvscpr_dash_style = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvscpr_dash_style", New Global.System.Data.DataColumn() {Me.tableqvscpr_dash_style.dash_style_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.dash_style_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvscpr_dash_style)
        Me.relationFK_qvscd_tester_field_qvscpr_tester_field_type = New Global.System.Data.DataRelation("FK_qvscd_tester_field_qvscpr_tester_field_type", New Global.System.Data.DataColumn() {Me.tableqvscpr_tester_field_type.tester_field_type_codeColumn}, New Global.System.Data.DataColumn() {Me.tableqvscd_tester_field.tester_field_type_codeColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscd_tester_field_qvscpr_tester_field_type)
        Me.relationqvscd_tester_qvscv_tester_min_max_entry_dates = New Global.System.Data.DataRelation("qvscd_tester_qvscv_tester_min_max_entry_dates", New Global.System.Data.DataColumn() {Me.tableqvscd_tester.tester_idColumn}, New Global.System.Data.DataColumn() {Me.tableqvscv_tester_min_max_entry_dates.tester_idColumn}, false)
        Me.Relations.Add(Me.relationqvscd_tester_qvscv_tester_min_max_entry_dates)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_data_entry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_pivot_table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_tester_field() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_tester_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_data_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_tester() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_status() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_interval() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_chart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscpr_event_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_event() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_base_alarms_by_tester() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_tester_field_preference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscpr_dash_style() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_tester_information() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscpr_tester_field_type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_settings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscv_tester_min_max_entry_dates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtbl_connection_results() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustom_events_settings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dset_vsc_presentation = New dset_vsc_presentation()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qvscd_data_entryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntester_field_id As Global.System.Data.DataColumn
        
        Private columnnumeric_value As Global.System.Data.DataColumn
        
        Private columnentry_date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscd_data_entry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_field_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_field_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeric_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeric_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_data_entryRow
            Get
                Return CType(Me.Rows(index),qvscd_data_entryRow)
            End Get
        End Property
        
        Public Event qvscd_data_entryRowChanging As qvscd_data_entryRowChangeEventHandler
        
        Public Event qvscd_data_entryRowChanged As qvscd_data_entryRowChangeEventHandler
        
        Public Event qvscd_data_entryRowDeleting As qvscd_data_entryRowChangeEventHandler
        
        Public Event qvscd_data_entryRowDeleted As qvscd_data_entryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_data_entryRow(ByVal row As qvscd_data_entryRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
