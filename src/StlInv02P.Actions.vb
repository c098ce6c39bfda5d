' Handles the actions of a form that groups checked air fare rows into a group invoice, deletes
' such a group, updates its tax remark, exports the grid to Excel and opens a linked tax screen.
' Save and delete follow the same sequence. First they set each row's change state from its CHK
' box, then validate the checked rows in one pass. They then send a status code plus the
' ConvertToDataset result to the StlInv02P business object through WCFBiz, read the first
' KEY_VALUE_PAIRS row and, on success, refresh with SearchData. The form's DataState selects the
' save status and is set to Updating after every successful call. Defaults are applied on load,
' and the CHK and FARE_CHK columns are toggled by grid clicks and two select-all boxes.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class StlInv02P
    Inherits CALRENOR.SC.UI.SCView

    '사용자 저장
    Public Sub SaveData()

        ' Nothing below runs if the shared validation for the Save action fails.
        If Not ValidateActionDataLogic(ActionTypes.Save) Then Exit Sub

        '*** 삭제시 chk..세팅.. chk=true, 데이터 상태가 unchange 일 경우 add로 변경. 이후 삭제가능
        For i As Integer = 0 To bgv_AIR.RowCount - 1
            ' After this loop, checked rows that were untouched carry the Added state. Unchecked
            ' rows are returned to Unchanged, so any edits made to them no longer show as pending
            ' changes.
            If bgv_AIR.GetRowCellValue(i, "CHK") = True Then
                If bgv_AIR.GetDataRow(i).RowState = DataRowState.Unchanged Then
                    bgv_AIR.GetDataRow(i).SetAdded()
                End If
            Else
                ' AcceptChanges commits the unchecked row's current values as its original ones.
                bgv_AIR.GetDataRow(i).AcceptChanges() ' 삭제전 초기화
            End If
        Next
        '*** End

        If bgv_AIR.RowCount = 0 Then
            MsgBox("Select Check!")
            Exit Sub
        End If

        ' Each counter is kept as a flag: the scan below stops at the first checked row that
        ' breaks a rule, so at most one rule counter becomes nonzero and only that message is
        ' shown.
        Dim dCntCheck As Double = 0
        Dim dCntSlipNO As Double = 0
        Dim dCntCustCd As Double = 0
        Dim dCntPLCfm As Double = 0
        Dim dCntDup As Double = 0
        Dim strBaseCustCd As String = ""

        For i As Integer = 0 To bgv_AIR.RowCount - 1
            If bgv_AIR.GetRowCellValue(i, "CHK") = True Then
                dCntCheck = dCntCheck + 1
                ' Rules are tested per row in a fixed order: slip or tax bill number present, then
                ' mixed customers, then PL_CONFIRM = "N", then an existing group number. For
                ' example, a row with a tax bill number and an unconfirmed PL reports only the
                ' slip/tax message.
                If Not IsDBNull(bgv_AIR.GetRowCellValue(i, "SLIP_NO")) Or Not IsDBNull(bgv_AIR.GetRowCellValue(i, "TAX_BILL_NO")) Then
                    dCntSlipNO = dCntSlipNO + 1
                    Exit For
                End If

                ' Only rows with a SEQ take part in the customer rule. The first such row fixes
                ' the base CUST_CD. With rows (SEQ 1, C1), (no SEQ, C2), (SEQ 2, C2), the second
                ' row is skipped and the third differs from C1, so the scan stops.
                If Not IsDBNull(bgv_AIR.GetRowCellValue(i, "SEQ")) Then
                    If strBaseCustCd = "" Then
                        strBaseCustCd = bgv_AIR.GetRowCellValue(i, "CUST_CD")
                    Else
                        If strBaseCustCd <> bgv_AIR.GetRowCellValue(i, "CUST_CD") Then
                            dCntCustCd = dCntCustCd + 1
                            Exit For
                        End If
                    End If
                End If

                ' A DBNull PL_CONFIRM becomes an empty string through ToString and so does not
                ' count as "N".
                If bgv_AIR.GetRowCellValue(i, "PL_CONFIRM").ToString = "N" Then
                    dCntPLCfm = dCntPLCfm + 1
                    Exit For
                End If

                ' A row that already has a group number (neither null nor empty) must be ungrouped first.
                If Not IsDBNull(bgv_AIR.GetRowCellValue(i, "INV_GRP_NO")) AndAlso bgv_AIR.GetRowCellValue(i, "INV_GRP_NO").ToString <> "" Then
                    dCntDup = dCntDup + 1
                    Exit For
                End If
            End If
        Next

        ' The messages are checked in the same order the rules are tested, so the reported reason
        ' matches the row that stopped the scan.
        If dCntCheck = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If

        If dCntSlipNO > 0 Then
            MsgBox("Slip-no or Tax-no exist. Process canceled!")
            Exit Sub
        End If

        If dCntCustCd > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If

        If dCntPLCfm > 0 Then
            MsgBox("PL-Confirm 'NO' base cannot generate the Group Invoice.")
            Exit Sub
        End If

        If dCntDup > 0 Then
            MsgBox("Group invoice data that already exists." & vbNewLine & "Please you have to delete and re-worked.")
            Exit Sub
        End If

        Dim dsRet As DataSet
        Dim drInfo As DataRow
        Dim strStatus As String = ""

        ' The form state becomes the first server parameter: Inserting sends "I", Updating sends
        ' "U", any other state sends "Q".
        Select Case Me.DataState
            Case DataStates.Inserting
                strStatus = "I"
            Case DataStates.Updating
                strStatus = "U"
            Case Else
                strStatus = "Q"
        End Select

        ' The server receives the status letter followed by the dataset built from the grid, whose
        ' row states were set by the first loop.
        Dim arrParam() As Object = New Object() {strStatus, ConvertToDataset()}

        Try
            dsRet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv02P", "Save", arrParam, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The server's reply is read only from the first row of the KEY_VALUE_PAIRS table, using
        ' its Status, StatusMessage and ReturnCode columns.
        drInfo = dsRet.Tables("KEY_VALUE_PAIRS").Rows(0)

        If drInfo("Status") <> "SUCCESS" Then
            MsgBox(drInfo("StatusMessage"))
        Else
            ' On success, the ReturnCode value is shown as the new group invoice number before the
            ' grid is reloaded.
            INV_GRP_NO.Text = drInfo("ReturnCode")

            MsgBox("Operation completed successfully.")
            Me.DataState = DataStates.Updating

            SearchData()
        End If

    End Sub

    '엑셀 다운로드
    Sub ExcelData()
        ' The export uses the grid's main view and writes the file only after the user confirms a
        ' file name.
        Dim mView = CType(WG_AIR.MainView, GridView)
        If mView IsNot Nothing Then
            If dlgSaveExcel.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Setting ExpandAllDetails before ExportToXls makes detail rows part of the
                ' exported sheet.
                mView.OptionsPrint.ExpandAllDetails = True
                mView.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    '기본값 셋팅
    Private Sub setDefaultValues()
        'Print Type
        If ClientSessionOfficeInfo.CustomsCode = "SMCI" Then
            ' Only this customs code gets the Vendor and LGD print layouts. PRINT_TYPE defaults to
            ' the first value of its list.
            PRINT_TYPE.ItemTextList = "Vendor,LGD,Summary"
            PRINT_TYPE.ItemValueList = "V,L,S"
        Else
            PRINT_TYPE.ItemTextList = "Detail,Summary"
            PRINT_TYPE.ItemValueList = "D,S"
        End If

        'Initial Date - First day of this month ~ Today
        FR_YMD.Text = Now.ToString("yyyyMM") & "01"
        ' FR_YMD is the current year and month followed by "01", so the default range runs from
        ' the first of the current month through today, both in yyyyMMdd form.
        TO_YMD.Text = Now.ToString("yyyyMMdd")

        'Req Svc
        REQ_SVC.DefVal = "AIR"

        'Ex/Im Type
        EX_IM_TYPE.DefVal = "E"

        'Generate Yn
        SLIP_YN.DefVal = "N"

        'Tax Yn
        TAX_YN.DefVal = "N"

        'Customer Type
        CUST_TYPE.DefVal = "N"

        'OTH1
        OTH1.DefVal = "LTR"

        'OTH2
        OTH2.DefVal = "FSC"

        'Print Type
        PRINT_TYPE.DefVal = PRINT_TYPE.ItemValueList.Split(","c)(0)

        'Insert User
        INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)

        'Department
        DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        ' Both strings limit the department lookup and its validation to the office code of the
        ' current session.
        DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
    End Sub

    '연결화면 세팅
    Private Sub target_onLoad(ByVal frmName As String _
                             , ByVal invGrp As String _
                             , ByVal custCD As String _
                             , ByVal custNm As String _
                             , ByVal custType As String)
        ' The target form is held as Object, so the control names and Search used below are
        ' resolved by late binding at run time.
        Dim mainForm As IMainForm
        Dim frm As Object

        mainForm = CType(Me.MdiParent, IMainForm)
        ' NavigateTo on the MDI main form opens or returns the named screen; if it returns
        ' Nothing, no values are passed.
        frm = mainForm.NavigateTo(frmName, NavigatedWindowModes.Normal, True)

        If frm IsNot Nothing Then
            ' The search fields are filled before Search is called, so the target's first query
            ' uses this group, customer and customer type.
            frm.S_INV_GRP_NO.Text = invGrp
            frm.S_CUST_CD.SelectedValue = custCD
            frm.S_CUST_NM.Text = custNm
            frm.CUST_TYPE.SelectedValue = custType

            frm.Search()

            frm.MdiParent = Me.MdiParent
            frm.Show()
        End If

    End Sub

    '사용자 삭제제로직
    Public Sub DeleteData()
        ' Deletion uses the same validation call as saving, then asks for confirmation before
        ' touching any row states.
        If Not ValidateActionDataLogic(ActionTypes.Save) Then Exit Sub

        ' Answering No leaves the grid rows with their current change states, since the
        ' state-setting loop comes after this prompt.
        If MessageBox.Show("Do you want to delete?", "Statement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        '*** 삭제시 chk..세팅.. chk=true, 데이터 상태가 unchange 일 경우 add로 변경. 이후 삭제가능
        For i As Integer = 0 To bgv_AIR.RowCount - 1
            If bgv_AIR.GetRowCellValue(i, "CHK") = True Then
                If bgv_AIR.GetDataRow(i).RowState = DataRowState.Unchanged Then
                    bgv_AIR.GetDataRow(i).SetAdded()
                End If
            Else
                bgv_AIR.GetDataRow(i).AcceptChanges() ' 삭제전 초기화
            End If
        Next
        '*** End

        If bgv_AIR.RowCount = 0 Then
            MsgBox("Select Check!")
            Exit Sub
        End If

        ' The scan stops at the first checked row that mixes customers or has no group number,
        ' just as the save scan does.
        Dim dCntCheck As Double = 0
        Dim dCntGrp As Double = 0
        Dim dCntCustCd As Double = 0
        Dim strBaseCustCd As String = ""

        For i As Integer = 0 To bgv_AIR.RowCount - 1
            If bgv_AIR.GetRowCellValue(i, "CHK") = True Then
                dCntCheck = dCntCheck + 1
                ' This applies the same SEQ-based single-customer rule as SaveData.
                If Not IsDBNull(bgv_AIR.GetRowCellValue(i, "SEQ")) Then
                    If strBaseCustCd = "" Then
                        strBaseCustCd = bgv_AIR.GetRowCellValue(i, "CUST_CD")
                    Else
                        If strBaseCustCd <> bgv_AIR.GetRowCellValue(i, "CUST_CD") Then
                            dCntCustCd = dCntCustCd + 1
                            Exit For
                        End If
                    End If
                End If

                ' Only a DBNull group number blocks deletion here, whereas SaveData also treats an
                ' empty string as having no group.
                If IsDBNull(bgv_AIR.GetRowCellValue(i, "INV_GRP_NO")) Then
                    dCntGrp = dCntGrp + 1
                    Exit For
                End If
            End If
        Next

        If dCntCheck = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If

        If dCntCustCd > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If

        If dCntGrp > 0 Then
            MsgBox("Group invoice does not exist.")
            Exit Sub
        End If

        Dim dsRet As DataSet
        Dim drInfo As DataRow
        Dim strStatus As String = "D"

        Dim arrParam() As Object = New Object() {strStatus, ConvertToDataset()}

        Try
            dsRet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv02P", "Delete", arrParam, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        drInfo = dsRet.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' StatusMessage is shown for both success and failure; only success switches to Updating
        ' and reloads.
        If drInfo("Status") <> "SUCCESS" Then
            MsgBox(drInfo("StatusMessage"))
        Else
            MsgBox(drInfo("StatusMessage"))
            Me.DataState = DataStates.Updating

            SearchData()
        End If
    End Sub

    Public Sub UpdateRemark()

        ' The group comes from the focused grid row. Convert.ToString turns a DBNull cell into an
        ' empty string, so the empty test below catches rows without a group.
        Dim strInvGrp As String = Convert.ToString(bgv_AIR.GetRowCellValue(bgv_AIR.FocusedRowHandle, "INV_GRP_NO"))
        Dim strInvRmk As String = TAX_RMK.Text.ToString

        If IsDBNull(strInvGrp) Or strInvGrp = "" Then
            MsgBox("Change the Tax-Remark does not exist.")
            Exit Sub
        End If

        Dim dsRet As DataSet
        Dim drInfo As DataRow

        ' The server receives only the group number and the remark text, not the grid dataset.
        Dim arrParam() As Object = New Object() {strInvGrp, strInvRmk}

        Try
            dsRet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv02P", "UpdateRemark", arrParam, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        drInfo = dsRet.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' On failure, a fixed message is shown instead of the server's StatusMessage.
        If drInfo("Status") <> "SUCCESS" Then
            MsgBox("Update Error")
            Exit Sub
        Else
            MsgBox("Operation completed successfully.")
            Me.DataState = DataStates.Updating

            SearchData()

        End If
    End Sub

    '화면로드
    Private Sub StlInv02P_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults are applied before the date field receives focus, so FR_YMD already holds the
        ' first-of-month value.
        setDefaultValues()

        btnRemarkUpdate.Text = "Group Tax" & vbNewLine & "Remark Update"
        FR_YMD.Focus()
    End Sub

    '조회버튼
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    '엑셀버튼
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    '채번버튼
    Private Sub btnTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTax.Click
        ' The header fields of this form, not the focused grid row, supply the values passed to
        ' the tax screen TaxCst01M.
        Dim strInvGrp As String = INV_GRP_NO.Text
        Dim strCustCd As String = CUST_CD.Text
        Dim strCustNm As String = CUST_NM.Text
        Dim quotType As String = CUST_TYPE.SelectedValue

        '화면이동 & 조건 세팅 후 조회실행
        target_onLoad("TaxCst01M", strInvGrp, strCustCd, strCustNm, quotType)

    End Sub

    ''{{ 20150316 - REQ_SVC SelectedIndexChanged
    ''REQ_SVC.SelectedIndexChanged 이벤트 처리
    Private Sub REQ_SVC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles REQ_SVC.SelectedIndexChanged
        ' An empty selection leaves the grid layout unchanged; any other value is passed to
        ' gridChangeInfo.
        If REQ_SVC.SelectedValue = "" Then
            Exit Sub
        End If

        '//Grid Fare별 설정값
        gridChangeInfo(REQ_SVC.SelectedValue)
    End Sub
    ''}}

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveData()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintData()
    End Sub

    Private Sub bgv_AIR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgv_AIR.Click
        ' Clicking a CHK or FARE_CHK cell flips its value in code, reading the current value with
        ' CBool before writing the opposite.
        If bgv_AIR.FocusedColumn Is bgv_AIR.Columns("CHK") Then
            If CBool(bgv_AIR.GetRowCellValue(bgv_AIR.FocusedRowHandle, "CHK")) Then
                bgv_AIR.SetRowCellValue(bgv_AIR.FocusedRowHandle, "CHK", False)
            Else
                bgv_AIR.SetRowCellValue(bgv_AIR.FocusedRowHandle, "CHK", True)
            End If
        ElseIf bgv_AIR.FocusedColumn Is bgv_AIR.Columns("FARE_CHK") Then
            If CBool(bgv_AIR.GetRowCellValue(bgv_AIR.FocusedRowHandle, "FARE_CHK")) Then
                bgv_AIR.SetRowCellValue(bgv_AIR.FocusedRowHandle, "FARE_CHK", False)
            Else
                bgv_AIR.SetRowCellValue(bgv_AIR.FocusedRowHandle, "FARE_CHK", True)
            End If
        End If

        ' Whatever column is clicked, the remark box is reloaded from the focused row's TAX_RMK.
        TAX_RMK.Text = Convert.ToString(bgv_AIR.GetRowCellValue(bgv_AIR.FocusedRowHandle, "TAX_RMK"))
        ' Line endings are normalized in two steps: CRLF first becomes LF, then every LF becomes
        ' vbNewLine. For example, "a CRLF b LF c" ends as "a CRLF b CRLF c" with no doubled
        ' breaks.
        TAX_RMK.Text = TAX_RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbNewLine)
    End Sub

    Private Sub CHK_ALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_ALL.CheckedChanged
        If CHK_ALL.Checked = True Then
            For i As Integer = 0 To bgv_AIR.RowCount - 1
                ' Select-all checks only rows without a slip number and unchecks the rest; a
                ' DBNull SLIP_NO gives an empty string and is therefore checked.
                If bgv_AIR.GetRowCellValue(i, "SLIP_NO").ToString = "" Then
                    bgv_AIR.SetRowCellValue(i, "CHK", True)
                Else
                    bgv_AIR.SetRowCellValue(i, "CHK", False)
                End If
            Next
        Else
            For i As Integer = 0 To bgv_AIR.RowCount - 1
                bgv_AIR.SetRowCellValue(i, "CHK", False)
            Next
        End If
    End Sub

    Private Sub CHK_ALL_TAX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_ALL_TAX.CheckedChanged
        If CHK_ALL_TAX.Checked = True Then
            ' Unlike CHK_ALL, this sets FARE_CHK on every row with no slip filter.
            For i As Integer = 0 To bgv_AIR.RowCount - 1
                bgv_AIR.SetRowCellValue(i, "FARE_CHK", True)
            Next
        Else
            For i As Integer = 0 To bgv_AIR.RowCount - 1
                bgv_AIR.SetRowCellValue(i, "FARE_CHK", False)
            Next
        End If
    End Sub
End Class
