' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraGrid.Views.Grid, written from the
' program's calls: GridView, its options and appearances, and the arguments of its events.
'
' GridView fills its GridControl's DataGridView in virtual mode from the CurrencyManager of the grid's
' DataSource. A row handle is the row's index in that list, so GetRow/GetDataRow read the list directly
' and the focused row is the CurrencyManager's Position, as the BindingSource and any control bound
' beside the grid see it. Table rows are in list order, or in SortInfo's order; with a new-item row the
' table has one blank row more, and typing in it adds a row to the list (AddNew). Edited values go into
' the row as a pending edit (IEditableObject.BeginEdit) that ends when the focus leaves the row or the
' form ends it through its BindingSource. The table holds only the visible columns, in VisibleIndex
' order. Check boxes are toggled by the view and lookup cells show DisplayMember texts that the view
' maps to and from ValueMember values, because Mono's DataGridView does neither for a virtual table.

Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Bottom
    End Enum

    Public Class GridView
        Inherits BaseView
        Implements ISupportInitialize

        ' DevExpress's handles for no row and for the new-item row.
        Private Const InvalidRowHandle As Integer = Integer.MinValue
        Private Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private WithEvents _table As DataGridView
        Private WithEvents _currency_manager As CurrencyManager
        Private WithEvents _list As IBindingList
        Private _properties As PropertyDescriptorCollection
        Private _bound As Boolean
        ''' <summary>Between BeginInit and EndInit.</summary>
        Friend IsInitializing As Boolean
        Private ReadOnly _lookups As New Dictionary(Of GridColumn, LookupList)
        Private _outside_click As OutsideClickFilter

        ' Table row -> row handle, and row handle -> table row.
        Private ReadOnly _handles As New List(Of Integer)
        Private _table_rows As Integer() = {}
        Private _rows_stale As Boolean = True

        ' More than 0 while a handler of the table's events runs; list changes then update the table
        ' later, from the message loop.
        Private _table_busy As Integer
        Private _sync_posted As Boolean
        ' Set while the view moves the table's current cell itself.
        Private _syncing As Boolean
        ' The table's current row is the blank new-item row.
        Private _on_new_item_row As Boolean
        Private _last_focused As Integer = InvalidRowHandle

        Private _sort_column As GridColumn

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

        Public Property GridControl As GridControl
        Public Property Name As String = ""
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        ''' <summary>Height of the column headers; -1 sizes them to their captions.</summary>
        Public Property ColumnPanelRowHeight As Integer = -1

        Public Event DoubleClick As EventHandler
        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event CustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)
        Public Event CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs)
        Public Event CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)
        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event RowCellClick(ByVal sender As Object, ByVal e As RowCellClickEventArgs)

#Region "Rows"

        ''' <summary>
        ''' The number of data rows, the new-item row not counted.
        ''' </summary>
        Public ReadOnly Property RowCount As Integer
            Get
                UpdateRows()
                Return _handles.Count
            End Get
        End Property

        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                If _on_new_item_row Then Return NewItemRowHandle
                If _currency_manager Is Nothing OrElse _currency_manager.Position < 0 OrElse _currency_manager.Position >= _currency_manager.Count Then Return InvalidRowHandle
                Return _currency_manager.Position
            End Get
        End Property

        ''' <summary>
        ''' A cell editor is open.
        ''' </summary>
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _table IsNot Nothing AndAlso _table.IsCurrentCellInEditMode
            End Get
        End Property

        ''' <summary>
        ''' The row's list item: a DataRowView for the program's sources.
        ''' </summary>
        Public Function GetRow(ByVal rowHandle As Integer) As Object
            If _currency_manager Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _currency_manager.Count Then Return Nothing
            Return _currency_manager.List(rowHandle)
        End Function

        ''' <summary>
        ''' The DataRow (of the typed table) behind the row, or Nothing.
        ''' </summary>
        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim row_view As DataRowView = TryCast(GetRow(rowHandle), DataRowView)
            If row_view Is Nothing Then Return Nothing
            Return row_view.Row
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return FocusedRowHandle
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        ''' <summary>
        ''' Handles of the selected rows in table order; the focused row when none is selected.
        ''' </summary>
        Public Function GetSelectedRows() As Integer()
            Dim selected As New List(Of Integer)
            If _table IsNot Nothing Then
                For Each row As DataGridViewRow In _table.SelectedRows
                    Dim handle As Integer = HandleAt(row.Index)
                    If handle >= 0 Then selected.Add(handle)
                Next
                selected.Sort(Function(a, b) _table_rows(a).CompareTo(_table_rows(b)))
            End If
            If selected.Count = 0 AndAlso FocusedRowHandle >= 0 Then selected.Add(FocusedRowHandle)
            Return selected.ToArray()
        End Function

        ''' <summary>
        ''' Closes the open editor (its value goes into the row), then adds a row to the data source and
        ''' focuses it.
        ''' </summary>
        Public Sub AddNewRow()
            If _currency_manager Is Nothing Then Return
            If IsEditing Then _table.EndEdit()
            _on_new_item_row = False
            _currency_manager.AddNew()
            SyncTable()
        End Sub

        ''' <summary>
        ''' Removes the selected rows from the data source (a DataRowView is deleted).
        ''' </summary>
        Public Sub DeleteSelectedRows()
            If _currency_manager Is Nothing Then Return
            Dim selected As Integer() = GetSelectedRows()
            Array.Sort(selected)
            For index As Integer = selected.Length - 1 To 0 Step -1
                _currency_manager.List.RemoveAt(selected(index))
            Next
        End Sub

        ''' <summary>
        ''' Redraws the row, asking again for its unbound values.
        ''' </summary>
        Public Sub RefreshRow(ByVal rowHandle As Integer)
            If _table Is Nothing Then Return
            Dim table_row As Integer = TableRowOf(rowHandle)
            If table_row >= 0 AndAlso table_row < _table.RowCount Then _table.InvalidateRow(table_row)
        End Sub

        ''' <summary>
        ''' Writes the open editor's value into the row; the editor stays open.
        ''' </summary>
        Private Sub PostEditor()
            If IsEditing Then _table.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Private Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Dim item As Object = GetRow(rowHandle)
            If column Is Nothing OrElse item Is Nothing Then Return Nothing
            If column.UnboundType <> UnboundColumnType.Bound Then
                Dim args As New CustomColumnDataEventArgs(column, rowHandle, True, Nothing)
                RaiseEvent CustomUnboundColumnData(Me, args)
                Return args.Value
            End If
            Dim field As PropertyDescriptor = PropertyOf(column)
            If field Is Nothing Then Return Nothing
            Return field.GetValue(item)
        End Function

        Private Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Dim item As Object = GetRow(rowHandle)
            If item Is Nothing Then Return
            If column.UnboundType <> UnboundColumnType.Bound Then
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, rowHandle, False, value))
                Return
            End If
            Dim field As PropertyDescriptor = PropertyOf(column)
            If field Is Nothing Then Return
            If TypeOf item Is IEditableObject Then DirectCast(item, IEditableObject).BeginEdit()
            field.SetValue(item, If(value, DBNull.Value))
        End Sub

#End Region

#Region "Binding"

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            IsInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            IsInitializing = False
            Columns.Renumber(Columns.VisibleColumns())
            Bind()
        End Sub

        ''' <summary>The view becomes grid's MainView.</summary>
        Friend Sub Attach(ByVal grid As GridControl)
            GridControl = grid
            _table = grid.Table
            _bound = False
        End Sub

        Friend Sub Detach()
            _table = Nothing
            _currency_manager = Nothing
            _list = Nothing
            _bound = False
        End Sub

        ''' <summary>
        ''' Takes up the grid's DataSource: a BindingSource through its own CurrencyManager, anything else
        ''' through the form's BindingContext. A view without columns gets one per field.
        ''' </summary>
        Friend Sub Bind()
            If _table Is Nothing OrElse IsInitializing OrElse GridControl.IsInitializing Then Return
            Dim source As Object = GridControl.DataSource
            Dim manager As CurrencyManager = Nothing
            If TypeOf source Is BindingSource Then
                manager = DirectCast(source, BindingSource).CurrencyManager
            ElseIf source IsNot Nothing AndAlso GridControl.BindingContext IsNot Nothing Then
                manager = TryCast(GridControl.BindingContext(source), CurrencyManager)
            ElseIf source IsNot Nothing Then
                Return
            End If
            If _bound AndAlso manager Is _currency_manager Then Return

            _currency_manager = manager
            _list = If(manager Is Nothing, Nothing, TryCast(manager.List, IBindingList))
            _properties = If(manager Is Nothing, Nothing, manager.GetItemProperties())
            If Columns.Count = 0 AndAlso _properties IsNot Nothing Then
                Dim made As New List(Of GridColumn)
                For Each field As PropertyDescriptor In _properties
                    made.Add(New GridColumn With {.FieldName = field.Name, .Name = "col" & field.Name, .Caption = field.Name, .Visible = True})
                Next
                Columns.AddRange(made.ToArray())
            End If
            _bound = True
            _on_new_item_row = False
            BuildColumns()
        End Sub

        Friend Sub SetSort(ByVal column As GridColumn)
            _sort_column = column
            _rows_stale = True
            If _bound Then SyncTable()
        End Sub

        ''' <summary>
        ''' Columns were added, shown, hidden or moved: the table's columns are made again.
        ''' </summary>
        Friend Sub ColumnsChanged()
            If _bound Then BuildColumns()
        End Sub

        ''' <summary>
        ''' A column's caption or editability changed.
        ''' </summary>
        Friend Sub ColumnChanged()
            If _bound Then ApplyLayout()
        End Sub

        Private Function PropertyOf(ByVal column As GridColumn) As PropertyDescriptor
            If _properties Is Nothing OrElse String.IsNullOrEmpty(column.FieldName) Then Return Nothing
            Return _properties.Find(column.FieldName, True)
        End Function

        Private Function ValueTypeOf(ByVal column As GridColumn) As Type
            Select Case column.UnboundType
                Case UnboundColumnType.Integer
                    Return GetType(Integer)
                Case UnboundColumnType.DateTime
                    Return GetType(Date)
                Case UnboundColumnType.String
                    Return GetType(String)
                Case UnboundColumnType.Boolean
                    Return GetType(Boolean)
            End Select
            Dim field As PropertyDescriptor = PropertyOf(column)
            Return If(field Is Nothing, GetType(Object), field.PropertyType)
        End Function

        Private Sub BuildColumns()
            _syncing = True
            Try
                _table.Columns.Clear()
                _lookups.Clear()
                For Each column As GridColumn In Columns.VisibleColumns()
                    _table.Columns.Add(MakeTableColumn(column))
                Next
            Finally
                _syncing = False
            End Try
            ApplyLayout()
            _rows_stale = True
            SyncTable()
        End Sub

        ''' <summary>
        ''' Check boxes for a check editor or a Boolean field, a drop-down list of the lookup's texts for a
        ''' lookup editor, text otherwise (dates in the date editor's format, else the short date).
        ''' </summary>
        Private Function MakeTableColumn(ByVal column As GridColumn) As DataGridViewColumn
            Dim editor As RepositoryItem = column.ColumnEdit
            Dim value_type As Type = ValueTypeOf(column)
            Dim result As DataGridViewColumn
            If TypeOf editor Is RepositoryItemCheckEdit OrElse (editor Is Nothing AndAlso value_type Is GetType(Boolean)) Then
                result = New DataGridViewCheckBoxColumn
            ElseIf TypeOf editor Is RepositoryItemLookUpEdit Then
                _lookups(column) = New LookupList(DirectCast(editor, RepositoryItemLookUpEdit))
                result = New DataGridViewComboBoxColumn With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
                value_type = GetType(Object)
            Else
                result = New DataGridViewTextBoxColumn
                If value_type Is GetType(Date) Then
                    Dim date_editor As RepositoryItemDateEdit = TryCast(editor, RepositoryItemDateEdit)
                    result.DefaultCellStyle.Format = If(date_editor IsNot Nothing AndAlso date_editor.DisplayFormat.FormatString <> "", date_editor.DisplayFormat.FormatString, "d")
                End If
            End If
            result.ValueType = value_type
            result.Tag = column
            result.Name = column.Name
            result.SortMode = DataGridViewColumnSortMode.NotSortable
            result.FillWeight = Math.Max(column.Width, 1)
            Return result
        End Function

        Private Sub ApplyLayout()
            ApplyAppearance(Appearance.HeaderPanel, _table.ColumnHeadersDefaultCellStyle)
            If ColumnPanelRowHeight > 0 Then
                _table.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                _table.ColumnHeadersHeight = ColumnPanelRowHeight
            Else
                _table.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            End If
            _table.MultiSelect = OptionsSelection.MultiSelect
            For Each table_column As DataGridViewColumn In _table.Columns
                Dim column As GridColumn = DirectCast(table_column.Tag, GridColumn)
                table_column.HeaderText = If(column.Caption <> "", column.Caption, column.FieldName)
                ' The view toggles check boxes itself.
                table_column.ReadOnly = Not IsEditable(column) OrElse TypeOf table_column Is DataGridViewCheckBoxColumn
                ApplyAppearance(column.AppearanceHeader, table_column.HeaderCell.Style)
                ApplyAppearance(column.AppearanceCell, table_column.DefaultCellStyle)
            Next
        End Sub

        Private Function IsEditable(ByVal column As GridColumn) As Boolean
            Dim field As PropertyDescriptor = PropertyOf(column)
            Return OptionsBehavior.Editable AndAlso Not column.OptionsColumn.ReadOnly AndAlso column.OptionsColumn.AllowEdit AndAlso
                (column.UnboundType <> UnboundColumnType.Bound OrElse (field IsNot Nothing AndAlso Not field.IsReadOnly))
        End Function

        Private Shared Sub ApplyAppearance(ByVal appearance As AppearanceObject, ByVal style As DataGridViewCellStyle)
            If appearance.Options.UseBackColor Then style.BackColor = appearance.BackColor
            If Not appearance.Options.UseTextOptions Then Return
            Select Case appearance.TextOptions.HAlignment
                Case HorzAlignment.Near
                    style.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case HorzAlignment.Center
                    style.Alignment = DataGridViewContentAlignment.MiddleCenter
            End Select
            Select Case appearance.TextOptions.WordWrap
                Case WordWrap.Wrap
                    style.WrapMode = DataGridViewTriState.True
                Case WordWrap.NoWrap
                    style.WrapMode = DataGridViewTriState.False
            End Select
        End Sub

#End Region

#Region "Table rows"

        Private Function ShowsNewItemRow() As Boolean
            Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso OptionsBehavior.Editable AndAlso
                _list IsNot Nothing AndAlso _list.AllowNew
        End Function

        ''' <summary>
        ''' Works out the table order of the list's rows after the list changed.
        ''' </summary>
        Private Sub UpdateRows()
            If Not _rows_stale Then Return
            _rows_stale = False
            Dim count As Integer = If(_currency_manager Is Nothing, 0, _currency_manager.Count)
            _handles.Clear()
            For handle As Integer = 0 To count - 1
                _handles.Add(handle)
            Next
            If _sort_column IsNot Nothing AndAlso count > 1 Then
                Dim keys(count - 1) As Object
                For handle As Integer = 0 To count - 1
                    keys(handle) = GetRowCellValue(handle, _sort_column)
                Next
                _handles.Sort(Function(a, b)
                                  Dim result As Integer = CompareValues(keys(a), keys(b))
                                  Return If(result <> 0, result, a.CompareTo(b))
                              End Function)
            End If
            ReDim _table_rows(count - 1)
            For table_row As Integer = 0 To count - 1
                _table_rows(_handles(table_row)) = table_row
            Next
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim a_null As Boolean = a Is Nothing OrElse IsDBNull(a)
            Dim b_null As Boolean = b Is Nothing OrElse IsDBNull(b)
            If a_null OrElse b_null Then Return b_null.CompareTo(a_null)
            Return Comparer.Default.Compare(a, b)
        End Function

        Private Function HandleAt(ByVal table_row As Integer) As Integer
            UpdateRows()
            If table_row >= 0 AndAlso table_row < _handles.Count Then Return _handles(table_row)
            If table_row = _handles.Count AndAlso ShowsNewItemRow() Then Return NewItemRowHandle
            Return InvalidRowHandle
        End Function

        Private Function TableRowOf(ByVal handle As Integer) As Integer
            UpdateRows()
            If handle >= 0 AndAlso handle < _table_rows.Length Then Return _table_rows(handle)
            If handle = NewItemRowHandle AndAlso ShowsNewItemRow() Then Return _handles.Count
            Return -1
        End Function

        Private Function ColumnAt(ByVal index As Integer) As GridColumn
            If index < 0 Then Return Nothing
            Return DirectCast(_table.Columns(index).Tag, GridColumn)
        End Function

        ''' <summary>
        ''' Brings the table's row count and current row up to date with the list.
        ''' </summary>
        Private Sub SyncTable()
            _sync_posted = False
            If _table Is Nothing Then Return
            UpdateRows()
            Dim count As Integer = _handles.Count + If(ShowsNewItemRow(), 1, 0)
            If _table.Columns.Count = 0 Then count = 0
            _syncing = True
            Try
                If _table.RowCount <> count Then _table.RowCount = count
                ShowFocusedRow()
            Finally
                _syncing = False
            End Try
            _table.Invalidate()
            CheckFocus()
        End Sub

        Private Sub PostSync()
            If _sync_posted OrElse _table Is Nothing OrElse Not _table.IsHandleCreated Then Return
            _sync_posted = True
            _table.BeginInvoke(New MethodInvoker(AddressOf SyncTable))
        End Sub

        ''' <summary>
        ''' Moves the table's current cell to the focused row.
        ''' </summary>
        Private Sub ShowFocusedRow()
            Dim target As Integer = TableRowOf(FocusedRowHandle)
            If target < 0 OrElse target >= _table.RowCount OrElse _table.CurrentCellAddress.Y = target Then Return
            If _table.ColumnCount = 0 Then Return
            ' The table holds only visible columns.
            Dim column_index As Integer = Math.Max(_table.CurrentCellAddress.X, 0)
            Dim was_syncing As Boolean = _syncing
            _syncing = True
            Try
                _table.CurrentCell = _table(column_index, target)
            Finally
                _syncing = was_syncing
            End Try
        End Sub

        ''' <summary>
        ''' Raises FocusedRowChanged when the focused row handle differs from the last one raised.
        ''' </summary>
        Private Sub CheckFocus()
            Dim focused As Integer = FocusedRowHandle
            If focused = _last_focused Then Return
            _last_focused = focused
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs)
        End Sub

#End Region

#Region "Data source events"

        Private Sub List_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles _list.ListChanged
            If OnWorkerThread() Then
                _table.BeginInvoke(New ListChangedEventHandler(AddressOf List_ListChanged), sender, e)
                Return
            End If
            Select Case e.ListChangedType
                Case ListChangedType.Reset, ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    ' Mono's BindingSource finds its list only at its EndInit, which may come after the
                    ' grid's; the columns are made again for the fields it then has.
                    ' A new list of the same fields (another table) still needs its own descriptors.
                    Dim fields As PropertyDescriptorCollection = _currency_manager.GetItemProperties()
                    Dim same_fields As Boolean = SameFields(fields, _properties)
                    _properties = fields
                    If Not same_fields Then
                        If _bound Then
                            BuildColumns()
                            Return
                        End If
                    End If
            End Select
            _rows_stale = True
            If _table_busy > 0 Then
                If _table IsNot Nothing Then _table.Invalidate()
                PostSync()
            Else
                SyncTable()
            End If
        End Sub

        ''' <summary>
        ''' The data changed on a worker thread (frm_main's poll); the table is then updated on its own
        ''' thread.
        ''' </summary>
        Private Function OnWorkerThread() As Boolean
            Return _table IsNot Nothing AndAlso _table.IsHandleCreated AndAlso _table.InvokeRequired
        End Function

        Private Shared Function SameFields(ByVal a As PropertyDescriptorCollection, ByVal b As PropertyDescriptorCollection) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If a.Count <> b.Count Then Return False
            For index As Integer = 0 To a.Count - 1
                If a(index).Name <> b(index).Name OrElse a(index).PropertyType IsNot b(index).PropertyType Then Return False
            Next
            Return True
        End Function

        Private Sub CurrencyManager_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _currency_manager.PositionChanged
            If OnWorkerThread() Then
                _table.BeginInvoke(New EventHandler(AddressOf CurrencyManager_PositionChanged), sender, e)
                Return
            End If
            If _table_busy = 0 AndAlso _table IsNot Nothing Then
                _on_new_item_row = False
                ShowFocusedRow()
            End If
            CheckFocus()
        End Sub

#End Region

#Region "Table events"

        Private Sub Table_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles _table.CellValueNeeded
            Dim handle As Integer = HandleAt(e.RowIndex)
            If handle < 0 Then Return
            Dim column As GridColumn = ColumnAt(e.ColumnIndex)
            e.Value = GetRowCellValue(handle, column)
            If _lookups.ContainsKey(column) Then e.Value = _lookups(column).DisplayOf(e.Value)
        End Sub

        Private Sub Table_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs) Handles _table.CellValuePushed
            Dim column As GridColumn = ColumnAt(e.ColumnIndex)
            PushValue(e.RowIndex, column, If(_lookups.ContainsKey(column), _lookups(column).ValueOf(e.Value), e.Value))
        End Sub

        ''' <summary>
        ''' An edited value: a value given in the new-item row first adds a row to the list.
        ''' </summary>
        Private Sub PushValue(ByVal table_row As Integer, ByVal column As GridColumn, ByVal value As Object)
            _table_busy += 1
            Try
                Dim handle As Integer = HandleAt(table_row)
                If handle = NewItemRowHandle Then
                    _currency_manager.AddNew()
                    _on_new_item_row = False
                    handle = _currency_manager.Position
                End If
                If handle < 0 Then Return
                SetRowCellValue(handle, column, value)
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(column))
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is DataException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                _table_busy -= 1
            End Try
            CheckFocus()
        End Sub

        ''' <summary>
        ''' The user moved to another row. Leaving a row ends its edit; when the row breaks a rule of its
        ''' table the user corrects it (the focus goes back) or drops the changes, as DevExpress asks.
        ''' </summary>
        Private Sub Table_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _table.CurrentCellChanged
            If _syncing OrElse _currency_manager Is Nothing Then Return
            Dim table_row As Integer = _table.CurrentCellAddress.Y
            If table_row < 0 Then Return
            _table_busy += 1
            Try
                Dim handle As Integer = HandleAt(table_row)
                If handle = FocusedRowHandle Then Return
                If FocusedRowHandle >= 0 Then
                    Try
                        _currency_manager.EndCurrentEdit()
                    Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is ArgumentException
                        If MessageBox.Show(ex.Message & vbCrLf & vbCrLf & "Do you want to correct the value?", "Error",
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
                            _table.BeginInvoke(New MethodInvoker(AddressOf ShowFocusedRow))
                            Return
                        End If
                        _currency_manager.CancelCurrentEdit()
                    End Try
                End If
                _on_new_item_row = (handle = NewItemRowHandle)
                If handle >= 0 AndAlso handle < _currency_manager.Count AndAlso _currency_manager.Position <> handle Then _currency_manager.Position = handle
            Finally
                _table_busy -= 1
            End Try
            CheckFocus()
        End Sub

        Private Sub Table_CellEndEdit(ByVal sender As Object, ByVal e As EventArgs) Handles _table.CellEndEdit, _table.Disposed
            If _outside_click Is Nothing Then Return
            Application.RemoveMessageFilter(_outside_click)
            _outside_click = Nothing
        End Sub

        Private Sub Table_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles _table.Validating
            ' The form's Validate() posts the open editor, as the forms' save code expects.
            PostEditor()
        End Sub

        ''' <summary>
        ''' A click on an editable cell of the focused row toggles its check box or opens its editor; every
        ''' click on a cell raises RowCellClick.
        ''' </summary>
        Private Sub Table_CellMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles _table.CellMouseClick
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim column As GridColumn = ColumnAt(e.ColumnIndex)
            If e.Button = MouseButtons.Left AndAlso IsEditable(column) AndAlso Not _table.IsCurrentCellInEditMode AndAlso
                _table.CurrentCellAddress = New Point(e.ColumnIndex, e.RowIndex) Then
                If TypeOf _table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                    Dim handle As Integer = HandleAt(e.RowIndex)
                    Dim value As Object = If(handle >= 0, GetRowCellValue(handle, column), Nothing)
                    PushValue(e.RowIndex, column, Not (value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)))
                    _table.InvalidateRow(e.RowIndex)
                Else
                    _table.BeginEdit(True)
                End If
            End If
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(column))
        End Sub

        ''' <summary>
        ''' While an editor is open, a click elsewhere on the form posts it. The forms' save code relies on
        ''' Validate() posting it, which Mono does not do, and a click on the menu leaves the focus in the
        ''' editor. A lookup's drop-down lists the lookup's texts as they are now.
        ''' </summary>
        Private Sub Table_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles _table.CellBeginEdit
            If _outside_click Is Nothing Then
                _outside_click = New OutsideClickFilter(Me)
                Application.AddMessageFilter(_outside_click)
            End If
            Dim column As GridColumn = ColumnAt(e.ColumnIndex)
            If Not _lookups.ContainsKey(column) Then Return
            Dim cell As DataGridViewComboBoxCell = DirectCast(_table(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            cell.Items.Clear()
            cell.Items.AddRange(_lookups(column).Texts())
        End Sub

        ''' <summary>
        ''' A click on the row indicator focuses the row without opening an editor (once the button is
        ''' up: Mono's table keeps its current cell through a click on a row header).
        ''' </summary>
        Private Sub Table_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _table.MouseUp
            Dim hit As DataGridView.HitTestInfo = _table.HitTest(e.X, e.Y)
            If hit.Type <> DataGridViewHitTestType.RowHeader OrElse hit.RowIndex < 0 OrElse hit.RowIndex = _table.CurrentCellAddress.Y OrElse _table.ColumnCount = 0 Then Return
            _table.Focus()
            _table.CurrentCell = _table(Math.Max(_table.CurrentCellAddress.X, 0), hit.RowIndex)
        End Sub

        Private Sub Table_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles _table.DoubleClick
            _table.BeginInvoke(New Action(Sub() RaiseEvent DoubleClick(Me, e)))
        End Sub

        Private Sub Table_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles _table.CellFormatting
            If CustomDrawCellEvent Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim handle As Integer = HandleAt(e.RowIndex)
            If handle < 0 Then Return
            Dim column As GridColumn = ColumnAt(e.ColumnIndex)
            Dim cell_appearance As New AppearanceObject With {.BackColor = e.CellStyle.BackColor, .ForeColor = e.CellStyle.ForeColor}
            RaiseEvent CustomDrawCell(Me, New RowCellCustomDrawEventArgs(column, GetRowCellValue(handle, column), cell_appearance))
            If cell_appearance.BackColor <> e.CellStyle.BackColor Then
                e.CellStyle.BackColor = cell_appearance.BackColor
                e.CellStyle.SelectionBackColor = cell_appearance.BackColor
            End If
            If cell_appearance.ForeColor <> e.CellStyle.ForeColor Then
                e.CellStyle.ForeColor = cell_appearance.ForeColor
                e.CellStyle.SelectionForeColor = cell_appearance.ForeColor
            End If
        End Sub

        ''' <summary>
        ''' The row headers are DevExpress's row indicator: image 0 is the focused-row arrow, and an
        ''' ImageIndex of -1 left by the handler draws the header without it.
        ''' </summary>
        Private Sub Table_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles _table.CellPainting
            If CustomDrawRowIndicatorEvent Is Nothing OrElse e.ColumnIndex >= 0 OrElse e.RowIndex < 0 Then Return
            Dim info As New IndicatorObjectInfoArgs With {.ImageIndex = If(e.RowIndex = _table.CurrentCellAddress.Y, 0, -1)}
            RaiseEvent CustomDrawRowIndicator(Me, New RowIndicatorCustomDrawEventArgs(info))
            If info.ImageIndex < 0 Then
                e.PaintBackground(e.CellBounds, False)
                e.Handled = True
            End If
        End Sub

        Private Sub Table_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles _table.DataError
            ' A value that cannot be read as the field's type is reported and the editor stays open;
            ' a stored value missing from a lookup list simply shows blank.
            e.ThrowException = False
            If (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 AndAlso e.Exception IsNot Nothing Then
                MessageBox.Show(e.Exception.Message, "Invalid value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Private Sub Table_HandleCreated(ByVal sender As Object, ByVal e As EventArgs) Handles _table.HandleCreated
            ' Mono's form makes its BindingContext only when first asked (a lookup cell's Items ask), and the
            ' table then rebinds and loses its current cell and editor; so it is asked here, before any edit.
            Dim context As BindingContext = _table.BindingContext
            If _bound Then SyncTable()
        End Sub

#End Region

        ''' <summary>
        ''' Posts the open editor when a mouse button goes down on a control of the grid's form outside
        ''' the grid (the menu strip, a button, another grid).
        ''' </summary>
        Private NotInheritable Class OutsideClickFilter
            Implements IMessageFilter

            Private Const WM_LBUTTONDOWN As Integer = &H201
            Private Const WM_RBUTTONDOWN As Integer = &H204
            Private ReadOnly _view As GridView

            Public Sub New(ByVal view As GridView)
                _view = view
            End Sub

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                If m.Msg <> WM_LBUTTONDOWN AndAlso m.Msg <> WM_RBUTTONDOWN Then Return False
                Dim target As Control = Control.FromChildHandle(m.HWnd)
                Dim grid As GridControl = _view.GridControl
                If target Is Nothing OrElse grid Is Nothing OrElse target.FindForm() IsNot grid.FindForm() Then Return False
                If target Is grid OrElse grid.Contains(target) Then Return False
                _view.PostEditor()
                Return False
            End Function

        End Class

        ''' <summary>
        ''' The rows of a lookup editor's DataSource, read without moving its position. The fields are
        ''' looked up when first needed, since a BindingSource under Mono knows them only after its
        ''' EndInit.
        ''' </summary>
        Private NotInheritable Class LookupList

            Private ReadOnly _editor As RepositoryItemLookUpEdit
            Private ReadOnly _items As IList
            Private _display As PropertyDescriptor
            Private _value As PropertyDescriptor

            Public Sub New(ByVal editor As RepositoryItemLookUpEdit)
                _editor = editor
                _items = TryCast(ListBindingHelper.GetList(editor.DataSource), IList)
            End Sub

            Private Function HasFields() As Boolean
                If _items Is Nothing Then Return False
                If _display Is Nothing OrElse _value Is Nothing Then
                    Dim fields As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(_editor.DataSource)
                    _display = fields.Find(_editor.DisplayMember, True)
                    _value = fields.Find(_editor.ValueMember, True)
                End If
                Return _display IsNot Nothing AndAlso _value IsNot Nothing
            End Function

            ''' <summary>The text shown for a stored value; Nothing when no row has it.</summary>
            Public Function DisplayOf(ByVal value As Object) As Object
                If value Is Nothing OrElse IsDBNull(value) OrElse Not HasFields() Then Return Nothing
                For Each item As Object In _items
                    Dim candidate As Object = _value.GetValue(item)
                    If Not IsDBNull(candidate) AndAlso candidate.ToString() = value.ToString() Then Return _display.GetValue(item)
                Next
                Return Nothing
            End Function

            ''' <summary>The value stored for a chosen text; DBNull when no row shows it.</summary>
            Public Function ValueOf(ByVal text As Object) As Object
                If text Is Nothing OrElse Not HasFields() Then Return DBNull.Value
                For Each item As Object In _items
                    If Object.Equals(_display.GetValue(item), text) Then Return _value.GetValue(item)
                Next
                Return DBNull.Value
            End Function

            Public Function Texts() As Object()
                Dim result As New List(Of Object)
                If HasFields() Then
                    For Each item As Object In _items
                        result.Add(_display.GetValue(item))
                    Next
                End If
                Return result.ToArray()
            End Function

        End Class

    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        ''' <summary>Kept only: a click on an editable cell opens its editor.</summary>
        Public Property EditorShowMode As EditorShowMode
    End Class

    ''' <summary>Kept only: the stand-in's column headers do not sort.</summary>
    Public Class GridOptionsCustomization
        Public Property AllowSort As Boolean = True
    End Class

    ''' <summary>Kept only: the stand-in shows no detail views.</summary>
    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    ''' <summary>Kept only: the stand-in has no column, footer or group panel menus.</summary>
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        ''' <summary>Kept only: AddNewRow always focuses the new row.</summary>
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsView
        ''' <summary>Kept only: the stand-in has no group panel.</summary>
        Public Property ShowGroupPanel As Boolean = True
        ''' <summary>Kept only: the stand-in has no filter row.</summary>
        Public Property ShowAutoFilterRow As Boolean
        Public Property NewItemRowPosition As NewItemRowPosition
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class

    Public Class RowCellClickEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal column As GridColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As GridColumn
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal info As IndicatorObjectInfoArgs)
            Me.Info = info
        End Sub

        Public ReadOnly Property Info As IndicatorObjectInfoArgs
    End Class

End Namespace
