' Stand-in for the outside library Infragistics (see README.md, Stand-ins): Infragistics.Win.UltraWinGrid.ExcelExport.
' The exporter writes the grid's visible columns and rows to a real .xls (or .xlsx) file through NPOI.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports NPOI.SS.UserModel

Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    Public Class UltraGridExcelExporter
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' Writes the header captions and the cell values of the grid's visible columns to fileName.
        Public Sub Export(grid As UltraGrid, fileName As String)
            ' Export here is a Sub that returns nothing, while the Infragistics method returns the
            ' Workbook it has written. Date values also go out as short-date text rather than as
            ' date cells.
            Dim wb As IWorkbook
            If fileName.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase) Then
                wb = New NPOI.XSSF.UserModel.XSSFWorkbook()
            Else
                wb = New NPOI.HSSF.UserModel.HSSFWorkbook()
            End If
            Dim sh = wb.CreateSheet("Sheet1")
            Dim cols = grid.VisibleColumns()
            Dim head = sh.CreateRow(0)
            For j = 0 To cols.Count - 1
                head.CreateCell(j).SetCellValue(cols(j).HeaderText)
                sh.SetColumnWidth(j, Math.Min(255 * 256, Math.Max(8, cols(j).Width \ 7) * 256))
            Next
            For i = 0 To grid.Rows.Count - 1
                Dim r = sh.CreateRow(i + 1)
                For j = 0 To cols.Count - 1
                    Dim v = grid.BaseRows(i).Cells(cols(j).Index).Value
                    Dim cell = r.CreateCell(j)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    If TypeOf v Is Date Then
                        cell.SetCellValue(CDate(v).ToShortDateString())
                    ElseIf TypeOf v Is Boolean Then
                        cell.SetCellValue(CBool(v))
                    ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                        cell.SetCellValue(Convert.ToDouble(v))
                    Else
                        cell.SetCellValue(v.ToString())
                    End If
                Next
            Next
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
            wb.Close()
        End Sub
    End Class

End Namespace
