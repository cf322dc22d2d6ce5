Partial Public Class dset_vsc_presentation
    Inherits Global.System.Data.DataSet

    Partial Public Class qvscv_base_alarms_by_testerRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property numeric_value() As Double
            Get
                Try
                    Return CType(Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeric_value' in table 'qvscv_base_alarms_by_tester' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.tester_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settester_idNull()
            Me(Me.tableqvscv_base_alarms_by_tester.tester_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isentry_dateNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setentry_dateNull()
            Me(Me.tableqvscv_base_alarms_by_tester.entry_dateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isfield_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.field_valueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setfield_valueNull()
            Me(Me.tableqvscv_base_alarms_by_tester.field_valueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isnumeric_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setnumeric_valueNull()
            Me(Me.tableqvscv_base_alarms_by_tester.numeric_valueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class qvscd_tester_field_preferenceRow
        Inherits Global.System.Data.DataRow

        Private tableqvscd_tester_field_preference As qvscd_tester_field_preferenceDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscd_tester_field_preference = CType(Me.Table, qvscd_tester_field_preferenceDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_field_preference_id() As Integer
            Get
                Return CType(Me(Me.tableqvscd_tester_field_preference.tester_field_preference_idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscd_tester_field_preference.tester_field_preference_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.tester_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_id' in table 'qvscd_tester_field_preference' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscd_tester_field_preference.tester_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_field_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.tester_field_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_field_id' in table 'qvscd_tester_field_preference' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscd_tester_field_preference.tester_field_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property color() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.colorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'color' in table 'qvscd_tester_field_preference' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscd_tester_field_preference.colorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property line_thickness() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.line_thicknessColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_thickness' in table 'qvscd_tester_field_preference' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscd_tester_field_preference.line_thicknessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dash_style_code() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.dash_style_codeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dash_style_code' in table 'qvscd_tester_field_preference' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscd_tester_field_preference.dash_style_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property show_on_graph() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.show_on_graphColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_on_graph' in table 'qvscd_tester_field_preference' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableqvscd_tester_field_preference.show_on_graphColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property show_on_table() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableqvscd_tester_field_preference.show_on_tableColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_on_table' in table 'qvscd_tester_field_preference' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableqvscd_tester_field_preference.show_on_tableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qvscd_testerRow() As qvscd_testerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscd_tester")), qvscd_testerRow)
            End Get
            Set(ByVal value As qvscd_testerRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscd_tester"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qvscd_tester_fieldRow() As qvscd_tester_fieldRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscd_tester_field")), qvscd_tester_fieldRow)
            End Get
            Set(ByVal value As qvscd_tester_fieldRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscd_tester_field"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qvscpr_dash_styleRow() As qvscpr_dash_styleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscpr_dash_style")), qvscpr_dash_styleRow)
            End Get
            Set(ByVal value As qvscpr_dash_styleRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_qvscd_tester_field_preference_qvscpr_dash_style"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istester_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.tester_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settester_idNull()
            Me(Me.tableqvscd_tester_field_preference.tester_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istester_field_idNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.tester_field_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settester_field_idNull()
            Me(Me.tableqvscd_tester_field_preference.tester_field_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscolorNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.colorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcolorNull()
            Me(Me.tableqvscd_tester_field_preference.colorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isline_thicknessNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.line_thicknessColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setline_thicknessNull()
            Me(Me.tableqvscd_tester_field_preference.line_thicknessColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdash_style_codeNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.dash_style_codeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdash_style_codeNull()
            Me(Me.tableqvscd_tester_field_preference.dash_style_codeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isshow_on_graphNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.show_on_graphColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setshow_on_graphNull()
            Me(Me.tableqvscd_tester_field_preference.show_on_graphColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isshow_on_tableNull() As Boolean
            Return Me.IsNull(Me.tableqvscd_tester_field_preference.show_on_tableColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setshow_on_tableNull()
            Me(Me.tableqvscd_tester_field_preference.show_on_tableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class qvscpr_dash_styleRow
        Inherits Global.System.Data.DataRow

        Private tableqvscpr_dash_style As qvscpr_dash_styleDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscpr_dash_style = CType(Me.Table, qvscpr_dash_styleDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dash_style_code() As String
            Get
                Return CType(Me(Me.tableqvscpr_dash_style.dash_style_codeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscpr_dash_style.dash_style_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property description() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscpr_dash_style.descriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvscpr_dash_style' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscpr_dash_style.descriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dash_value() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqvscpr_dash_style.dash_valueColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dash_value' in table 'qvscpr_dash_style' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscpr_dash_style.dash_valueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_dash_style.descriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvscpr_dash_style.descriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdash_valueNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_dash_style.dash_valueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdash_valueNull()
            Me(Me.tableqvscpr_dash_style.dash_valueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Getqvscd_tester_field_preferenceRows() As qvscd_tester_field_preferenceRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscpr_dash_style") Is Nothing) Then
                Return New qvscd_tester_field_preferenceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_preference_qvscpr_dash_style")), qvscd_tester_field_preferenceRow())
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Getqvscd_tester_fieldRows() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_dash_style") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_dash_style")), qvscd_tester_fieldRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class qvscv_tester_informationRow
        Inherits Global.System.Data.DataRow

        Private tableqvscv_tester_information As qvscv_tester_informationDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscv_tester_information = CType(Me.Table, qvscv_tester_informationDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_id() As Integer
            Get
                Return CType(Me(Me.tableqvscv_tester_information.tester_idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvscv_tester_information.tester_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_name() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscv_tester_information.tester_nameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_name' in table 'qvscv_tester_information' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscv_tester_information.tester_nameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_type() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscv_tester_information.tester_typeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tester_type' in table 'qvscv_tester_information' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscv_tester_information.tester_typeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property communication_to_tester_established() As Boolean
            Get
                Return CType(Me(Me.tableqvscv_tester_information.communication_to_tester_establishedColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableqvscv_tester_information.communication_to_tester_establishedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property interval() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscv_tester_information.intervalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interval' in table 'qvscv_tester_information' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscv_tester_information.intervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property is_connection_ok() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableqvscv_tester_information.is_connection_okColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_connection_ok' in table 'qvscv_tester_information' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableqvscv_tester_information.is_connection_okColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istester_nameNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_tester_information.tester_nameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settester_nameNull()
            Me(Me.tableqvscv_tester_information.tester_nameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istester_typeNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_tester_information.tester_typeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settester_typeNull()
            Me(Me.tableqvscv_tester_information.tester_typeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsintervalNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_tester_information.intervalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetintervalNull()
            Me(Me.tableqvscv_tester_information.intervalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isis_connection_okNull() As Boolean
            Return Me.IsNull(Me.tableqvscv_tester_information.is_connection_okColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setis_connection_okNull()
            Me(Me.tableqvscv_tester_information.is_connection_okColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class qvscpr_tester_field_typeRow
        Inherits Global.System.Data.DataRow

        Private tableqvscpr_tester_field_type As qvscpr_tester_field_typeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvscpr_tester_field_type = CType(Me.Table, qvscpr_tester_field_typeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tester_field_type_code() As String
            Get
                Return CType(Me(Me.tableqvscpr_tester_field_type.tester_field_type_codeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscpr_tester_field_type.tester_field_type_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property description() As String
            Get
                Try
                    Return CType(Me(Me.tableqvscpr_tester_field_type.descriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'qvscpr_tester_field_type' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvscpr_tester_field_type.descriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableqvscpr_tester_field_type.activeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'qvscpr_tester_field_type' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableqvscpr_tester_field_type.activeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_tester_field_type.descriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescriptionNull()
            Me(Me.tableqvscpr_tester_field_type.descriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsactiveNull() As Boolean
            Return Me.IsNull(Me.tableqvscpr_tester_field_type.activeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetactiveNull()
            Me(Me.tableqvscpr_tester_field_type.activeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Getqvscd_tester_fieldRows() As qvscd_tester_fieldRow()
            If (Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_tester_field_type") Is Nothing) Then
                Return New qvscd_tester_fieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_qvscd_tester_field_qvscpr_tester_field_type")), qvscd_tester_fieldRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class qvsca_settingsRow
        Inherits Global.System.Data.DataRow

        Private tableqvsca_settings As qvsca_settingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqvsca_settings = CType(Me.Table, qvsca_settingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property datalogging_pc_mac_address() As String
            Get
                Try
                    Return CType(Me(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datalogging_pc_mac_address' in table 'qvsca_settings' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableqvsca_settings.datalogging_pc_mac_addressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property settings_id() As Integer
            Get
                Return CType(Me(Me.tableqvsca_settings.settings_idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableqvsca_settings.settings_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ethernet_data_updated_date() As Date
            Get
                Try
                    Return CType(Me(Me.tableqvsca_settings.ethernet_data_updated_dateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ethernet_data_updated_date' in table 'qvsca_settings' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableqvsca_settings.ethernet_data_updated_dateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property last_reminded_about_update_date() As Date
            Get
                Try
                    Return CType(Me(Me.tableqvsca_settings.last_reminded_about_update_dateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'last_reminded_about_update_date' in table 'qvsca_settings' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableqvsca_settings.last_reminded_about_update_dateColumn) = value
            End Set
        End Property

    End Class

End Class
