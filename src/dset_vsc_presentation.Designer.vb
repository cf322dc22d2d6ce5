'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dset_vsc_presentation"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    Private tableqvscd_data_entry As qvscd_data_entryDataTable
    
    Private tableqvscv_pivot_table As qvscv_pivot_tableDataTable
    
    Private tableqvscd_tester_field As qvscd_tester_fieldDataTable
    
    Private tableqvsca_tester_type As qvsca_tester_typeDataTable
    
    Private tableqvsca_data_type As qvsca_data_typeDataTable
    
    Private tableqvscd_tester As qvscd_testerDataTable
    
    Private tableqvsca_status As qvsca_statusDataTable
    
    Private tableqvsca_interval As qvsca_intervalDataTable
    
    Private tableqvscv_chart As qvscv_chartDataTable
    
    Private tableqvscpr_event_type As qvscpr_event_typeDataTable
    
    Private tableqvscv_event As qvscv_eventDataTable
    
    Private tableqvscv_base_alarms_by_tester As qvscv_base_alarms_by_testerDataTable
    
    Private tableqvscd_tester_field_preference As qvscd_tester_field_preferenceDataTable
    
    Private tableqvscpr_dash_style As qvscpr_dash_styleDataTable
    
    Private tableqvscv_tester_information As qvscv_tester_informationDataTable
    
    Private tableqvscpr_tester_field_type As qvscpr_tester_field_typeDataTable
    
    Private tableqvsca_settings As qvsca_settingsDataTable
    
    Private tableqvscv_tester_min_max_entry_dates As qvscv_tester_min_max_entry_datesDataTable
    
    Private tabledtbl_connection_results As dtbl_connection_resultsDataTable
    
    Private tablecustom_events_settings As custom_events_settingsDataTable
    
    Private relationFK_qvscd_data_entry_qvscd_tester_field As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_tester_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_data_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_data_type1 As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_qvsca_tester_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_qvsca_status As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_qvsca_interval As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvscpr_event_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_preference_qvscd_tester As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_preference_qvscd_tester_field As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_preference_qvscpr_dash_style As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvscpr_dash_style As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvscpr_tester_field_type As Global.System.Data.DataRelation
    
    Private relationqvscd_tester_qvscv_tester_min_max_entry_dates As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("qvscd_data_entry")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entryDataTable(ds.Tables("qvscd_data_entry")))
            End If
            If (Not (ds.Tables("qvscv_pivot_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_pivot_tableDataTable(ds.Tables("qvscv_pivot_table")))
            End If
            If (Not (ds.Tables("qvscd_tester_field")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_fieldDataTable(ds.Tables("qvscd_tester_field")))
            End If
            If (Not (ds.Tables("qvsca_tester_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_typeDataTable(ds.Tables("qvsca_tester_type")))
            End If
            If (Not (ds.Tables("qvsca_data_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_data_typeDataTable(ds.Tables("qvsca_data_type")))
            End If
            If (Not (ds.Tables("qvscd_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_testerDataTable(ds.Tables("qvscd_tester")))
            End If
            If (Not (ds.Tables("qvsca_status")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_statusDataTable(ds.Tables("qvsca_status")))
            End If
            If (Not (ds.Tables("qvsca_interval")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_intervalDataTable(ds.Tables("qvsca_interval")))
            End If
            If (Not (ds.Tables("qvscv_chart")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_chartDataTable(ds.Tables("qvscv_chart")))
            End If
            If (Not (ds.Tables("qvscpr_event_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_event_typeDataTable(ds.Tables("qvscpr_event_type")))
            End If
            If (Not (ds.Tables("qvscv_event")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_eventDataTable(ds.Tables("qvscv_event")))
            End If
            If (Not (ds.Tables("qvscv_base_alarms_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_alarms_by_testerDataTable(ds.Tables("qvscv_base_alarms_by_tester")))
            End If
            If (Not (ds.Tables("qvscd_tester_field_preference")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_field_preferenceDataTable(ds.Tables("qvscd_tester_field_preference")))
            End If
            If (Not (ds.Tables("qvscpr_dash_style")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_dash_styleDataTable(ds.Tables("qvscpr_dash_style")))
            End If
            If (Not (ds.Tables("qvscv_tester_information")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_tester_informationDataTable(ds.Tables("qvscv_tester_information")))
            End If
            If (Not (ds.Tables("qvscpr_tester_field_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_tester_field_typeDataTable(ds.Tables("qvscpr_tester_field_type")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
            End If
            If (Not (ds.Tables("qvscv_tester_min_max_entry_dates")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_tester_min_max_entry_datesDataTable(ds.Tables("qvscv_tester_min_max_entry_dates")))
            End If
            If (Not (ds.Tables("dtbl_connection_results")) Is Nothing) Then
                MyBase.Tables.Add(New dtbl_connection_resultsDataTable(ds.Tables("dtbl_connection_results")))
            End If
            If (Not (ds.Tables("custom_events_settings")) Is Nothing) Then
                MyBase.Tables.Add(New custom_events_settingsDataTable(ds.Tables("custom_events_settings")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_data_entry() As qvscd_data_entryDataTable
        Get
            Return Me.tableqvscd_data_entry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_pivot_table() As qvscv_pivot_tableDataTable
        Get
            Return Me.tableqvscv_pivot_table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_tester_field() As qvscd_tester_fieldDataTable
        Get
            Return Me.tableqvscd_tester_field
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_tester_type() As qvsca_tester_typeDataTable
        Get
            Return Me.tableqvsca_tester_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_data_type() As qvsca_data_typeDataTable
        Get
            Return Me.tableqvsca_data_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_tester() As qvscd_testerDataTable
        Get
            Return Me.tableqvscd_tester
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_status() As qvsca_statusDataTable
        Get
            Return Me.tableqvsca_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_interval() As qvsca_intervalDataTable
        Get
            Return Me.tableqvsca_interval
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_chart() As qvscv_chartDataTable
        Get
            Return Me.tableqvscv_chart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscpr_event_type() As qvscpr_event_typeDataTable
        Get
            Return Me.tableqvscpr_event_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_event() As qvscv_eventDataTable
        Get
            Return Me.tableqvscv_event
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_base_alarms_by_tester() As qvscv_base_alarms_by_testerDataTable
        Get
            Return Me.tableqvscv_base_alarms_by_tester
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_tester_field_preference() As qvscd_tester_field_preferenceDataTable
        Get
            Return Me.tableqvscd_tester_field_preference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscpr_dash_style() As qvscpr_dash_styleDataTable
        Get
            Return Me.tableqvscpr_dash_style
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_tester_information() As qvscv_tester_informationDataTable
        Get
            Return Me.tableqvscv_tester_information
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscpr_tester_field_type() As qvscpr_tester_field_typeDataTable
        Get
            Return Me.tableqvscpr_tester_field_type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_settings() As qvsca_settingsDataTable
        Get
            Return Me.tableqvsca_settings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_tester_min_max_entry_dates() As qvscv_tester_min_max_entry_datesDataTable
        Get
            Return Me.tableqvscv_tester_min_max_entry_dates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtbl_connection_results() As dtbl_connection_resultsDataTable
        Get
            Return Me.tabledtbl_connection_results
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property custom_events_settings() As custom_events_settingsDataTable
        Get
            Return Me.tablecustom_events_settings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dset_vsc_presentation = CType(MyBase.Clone,dset_vsc_presentation)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("qvscd_data_entry")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entryDataTable(ds.Tables("qvscd_data_entry")))
            End If
            If (Not (ds.Tables("qvscv_pivot_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_pivot_tableDataTable(ds.Tables("qvscv_pivot_table")))
            End If
            If (Not (ds.Tables("qvscd_tester_field")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_fieldDataTable(ds.Tables("qvscd_tester_field")))
            End If
            If (Not (ds.Tables("qvsca_tester_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_typeDataTable(ds.Tables("qvsca_tester_type")))
            End If
            If (Not (ds.Tables("qvsca_data_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_data_typeDataTable(ds.Tables("qvsca_data_type")))
            End If
            If (Not (ds.Tables("qvscd_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_testerDataTable(ds.Tables("qvscd_tester")))
            End If
            If (Not (ds.Tables("qvsca_status")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_statusDataTable(ds.Tables("qvsca_status")))
            End If
            If (Not (ds.Tables("qvsca_interval")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_intervalDataTable(ds.Tables("qvsca_interval")))
            End If
            If (Not (ds.Tables("qvscv_chart")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_chartDataTable(ds.Tables("qvscv_chart")))
            End If
            If (Not (ds.Tables("qvscpr_event_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_event_typeDataTable(ds.Tables("qvscpr_event_type")))
            End If
            If (Not (ds.Tables("qvscv_event")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_eventDataTable(ds.Tables("qvscv_event")))
            End If
            If (Not (ds.Tables("qvscv_base_alarms_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_alarms_by_testerDataTable(ds.Tables("qvscv_base_alarms_by_tester")))
            End If
            If (Not (ds.Tables("qvscd_tester_field_preference")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_field_preferenceDataTable(ds.Tables("qvscd_tester_field_preference")))
            End If
            If (Not (ds.Tables("qvscpr_dash_style")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_dash_styleDataTable(ds.Tables("qvscpr_dash_style")))
            End If
            If (Not (ds.Tables("qvscv_tester_information")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_tester_informationDataTable(ds.Tables("qvscv_tester_information")))
            End If
            If (Not (ds.Tables("qvscpr_tester_field_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvscpr_tester_field_typeDataTable(ds.Tables("qvscpr_tester_field_type")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
            End If
            If (Not (ds.Tables("qvscv_tester_min_max_entry_dates")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_tester_min_max_entry_datesDataTable(ds.Tables("qvscv_tester_min_max_entry_dates")))
            End If
            If (Not (ds.Tables("dtbl_connection_results")) Is Nothing) Then
                MyBase.Tables.Add(New dtbl_connection_resultsDataTable(ds.Tables("dtbl_connection_results")))
            End If
            If (Not (ds.Tables("custom_events_settings")) Is Nothing) Then
                MyBase.Tables.Add(New custom_events_settingsDataTable(ds.Tables("custom_events_settings")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
