' Stand-in for the DevExpress grid export (GridView.ExportToXls/ExportToXlsx), written with the NPOI package.
Imports NPOI.SS.UserModel

Namespace DevExpress.XtraGrid.Views.Grid
    Partial Public Class GridView
        Public Sub ExportToXls(filePath As String)
            Export(New NPOI.HSSF.UserModel.HSSFWorkbook(), filePath)
        End Sub
        Public Sub ExportToXlsx(filePath As String)
            Export(New NPOI.XSSF.UserModel.XSSFWorkbook(), filePath)
        End Sub

        ' The shown columns (header as shown) and all rows: numbers as numeric cells, dates as date cells, the rest as text.
        Private Sub Export(wb As IWorkbook, filePath As String)
            Dim sh = wb.CreateSheet(If(Name, "Sheet1"))
            Dim cols = If(Table Is Nothing, New List(Of GridColumn), DisplayColumns())
            Dim dateStyle = wb.CreateCellStyle()
            ' Every date cell gets this one format and no column's DisplayFormat is applied,
            ' whereas the DevExpress export carries column display formats into the sheet.
            dateStyle.DataFormat = wb.CreateDataFormat().GetFormat("yyyy-mm-dd")
            Dim head = sh.CreateRow(0)
            For i = 0 To cols.Count - 1
                head.CreateCell(i).SetCellValue(HeaderText(cols(i)))
            Next
            For r = 0 To RowCount - 1
                Dim row = sh.CreateRow(r + 1)
                For i = 0 To cols.Count - 1
                    Dim v = GetRowCellValue(r, cols(i).FieldName)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    Dim cell = row.CreateCell(i)
                    Dim tc = Type.GetTypeCode(v.GetType())
                    If tc = TypeCode.DateTime Then
                        cell.SetCellValue(CDate(v)) : cell.CellStyle = dateStyle
                    ElseIf tc >= TypeCode.SByte AndAlso tc <= TypeCode.Decimal Then
                        cell.SetCellValue(Convert.ToDouble(v))
                    Else
                        cell.SetCellValue(v.ToString())
                    End If
                Next
            Next
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub
    End Class
End Namespace
