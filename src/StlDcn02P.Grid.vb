' Styles the StlDcn02P grid by colouring each data row's PL_CONFIRM_NM cell red when it holds YES
' and blue otherwise, and turns eight-character date strings into dashed form.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

Partial Public Class StlDcn02P
    Inherits SCView

    Private Sub GV1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GV1.RowCellStyle
        ' Negative handles mark non-data rows, which keep the default appearance.
        If e.RowHandle < 0 Then Exit Sub
        Dim cols As String() = New String() {"PL_CONFIRM_NM"}
        If cols.Contains(e.Column.FieldName) Then
            If e.CellValue = "YES" Then
                e.Appearance.ForeColor = Color.Red
            Else
                e.Appearance.ForeColor = Color.Blue
            End If
        End If
    End Sub
    Private Sub GV1_Click(sender As Object, e As EventArgs) Handles GV1.Click

    End Sub

    Private Sub btnRemarkUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnRemarkUpdate.Click

    End Sub
    Private Function dateFormat(ByVal strDate As String) As String
        ' Mid is 1-based, so 12345678 becomes 1234-56-78; shorter input gives empty pieces but
        ' both dashes still appear.
        Return Mid(strDate, 1, 4) & "-" & Mid(strDate, 5, 2) & "-" & Mid(strDate, 7, 2)
    End Function

End Class
