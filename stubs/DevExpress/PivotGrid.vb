' Stands in for DevExpress WinForms (v10.1) XtraPivotGrid types (PivotGridControl, PivotGridField and their
' areas), written from the program's calls in frm_main.Properties_and_helpers.vb and frm_main.Methods_and_events.vb and the fields frm_main declares.
' The pivot is shown in a read-only DataGridView and exported through NPOI (PivotExport.vb).
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.XtraPivotGrid

    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    ''' <summary>
    ''' One data source column placed in an area: its values become rows or columns (in ascending order), or are
    ''' summarised in the cells (data area). Fields in the filter area and hidden fields take no part.
    ''' </summary>
    Public Class PivotGridField
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer = -1
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True

        Friend ReadOnly Property DisplayCaption As String
            Get
                Return If(Caption <> "", Caption, FieldName)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The pivot of a data source as one header row and data rows: the row fields' values, then one cell per
    ''' column key and data field. A cell sums its values when they are all numbers (numeric text included),
    ''' shows a single text value as it is, and otherwise shows how many values it holds.
    ''' </summary>
    Friend Class PivotLayout
        Public ReadOnly Header As New List(Of String)
        Public ReadOnly Rows As New List(Of Object())

        Public Sub New(ByVal data_source As Object, ByVal fields As IEnumerable(Of PivotGridField))
            Dim row_fields As List(Of PivotGridField) = InArea(fields, PivotArea.RowArea)
            Dim column_fields As List(Of PivotGridField) = InArea(fields, PivotArea.ColumnArea)
            Dim data_fields As List(Of PivotGridField) = InArea(fields, PivotArea.DataArea)

            Dim row_keys As New Dictionary(Of String, Object())
            Dim column_keys As New Dictionary(Of String, Object())
            Dim cells As New Dictionary(Of String, List(Of Object))
            Dim list As IList = TryCast(ListBindingHelper.GetList(data_source), IList)
            If list IsNot Nothing Then
                Dim properties As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(data_source)
                For Each item As Object In list
                    Dim row_key As Object() = ValuesOf(item, row_fields, properties)
                    Dim column_key As Object() = ValuesOf(item, column_fields, properties)
                    Dim row_text As String = KeyText(row_key)
                    Dim column_text As String = KeyText(column_key)
                    row_keys(row_text) = row_key
                    column_keys(column_text) = column_key
                    Dim values As Object() = ValuesOf(item, data_fields, properties)
                    For index As Integer = 0 To values.Length - 1
                        If values(index) Is Nothing OrElse values(index) Is DBNull.Value Then Continue For
                        Dim cell_key As String = row_text & ChrW(30) & column_text & ChrW(30) & index
                        If Not cells.ContainsKey(cell_key) Then cells(cell_key) = New List(Of Object)
                        cells(cell_key).Add(values(index))
                    Next
                Next
            End If

            ' No row or column totals and no grand totals are built, unlike the DevExpress pivot
            ' grid, which shows totals and grand totals by default.
            Dim sorted_rows As List(Of Object()) = Sorted(row_keys.Values)
            Dim sorted_columns As List(Of Object()) = Sorted(column_keys.Values)
            For Each field As PivotGridField In row_fields
                Header.Add(field.DisplayCaption)
            Next
            ' Column field values and data field captions are joined into a single flat header
            ' row, for example "2020 / Amount", whereas the DevExpress pivot grid shows column
            ' field values as nested header levels above the data.
            For Each column_key As Object() In sorted_columns
                For Each field As PivotGridField In data_fields
                    Dim parts As New List(Of String)(column_key.Select(Function(v) DisplayText(v)))
                    If data_fields.Count > 1 OrElse parts.Count = 0 Then parts.Add(field.DisplayCaption)
                    Header.Add(String.Join(" / ", parts))
                Next
            Next
            For Each row_key As Object() In sorted_rows
                Dim row As New List(Of Object)(row_key)
                Dim row_text As String = KeyText(row_key)
                For Each column_key As Object() In sorted_columns
                    For index As Integer = 0 To data_fields.Count - 1
                        Dim values As List(Of Object) = Nothing
                        cells.TryGetValue(row_text & ChrW(30) & KeyText(column_key) & ChrW(30) & index, values)
                        row.Add(Summary(values))
                    Next
                Next
                Rows.Add(row.ToArray())
            Next
        End Sub

        Private Shared Function InArea(ByVal fields As IEnumerable(Of PivotGridField), ByVal area As PivotArea) As List(Of PivotGridField)
            Return fields.Where(Function(f) f.Visible AndAlso f.Area = area).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        Private Shared Function ValuesOf(ByVal item As Object, ByVal fields As List(Of PivotGridField), ByVal properties As PropertyDescriptorCollection) As Object()
            Dim values(fields.Count - 1) As Object
            For index As Integer = 0 To fields.Count - 1
                Dim descriptor As PropertyDescriptor = properties.Find(fields(index).FieldName, True)
                values(index) = If(descriptor Is Nothing, Nothing, descriptor.GetValue(item))
            Next
            Return values
        End Function

        Private Shared Function KeyText(ByVal key As Object()) As String
            Return String.Join(ChrW(31), key.Select(Function(v) If(v Is Nothing OrElse v Is DBNull.Value, "", v.GetType().Name & ":" & Convert.ToString(If(TypeOf v Is Date, CDate(v).Ticks, v), CultureInfo.InvariantCulture))))
        End Function

        Private Shared Function Sorted(ByVal keys As IEnumerable(Of Object())) As List(Of Object())
            Dim result As New List(Of Object())(keys)
            result.Sort(Function(a, b)
                            For index As Integer = 0 To a.Length - 1
                                Dim order As Integer = CompareValues(a(index), b(index))
                                If order <> 0 Then Return order
                            Next
                            Return 0
                        End Function)
            Return result
        End Function

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim a_empty As Boolean = a Is Nothing OrElse a Is DBNull.Value
            Dim b_empty As Boolean = b Is Nothing OrElse b Is DBNull.Value
            If a_empty OrElse b_empty Then Return If(a_empty, 0, 1) - If(b_empty, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Shared Function Summary(ByVal values As List(Of Object)) As Object
            If values Is Nothing OrElse values.Count = 0 Then Return Nothing
            Dim total As Double = 0
            For Each value As Object In values
                Dim number As Double
                If TypeOf value Is String Then
                    If Not Double.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return If(values.Count = 1, value, values.Count)
                ElseIf TypeOf value Is IConvertible AndAlso Not TypeOf value Is Date AndAlso Not TypeOf value Is Boolean Then
                    number = Convert.ToDouble(value)
                Else
                    Return If(values.Count = 1, value, values.Count)
                End If
                total += number
            Next
            Return total
        End Function

        ''' <summary>How a value reads in the grid and in a text export.</summary>
        Public Shared Function DisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If TypeOf value Is Double Then Return CDbl(value).ToString("G15")
            Return Convert.ToString(value)
        End Function
    End Class

    ''' <summary>
    ''' Shows the pivot of DataSource (a BindingSource, DataTable or other list) by its Fields, and follows the
    ''' data source's changes.
    ''' </summary>
    Partial Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _grid As New DataGridView
        Private _data_source As Object
        Private WithEvents _bound_list As IBindingList
        Private _dirty As Boolean = True
        Private _refresh_pending As Boolean

        Public Sub New()
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.RowHeadersVisible = False
            _grid.BackgroundColor = Color.White
            _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            _grid.AutoGenerateColumns = False
            Controls.Add(_grid)
        End Sub

        ''' <summary>Set by the designer only, before the pivot is first shown.</summary>
        Public ReadOnly Property Fields As New List(Of PivotGridField)

        Public Property DataSource As Object
            Get
                Return _data_source
            End Get
            Set(ByVal value As Object)
                _data_source = value
                _bound_list = TryCast(ListBindingHelper.GetList(value), IBindingList)
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, unlike DevExpress, which holds back
        ''' layout updates between the two calls. Here a rebuild is only deferred by MarkDirty and
        ''' starts once the handle exists.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub bound_list_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles _bound_list.ListChanged
            MarkDirty()
        End Sub

        ''' <summary>Rebuilds the shown pivot once, after the current batch of changes.</summary>
        Private Sub MarkDirty()
            _dirty = True
            If IsHandleCreated AndAlso Not _refresh_pending Then
                _refresh_pending = True
                BeginInvoke(New MethodInvoker(AddressOf RefreshView))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefreshView()
        End Sub

        Private Sub RefreshView()
            _refresh_pending = False
            If Not _dirty Then Return
            _dirty = False
            Dim layout As New PivotLayout(_data_source, Fields)
            Dim table As New DataTable
            For index As Integer = 0 To layout.Header.Count - 1
                table.Columns.Add("c" & index, GetType(String))
            Next
            table.BeginLoadData()
            For Each row As Object() In layout.Rows
                table.Rows.Add(row.Select(Function(v) PivotLayout.DisplayText(v)).ToArray())
            Next
            table.EndLoadData()
            ' The columns are made here: a hidden grid would generate its own later, headed c0, c1, ...
            _grid.Columns.Clear()
            For index As Integer = 0 To layout.Header.Count - 1
                _grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "c" & index, .HeaderText = layout.Header(index), .SortMode = DataGridViewColumnSortMode.NotSortable})
            Next
            _grid.DataSource = table
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _bound_list = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPivotGrid.Data

    ''' <summary>Placeholder: frm_main.vb imports this namespace but uses nothing from it.</summary>
    Public NotInheritable Class PivotGridData
        Private Sub New()
        End Sub
    End Class

End Namespace
