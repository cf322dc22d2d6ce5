' Stands in for DevExpress WinForms (v10.1) types of DevExpress.Data, written from the program's calls:
' the sort order and unbound column types the grid designers set, and the data controller's threading switch.

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        Ascending
    End Enum

    ''' <summary>
    ''' The type of an unbound grid column's values; Bound means the column shows a data source field.
    ''' </summary>
    Public Enum UnboundColumnType
        Bound
        [Integer]
        [DateTime]
        [String]
        [Boolean]
    End Enum

    Public Class CurrencyDataController
        ''' <summary>
        ''' Kept only: the stand-in's grid has no threading checks to switch off; it always redraws
        ''' after data changed by a worker thread on its own thread.
        ''' </summary>
        Public Shared Property DisableThreadingProblemsDetection As Boolean
    End Class

End Namespace
