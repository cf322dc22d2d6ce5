Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Records which grid columns show on which page. Page 0 means every page.
''' </summary>
Public Class cls_drametro_xgrid_page
    Private _sort_order_counter As Integer
    Private _data_table As New DataTable("tbl_drametro_xgrid_page")
    Private _xgrid As GridView
    Private _number_of_pages As Integer

    Sub New(ByVal xgrid As GridView)
        _data_table.Columns.Add("column_name")
        _data_table.Columns.Add("page_number")
        ' sort_order is Int32 so Select orders numerically. The other columns default to strings.
        _data_table.Columns.Add("sort_order", Type.GetType("System.Int32"))
        _xgrid = xgrid
        _sort_order_counter = 0
    End Sub

    ''' <summary>
    ''' The column that cannot be hidden on different pages. Such as primary key fields.
    ''' </summary>
    Public Sub add_permenant_column(ByVal column_name As String)
        ' Permanent columns get page 0, so change_page shows them on every page.
        _data_table.Rows.Add(column_name, 0, _sort_order_counter)
        _sort_order_counter += 1
    End Sub

    ''' <summary>
    ''' columns that change on different pages.
    ''' </summary>
    Public Sub add_column_to_page(ByVal column_name As String, ByVal page_number As Integer)
        Dim new_row As DataRow = _data_table.NewRow
        new_row("column_name") = column_name
        new_row("page_number") = page_number
        new_row("sort_order") = _sort_order_counter
        _data_table.Rows.Add(new_row)
        _sort_order_counter += 1
    End Sub

    ''' <summary>
    ''' Change the page by making one page visible while all other pages are not visible.
    ''' </summary>
    Public Sub change_page(ByVal page_number As Integer)

        Dim column_name As String = ""

        ' Rows are visited in the order the columns were added.
        For Each row As DataRow In _data_table.Select("", "sort_order ASC")
            column_name = row("column_name")

            If row("page_number") = page_number Or row("page_number") = 0 Then
                ' column_name must exist in the grid's Columns.
                _xgrid.Columns(column_name).Visible = True
                _xgrid.Columns(column_name).VisibleIndex = _sort_order_counter
            Else
                _xgrid.Columns(column_name).Visible = False
            End If

        Next
    End Sub

End Class
