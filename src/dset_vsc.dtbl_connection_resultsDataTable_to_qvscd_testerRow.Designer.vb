Imports System.IO
Imports System.Xml.Schema

Partial Public Class dset_vsc
    Inherits DataSet
    
    Partial Public Class dtbl_connection_resultsDataTable
        Inherits DataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtbl_connection_resultsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtbl_connection_resultsRowChanging(Me, New dtbl_connection_resultsRowChangeEvent(CType(e.Row,dtbl_connection_resultsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtbl_connection_resultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtbl_connection_resultsRowDeleted(Me, New dtbl_connection_resultsRowChangeEvent(CType(e.Row,dtbl_connection_resultsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtbl_connection_resultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtbl_connection_resultsRowDeleting(Me, New dtbl_connection_resultsRowChangeEvent(CType(e.Row,dtbl_connection_resultsRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedtbl_connection_resultsRow(ByVal row As dtbl_connection_resultsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dset_vsc = New dset_vsc()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtbl_connection_resultsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_data_typeRow
        Inherits DataRow
        
        Private tableqvsca_data_type As qvsca_data_typeDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_data_type = CType(Me.Table,qvsca_data_typeDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data_type_code() As String
            Get
                Return CType(Me(Me.tableqvsca_data_type.data_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_data_type.data_type_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_data_type.descriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'description' in table 'qvsca_data_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_data_type.descriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property number_of_bytes() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_data_type.number_of_bytesColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'number_of_bytes' in table 'qvsca_data_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_data_type.number_of_bytesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property is_numeric() As Boolean
            Get
                Return CType(Me(Me.tableqvsca_data_type.is_numericColumn),Boolean)
            End Get
            Set
                Me(Me.tableqvsca_data_type.is_numericColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_data_type.descriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_data_type.descriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnumber_of_bytesNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_data_type.number_of_bytesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnumber_of_bytesNull()
            Me(Me.tableqvsca_data_type.number_of_bytesColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRowsByFK_qvscd_tester_field_qvsca_data_type() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type")),qvscd_tester_fieldRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRowsByFK_qvscd_tester_field_qvsca_data_type1() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type1") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_data_type1")),qvscd_tester_fieldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_intervalRow
        Inherits DataRow
        
        Private tableqvsca_interval As qvsca_intervalDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_interval = CType(Me.Table,qvsca_intervalDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interval_code() As String
            Get
                Return CType(Me(Me.tableqvsca_interval.interval_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_interval.interval_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_interval.descriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'description' in table 'qvsca_interval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_interval.descriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property value() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_interval.valueColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'value' in table 'qvsca_interval' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_interval.valueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_interval.descriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_interval.descriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalueNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_interval.valueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalueNull()
            Me(Me.tableqvsca_interval.valueColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_statusRow
        Inherits DataRow
        
        Private tableqvsca_status As qvsca_statusDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_status = CType(Me.Table,qvsca_statusDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_code() As String
            Get
                Return CType(Me(Me.tableqvsca_status.status_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_status.status_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_status.descriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'description' in table 'qvsca_status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_status.descriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_status.activeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'active' in table 'qvsca_status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_status.activeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_status.descriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_status.descriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_status.activeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiveNull()
            Me(Me.tableqvsca_status.activeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_tester_field_lookup_valueRow
        Inherits DataRow
        
        Private tableqvsca_tester_field_lookup_value As qvsca_tester_field_lookup_valueDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_tester_field_lookup_value = CType(Me.Table,qvsca_tester_field_lookup_valueDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lookup_id() As Integer
            Get
                Return CType(Me(Me.tableqvsca_tester_field_lookup_value.lookup_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvsca_tester_field_lookup_value.lookup_idColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_field_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_field_lookup_value.tester_field_idColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tester_field_id' in table 'qvsca_tester_field_lookup_value" & _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_field_lookup_value.tester_field_idColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lookup_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_field_lookup_value.lookup_valueColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'lookup_value' in table 'qvsca_tester_field_lookup_value' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_field_lookup_value.lookup_valueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property return_value() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_field_lookup_value.return_valueColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'return_value' in table 'qvsca_tester_field_lookup_value' is " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_field_lookup_value.return_valueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qvscd_tester_fieldRow() As qvscd_tester_fieldRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvsca_tester_field_lookup_value_qvscd_tester_field")),qvscd_tester_fieldRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvsca_tester_field_lookup_value_qvscd_tester_field"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istester_field_idNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_field_lookup_value.tester_field_idColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settester_field_idNull()
            Me(Me.tableqvsca_tester_field_lookup_value.tester_field_idColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islookup_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_field_lookup_value.lookup_valueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlookup_valueNull()
            Me(Me.tableqvsca_tester_field_lookup_value.lookup_valueColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreturn_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_field_lookup_value.return_valueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreturn_valueNull()
            Me(Me.tableqvsca_tester_field_lookup_value.return_valueColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qvsca_tester_typeRow
        Inherits DataRow
        
        Private tableqvsca_tester_type As qvsca_tester_typeDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_tester_type = CType(Me.Table,qvsca_tester_typeDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_type_code() As String
            Get
                Return CType(Me(Me.tableqvsca_tester_type.tester_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableqvsca_tester_type.tester_type_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_type.descriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'description' in table 'qvsca_tester_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_type.descriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqvsca_tester_type.activeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'active' in table 'qvsca_tester_type' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvsca_tester_type.activeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_type.descriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvsca_tester_type.descriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvsca_tester_type.activeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiveNull()
            Me(Me.tableqvsca_tester_type.activeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_testerRows() As qvscd_testerRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_qvsca_tester_type") Is Nothing) Then
                Return New qvscd_testerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_qvsca_tester_type")),qvscd_testerRow())
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Getqvscd_tester_fieldRows() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_tester_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvsca_tester_type")),qvscd_tester_fieldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qvscd_testerRow
        Inherits DataRow
        
        Private tableqvscd_tester As qvscd_testerDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_tester = CType(Me.Table,qvscd_testerDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_id() As Integer
            Get
                Return CType(Me(Me.tableqvscd_tester.tester_idColumn),Integer)
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_idColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.tester_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tester_name' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_nameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tester_type_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.tester_type_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tester_type_code' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.tester_type_codeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mac_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.mac_addressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'mac_address' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.mac_addressColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.ip_addressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ip_address' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.ip_addressColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property port() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqvscd_tester.portColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'port' in table 'qvscd_tester' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqvscd_tester.portColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property active() As Boolean
            Get
                Return CType(Me(Me.tableqvscd_tester.activeColumn),Boolean)
            End Get
            Set
                Me(Me.tableqvscd_tester.activeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
