Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dset_vsc"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dset_vsc
    Inherits Global.System.Data.DataSet
    
    Private tableqvsca_data_type As qvsca_data_typeDataTable
    
    Private tableqvsca_interval As qvsca_intervalDataTable
    
    Private tableqvsca_status As qvsca_statusDataTable
    
    Private tableqvsca_tester_field_lookup_value As qvsca_tester_field_lookup_valueDataTable
    
    Private tableqvsca_tester_type As qvsca_tester_typeDataTable
    
    Private tableqvscd_tester As qvscd_testerDataTable
    
    Private tableqvscv_pivot_table As qvscv_pivot_tableDataTable
    
    Private tableqvscv_base_last_tester_mode_by_tester_id As qvscv_base_last_tester_mode_by_tester_idDataTable
    
    Private tableqvscd_data_entry As qvscd_data_entryDataTable
    
    Private tableqvscv_base_alarms_by_tester As qvscv_base_alarms_by_testerDataTable
    
    Private tableqvscv_base_min_max_entry_date_by_tester As qvscv_base_min_max_entry_date_by_testerDataTable
    
    Private tableqvscd_tester_field As qvscd_tester_fieldDataTable
    
    Private tableqvsca_settings As qvsca_settingsDataTable
    
    Private tabledtbl_connection_results As dtbl_connection_resultsDataTable
    
    Private relationFK_qvscd_tester_qvsca_interval As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_qvsca_status As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_qvsca_tester_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_data_entry_qvscd_tester As Global.System.Data.DataRelation
    
    Private relationFK_qvsca_tester_field_lookup_value_qvscd_tester_field As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_data_entry_qvscd_tester_field As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_data_type As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_data_type1 As Global.System.Data.DataRelation
    
    Private relationFK_qvscd_tester_field_qvsca_tester_type As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("qvsca_data_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_data_typeDataTable(ds.Tables("qvsca_data_type")))
            End If
            If (Not (ds.Tables("qvsca_interval")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_intervalDataTable(ds.Tables("qvsca_interval")))
            End If
            If (Not (ds.Tables("qvsca_status")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_statusDataTable(ds.Tables("qvsca_status")))
            End If
            If (Not (ds.Tables("qvsca_tester_field_lookup_value")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_field_lookup_valueDataTable(ds.Tables("qvsca_tester_field_lookup_value")))
            End If
            If (Not (ds.Tables("qvsca_tester_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_typeDataTable(ds.Tables("qvsca_tester_type")))
            End If
            If (Not (ds.Tables("qvscd_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_testerDataTable(ds.Tables("qvscd_tester")))
            End If
            If (Not (ds.Tables("qvscv_pivot_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_pivot_tableDataTable(ds.Tables("qvscv_pivot_table")))
            End If
            If (Not (ds.Tables("qvscv_base_last_tester_mode_by_tester_id")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_last_tester_mode_by_tester_idDataTable(ds.Tables("qvscv_base_last_tester_mode_by_tester_id")))
            End If
            If (Not (ds.Tables("qvscd_data_entry")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entryDataTable(ds.Tables("qvscd_data_entry")))
            End If
            If (Not (ds.Tables("qvscv_base_alarms_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_alarms_by_testerDataTable(ds.Tables("qvscv_base_alarms_by_tester")))
            End If
            If (Not (ds.Tables("qvscv_base_min_max_entry_date_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_min_max_entry_date_by_testerDataTable(ds.Tables("qvscv_base_min_max_entry_date_by_tester")))
            End If
            If (Not (ds.Tables("qvscd_tester_field")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_fieldDataTable(ds.Tables("qvscd_tester_field")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
            End If
            If (Not (ds.Tables("dtbl_connection_results")) Is Nothing) Then
                MyBase.Tables.Add(New dtbl_connection_resultsDataTable(ds.Tables("dtbl_connection_results")))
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
    Public ReadOnly Property qvsca_data_type() As qvsca_data_typeDataTable
        Get
            Return Me.tableqvsca_data_type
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
    Public ReadOnly Property qvsca_status() As qvsca_statusDataTable
        Get
            Return Me.tableqvsca_status
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvsca_tester_field_lookup_value() As qvsca_tester_field_lookup_valueDataTable
        Get
            Return Me.tableqvsca_tester_field_lookup_value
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
    Public ReadOnly Property qvscd_tester() As qvscd_testerDataTable
        Get
            Return Me.tableqvscd_tester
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
    Public ReadOnly Property qvscv_base_last_tester_mode_by_tester_id() As qvscv_base_last_tester_mode_by_tester_idDataTable
        Get
            Return Me.tableqvscv_base_last_tester_mode_by_tester_id
        End Get
    End Property
    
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
    Public ReadOnly Property qvscv_base_alarms_by_tester() As qvscv_base_alarms_by_testerDataTable
        Get
            Return Me.tableqvscv_base_alarms_by_tester
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscv_base_min_max_entry_date_by_tester() As qvscv_base_min_max_entry_date_by_testerDataTable
        Get
            Return Me.tableqvscv_base_min_max_entry_date_by_tester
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
    Public ReadOnly Property qvsca_settings() As qvsca_settingsDataTable
        Get
            Return Me.tableqvsca_settings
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
        Dim cln As dset_vsc = CType(MyBase.Clone,dset_vsc)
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
            If (Not (ds.Tables("qvsca_data_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_data_typeDataTable(ds.Tables("qvsca_data_type")))
            End If
            If (Not (ds.Tables("qvsca_interval")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_intervalDataTable(ds.Tables("qvsca_interval")))
            End If
            If (Not (ds.Tables("qvsca_status")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_statusDataTable(ds.Tables("qvsca_status")))
            End If
            If (Not (ds.Tables("qvsca_tester_field_lookup_value")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_field_lookup_valueDataTable(ds.Tables("qvsca_tester_field_lookup_value")))
            End If
            If (Not (ds.Tables("qvsca_tester_type")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_tester_typeDataTable(ds.Tables("qvsca_tester_type")))
            End If
            If (Not (ds.Tables("qvscd_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_testerDataTable(ds.Tables("qvscd_tester")))
            End If
            If (Not (ds.Tables("qvscv_pivot_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_pivot_tableDataTable(ds.Tables("qvscv_pivot_table")))
            End If
            If (Not (ds.Tables("qvscv_base_last_tester_mode_by_tester_id")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_last_tester_mode_by_tester_idDataTable(ds.Tables("qvscv_base_last_tester_mode_by_tester_id")))
            End If
            If (Not (ds.Tables("qvscd_data_entry")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entryDataTable(ds.Tables("qvscd_data_entry")))
            End If
            If (Not (ds.Tables("qvscv_base_alarms_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_alarms_by_testerDataTable(ds.Tables("qvscv_base_alarms_by_tester")))
            End If
            If (Not (ds.Tables("qvscv_base_min_max_entry_date_by_tester")) Is Nothing) Then
                MyBase.Tables.Add(New qvscv_base_min_max_entry_date_by_testerDataTable(ds.Tables("qvscv_base_min_max_entry_date_by_tester")))
            End If
            If (Not (ds.Tables("qvscd_tester_field")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_tester_fieldDataTable(ds.Tables("qvscd_tester_field")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
            End If
            If (Not (ds.Tables("dtbl_connection_results")) Is Nothing) Then
                MyBase.Tables.Add(New dtbl_connection_resultsDataTable(ds.Tables("dtbl_connection_results")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableqvsca_data_type = CType(MyBase.Tables("qvsca_data_type"),qvsca_data_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_data_type) Is Nothing) Then
                Me.tableqvsca_data_type.InitVars
            End If
        End If
        Me.tableqvsca_interval = CType(MyBase.Tables("qvsca_interval"),qvsca_intervalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_interval) Is Nothing) Then
                Me.tableqvsca_interval.InitVars
            End If
        End If
        Me.tableqvsca_status = CType(MyBase.Tables("qvsca_status"),qvsca_statusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_status) Is Nothing) Then
                Me.tableqvsca_status.InitVars
            End If
        End If
        Me.tableqvsca_tester_field_lookup_value = CType(MyBase.Tables("qvsca_tester_field_lookup_value"),qvsca_tester_field_lookup_valueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_tester_field_lookup_value) Is Nothing) Then
                Me.tableqvsca_tester_field_lookup_value.InitVars
            End If
        End If
        Me.tableqvsca_tester_type = CType(MyBase.Tables("qvsca_tester_type"),qvsca_tester_typeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_tester_type) Is Nothing) Then
                Me.tableqvsca_tester_type.InitVars
            End If
        End If
        Me.tableqvscd_tester = CType(MyBase.Tables("qvscd_tester"),qvscd_testerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_tester) Is Nothing) Then
                Me.tableqvscd_tester.InitVars
            End If
        End If
        Me.tableqvscv_pivot_table = CType(MyBase.Tables("qvscv_pivot_table"),qvscv_pivot_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_pivot_table) Is Nothing) Then
                Me.tableqvscv_pivot_table.InitVars
            End If
        End If
        Me.tableqvscv_base_last_tester_mode_by_tester_id = CType(MyBase.Tables("qvscv_base_last_tester_mode_by_tester_id"),qvscv_base_last_tester_mode_by_tester_idDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_base_last_tester_mode_by_tester_id) Is Nothing) Then
                Me.tableqvscv_base_last_tester_mode_by_tester_id.InitVars
            End If
        End If
        Me.tableqvscd_data_entry = CType(MyBase.Tables("qvscd_data_entry"),qvscd_data_entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_data_entry) Is Nothing) Then
                Me.tableqvscd_data_entry.InitVars
            End If
        End If
        Me.tableqvscv_base_alarms_by_tester = CType(MyBase.Tables("qvscv_base_alarms_by_tester"),qvscv_base_alarms_by_testerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_base_alarms_by_tester) Is Nothing) Then
                Me.tableqvscv_base_alarms_by_tester.InitVars
            End If
        End If
        Me.tableqvscv_base_min_max_entry_date_by_tester = CType(MyBase.Tables("qvscv_base_min_max_entry_date_by_tester"),qvscv_base_min_max_entry_date_by_testerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscv_base_min_max_entry_date_by_tester) Is Nothing) Then
                Me.tableqvscv_base_min_max_entry_date_by_tester.InitVars
            End If
        End If
        Me.tableqvscd_tester_field = CType(MyBase.Tables("qvscd_tester_field"),qvscd_tester_fieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_tester_field) Is Nothing) Then
                Me.tableqvscd_tester_field.InitVars
            End If
        End If
        Me.tableqvsca_settings = CType(MyBase.Tables("qvsca_settings"),qvsca_settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_settings) Is Nothing) Then
                Me.tableqvsca_settings.InitVars
            End If
        End If
        Me.tabledtbl_connection_results = CType(MyBase.Tables("dtbl_connection_results"),dtbl_connection_resultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtbl_connection_results) Is Nothing) Then
                Me.tabledtbl_connection_results.InitVars
            End If
        End If
        Me.relationFK_qvscd_tester_qvsca_interval = Me.Relations("FK_qvscd_tester_qvsca_interval")
        Me.relationFK_qvscd_tester_qvsca_status = Me.Relations("FK_qvscd_tester_qvsca_status")
        Me.relationFK_qvscd_tester_qvsca_tester_type = Me.Relations("FK_qvscd_tester_qvsca_tester_type")
        Me.relationFK_qvscd_data_entry_qvscd_tester = Me.Relations("FK_qvscd_data_entry_qvscd_tester")
        Me.relationFK_qvsca_tester_field_lookup_value_qvscd_tester_field = Me.Relations("FK_qvsca_tester_field_lookup_value_qvscd_tester_field")
        Me.relationFK_qvscd_data_entry_qvscd_tester_field = Me.Relations("FK_qvscd_data_entry_qvscd_tester_field")
        Me.relationFK_qvscd_tester_field_qvsca_data_type = Me.Relations("FK_qvscd_tester_field_qvsca_data_type")
        Me.relationFK_qvscd_tester_field_qvsca_data_type1 = Me.Relations("FK_qvscd_tester_field_qvsca_data_type1")
        Me.relationFK_qvscd_tester_field_qvsca_tester_type = Me.Relations("FK_qvscd_tester_field_qvsca_tester_type")
    End Sub
    
End Class
