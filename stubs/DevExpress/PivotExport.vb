' Stands in for DevExpress WinForms (v10.1) XtraPivotGrid PivotGridControl.ExportToXls/ExportToXlsx, written from
' the program's calls in frm_main.Methods_and_events.vb (Export Table). NPOI writes the .xls and .xlsx files.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace DevExpress.XtraPivotGrid

    Partial Public Class PivotGridControl

        ''' <summary>Writes the pivot as an Excel 97-2003 workbook.</summary>
        Public Sub ExportToXls(ByVal filePath As String, ByVal textExportMode As TextExportMode)
            Export(New HSSFWorkbook, filePath)
        End Sub

        ''' <summary>Writes the pivot as an Excel 2007 workbook.</summary>
        Public Sub ExportToXlsx(ByVal filePath As String, ByVal textExportMode As TextExportMode)
            Export(New XSSFWorkbook, filePath)
        End Sub

        ''' <summary>
        ''' One header row, then the pivot's rows. Numbers and dates are written as Excel numbers and dates
        ''' (TextExportMode.Value, the only mode the program asks for).
        ''' </summary>
        Private Sub Export(ByVal workbook As IWorkbook, ByVal filePath As String)
            Dim layout As New PivotLayout(_data_source, Fields)
            Dim sheet As ISheet = workbook.CreateSheet("Sheet1")

            Dim header_font As IFont = workbook.CreateFont()
            header_font.IsBold = True
            Dim header_style As ICellStyle = workbook.CreateCellStyle()
            header_style.SetFont(header_font)
            Dim date_style As ICellStyle = workbook.CreateCellStyle()
            date_style.DataFormat = workbook.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm:ss")

            Dim header_row As IRow = sheet.CreateRow(0)
            For index As Integer = 0 To layout.Header.Count - 1
                Dim cell As ICell = header_row.CreateCell(index)
                cell.SetCellValue(layout.Header(index))
                cell.CellStyle = header_style
                sheet.SetColumnWidth(index, Math.Min(255, Math.Max(10, layout.Header(index).Length + 2)) * 256)
            Next

            For row_index As Integer = 0 To layout.Rows.Count - 1
                Dim values As Object() = layout.Rows(row_index)
                Dim row As IRow = sheet.CreateRow(row_index + 1)
                For index As Integer = 0 To values.Length - 1
                    Dim value As Object = values(index)
                    If value Is Nothing OrElse value Is DBNull.Value Then Continue For
                    Dim cell As ICell = row.CreateCell(index)
                    If TypeOf value Is Date Then
                        cell.SetCellValue(CDate(value))
                        cell.CellStyle = date_style
                        If row_index = 0 Then sheet.SetColumnWidth(index, 20 * 256)
                    ElseIf TypeOf value Is String OrElse TypeOf value Is Boolean OrElse Not TypeOf value Is IConvertible Then
                        cell.SetCellValue(PivotLayout.DisplayText(value))
                    Else
                        cell.SetCellValue(Convert.ToDouble(value))
                    End If
                Next
            Next

            Using stream As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                workbook.Write(stream)
            End Using
            workbook.Close()
        End Sub

    End Class

End Namespace
