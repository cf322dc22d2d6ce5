Partial Public Class dset_vsc
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qvscd_testerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tester_type_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_type_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mac_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmac_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ip_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnip_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property activeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property status_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interval_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterval_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property group_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property received_packet_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreceived_packet_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property group_versionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_version
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property snapshot_received_packet_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsnapshot_received_packet_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property group_version_out_of_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngroup_version_out_of_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property is_connection_okColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_connection_ok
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscd_testerRow
            Get
                Return CType(Me.Rows(index),qvscd_testerRow)
            End Get
        End Property
        
        Public Event qvscd_testerRowChanging As qvscd_testerRowChangeEventHandler
        
        Public Event qvscd_testerRowChanged As qvscd_testerRowChangeEventHandler
        
        Public Event qvscd_testerRowDeleting As qvscd_testerRowChangeEventHandler
        
        Public Event qvscd_testerRowDeleted As qvscd_testerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscd_testerRow(ByVal row As qvscd_testerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscd_testerRow(ByVal tester_name As String, ByVal parentqvsca_tester_typeRowByFK_qvscd_tester_qvsca_tester_type As qvsca_tester_typeRow, ByVal mac_address As String, ByVal ip_address As String, ByVal port As Integer, ByVal active As Boolean, ByVal parentqvsca_statusRowByFK_qvscd_tester_qvsca_status As qvsca_statusRow, ByVal parentqvsca_intervalRowByFK_qvscd_tester_qvsca_interval As qvsca_intervalRow, ByVal group_number As Integer, ByVal received_packet_size As Integer, ByVal group_version As Integer, ByVal snapshot_received_packet_size As Integer, ByVal group_version_out_of_date As Boolean, ByVal is_connection_ok As Boolean) As qvscd_testerRow
            Dim rowqvscd_testerRow As qvscd_testerRow = CType(Me.NewRow,qvscd_testerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tester_name, Nothing, mac_address, ip_address, port, active, Nothing, Nothing, group_number, received_packet_size, group_version, snapshot_received_packet_size, group_version_out_of_date, is_connection_ok}
            If (Not (parentqvsca_tester_typeRowByFK_qvscd_tester_qvsca_tester_type) Is Nothing) Then
                columnValuesArray(2) = parentqvsca_tester_typeRowByFK_qvscd_tester_qvsca_tester_type(0)
            End If
            If (Not (parentqvsca_statusRowByFK_qvscd_tester_qvsca_status) Is Nothing) Then
                columnValuesArray(7) = parentqvsca_statusRowByFK_qvscd_tester_qvsca_status(0)
            End If
            If (Not (parentqvsca_intervalRowByFK_qvscd_tester_qvsca_interval) Is Nothing) Then
                columnValuesArray(8) = parentqvsca_intervalRowByFK_qvscd_tester_qvsca_interval(0)
            End If
            rowqvscd_testerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscd_testerRow)
            Return rowqvscd_testerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytester_id(ByVal tester_id As Integer) As qvscd_testerRow
            Return CType(Me.Rows.Find(New Object() {tester_id}),qvscd_testerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscd_testerDataTable = CType(MyBase.Clone,qvscd_testerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscd_testerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntester_id = MyBase.Columns("tester_id")
            Me.columntester_name = MyBase.Columns("tester_name")
            Me.columntester_type_code = MyBase.Columns("tester_type_code")
            Me.columnmac_address = MyBase.Columns("mac_address")
            Me.columnip_address = MyBase.Columns("ip_address")
            Me.columnport = MyBase.Columns("port")
            Me.columnactive = MyBase.Columns("active")
            Me.columnstatus_code = MyBase.Columns("status_code")
            Me.columninterval_code = MyBase.Columns("interval_code")
            Me.columngroup_number = MyBase.Columns("group_number")
            Me.columnreceived_packet_size = MyBase.Columns("received_packet_size")
            Me.columngroup_version = MyBase.Columns("group_version")
            Me.columnsnapshot_received_packet_size = MyBase.Columns("snapshot_received_packet_size")
            Me.columngroup_version_out_of_date = MyBase.Columns("group_version_out_of_date")
            Me.columnis_connection_ok = MyBase.Columns("is_connection_ok")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntester_id = New Global.System.Data.DataColumn("tester_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_id)
            Me.columntester_name = New Global.System.Data.DataColumn("tester_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_name)
            Me.columntester_type_code = New Global.System.Data.DataColumn("tester_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_type_code)
            Me.columnmac_address = New Global.System.Data.DataColumn("mac_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmac_address)
            Me.columnip_address = New Global.System.Data.DataColumn("ip_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            Me.columnport = New Global.System.Data.DataColumn("port", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnport)
            Me.columnactive = New Global.System.Data.DataColumn("active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactive)
            Me.columnstatus_code = New Global.System.Data.DataColumn("status_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus_code)
            Me.columninterval_code = New Global.System.Data.DataColumn("interval_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterval_code)
            Me.columngroup_number = New Global.System.Data.DataColumn("group_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_number)
            Me.columnreceived_packet_size = New Global.System.Data.DataColumn("received_packet_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreceived_packet_size)
            Me.columngroup_version = New Global.System.Data.DataColumn("group_version", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_version)
            Me.columnsnapshot_received_packet_size = New Global.System.Data.DataColumn("snapshot_received_packet_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsnapshot_received_packet_size)
            Me.columngroup_version_out_of_date = New Global.System.Data.DataColumn("group_version_out_of_date", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_version_out_of_date)
            Me.columnis_connection_ok = New Global.System.Data.DataColumn("is_connection_ok", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_connection_ok)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntester_id}, true))
            Me.columntester_id.AutoIncrement = true
            Me.columntester_id.AutoIncrementSeed = -1
            Me.columntester_id.AutoIncrementStep = -1
            Me.columntester_id.AllowDBNull = false
            Me.columntester_id.Unique = true
            Me.columntester_name.DefaultValue = CType("[Name will populate when activated]",String)
            Me.columntester_name.MaxLength = 50
            Me.columntester_type_code.MaxLength = 10
            Me.columnmac_address.MaxLength = 50
            Me.columnip_address.DefaultValue = CType("0.0.0.0",String)
            Me.columnip_address.MaxLength = 50
            Me.columnport.DefaultValue = CType(9100,Integer)
            Me.columnactive.AllowDBNull = false
            Me.columnactive.DefaultValue = CType(false,Boolean)
            Me.columnstatus_code.DefaultValue = CType("DATALOG",String)
            Me.columnstatus_code.MaxLength = 10
            Me.columninterval_code.DefaultValue = CType("1MINUTE",String)
            Me.columninterval_code.MaxLength = 10
            Me.columnis_connection_ok.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscd_testerRow() As qvscd_testerRow
            Return CType(Me.NewRow,qvscd_testerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscd_testerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscd_testerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qvscd_testerRowChanged(Me, New qvscd_testerRowChangeEvent(CType(e.Row,qvscd_testerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qvscd_testerRowChanging(Me, New qvscd_testerRowChangeEvent(CType(e.Row,qvscd_testerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qvscd_testerRowDeleted(Me, New qvscd_testerRowChangeEvent(CType(e.Row,qvscd_testerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qvscd_testerRowDeleting(Me, New qvscd_testerRowChangeEvent(CType(e.Row,qvscd_testerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeqvscd_testerRow(ByVal row As qvscd_testerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dset_vsc = New dset_vsc()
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
            attribute2.FixedValue = "qvscd_testerDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qvscv_pivot_tableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntester_id As Global.System.Data.DataColumn
        
        Private columnfield_name As Global.System.Data.DataColumn
        
        Private columnfield_value As Global.System.Data.DataColumn
        
        Private columnentry_date As Global.System.Data.DataColumn
        
        Private columnorder_precedence As Global.System.Data.DataColumn
        
        Private columnshow_on_table As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qvscv_pivot_table"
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
        Public ReadOnly Property tester_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntester_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property field_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property field_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property order_precedenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_precedence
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qvscv_pivot_tableRow
            Get
                Return CType(Me.Rows(index),qvscv_pivot_tableRow)
            End Get
        End Property
        
        Public Event qvscv_pivot_tableRowChanging As qvscv_pivot_tableRowChangeEventHandler
        
        Public Event qvscv_pivot_tableRowChanged As qvscv_pivot_tableRowChangeEventHandler
        
        Public Event qvscv_pivot_tableRowDeleting As qvscv_pivot_tableRowChangeEventHandler
        
        Public Event qvscv_pivot_tableRowDeleted As qvscv_pivot_tableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addqvscv_pivot_tableRow(ByVal row As qvscv_pivot_tableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addqvscv_pivot_tableRow(ByVal tester_id As Integer, ByVal field_name As String, ByVal field_value As String, ByVal entry_date As Date, ByVal order_precedence As Short, ByVal show_on_table As Boolean) As qvscv_pivot_tableRow
            Dim rowqvscv_pivot_tableRow As qvscv_pivot_tableRow = CType(Me.NewRow,qvscv_pivot_tableRow)
            Dim columnValuesArray() As Object = New Object() {tester_id, field_name, field_value, entry_date, order_precedence, show_on_table}
            rowqvscv_pivot_tableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqvscv_pivot_tableRow)
            Return rowqvscv_pivot_tableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qvscv_pivot_tableDataTable = CType(MyBase.Clone,qvscv_pivot_tableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qvscv_pivot_tableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntester_id = MyBase.Columns("tester_id")
            Me.columnfield_name = MyBase.Columns("field_name")
            Me.columnfield_value = MyBase.Columns("field_value")
            Me.columnentry_date = MyBase.Columns("entry_date")
            Me.columnorder_precedence = MyBase.Columns("order_precedence")
            Me.columnshow_on_table = MyBase.Columns("show_on_table")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntester_id = New Global.System.Data.DataColumn("tester_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntester_id)
            Me.columnfield_name = New Global.System.Data.DataColumn("field_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_name)
            Me.columnfield_value = New Global.System.Data.DataColumn("field_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_value)
            Me.columnentry_date = New Global.System.Data.DataColumn("entry_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_date)
            Me.columnorder_precedence = New Global.System.Data.DataColumn("order_precedence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_precedence)
            Me.columnshow_on_table = New Global.System.Data.DataColumn("show_on_table", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshow_on_table)
            Me.columnfield_name.MaxLength = 50
            Me.columnfield_value.ReadOnly = true
            Me.columnfield_value.MaxLength = 50
            Me.columnshow_on_table.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newqvscv_pivot_tableRow() As qvscv_pivot_tableRow
            Return CType(Me.NewRow,qvscv_pivot_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qvscv_pivot_tableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qvscv_pivot_tableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qvscv_pivot_tableRowChanged(Me, New qvscv_pivot_tableRowChangeEvent(CType(e.Row,qvscv_pivot_tableRow), e.Action))
        End Sub
        
    End Class
    
End Class
