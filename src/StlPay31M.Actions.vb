' Holds the screen actions for this form. Button clicks route to search, save, delete and print, a
' click on the first grid loads detail, and a click on the second grid toggles a check cell. On
' load, the department lookup is scoped to the session's office. Deletion runs its local guards
' first and only then calls the remote business method.
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.UI
Imports DevExpress.XtraGrid.Views.BandedGrid


Partial Public Class StlPay31M
    Inherits SCView

    Public Sub DeleteData()
        If Not ValidateActionDataLogic(ActionTypes.Delete) Then
            Exit Sub
        End If

        ' The guards run in order, and the first one that fails shows a message and exits, so a
        ' confirmed record never reaches the server.
        If PL_CONFIRM.Text = "Y" Then
            MsgBox("PL-Confirm 'YES' can not be deleted.")
            Exit Sub
        End If

        If INV_NO.Text = "" Then
            MsgBox("Please Select!")
            INV_NO.Focus()
            Exit Sub
        End If

        ' An existing slip number blocks deletion, and focus moves to the invoice date field.
        If SLIP_NO.Text <> "" Then
            MsgBox("Slip No is already exist!")
            INV_YMD.Focus()
            Exit Sub
        End If

        Dim ds As DataSet
        Try
            ds = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay31M", "Delete", ConvertToDataset(), False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The outcome is read from the first row of the KEY_VALUE_PAIRS table, and only a Status
        ' of "SUCCESS" refreshes the search.
        Dim kvp As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If kvp("Status") = "SUCCESS" Then
            Call SearchData()
            MsgBox("Operation completed successfully.")
        Else
            MsgBox(kvp("StatusMessage"))
            Exit Sub
        End If
        ' This line is reached only on success, because the failure branch exits.
        Me.DataState = DataStates.Normal
    End Sub

    ''' <summary>
    ''' Returns False at the first control with empty Text, naming and focusing it; an empty array
    ''' returns True.
    ''' </summary>
    Private Function RequiredData(ByVal ctrArray() As Control) As Boolean
        For i As Integer = 0 To ctrArray.Length() - 1
            If ctrArray(i).Text = "" Then
                MsgBox(ctrArray(i).Name + " is required!")
                ctrArray(i).Focus()
                Return False
            End If
        Next

        Return True
    End Function
    Private Sub StlPay31M_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The session office code is quoted into both the validation keys and the lookup
        ' parameters, so both filter to that office.
        Me.DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        Me.DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
    End Sub

    Public Sub btnSearch_Click(sender As Object, e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click
        SaveData()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As System.EventArgs) Handles btnPrint.Click
        PrintData()
    End Sub

    Private Sub WG1_Click(sender As Object, e As System.EventArgs) Handles WG1.Click
        searchDetail()
    End Sub

#Region "CHK All"
    Private Sub WG2_Click(sender As Object, e As System.EventArgs) Handles WG2.Click
        ' The check cell flips only when the CHK column has focus; clicks on other columns change
        ' nothing.
        If bgv2.FocusedColumn Is bgv2.Columns("CHK") Then
            If CBool(bgv2.GetRowCellValue(bgv2.FocusedRowHandle, "CHK")) Then
                bgv2.SetRowCellValue(bgv2.FocusedRowHandle, "CHK", False)
            Else
                bgv2.SetRowCellValue(bgv2.FocusedRowHandle, "CHK", True)
            End If

        End If
    End Sub
#End Region

End Class
