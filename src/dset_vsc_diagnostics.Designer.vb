'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dset_vsc_diagnostics"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dset_vsc_diagnostics
    Inherits Global.System.Data.DataSet
    
    Private tableqvscr_diagnostics_table As qvscr_diagnostics_tableDataTable
    
    Private tableqvscr_diagnostics_table_where_parameter As qvscr_diagnostics_table_where_parameterDataTable
    
    Private tableqvscd_data_entry_dat_row_count As qvscd_data_entry_dat_row_countDataTable
    
    Private tableqvscd_data_entry_dat_minimum_and_maximum_id As qvscd_data_entry_dat_minimum_and_maximum_idDataTable
    
    Private tableqvsca_settings As qvsca_settingsDataTable
    
    Private relationFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("qvscr_diagnostics_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscr_diagnostics_tableDataTable(ds.Tables("qvscr_diagnostics_table")))
            End If
            If (Not (ds.Tables("qvscr_diagnostics_table_where_parameter")) Is Nothing) Then
                MyBase.Tables.Add(New qvscr_diagnostics_table_where_parameterDataTable(ds.Tables("qvscr_diagnostics_table_where_parameter")))
            End If
            If (Not (ds.Tables("qvscd_data_entry_dat_row_count")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entry_dat_row_countDataTable(ds.Tables("qvscd_data_entry_dat_row_count")))
            End If
            If (Not (ds.Tables("qvscd_data_entry_dat_minimum_and_maximum_id")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entry_dat_minimum_and_maximum_idDataTable(ds.Tables("qvscd_data_entry_dat_minimum_and_maximum_id")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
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
    Public ReadOnly Property qvscr_diagnostics_table() As qvscr_diagnostics_tableDataTable
        Get
            Return Me.tableqvscr_diagnostics_table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscr_diagnostics_table_where_parameter() As qvscr_diagnostics_table_where_parameterDataTable
        Get
            Return Me.tableqvscr_diagnostics_table_where_parameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_data_entry_dat_row_count() As qvscd_data_entry_dat_row_countDataTable
        Get
            Return Me.tableqvscd_data_entry_dat_row_count
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qvscd_data_entry_dat_minimum_and_maximum_id() As qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        Get
            Return Me.tableqvscd_data_entry_dat_minimum_and_maximum_id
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
        Dim cln As dset_vsc_diagnostics = CType(MyBase.Clone,dset_vsc_diagnostics)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("qvscr_diagnostics_table")) Is Nothing) Then
                MyBase.Tables.Add(New qvscr_diagnostics_tableDataTable(ds.Tables("qvscr_diagnostics_table")))
            End If
            If (Not (ds.Tables("qvscr_diagnostics_table_where_parameter")) Is Nothing) Then
                MyBase.Tables.Add(New qvscr_diagnostics_table_where_parameterDataTable(ds.Tables("qvscr_diagnostics_table_where_parameter")))
            End If
            If (Not (ds.Tables("qvscd_data_entry_dat_row_count")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entry_dat_row_countDataTable(ds.Tables("qvscd_data_entry_dat_row_count")))
            End If
            If (Not (ds.Tables("qvscd_data_entry_dat_minimum_and_maximum_id")) Is Nothing) Then
                MyBase.Tables.Add(New qvscd_data_entry_dat_minimum_and_maximum_idDataTable(ds.Tables("qvscd_data_entry_dat_minimum_and_maximum_id")))
            End If
            If (Not (ds.Tables("qvsca_settings")) Is Nothing) Then
                MyBase.Tables.Add(New qvsca_settingsDataTable(ds.Tables("qvsca_settings")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableqvscr_diagnostics_table = CType(MyBase.Tables("qvscr_diagnostics_table"),qvscr_diagnostics_tableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscr_diagnostics_table) Is Nothing) Then
                Me.tableqvscr_diagnostics_table.InitVars
            End If
        End If
        Me.tableqvscr_diagnostics_table_where_parameter = CType(MyBase.Tables("qvscr_diagnostics_table_where_parameter"),qvscr_diagnostics_table_where_parameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscr_diagnostics_table_where_parameter) Is Nothing) Then
                Me.tableqvscr_diagnostics_table_where_parameter.InitVars
            End If
        End If
        Me.tableqvscd_data_entry_dat_row_count = CType(MyBase.Tables("qvscd_data_entry_dat_row_count"),qvscd_data_entry_dat_row_countDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_data_entry_dat_row_count) Is Nothing) Then
                Me.tableqvscd_data_entry_dat_row_count.InitVars
            End If
        End If
        Me.tableqvscd_data_entry_dat_minimum_and_maximum_id = CType(MyBase.Tables("qvscd_data_entry_dat_minimum_and_maximum_id"),qvscd_data_entry_dat_minimum_and_maximum_idDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvscd_data_entry_dat_minimum_and_maximum_id) Is Nothing) Then
                Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.InitVars
            End If
        End If
        Me.tableqvsca_settings = CType(MyBase.Tables("qvsca_settings"),qvsca_settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqvsca_settings) Is Nothing) Then
                Me.tableqvsca_settings.InitVars
            End If
        End If
        Me.relationFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table = Me.Relations("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dset_vsc_diagnostics"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dset_vsc_diagnostics.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableqvscr_diagnostics_table = New qvscr_diagnostics_tableDataTable
        MyBase.Tables.Add(Me.tableqvscr_diagnostics_table)
        Me.tableqvscr_diagnostics_table_where_parameter = New qvscr_diagnostics_table_where_parameterDataTable
        MyBase.Tables.Add(Me.tableqvscr_diagnostics_table_where_parameter)
        Me.tableqvscd_data_entry_dat_row_count = New qvscd_data_entry_dat_row_countDataTable
        MyBase.Tables.Add(Me.tableqvscd_data_entry_dat_row_count)
        Me.tableqvscd_data_entry_dat_minimum_and_maximum_id = New qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        MyBase.Tables.Add(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id)
        Me.tableqvsca_settings = New qvsca_settingsDataTable
        MyBase.Tables.Add(Me.tableqvsca_settings)
        Me.relationFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table = New Global.System.Data.DataRelation("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table", New Global.System.Data.DataColumn() {Me.tableqvscr_diagnostics_table.diagnostics_table_idColumn}, New Global.System.Data.DataColumn() {Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_idColumn}, false)
        Me.Relations.Add(Me.relationFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscr_diagnostics_table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscr_diagnostics_table_where_parameter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_data_entry_dat_row_count() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvscd_data_entry_dat_minimum_and_maximum_id() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqvsca_settings() As Boolean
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
        Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub qvscr_diagnostics_tableRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscr_diagnostics_tableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub qvscr_diagnostics_table_where_parameterRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscr_diagnostics_table_where_parameterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub qvscd_data_entry_dat_row_countRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_data_entry_dat_row_countRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEventHandler(ByVal sender As Object, ByVal e As qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub qvsca_settingsRowChangeEventHandler(ByVal sender As Object, ByVal e As qvsca_settingsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscr_diagnostics_tableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndiagnostics_table_id As Global.System.Data.DataColumn
        
        Private columntable_name As Global.System.Data.DataColumn
        
        Private columnsort_order As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscr_diagnostics_table"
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
        Public ReadOnly Property diagnostics_table_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnostics_table_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property table_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntable_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_order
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscr_diagnostics_tableRow
            Get
                Return CType(Me.Rows(index),qvscr_diagnostics_tableRow)
            End Get
        End Property
        
        Public Event qvscr_diagnostics_tableRowChanging As qvscr_diagnostics_tableRowChangeEventHandler
        
        Public Event qvscr_diagnostics_tableRowChanged As qvscr_diagnostics_tableRowChangeEventHandler
        
        Public Event qvscr_diagnostics_tableRowDeleting As qvscr_diagnostics_tableRowChangeEventHandler
        
        Public Event qvscr_diagnostics_tableRowDeleted As qvscr_diagnostics_tableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscr_diagnostics_tableRow(ByVal row As qvscr_diagnostics_tableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscr_diagnostics_tableRow(ByVal table_name As String, ByVal sort_order As Integer) As qvscr_diagnostics_tableRow
            Dim rowqvscr_diagnostics_tableRow As qvscr_diagnostics_tableRow = CType(Me.NewRow,qvscr_diagnostics_tableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, table_name, sort_order}
            rowqvscr_diagnostics_tableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscr_diagnostics_tableRow)
            Return rowqvscr_diagnostics_tableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBydiagnostics_table_id(ByVal diagnostics_table_id As Integer) As qvscr_diagnostics_tableRow
            Return CType(Me.Rows.Find(New Object() {diagnostics_table_id}),qvscr_diagnostics_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscr_diagnostics_tableDataTable = CType(MyBase.Clone,qvscr_diagnostics_tableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscr_diagnostics_tableDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndiagnostics_table_id = MyBase.Columns("diagnostics_table_id")
            Me.columntable_name = MyBase.Columns("table_name")
            Me.columnsort_order = MyBase.Columns("sort_order")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndiagnostics_table_id = New Global.System.Data.DataColumn("diagnostics_table_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiagnostics_table_id)
            Me.columntable_name = New Global.System.Data.DataColumn("table_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntable_name)
            Me.columnsort_order = New Global.System.Data.DataColumn("sort_order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_order)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndiagnostics_table_id}, true))
            Me.columndiagnostics_table_id.AutoIncrement = true
            Me.columndiagnostics_table_id.AutoIncrementSeed = -1
            Me.columndiagnostics_table_id.AutoIncrementStep = -1
            Me.columndiagnostics_table_id.AllowDBNull = false
            Me.columndiagnostics_table_id.ReadOnly = true
            Me.columndiagnostics_table_id.Unique = true
            Me.columntable_name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscr_diagnostics_tableRow() As qvscr_diagnostics_tableRow
            Return CType(Me.NewRow,qvscr_diagnostics_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscr_diagnostics_tableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscr_diagnostics_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscr_diagnostics_tableRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_tableRowChanged(Me, New qvscr_diagnostics_tableRowChangeEvent(CType(e.Row,qvscr_diagnostics_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscr_diagnostics_tableRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_tableRowChanging(Me, New qvscr_diagnostics_tableRowChangeEvent(CType(e.Row,qvscr_diagnostics_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscr_diagnostics_tableRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_tableRowDeleted(Me, New qvscr_diagnostics_tableRowChangeEvent(CType(e.Row,qvscr_diagnostics_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscr_diagnostics_tableRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_tableRowDeleting(Me, New qvscr_diagnostics_tableRowChangeEvent(CType(e.Row,qvscr_diagnostics_tableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscr_diagnostics_tableRow(ByVal row As qvscr_diagnostics_tableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscr_diagnostics_tableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscr_diagnostics_table_where_parameterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndiagnostics_table_where_parameter_id As Global.System.Data.DataColumn
        
        Private columndiagnostics_table_id As Global.System.Data.DataColumn
        
        Private columnfield_name As Global.System.Data.DataColumn
        
        Private columnsort_order As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscr_diagnostics_table_where_parameter"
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
        Public ReadOnly Property diagnostics_table_where_parameter_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnostics_table_where_parameter_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diagnostics_table_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiagnostics_table_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property field_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sort_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsort_order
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscr_diagnostics_table_where_parameterRow
            Get
                Return CType(Me.Rows(index),qvscr_diagnostics_table_where_parameterRow)
            End Get
        End Property
        
        Public Event qvscr_diagnostics_table_where_parameterRowChanging As qvscr_diagnostics_table_where_parameterRowChangeEventHandler
        
        Public Event qvscr_diagnostics_table_where_parameterRowChanged As qvscr_diagnostics_table_where_parameterRowChangeEventHandler
        
        Public Event qvscr_diagnostics_table_where_parameterRowDeleting As qvscr_diagnostics_table_where_parameterRowChangeEventHandler
        
        Public Event qvscr_diagnostics_table_where_parameterRowDeleted As qvscr_diagnostics_table_where_parameterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscr_diagnostics_table_where_parameterRow(ByVal row As qvscr_diagnostics_table_where_parameterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscr_diagnostics_table_where_parameterRow(ByVal parentqvscr_diagnostics_tableRowByFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table As qvscr_diagnostics_tableRow, ByVal field_name As String, ByVal sort_order As Integer) As qvscr_diagnostics_table_where_parameterRow
            Dim rowqvscr_diagnostics_table_where_parameterRow As qvscr_diagnostics_table_where_parameterRow = CType(Me.NewRow,qvscr_diagnostics_table_where_parameterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, field_name, sort_order}
            If (Not (parentqvscr_diagnostics_tableRowByFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table) Is Nothing) Then
                columnValuesArray(1) = parentqvscr_diagnostics_tableRowByFK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table(0)
            End If
            rowqvscr_diagnostics_table_where_parameterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscr_diagnostics_table_where_parameterRow)
            Return rowqvscr_diagnostics_table_where_parameterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBydiagnostics_table_where_parameter_id(ByVal diagnostics_table_where_parameter_id As Integer) As qvscr_diagnostics_table_where_parameterRow
            Return CType(Me.Rows.Find(New Object() {diagnostics_table_where_parameter_id}),qvscr_diagnostics_table_where_parameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscr_diagnostics_table_where_parameterDataTable = CType(MyBase.Clone,qvscr_diagnostics_table_where_parameterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscr_diagnostics_table_where_parameterDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndiagnostics_table_where_parameter_id = MyBase.Columns("diagnostics_table_where_parameter_id")
            Me.columndiagnostics_table_id = MyBase.Columns("diagnostics_table_id")
            Me.columnfield_name = MyBase.Columns("field_name")
            Me.columnsort_order = MyBase.Columns("sort_order")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndiagnostics_table_where_parameter_id = New Global.System.Data.DataColumn("diagnostics_table_where_parameter_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiagnostics_table_where_parameter_id)
            Me.columndiagnostics_table_id = New Global.System.Data.DataColumn("diagnostics_table_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiagnostics_table_id)
            Me.columnfield_name = New Global.System.Data.DataColumn("field_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_name)
            Me.columnsort_order = New Global.System.Data.DataColumn("sort_order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsort_order)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndiagnostics_table_where_parameter_id}, true))
            Me.columndiagnostics_table_where_parameter_id.AutoIncrement = true
            Me.columndiagnostics_table_where_parameter_id.AutoIncrementSeed = -1
            Me.columndiagnostics_table_where_parameter_id.AutoIncrementStep = -1
            Me.columndiagnostics_table_where_parameter_id.AllowDBNull = false
            Me.columndiagnostics_table_where_parameter_id.ReadOnly = true
            Me.columndiagnostics_table_where_parameter_id.Unique = true
            Me.columnfield_name.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscr_diagnostics_table_where_parameterRow() As qvscr_diagnostics_table_where_parameterRow
            Return CType(Me.NewRow,qvscr_diagnostics_table_where_parameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscr_diagnostics_table_where_parameterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscr_diagnostics_table_where_parameterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscr_diagnostics_table_where_parameterRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_table_where_parameterRowChanged(Me, New qvscr_diagnostics_table_where_parameterRowChangeEvent(CType(e.Row,qvscr_diagnostics_table_where_parameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscr_diagnostics_table_where_parameterRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_table_where_parameterRowChanging(Me, New qvscr_diagnostics_table_where_parameterRowChangeEvent(CType(e.Row,qvscr_diagnostics_table_where_parameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscr_diagnostics_table_where_parameterRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_table_where_parameterRowDeleted(Me, New qvscr_diagnostics_table_where_parameterRowChangeEvent(CType(e.Row,qvscr_diagnostics_table_where_parameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscr_diagnostics_table_where_parameterRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscr_diagnostics_table_where_parameterRowDeleting(Me, New qvscr_diagnostics_table_where_parameterRowChangeEvent(CType(e.Row,qvscr_diagnostics_table_where_parameterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscr_diagnostics_table_where_parameterRow(ByVal row As qvscr_diagnostics_table_where_parameterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscr_diagnostics_table_where_parameterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_data_entry_dat_row_countDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnrow_count As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscd_data_entry_dat_row_count"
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
        Public ReadOnly Property row_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrow_count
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_data_entry_dat_row_countRow
            Get
                Return CType(Me.Rows(index),qvscd_data_entry_dat_row_countRow)
            End Get
        End Property
        
        Public Event qvscd_data_entry_dat_row_countRowChanging As qvscd_data_entry_dat_row_countRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_row_countRowChanged As qvscd_data_entry_dat_row_countRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_row_countRowDeleting As qvscd_data_entry_dat_row_countRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_row_countRowDeleted As qvscd_data_entry_dat_row_countRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_data_entry_dat_row_countRow(ByVal row As qvscd_data_entry_dat_row_countRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscd_data_entry_dat_row_countRow(ByVal row_count As Integer) As qvscd_data_entry_dat_row_countRow
            Dim rowqvscd_data_entry_dat_row_countRow As qvscd_data_entry_dat_row_countRow = CType(Me.NewRow,qvscd_data_entry_dat_row_countRow)
            Dim columnValuesArray() As Object = New Object() {row_count}
            rowqvscd_data_entry_dat_row_countRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscd_data_entry_dat_row_countRow)
            Return rowqvscd_data_entry_dat_row_countRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscd_data_entry_dat_row_countDataTable = CType(MyBase.Clone,qvscd_data_entry_dat_row_countDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscd_data_entry_dat_row_countDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrow_count = MyBase.Columns("row_count")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrow_count = New Global.System.Data.DataColumn("row_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrow_count)
            Me.columnrow_count.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscd_data_entry_dat_row_countRow() As qvscd_data_entry_dat_row_countRow
            Return CType(Me.NewRow,qvscd_data_entry_dat_row_countRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscd_data_entry_dat_row_countRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscd_data_entry_dat_row_countRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscd_data_entry_dat_row_countRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_row_countRowChanged(Me, New qvscd_data_entry_dat_row_countRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_row_countRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscd_data_entry_dat_row_countRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_row_countRowChanging(Me, New qvscd_data_entry_dat_row_countRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_row_countRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscd_data_entry_dat_row_countRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_row_countRowDeleted(Me, New qvscd_data_entry_dat_row_countRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_row_countRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscd_data_entry_dat_row_countRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_row_countRowDeleting(Me, New qvscd_data_entry_dat_row_countRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_row_countRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscd_data_entry_dat_row_countRow(ByVal row As qvscd_data_entry_dat_row_countRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscd_data_entry_dat_row_countDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnminimum_id As Global.System.Data.DataColumn
        
        Private columnmaximum_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscd_data_entry_dat_minimum_and_maximum_id"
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
        Public ReadOnly Property minimum_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminimum_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property maximum_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaximum_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_data_entry_dat_minimum_and_maximum_idRow
            Get
                Return CType(Me.Rows(index),qvscd_data_entry_dat_minimum_and_maximum_idRow)
            End Get
        End Property
        
        Public Event qvscd_data_entry_dat_minimum_and_maximum_idRowChanging As qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_minimum_and_maximum_idRowChanged As qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_minimum_and_maximum_idRowDeleting As qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEventHandler
        
        Public Event qvscd_data_entry_dat_minimum_and_maximum_idRowDeleted As qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_data_entry_dat_minimum_and_maximum_idRow(ByVal row As qvscd_data_entry_dat_minimum_and_maximum_idRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscd_data_entry_dat_minimum_and_maximum_idRow(ByVal minimum_id As Long, ByVal maximum_id As Long) As qvscd_data_entry_dat_minimum_and_maximum_idRow
            Dim rowqvscd_data_entry_dat_minimum_and_maximum_idRow As qvscd_data_entry_dat_minimum_and_maximum_idRow = CType(Me.NewRow,qvscd_data_entry_dat_minimum_and_maximum_idRow)
            Dim columnValuesArray() As Object = New Object() {minimum_id, maximum_id}
            rowqvscd_data_entry_dat_minimum_and_maximum_idRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscd_data_entry_dat_minimum_and_maximum_idRow)
            Return rowqvscd_data_entry_dat_minimum_and_maximum_idRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscd_data_entry_dat_minimum_and_maximum_idDataTable = CType(MyBase.Clone,qvscd_data_entry_dat_minimum_and_maximum_idDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnminimum_id = MyBase.Columns("minimum_id")
            Me.columnmaximum_id = MyBase.Columns("maximum_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnminimum_id = New Global.System.Data.DataColumn("minimum_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminimum_id)
            Me.columnmaximum_id = New Global.System.Data.DataColumn("maximum_id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaximum_id)
            Me.columnminimum_id.ReadOnly = true
            Me.columnmaximum_id.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscd_data_entry_dat_minimum_and_maximum_idRow() As qvscd_data_entry_dat_minimum_and_maximum_idRow
            Return CType(Me.NewRow,qvscd_data_entry_dat_minimum_and_maximum_idRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscd_data_entry_dat_minimum_and_maximum_idRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscd_data_entry_dat_minimum_and_maximum_idRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscd_data_entry_dat_minimum_and_maximum_idRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_minimum_and_maximum_idRowChanged(Me, New qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_minimum_and_maximum_idRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscd_data_entry_dat_minimum_and_maximum_idRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_minimum_and_maximum_idRowChanging(Me, New qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_minimum_and_maximum_idRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscd_data_entry_dat_minimum_and_maximum_idRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_minimum_and_maximum_idRowDeleted(Me, New qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_minimum_and_maximum_idRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscd_data_entry_dat_minimum_and_maximum_idRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscd_data_entry_dat_minimum_and_maximum_idRowDeleting(Me, New qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent(CType(e.Row,qvscd_data_entry_dat_minimum_and_maximum_idRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscd_data_entry_dat_minimum_and_maximum_idRow(ByVal row As qvscd_data_entry_dat_minimum_and_maximum_idRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscd_data_entry_dat_minimum_and_maximum_idDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_settingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnumber_of_data_entry_rows_to_import_per_pass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvsca_settings"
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
        Public ReadOnly Property number_of_data_entry_rows_to_import_per_passColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumber_of_data_entry_rows_to_import_per_pass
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvsca_settingsRow
            Get
                Return CType(Me.Rows(index),qvsca_settingsRow)
            End Get
        End Property
        
        Public Event qvsca_settingsRowChanging As qvsca_settingsRowChangeEventHandler
        
        Public Event qvsca_settingsRowChanged As qvsca_settingsRowChangeEventHandler
        
        Public Event qvsca_settingsRowDeleting As qvsca_settingsRowChangeEventHandler
        
        Public Event qvsca_settingsRowDeleted As qvsca_settingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvsca_settingsRow(ByVal row As qvsca_settingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvsca_settingsRow(ByVal number_of_data_entry_rows_to_import_per_pass As Integer) As qvsca_settingsRow
            Dim rowqvsca_settingsRow As qvsca_settingsRow = CType(Me.NewRow,qvsca_settingsRow)
            Dim columnValuesArray() As Object = New Object() {number_of_data_entry_rows_to_import_per_pass}
            rowqvsca_settingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvsca_settingsRow)
            Return rowqvsca_settingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvsca_settingsDataTable = CType(MyBase.Clone,qvsca_settingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvsca_settingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnumber_of_data_entry_rows_to_import_per_pass = MyBase.Columns("number_of_data_entry_rows_to_import_per_pass")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnumber_of_data_entry_rows_to_import_per_pass = New Global.System.Data.DataColumn("number_of_data_entry_rows_to_import_per_pass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumber_of_data_entry_rows_to_import_per_pass)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvsca_settingsRow() As qvsca_settingsRow
            Return CType(Me.NewRow,qvsca_settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvsca_settingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvsca_settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvsca_settingsRowChangedEvent) Is Nothing) Then
                RaiseEvent qvsca_settingsRowChanged(Me, New qvsca_settingsRowChangeEvent(CType(e.Row,qvsca_settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvsca_settingsRowChangingEvent) Is Nothing) Then
                RaiseEvent qvsca_settingsRowChanging(Me, New qvsca_settingsRowChangeEvent(CType(e.Row,qvsca_settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvsca_settingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvsca_settingsRowDeleted(Me, New qvsca_settingsRowChangeEvent(CType(e.Row,qvsca_settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvsca_settingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvsca_settingsRowDeleting(Me, New qvsca_settingsRowChangeEvent(CType(e.Row,qvsca_settingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvsca_settingsRow(ByVal row As qvsca_settingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_diagnostics = New dset_vsc_diagnostics
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvsca_settingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscr_diagnostics_tableRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscr_diagnostics_table As qvscr_diagnostics_tableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscr_diagnostics_table = CType(Me.Table,qvscr_diagnostics_tableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diagnostics_table_id() As Integer
            Get
                Return CType(Me(Me.tableqvscr_diagnostics_table.diagnostics_table_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table.diagnostics_table_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property table_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscr_diagnostics_table.table_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'table_name' in table 'qvscr_diagnostics_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table.table_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscr_diagnostics_table.sort_orderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sort_order' in table 'qvscr_diagnostics_table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table.sort_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istable_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscr_diagnostics_table.table_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settable_nameNull()
            Me(Me.tableqvscr_diagnostics_table.table_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_orderNull() As Boolean
            Return Me.IsNull(Me.tableqvscr_diagnostics_table.sort_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_orderNull()
            Me(Me.tableqvscr_diagnostics_table.sort_orderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscr_diagnostics_table_where_parameterRows() As qvscr_diagnostics_table_where_parameterRow()
            If (Me.Table.ChildRelations("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table") Is Nothing) Then
                Return New qvscr_diagnostics_table_where_parameterRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table")),qvscr_diagnostics_table_where_parameterRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscr_diagnostics_table_where_parameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscr_diagnostics_table_where_parameter As qvscr_diagnostics_table_where_parameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscr_diagnostics_table_where_parameter = CType(Me.Table,qvscr_diagnostics_table_where_parameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diagnostics_table_where_parameter_id() As Integer
            Get
                Return CType(Me(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_where_parameter_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_where_parameter_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diagnostics_table_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diagnostics_table_id' in table 'qvscr_diagnostics_table_where_p"& _ 
                            "arameter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property field_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscr_diagnostics_table_where_parameter.field_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_name' in table 'qvscr_diagnostics_table_where_parameter' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table_where_parameter.field_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sort_order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscr_diagnostics_table_where_parameter.sort_orderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sort_order' in table 'qvscr_diagnostics_table_where_parameter' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscr_diagnostics_table_where_parameter.sort_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvscr_diagnostics_tableRow() As qvscr_diagnostics_tableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table")),qvscr_diagnostics_tableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscr_diagnostics_table_where_parameter_qvscr_diagnostics_table"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiagnostics_table_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiagnostics_table_idNull()
            Me(Me.tableqvscr_diagnostics_table_where_parameter.diagnostics_table_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfield_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscr_diagnostics_table_where_parameter.field_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfield_nameNull()
            Me(Me.tableqvscr_diagnostics_table_where_parameter.field_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issort_orderNull() As Boolean
            Return Me.IsNull(Me.tableqvscr_diagnostics_table_where_parameter.sort_orderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsort_orderNull()
            Me(Me.tableqvscr_diagnostics_table_where_parameter.sort_orderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_data_entry_dat_row_countRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscd_data_entry_dat_row_count As qvscd_data_entry_dat_row_countDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_data_entry_dat_row_count = CType(Me.Table,qvscd_data_entry_dat_row_countDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property row_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry_dat_row_count.row_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'row_count' in table 'qvscd_data_entry_dat_row_count' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry_dat_row_count.row_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrow_countNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry_dat_row_count.row_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrow_countNull()
            Me(Me.tableqvscd_data_entry_dat_row_count.row_countColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscd_data_entry_dat_minimum_and_maximum_idRow
        Inherits Global.System.Data.DataRow
        
        Private tableqvscd_data_entry_dat_minimum_and_maximum_id As qvscd_data_entry_dat_minimum_and_maximum_idDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_data_entry_dat_minimum_and_maximum_id = CType(Me.Table,qvscd_data_entry_dat_minimum_and_maximum_idDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property minimum_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.minimum_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'minimum_id' in table 'qvscd_data_entry_dat_minimum_and_maximum_"& _ 
                            "id' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.minimum_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maximum_id() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.maximum_idColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maximum_id' in table 'qvscd_data_entry_dat_minimum_and_maximum_"& _ 
                            "id' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.maximum_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isminimum_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.minimum_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setminimum_idNull()
            Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.minimum_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismaximum_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.maximum_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmaximum_idNull()
            Me(Me.tableqvscd_data_entry_dat_minimum_and_maximum_id.maximum_idColumn) = Global.System.Convert.DBNull
        End Sub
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
        Public Property number_of_data_entry_rows_to_import_per_pass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_settings.number_of_data_entry_rows_to_import_per_passColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'number_of_data_entry_rows_to_import_per_pass' in table 'qvsca_s"& _ 
                            "ettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_settings.number_of_data_entry_rows_to_import_per_passColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumber_of_data_entry_rows_to_import_per_passNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_settings.number_of_data_entry_rows_to_import_per_passColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumber_of_data_entry_rows_to_import_per_passNull()
            Me(Me.tableqvsca_settings.number_of_data_entry_rows_to_import_per_passColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscr_diagnostics_tableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscr_diagnostics_tableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscr_diagnostics_tableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscr_diagnostics_tableRow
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
    Public Class qvscr_diagnostics_table_where_parameterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscr_diagnostics_table_where_parameterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscr_diagnostics_table_where_parameterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscr_diagnostics_table_where_parameterRow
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
    Public Class qvscd_data_entry_dat_row_countRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscd_data_entry_dat_row_countRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscd_data_entry_dat_row_countRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscd_data_entry_dat_row_countRow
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
    Public Class qvscd_data_entry_dat_minimum_and_maximum_idRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qvscd_data_entry_dat_minimum_and_maximum_idRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qvscd_data_entry_dat_minimum_and_maximum_idRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qvscd_data_entry_dat_minimum_and_maximum_idRow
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
End Class
