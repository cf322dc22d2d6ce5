' Stands in for DevExpress WinForms (v10.1) types of DevExpress.XtraGrid.Columns, written from the
' program's calls: grid columns, their collection (indexed by FieldName), options and sort info.

Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' A column of a GridView. FieldName names the data source field (or, for an unbound column, the
    ''' name the CustomUnboundColumnData handlers test); Name is the designer's name.
    ''' </summary>
    Public Class GridColumn

        Friend Owner As GridColumnCollection
        Friend VisibleFlag As Boolean
        ''' <summary>Place among the visible columns, -1 when hidden; while the view initializes it
        ''' holds the place asked for.</summary>
        Friend VisibleIndexValue As Integer = -1

        Private _caption As String = ""

        Public Sub New()
            OptionsColumn = New OptionsColumn(Me)
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Width As Integer = 75
        Public Property ColumnEdit As RepositoryItem
        Public Property UnboundType As UnboundColumnType
        Public ReadOnly Property OptionsColumn As OptionsColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Showing a hidden column puts it after the visible ones; hiding it closes the gap.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return VisibleFlag
            End Get
            Set(ByVal value As Boolean)
                If IsInitializing() Then
                    VisibleFlag = value
                    If Not value Then
                        VisibleIndexValue = -1
                    ElseIf VisibleIndexValue < 0 Then
                        VisibleIndexValue = Integer.MaxValue
                    End If
                ElseIf value <> VisibleFlag Then
                    Dim order As List(Of GridColumn) = Owner.VisibleColumns()
                    If value Then order.Add(Me) Else order.Remove(Me)
                    Owner.Renumber(order)
                    Owner.View.ColumnsChanged()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Moves the column to this place among the visible columns (past the end means last); -1
        ''' hides it.
        ''' </summary>
        Public Property VisibleIndex As Integer
            Get
                Return VisibleIndexValue
            End Get
            Set(ByVal value As Integer)
                If IsInitializing() Then
                    VisibleIndexValue = value
                    VisibleFlag = value >= 0
                Else
                    Dim order As List(Of GridColumn) = Owner.VisibleColumns()
                    order.Remove(Me)
                    If value >= 0 Then order.Insert(Math.Min(value, order.Count), Me)
                    Owner.Renumber(order)
                    Owner.View.ColumnsChanged()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Until the column is in a view that has finished initializing, places are only recorded;
        ''' the view orders its columns by them at EndInit.
        ''' </summary>
        Private Function IsInitializing() As Boolean
            Return Owner Is Nothing OrElse Owner.View.IsInitializing
        End Function

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.View.ColumnChanged()
        End Sub

    End Class

    Public Class OptionsColumn

        Private ReadOnly _column As GridColumn
        Private _allow_edit As Boolean = True

        Friend Sub New(ByVal column As GridColumn)
            _column = column
        End Sub

        ''' <summary>Set only by the designers, before the view shows the column.</summary>
        Public Property [ReadOnly] As Boolean

        Public Property AllowEdit As Boolean
            Get
                Return _allow_edit
            End Get
            Set(ByVal value As Boolean)
                _allow_edit = value
                _column.Changed()
            End Set
        End Property

    End Class

    Public Class GridColumnCollection
        Implements IEnumerable

        Private ReadOnly _items As New List(Of GridColumn)
        Friend ReadOnly View As GridView

        Friend Sub New(ByVal view As GridView)
            Me.View = view
        End Sub

        ''' <summary>
        ''' The column with this FieldName, or Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return _items.Find(Function(column) column.FieldName = fieldName)
            End Get
        End Property

        Friend ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each column As GridColumn In columns
                column.Owner = Me
                _items.Add(column)
            Next
            If Not View.IsInitializing Then
                Renumber(VisibleColumns())
                View.ColumnsChanged()
            End If
        End Sub

        ''' <summary>
        ''' The visible columns by place; columns asking for the same place keep their order here.
        ''' </summary>
        Friend Function VisibleColumns() As List(Of GridColumn)
            Return _items.Where(Function(column) column.VisibleFlag).OrderBy(Function(column) column.VisibleIndexValue).ToList()
        End Function

        ''' <summary>
        ''' Gives the columns in order the places 0, 1, 2... and hides the rest.
        ''' </summary>
        Friend Sub Renumber(ByVal order As List(Of GridColumn))
            For Each column As GridColumn In _items
                column.VisibleFlag = False
                column.VisibleIndexValue = -1
            Next
            For index As Integer = 0 To order.Count - 1
                order(index).VisibleFlag = True
                order(index).VisibleIndexValue = index
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function

    End Class

    Public Class GridColumnSortInfo

        Friend ReadOnly Column As GridColumn

        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
        End Sub

    End Class

    ''' <summary>
    ''' The view's sorting; the stand-in sorts rows by the first entry, ascending (the only order the
    ''' program asks for).
    ''' </summary>
    Public Class GridColumnSortInfoCollection

        Private ReadOnly _view As GridView

        Friend Sub New(ByVal view As GridView)
            _view = view
        End Sub

        Public Sub AddRange(ByVal sortInfos As GridColumnSortInfo())
            If sortInfos.Length > 0 Then _view.SetSort(sortInfos(0).Column)
        End Sub

    End Class

End Namespace
