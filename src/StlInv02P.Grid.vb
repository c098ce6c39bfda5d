' Event handlers for the bgv_AIR grid. Picking a fare group writes it to every row ticked in
' FARE_CHK, but only when all ticked rows share one CUST_CD and one CURR_CD. Otherwise a message
' cancels the change. Cell styling colours PL_CONFIRM_NM, and the remark button hands off to
' UpdateRemark.
Partial Public Class StlInv02P
    Inherits CALRENOR.SC.UI.SCView

    Private Sub FARE_GRP_GB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FARE_GRP_GB.SelectedIndexChanged

        Dim CheckCustCnt As Double = 0
        Dim CustSeriesCnt As String = ""

        '고객사 체크
        For i = 0 To bgv_AIR.RowCount - 1
            ' Each ticked row is compared with the first ticked row's customer code. For example,
            ' codes A, A, B raise the counter to 1 at the third row and stop the loop.
            If bgv_AIR.GetRowCellValue(i, "FARE_CHK") = True Then
                If CustSeriesCnt = "" Then
                    CustSeriesCnt = bgv_AIR.GetRowCellValue(i, "CUST_CD")
                ElseIf CustSeriesCnt <> bgv_AIR.GetRowCellValue(i, "CUST_CD") Then
                    CheckCustCnt += 1
                    Exit For
                End If
            End If
        Next

        If CheckCustCnt > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
        Else
            '화폐단위 체크
            Dim CheckCurrCnt As Double = 0
            Dim CurrSeriesCnt As String = ""

            ' The currency check runs only once all ticked customers match, using the same
            ' compare-to-first logic.
            For i = 0 To bgv_AIR.RowCount - 1
                If bgv_AIR.GetRowCellValue(i, "FARE_CHK") = True Then
                    If CurrSeriesCnt = "" Then
                        CurrSeriesCnt = bgv_AIR.GetRowCellValue(i, "CURR_CD")
                    ElseIf CurrSeriesCnt <> bgv_AIR.GetRowCellValue(i, "CURR_CD") Then
                        CheckCurrCnt += 1
                        Exit For
                    End If
                End If
            Next

            If CheckCurrCnt > 0 Then
                MsgBox("Currency exists more than one. Processing canceled!")
            Else
                For i = 0 To bgv_AIR.RowCount - 1
                    If bgv_AIR.GetRowCellValue(i, "FARE_CHK") = True Then
                        bgv_AIR.SetRowCellValue(i, "FARE_GRP_GB", FARE_GRP_GB.SelectedValue)
                        ' A blank selected value also blanks the displayed name, so clearing the
                        ' group leaves no stale label.
                        bgv_AIR.SetRowCellValue(i, "FARE_GRP_GB_NM", IIf(FARE_GRP_GB.SelectedValue = "", "", FARE_GRP_GB.Text))
                        ' The tick is cleared after applying, so a later selection affects only
                        ' newly ticked rows.
                        bgv_AIR.SetRowCellValue(i, "FARE_CHK", False)
                    End If
                Next
            End If

        End If
    End Sub

    Private Sub bgv_AIR_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles bgv_AIR.RowCellStyle
        '그룹 라인은 건너 뜀
        If e.RowHandle < 0 Then
            Exit Sub
        End If

        Dim colNames As String() = {"PL_CONFIRM_NM"}


        If colNames.Contains(e.Column.FieldName) Then
            ' Only the exact text "YES" is red. Any other value, including an empty cell, is blue.
            If e.CellValue = "YES" Then
                e.Appearance.ForeColor = Color.Red
            Else
                e.Appearance.ForeColor = Color.Blue
            End If
        End If

    End Sub

    Private Sub btnRemarkUpdate_Click(sender As Object, e As EventArgs) Handles btnRemarkUpdate.Click
        UpdateRemark()

    End Sub

End Class
