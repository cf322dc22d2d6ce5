Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Partial Public Class dset_vsc_presentation
    Inherits DataSet

    Partial Public Class qvscd_tester_field_preferenceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As qvscd_tester_field_preferenceDataTable = CType(MyBase.Clone, qvscd_tester_field_preferenceDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New qvscd_tester_field_preferenceDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columntester_field_preference_id = MyBase.Columns("tester_field_preference_id")
            Me.columntester_id = MyBase.Columns("tester_id")
            Me.columntester_field_id = MyBase.Columns("tester_field_id")
            Me.columncolor = MyBase.Columns("color")
            Me.columnline_thickness = MyBase.Columns("line_thickness")
            Me.columndash_style_code = MyBase.Columns("dash_style_code")
            Me.columnshow_on_graph = MyBase.Columns("show_on_graph")
            Me.columnshow_on_table = MyBase.Columns("show_on_table")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columntester_field_preference_id = New DataColumn("tester_field_preference_id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_field_preference_id)
            Me.columntester_id = New DataColumn("tester_id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_id)
            Me.columntester_field_id = New DataColumn("tester_field_id", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_field_id)
            Me.columncolor = New DataColumn("color", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnline_thickness = New DataColumn("line_thickness", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_thickness)
            Me.columndash_style_code = New DataColumn("dash_style_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndash_style_code)
            Me.columnshow_on_graph = New DataColumn("show_on_graph", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_on_graph)
            Me.columnshow_on_table = New DataColumn("show_on_table", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_on_table)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columntester_field_preference_id}, True))
            Me.columntester_field_preference_id.AutoIncrement = True
            Me.columntester_field_preference_id.AutoIncrementSeed = -1
            Me.columntester_field_preference_id.AutoIncrementStep = -1
            Me.columntester_field_preference_id.AllowDBNull = False
            Me.columntester_field_preference_id.ReadOnly = True
            Me.columntester_field_preference_id.Unique = True
            Me.columncolor.MaxLength = 50
            Me.columndash_style_code.MaxLength = 10
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newqvscd_tester_field_preferenceRow() As qvscd_tester_field_preferenceRow
            Return CType(Me.NewRow, qvscd_tester_field_preferenceRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New qvscd_tester_field_preferenceRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(qvscd_tester_field_preferenceRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscd_tester_field_preferenceRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscd_tester_field_preferenceRowChanged(Me, New qvscd_tester_field_preferenceRowChangeEvent(CType(e.Row, qvscd_tester_field_preferenceRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscd_tester_field_preferenceRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscd_tester_field_preferenceRowChanging(Me, New qvscd_tester_field_preferenceRowChangeEvent(CType(e.Row, qvscd_tester_field_preferenceRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscd_tester_field_preferenceRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscd_tester_field_preferenceRowDeleted(Me, New qvscd_tester_field_preferenceRowChangeEvent(CType(e.Row, qvscd_tester_field_preferenceRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscd_tester_field_preferenceRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscd_tester_field_preferenceRowDeleting(Me, New qvscd_tester_field_preferenceRowChangeEvent(CType(e.Row, qvscd_tester_field_preferenceRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removeqvscd_tester_field_preferenceRow(ByVal row As qvscd_tester_field_preferenceRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As dset_vsc_presentation = New dset_vsc_presentation
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscd_tester_field_preferenceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class qvscpr_dash_styleDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columndash_style_code As DataColumn

        Private columndescription As DataColumn

        Private columndash_value As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "qvscpr_dash_style"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dash_style_codeColumn() As DataColumn
            Get
                Return Me.columndash_style_code
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property descriptionColumn() As DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dash_valueColumn() As DataColumn
            Get
                Return Me.columndash_value
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscpr_dash_styleRow
            Get
                Return CType(Me.Rows(index), qvscpr_dash_styleRow)
            End Get
        End Property

        Public Event qvscpr_dash_styleRowChanging As qvscpr_dash_styleRowChangeEventHandler

        Public Event qvscpr_dash_styleRowChanged As qvscpr_dash_styleRowChangeEventHandler

        Public Event qvscpr_dash_styleRowDeleting As qvscpr_dash_styleRowChangeEventHandler

        Public Event qvscpr_dash_styleRowDeleted As qvscpr_dash_styleRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addqvscpr_dash_styleRow(ByVal row As qvscpr_dash_styleRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addqvscpr_dash_styleRow(ByVal dash_style_code As String, ByVal description As String, ByVal dash_value As Integer) As qvscpr_dash_styleRow
            Dim rowqvscpr_dash_styleRow As qvscpr_dash_styleRow = CType(Me.NewRow, qvscpr_dash_styleRow)
            Dim columnValuesArray() As Object = New Object() {dash_style_code, description, dash_value}
            rowqvscpr_dash_styleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscpr_dash_styleRow)
            Return rowqvscpr_dash_styleRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBydash_style_code(ByVal dash_style_code As String) As qvscpr_dash_styleRow
            Return CType(Me.Rows.Find(New Object() {dash_style_code}), qvscpr_dash_styleRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As qvscpr_dash_styleDataTable = CType(MyBase.Clone, qvscpr_dash_styleDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New qvscpr_dash_styleDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columndash_style_code = MyBase.Columns("dash_style_code")
            Me.columndescription = MyBase.Columns("description")
            Me.columndash_value = MyBase.Columns("dash_value")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columndash_style_code = New DataColumn("dash_style_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndash_style_code)
            Me.columndescription = New DataColumn("description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columndash_value = New DataColumn("dash_value", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndash_value)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columndash_style_code}, True))
            Me.columndash_style_code.AllowDBNull = False
            Me.columndash_style_code.Unique = True
            Me.columndash_style_code.MaxLength = 10
            Me.columndescription.MaxLength = 50
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newqvscpr_dash_styleRow() As qvscpr_dash_styleRow
            Return CType(Me.NewRow, qvscpr_dash_styleRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New qvscpr_dash_styleRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(qvscpr_dash_styleRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qvscpr_dash_styleRowChangedEvent) Is Nothing) Then
                RaiseEvent qvscpr_dash_styleRowChanged(Me, New qvscpr_dash_styleRowChangeEvent(CType(e.Row, qvscpr_dash_styleRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qvscpr_dash_styleRowChangingEvent) Is Nothing) Then
                RaiseEvent qvscpr_dash_styleRowChanging(Me, New qvscpr_dash_styleRowChangeEvent(CType(e.Row, qvscpr_dash_styleRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qvscpr_dash_styleRowDeletedEvent) Is Nothing) Then
                RaiseEvent qvscpr_dash_styleRowDeleted(Me, New qvscpr_dash_styleRowChangeEvent(CType(e.Row, qvscpr_dash_styleRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qvscpr_dash_styleRowDeletingEvent) Is Nothing) Then
                RaiseEvent qvscpr_dash_styleRowDeleting(Me, New qvscpr_dash_styleRowChangeEvent(CType(e.Row, qvscpr_dash_styleRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removeqvscpr_dash_styleRow(ByVal row As qvscpr_dash_styleRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As dset_vsc_presentation = New dset_vsc_presentation
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qvscpr_dash_styleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class qvscv_tester_informationDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columntester_id As DataColumn

        Private columntester_name As DataColumn

        Private columntester_type As DataColumn

        Private columncommunication_to_tester_established As DataColumn

        Private columninterval As DataColumn

        Private columnis_connection_ok As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "qvscv_tester_information"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tester_idColumn() As DataColumn
            Get
                Return Me.columntester_id
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tester_nameColumn() As DataColumn
            Get
                Return Me.columntester_name
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tester_typeColumn() As DataColumn
            Get
                Return Me.columntester_type
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property communication_to_tester_establishedColumn() As DataColumn
            Get
                Return Me.columncommunication_to_tester_established
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property intervalColumn() As DataColumn
            Get
                Return Me.columninterval
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property is_connection_okColumn() As DataColumn
            Get
                Return Me.columnis_connection_ok
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscv_tester_informationRow
            Get
                Return CType(Me.Rows(index), qvscv_tester_informationRow)
            End Get
        End Property

        Public Event qvscv_tester_informationRowChanging As qvscv_tester_informationRowChangeEventHandler

    End Class
End Class
