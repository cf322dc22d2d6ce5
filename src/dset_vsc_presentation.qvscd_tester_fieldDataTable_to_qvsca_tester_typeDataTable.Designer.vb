Option Strict Off
Option Explicit On

Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_tester_fieldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_convert_minutes_to_hours_and_minutes_fieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_convert_minutes_to_hours_and_minutes_field
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property group_versionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_field_type_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_field_type_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property group_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_number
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_tester_fieldRow
            Get
                Return CType(Me.Rows(index),qvscd_tester_fieldRow)
            End Get
        End Property
        
        Public Event qvscd_tester_fieldRowChanging As qvscd_tester_fieldRowChangeEventHandler
        
        Public Event qvscd_tester_fieldRowChanged As qvscd_tester_fieldRowChangeEventHandler
        
        Public Event qvscd_tester_fieldRowDeleting As qvscd_tester_fieldRowChangeEventHandler
        
        Public Event qvscd_tester_fieldRowDeleted As qvscd_tester_fieldRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_tester_fieldRow(ByVal row As qvscd_tester_fieldRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscd_tester_fieldRow(ByVal parentqvsca_tester_typeRowByFK_qvscd_tester_field_qvsca_tester_type As qvsca_tester_typeRow, ByVal field_name As String, ByVal field_description As String, ByVal order_precedence As Short, ByVal data_type_count As Short, ByVal show_on_graph As Boolean, ByVal show_on_table As Boolean, ByVal color As String, ByVal is_lookup As Boolean, ByVal parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type1 As qvsca_data_typeRow, ByVal parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type As qvsca_data_typeRow, ByVal parentqvscpr_event_typeRowByFK_qvscd_tester_field_qvscpr_event_type As qvscpr_event_typeRow, ByVal is_constant_line As Boolean, ByVal calculation_formula As String, ByVal line_thickness As Integer, ByVal parentqvscpr_dash_styleRowByFK_qvscd_tester_field_qvscpr_dash_style As qvscpr_dash_styleRow, ByVal is_convert_minutes_to_hours_and_minutes_field As Boolean, ByVal group_version As Integer, ByVal parentqvscpr_tester_field_typeRowByFK_qvscd_tester_field_qvscpr_tester_field_type As qvscpr_tester_field_typeRow, ByVal group_number As Integer) As qvscd_tester_fieldRow
            Dim rowqvscd_tester_fieldRow As qvscd_tester_fieldRow = CType(Me.NewRow,qvscd_tester_fieldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, field_name, field_description, order_precedence, data_type_count, show_on_graph, show_on_table, color, is_lookup, Nothing, Nothing, Nothing, is_constant_line, calculation_formula, line_thickness, Nothing, is_convert_minutes_to_hours_and_minutes_field, group_version, Nothing, group_number}
            If (Not (parentqvsca_tester_typeRowByFK_qvscd_tester_field_qvsca_tester_type) Is Nothing) Then
                columnValuesArray(1) = parentqvsca_tester_typeRowByFK_qvscd_tester_field_qvsca_tester_type(0)
            End If
            If (Not (parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type1) Is Nothing) Then
                columnValuesArray(10) = parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type1(0)
            End If
            If (Not (parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type) Is Nothing) Then
                columnValuesArray(11) = parentqvsca_data_typeRowByFK_qvscd_tester_field_qvsca_data_type(0)
            End If
            If (Not (parentqvscpr_event_typeRowByFK_qvscd_tester_field_qvscpr_event_type) Is Nothing) Then
                columnValuesArray(12) = parentqvscpr_event_typeRowByFK_qvscd_tester_field_qvscpr_event_type(0)
            End If
            If (Not (parentqvscpr_dash_styleRowByFK_qvscd_tester_field_qvscpr_dash_style) Is Nothing) Then
                columnValuesArray(16) = parentqvscpr_dash_styleRowByFK_qvscd_tester_field_qvscpr_dash_style(0)
            End If
            If (Not (parentqvscpr_tester_field_typeRowByFK_qvscd_tester_field_qvscpr_tester_field_type) Is Nothing) Then
                columnValuesArray(19) = parentqvscpr_tester_field_typeRowByFK_qvscd_tester_field_qvscpr_tester_field_type(0)
            End If
            rowqvscd_tester_fieldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscd_tester_fieldRow)
            Return rowqvscd_tester_fieldRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytester_field_id(ByVal tester_field_id As Integer) As qvscd_tester_fieldRow
            Return CType(Me.Rows.Find(New Object() {tester_field_id}),qvscd_tester_fieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscd_tester_fieldDataTable = CType(MyBase.Clone,qvscd_tester_fieldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscd_tester_fieldDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntester_field_id = MyBase.Columns("tester_field_id")
            Me.columntester_type_code = MyBase.Columns("tester_type_code")
            Me.columnfield_name = MyBase.Columns("field_name")
            Me.columnfield_description = MyBase.Columns("field_description")
            Me.columnorder_precedence = MyBase.Columns("order_precedence")
            Me.columndata_type_count = MyBase.Columns("data_type_count")
            Me.columnshow_on_graph = MyBase.Columns("show_on_graph")
            Me.columnshow_on_table = MyBase.Columns("show_on_table")
            Me.columncolor = MyBase.Columns("color")
            Me.columnis_lookup = MyBase.Columns("is_lookup")
            Me.columnstream_data_type_code = MyBase.Columns("stream_data_type_code")
            Me.columndatabase_data_type_code = MyBase.Columns("database_data_type_code")
            Me.columnevent_type_code = MyBase.Columns("event_type_code")
            Me.columnis_constant_line = MyBase.Columns("is_constant_line")
            Me.columncalculation_formula = MyBase.Columns("calculation_formula")
            Me.columnline_thickness = MyBase.Columns("line_thickness")
            Me.columndash_style_code = MyBase.Columns("dash_style_code")
            Me.columnis_convert_minutes_to_hours_and_minutes_field = MyBase.Columns("is_convert_minutes_to_hours_and_minutes_field")
            Me.columngroup_version = MyBase.Columns("group_version")
            Me.columntester_field_type_code = MyBase.Columns("tester_field_type_code")
            Me.columngroup_number = MyBase.Columns("group_number")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntester_field_id = New Global.System.Data.DataColumn("tester_field_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_field_id)
            Me.columntester_type_code = New Global.System.Data.DataColumn("tester_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_type_code)
            Me.columnfield_name = New Global.System.Data.DataColumn("field_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_name)
            Me.columnfield_description = New Global.System.Data.DataColumn("field_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_description)
            Me.columnorder_precedence = New Global.System.Data.DataColumn("order_precedence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_precedence)
            Me.columndata_type_count = New Global.System.Data.DataColumn("data_type_count", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_type_count)
            Me.columnshow_on_graph = New Global.System.Data.DataColumn("show_on_graph", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_on_graph)
            Me.columnshow_on_table = New Global.System.Data.DataColumn("show_on_table", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_on_table)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnis_lookup = New Global.System.Data.DataColumn("is_lookup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_lookup)
            Me.columnstream_data_type_code = New Global.System.Data.DataColumn("stream_data_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstream_data_type_code)
            Me.columndatabase_data_type_code = New Global.System.Data.DataColumn("database_data_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatabase_data_type_code)
            Me.columnevent_type_code = New Global.System.Data.DataColumn("event_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevent_type_code)
            Me.columnis_constant_line = New Global.System.Data.DataColumn("is_constant_line", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_constant_line)
            Me.columncalculation_formula = New Global.System.Data.DataColumn("calculation_formula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalculation_formula)
            Me.columnline_thickness = New Global.System.Data.DataColumn("line_thickness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_thickness)
            Me.columndash_style_code = New Global.System.Data.DataColumn("dash_style_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndash_style_code)
            Me.columnis_convert_minutes_to_hours_and_minutes_field = New Global.System.Data.DataColumn("is_convert_minutes_to_hours_and_minutes_field", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_convert_minutes_to_hours_and_minutes_field)
            Me.columngroup_version = New Global.System.Data.DataColumn("group_version", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_version)
            Me.columntester_field_type_code = New Global.System.Data.DataColumn("tester_field_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_field_type_code)
            Me.columngroup_number = New Global.System.Data.DataColumn("group_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_number)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntester_field_id}, true))
            Me.columntester_field_id.AutoIncrement = true
            Me.columntester_field_id.AutoIncrementSeed = -1
            Me.columntester_field_id.AutoIncrementStep = -1
            Me.columntester_field_id.AllowDBNull = false
            Me.columntester_field_id.ReadOnly = true
            Me.columntester_field_id.Unique = true
            Me.columntester_type_code.MaxLength = 10
            Me.columnfield_name.MaxLength = 50
            Me.columnfield_description.MaxLength = 50
            Me.columnshow_on_graph.DefaultValue = false
            Me.columnshow_on_table.DefaultValue = false
            Me.columncolor.DefaultValue = "-1"
            Me.columncolor.MaxLength = 50
            Me.columnis_lookup.DefaultValue = false
            Me.columnstream_data_type_code.MaxLength = 10
            Me.columndatabase_data_type_code.MaxLength = 10
            Me.columnevent_type_code.MaxLength = 10
            Me.columnis_constant_line.DefaultValue = false
            Me.columncalculation_formula.MaxLength = 100
            Me.columnline_thickness.DefaultValue = 2
            Me.columndash_style_code.DefaultValue = "SOLID"
            Me.columndash_style_code.MaxLength = 10
            Me.columnis_convert_minutes_to_hours_and_minutes_field.DefaultValue = false
            Me.columntester_field_type_code.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscd_tester_fieldRow() As qvscd_tester_fieldRow
            Return CType(Me.NewRow,qvscd_tester_fieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscd_tester_fieldRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscd_tester_fieldRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qvscd_tester_fieldRowChanged(Me, New qvscd_tester_fieldRowChangeEvent(CType(e.Row,qvscd_tester_fieldRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qvscd_tester_fieldRowChanging(Me, New qvscd_tester_fieldRowChangeEvent(CType(e.Row,qvscd_tester_fieldRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qvscd_tester_fieldRowDeleted(Me, New qvscd_tester_fieldRowChangeEvent(CType(e.Row,qvscd_tester_fieldRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qvscd_tester_fieldRowDeleting(Me, New qvscd_tester_fieldRowChangeEvent(CType(e.Row,qvscd_tester_fieldRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscd_tester_fieldRow(ByVal row As qvscd_tester_fieldRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dset_vsc_presentation = New dset_vsc_presentation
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
            attribute2.FixedValue = "qvscd_tester_fieldDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qvsca_tester_typeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntester_type_code As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnactive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvsca_tester_type"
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
        Public ReadOnly Property tester_type_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_type_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property activeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactive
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvsca_tester_typeRow
            Get
                Return CType(Me.Rows(index),qvsca_tester_typeRow)
            End Get
        End Property
        
        Public Event qvsca_tester_typeRowChanging As qvsca_tester_typeRowChangeEventHandler
        
        Public Event qvsca_tester_typeRowChanged As qvsca_tester_typeRowChangeEventHandler
        
        Public Event qvsca_tester_typeRowDeleting As qvsca_tester_typeRowChangeEventHandler
        
        Public Event qvsca_tester_typeRowDeleted As qvsca_tester_typeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvsca_tester_typeRow(ByVal row As qvsca_tester_typeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvsca_tester_typeRow(ByVal tester_type_code As String, ByVal description As String, ByVal active As Boolean) As qvsca_tester_typeRow
            Dim rowqvsca_tester_typeRow As qvsca_tester_typeRow = CType(Me.NewRow,qvsca_tester_typeRow)
            Dim columnValuesArray() As Object = New Object() {tester_type_code, description, active}
            rowqvsca_tester_typeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvsca_tester_typeRow)
            Return rowqvsca_tester_typeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytester_type_code(ByVal tester_type_code As String) As qvsca_tester_typeRow
            Return CType(Me.Rows.Find(New Object() {tester_type_code}),qvsca_tester_typeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvsca_tester_typeDataTable = CType(MyBase.Clone,qvsca_tester_typeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvsca_tester_typeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntester_type_code = MyBase.Columns("tester_type_code")
            Me.columndescription = MyBase.Columns("description")
            Me.columnactive = MyBase.Columns("active")
        End Sub
        
    End Class
    
End Class
