Option Strict Off
Option Explicit On

Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscv_eventDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscv_eventRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscv_eventRowDeleting(Me, New qvscv_eventRowChangeEvent(CType(e.Row,qvscv_eventRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscv_eventRow(ByVal row As qvscv_eventRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dset_vsc_presentation = New dset_vsc_presentation()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscv_eventDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvscv_base_alarms_by_testerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndata_entry_id As Global.System.Data.DataColumn
        
        Private columntester_id As Global.System.Data.DataColumn
        
        Private columnentry_date As Global.System.Data.DataColumn
        
        Private columnfield_value As Global.System.Data.DataColumn
        
        Private columnnumeric_value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscv_base_alarms_by_tester"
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
        Public ReadOnly Property data_entry_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata_entry_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property field_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeric_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeric_value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscv_base_alarms_by_testerRow
            Get
                Return CType(Me.Rows(index),qvscv_base_alarms_by_testerRow)
            End Get
        End Property
        
        Public Event qvscv_base_alarms_by_testerRowChanging As qvscv_base_alarms_by_testerRowChangeEventHandler
        
        Public Event qvscv_base_alarms_by_testerRowChanged As qvscv_base_alarms_by_testerRowChangeEventHandler
        
        Public Event qvscv_base_alarms_by_testerRowDeleting As qvscv_base_alarms_by_testerRowChangeEventHandler
        
        Public Event qvscv_base_alarms_by_testerRowDeleted As qvscv_base_alarms_by_testerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscv_base_alarms_by_testerRow(ByVal row As qvscv_base_alarms_by_testerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscv_base_alarms_by_testerRow(ByVal data_entry_id As Integer, ByVal tester_id As Integer, ByVal entry_date As Date, ByVal field_value As String, ByVal numeric_value As Double) As qvscv_base_alarms_by_testerRow
            Dim rowqvscv_base_alarms_by_testerRow As qvscv_base_alarms_by_testerRow = CType(Me.NewRow,qvscv_base_alarms_by_testerRow)
            Dim columnValuesArray() As Object = New Object() {data_entry_id, tester_id, entry_date, field_value, numeric_value}
            rowqvscv_base_alarms_by_testerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscv_base_alarms_by_testerRow)
            Return rowqvscv_base_alarms_by_testerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscv_base_alarms_by_testerDataTable = CType(MyBase.Clone,qvscv_base_alarms_by_testerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscv_base_alarms_by_testerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndata_entry_id = MyBase.Columns("data_entry_id")
            Me.columntester_id = MyBase.Columns("tester_id")
            Me.columnentry_date = MyBase.Columns("entry_date")
            Me.columnfield_value = MyBase.Columns("field_value")
            Me.columnnumeric_value = MyBase.Columns("numeric_value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndata_entry_id = New Global.System.Data.DataColumn("data_entry_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata_entry_id)
            Me.columntester_id = New Global.System.Data.DataColumn("tester_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_id)
            Me.columnentry_date = New Global.System.Data.DataColumn("entry_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_date)
            Me.columnfield_value = New Global.System.Data.DataColumn("field_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_value)
            Me.columnnumeric_value = New Global.System.Data.DataColumn("numeric_value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeric_value)
            Me.columndata_entry_id.AllowDBNull = false
            Me.columnfield_value.ReadOnly = true
            Me.columnfield_value.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscv_base_alarms_by_testerRow() As qvscv_base_alarms_by_testerRow
            Return CType(Me.NewRow,qvscv_base_alarms_by_testerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscv_base_alarms_by_testerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscv_base_alarms_by_testerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscv_base_alarms_by_testerRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscv_base_alarms_by_testerRowChanged(Me, New qvscv_base_alarms_by_testerRowChangeEvent(CType(e.Row,qvscv_base_alarms_by_testerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscv_base_alarms_by_testerRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscv_base_alarms_by_testerRowChanging(Me, New qvscv_base_alarms_by_testerRowChangeEvent(CType(e.Row,qvscv_base_alarms_by_testerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscv_base_alarms_by_testerRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscv_base_alarms_by_testerRowDeleted(Me, New qvscv_base_alarms_by_testerRowChangeEvent(CType(e.Row,qvscv_base_alarms_by_testerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscv_base_alarms_by_testerRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscv_base_alarms_by_testerRowDeleting(Me, New qvscv_base_alarms_by_testerRowChangeEvent(CType(e.Row,qvscv_base_alarms_by_testerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscv_base_alarms_by_testerRow(ByVal row As qvscv_base_alarms_by_testerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dset_vsc_presentation = New dset_vsc_presentation()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscv_base_alarms_by_testerDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscd_tester_field_preferenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntester_field_preference_id As Global.System.Data.DataColumn
        
        Private columntester_id As Global.System.Data.DataColumn
        
        Private columntester_field_id As Global.System.Data.DataColumn
        
        Private columncolor As Global.System.Data.DataColumn
        
        Private columnline_thickness As Global.System.Data.DataColumn
        
        Private columndash_style_code As Global.System.Data.DataColumn
        
        Private columnshow_on_graph As Global.System.Data.DataColumn
        
        Private columnshow_on_table As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscd_tester_field_preference"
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
        Public ReadOnly Property tester_field_preference_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_field_preference_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_field_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_field_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_thicknessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_thickness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dash_style_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndash_style_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_on_graphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_on_graph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property show_on_tableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshow_on_table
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_tester_field_preferenceRow
            Get
                Return CType(Me.Rows(index),qvscd_tester_field_preferenceRow)
            End Get
        End Property
        
        Public Event qvscd_tester_field_preferenceRowChanging As qvscd_tester_field_preferenceRowChangeEventHandler
        
        Public Event qvscd_tester_field_preferenceRowChanged As qvscd_tester_field_preferenceRowChangeEventHandler
        
        Public Event qvscd_tester_field_preferenceRowDeleting As qvscd_tester_field_preferenceRowChangeEventHandler
        
        Public Event qvscd_tester_field_preferenceRowDeleted As qvscd_tester_field_preferenceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_tester_field_preferenceRow(ByVal row As qvscd_tester_field_preferenceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscd_tester_field_preferenceRow(ByVal parentqvscd_testerRowByFK_qvscd_tester_field_preference_qvscd_tester As qvscd_testerRow, ByVal parentqvscd_tester_fieldRowByFK_qvscd_tester_field_preference_qvscd_tester_field As qvscd_tester_fieldRow, ByVal color As String, ByVal line_thickness As Integer, ByVal parentqvscpr_dash_styleRowByFK_qvscd_tester_field_preference_qvscpr_dash_style As qvscpr_dash_styleRow, ByVal show_on_graph As Boolean, ByVal show_on_table As Boolean) As qvscd_tester_field_preferenceRow
            Dim rowqvscd_tester_field_preferenceRow As qvscd_tester_field_preferenceRow = CType(Me.NewRow,qvscd_tester_field_preferenceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, color, line_thickness, Nothing, show_on_graph, show_on_table}
            If (Not (parentqvscd_testerRowByFK_qvscd_tester_field_preference_qvscd_tester) Is Nothing) Then
                columnValuesArray(1) = parentqvscd_testerRowByFK_qvscd_tester_field_preference_qvscd_tester(0)
            End If
            If (Not (parentqvscd_tester_fieldRowByFK_qvscd_tester_field_preference_qvscd_tester_field) Is Nothing) Then
                columnValuesArray(2) = parentqvscd_tester_fieldRowByFK_qvscd_tester_field_preference_qvscd_tester_field(0)
            End If
            If (Not (parentqvscpr_dash_styleRowByFK_qvscd_tester_field_preference_qvscpr_dash_style) Is Nothing) Then
                columnValuesArray(5) = parentqvscpr_dash_styleRowByFK_qvscd_tester_field_preference_qvscpr_dash_style(0)
            End If
            rowqvscd_tester_field_preferenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscd_tester_field_preferenceRow)
            Return rowqvscd_tester_field_preferenceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytester_field_preference_id(ByVal tester_field_preference_id As Integer) As qvscd_tester_field_preferenceRow
            Return CType(Me.Rows.Find(New Object() {tester_field_preference_id}),qvscd_tester_field_preferenceRow)
        End Function
        
    End Class
    
End Class
