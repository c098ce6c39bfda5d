' Handles a payment screen: it searches payments through a remote business service, loads the
' focused result's detail and freight rows, saves the checked freight rows and previews a printed
' payment report. SearchData calls the service asynchronously; its completion handler binds the
' result and then calls searchDetail, which fetches the detail synchronously, checks every freight
' row and recomputes the total boxes. SaveData runs a server-side SaveChk first, and only then
' save_Data, whose local checks come before the real Save; a successful save re-runs SearchData.
' Printing relies on searchDetail having filled INV_NO, the freight grid bgv2 and the total boxes.
' Every service reply is judged by the Status column of the first KEY_VALUE_PAIRS row.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF


Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI

Partial Public Class StlPay31M
    Inherits CALRENOR.SC.UI.SCView

    Sub PrintData()
        ' Print needs a loaded payment. The payment and customer codes are the only print
        ' arguments.
        If Trim(INV_NO.Text) = "" Then
            MsgBox("Please search Payment")
            Exit Sub
        End If
        Dim args() As Object = {INV_NO.Text, CUST_CD.Text}
        Try
            ' The call returns at once and printOnCompleted runs when the reply arrives, so the
            ' catch only sees failures raised while starting the call.
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlPay31M", "Print", args, AddressOf printOnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub printOnCompleted(ByVal sender As System.Object, ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        ' The Print reply supplies only the status and the Data.HEAD row; all amounts come from
        ' the grid and the total boxes on screen.
        Dim dr As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        If dr("Status") = "SUCCESS" Then
            Dim vat As Double = 0
            Dim tot As Double = 0
            Dim curr As String = ""
            Dim amt As String = ""
            Dim charge As String = ""
            Dim ArrayCurr() As String
            Dim ArrayUnique() As String
            Dim rowCount As Integer = 0
            Dim localIndex As Integer = -1
            ' Builds a "/"-terminated list of distinct currency codes, for example "USD/EUR/" for
            ' rows USD, EUR, EUR.
            For i = 0 To bgv2.RowCount - 1
                If Not curr.Contains(bgv2.GetRowCellValue(i, "CURR_CD").ToString) Then
                    curr = curr + (bgv2.GetRowCellValue(i, "CURR_CD") & "/")
                End If
            Next
            ArrayCurr = Split(curr, "/")
            ' Split leaves an empty last element after the trailing "/", so this is the number of
            ' distinct currencies: "USD/EUR/" gives {"USD","EUR",""} and 2.
            rowCount = ArrayCurr.Length - 1
            Dim label As String
            ' One currency picks LOCAL when it is the office currency and FCUR otherwise; two or
            ' more pick ALL.
            If rowCount = 1 Then
                If ArrayCurr(0) = ClientSessionOfficeInfo.CurrencyCode Then
                    label = "LOCAL"
                Else
                    label = "FCUR"
                    amt = ArrayCurr(0)
                End If
            Else
                label = "ALL"
                ' Sized to match ArrayCurr, so the last slot stays empty and the loops below stop
                ' at Length - 2.
                ReDim ArrayUnique(ArrayCurr.Length - 1)
                ' Puts the office currency first in both the amt text and ArrayUnique, and
                ' remembers its index so the next loop skips it.
                For i = 0 To ArrayCurr.Length - 2
                    If ArrayCurr(i) = ClientSessionOfficeInfo.CurrencyCode Then
                        amt = amt + ArrayCurr(i) + vbCrLf
                        ArrayUnique(0) = ArrayCurr(i)
                        localIndex = i
                        Exit For
                    End If
                Next
                ' Starts filling at slot 1 when slot 0 already holds the office currency,
                ' otherwise at slot 0.
                Dim k As Integer = If(localIndex < 0, 0, 1)
                For i = 0 To ArrayCurr.Length - 2
                    If i <> localIndex Then
                        ' Only the last listed currency omits the line break; with
                        ' {"USD","EUR",""} and office currency USD, amt becomes "USD", a line
                        ' break, then "EUR".
                        If i = ArrayCurr.Length - 2 Then
                            amt = amt + ArrayCurr(i)
                        Else
                            amt = amt + ArrayCurr(i) + vbCrLf
                        End If

                        ArrayUnique(k) = ArrayCurr(i)
                        k = k + 1
                    End If
                Next
                Dim tempCharge As Double = 0
                ' Sums one charge per currency in ArrayUnique order, using FARE_LOC_AMT for the
                ' office currency and FARE_AMT for the others, so each line of charge matches the
                ' same line of amt; two EUR rows of 10 and 5 give "15.00".
                For i = 0 To ArrayUnique.Length - 2
                    For j = 0 To bgv2.RowCount - 1
                        If ArrayUnique(i) = bgv2.GetRowCellValue(j, "CURR_CD").ToString Then
                            If ArrayUnique(i) = ClientSessionOfficeInfo.CurrencyCode Then
                                tempCharge = tempCharge + bgv2.GetRowCellValue(j, "FARE_LOC_AMT")
                            Else
                                tempCharge = tempCharge + bgv2.GetRowCellValue(j, "FARE_AMT")
                            End If
                        End If
                    Next
                    If i = ArrayCurr.Length - 2 Then
                        charge = charge + Format(tempCharge, "#,##0.00")
                    Else
                        charge = charge + Format(tempCharge, "#,##0.00") + vbCrLf
                    End If

                    tempCharge = 0
                Next i
            End If

            Dim xtraReport As New XtraReport()

            xtraReport.LoadLayout(Common.ReportPath + "STL\StlPay31M.repx")

            xtraReport.RequestParameters = False

            ' The text boxes convert implicitly to Double; searchDetail fills T_FARE_LOC_AMT with
            ' the local amount plus VAT and T_FARE_AMT with the plain fare total.
            vat = T_FARE_LOC_AMT.Text
            tot = T_FARE_AMT.Text


            xtraReport.Parameters("ROWCOUNT").Value = rowCount

            ' LOCAL and FCUR spell out a single total in words; ALL sets no SAY value and instead
            ' prints the per-currency lines and the local total.
            If label = "LOCAL" Then 'if only local currency
                xtraReport.Parameters("AMT").Value = ClientSessionOfficeInfo.CurrencyCode
                xtraReport.Parameters("AMT1").Value = T_FARE_LOC_AMT.Text
                xtraReport.Parameters("SAY").Value = (New CurrencyToWord).AmtInWord(vat)
            ElseIf label = "FCUR" Then 'if only foreign
                xtraReport.Parameters("AMT").Value = amt
                xtraReport.Parameters("AMT1").Value = T_FARE_AMT.Text
                xtraReport.Parameters("TOT_AMT").Value = "Total(" + ClientSessionOfficeInfo.CurrencyCode + ")"
                xtraReport.Parameters("TOT_AMT1").Value = T_FARE_LOC_AMT.Text
                xtraReport.Parameters("SAY").Value = (New CurrencyToWord).AmtInWord(tot)
            ElseIf label = "ALL" Then
                xtraReport.Parameters("AMT").Value = amt
                xtraReport.Parameters("AMT1").Value = charge

                xtraReport.Parameters("TOT_AMT").Value = "Total(" + ClientSessionOfficeInfo.CurrencyCode + ")"
                xtraReport.Parameters("TOT_AMT1").Value = T_FARE_LOC_AMT.Text

            End If

            ' The Data.HEAD row of the Print reply fills the transport lines, labelled for air or
            ' sea by the service text loaded in searchDetail.
            If REQ_SVC.Text = "AIR" Then
                xtraReport.Parameters("FLIGHT_NO").Value = "Flight No"
                xtraReport.Parameters("VSL_VOY").Value = ds.Tables("Data.HEAD").Rows(0)("VSL")
                xtraReport.Parameters("VOL_MSR").Value = "Vol. Weight"
                xtraReport.Parameters("VOL_MSR1").Value = ds.Tables("Data.HEAD").Rows(0)("CHB_WGT")
                xtraReport.Parameters("VOL_MSR2").Value = "KG"
            ElseIf REQ_SVC.Text = "SEA" Then
                xtraReport.Parameters("FLIGHT_NO").Value = "VSL/VOY"
                xtraReport.Parameters("VSL_VOY").Value = ds.Tables("Data.HEAD").Rows(0)("VSL") & " / " & ds.Tables("Data.HEAD").Rows(0)("VOY")
                xtraReport.Parameters("VOL_MSR").Value = "Measure"
                xtraReport.Parameters("VOL_MSR1").Value = ds.Tables("Data.HEAD").Rows(0)("MSRMT")
                xtraReport.Parameters("VOL_MSR2").Value = "CBM"

            End If


            xtraReport.DataSource = Common.AdaptDataSourceForReport(ds)

            Using tool As New ReportPrintTool(xtraReport)

                tool.AutoShowParametersPanel = False

                ' The preview dialog is modal, so the report is disposed only after the user
                ' closes it.
                tool.ShowPreviewDialog()
            End Using
            xtraReport.Dispose()

        Else
            MsgBox(dr("StatusMessage"))
        End If

    End Sub
    Public Sub SearchData()
        Dim args() As Object = New Object(4) {}
        args(0) = S_REQ_SVC.SelectedValue
        args(1) = S_MBL_NO.Text
        args(2) = S_SR_NO.Text
        args(3) = S_HBL_NO.Text
        args(4) = S_INV_NO.Text

        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlPay31M", "Search", args, AddressOf searchOnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub searchOnCompleted(ByVal sender As Object, ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)

        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        ' The view is cleared before the status is checked, so a failed search leaves an empty
        ' screen.
        ClearView()
        Dim dr As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If dr("Status") = "SUCCESS" Then
            BindToDataset(ds, "Data")
            ' The detail is loaded for whichever row is focused right after binding.
            searchDetail()
        Else
            MsgBox(dr("StatusMessage"))
            Exit Sub
        End If

        ' Not reached when the search fails, because of the Exit Sub above.
        DataState = DataStates.Normal
    End Sub
    Private Sub searchDetail()
        ' With no search result there is nothing to load, and the data state is left unchanged.
        If GV1.RowCount = 0 Then
            Exit Sub
        End If
        Me.ClearView(AppliedRangeTypes.Detail, S_REQ_SVC, S_MBL_NO, S_SR_NO, S_HBL_NO, S_INV_NO, WG1)
        INV_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO").ToString
        CUST_CD.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_CD").ToString
        CUST_NM.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_NM").ToString
        REQ_SVC.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC").ToString
        MBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO").ToString
        HBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO").ToString
        SR_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SR_NO").ToString
        ' The detail call is made only when the focused row has a customer code; otherwise the
        ' grid keeps its earlier contents and the totals below are computed from it.
        If Not CUST_CD.Text = "" Then
            Dim searchDetailArgs() As Object = New Object(5) {}
            searchDetailArgs(0) = MBL_NO.Text
            searchDetailArgs(1) = SR_NO.Text
            searchDetailArgs(2) = HBL_NO.Text
            searchDetailArgs(3) = REQ_SVC.Text
            searchDetailArgs(4) = INV_NO.Text
            searchDetailArgs(5) = CUST_CD.Text
            Dim ds As DataSet
            Try
                ' Called synchronously, unlike Search, so the detail is bound before the totals
                ' below are computed.
                ds = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay31M", "Search_Detail", searchDetailArgs, False)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            Dim dr As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
            If dr("Status") = "SUCCESS" Then
                If ds.Tables.Contains("Data.WG2") Then
                    ' Adds a CHK column set True on every row, so each freight row starts
                    ' selected; getToDataSet and save_Data later act on this column.
                    ds.Tables("Data.WG2").Columns.Add(New DataColumn("CHK", GetType(Boolean)))
                    For i As Integer = 0 To ds.Tables("Data.WG2").Rows.Count - 1
                        ds.Tables("Data.WG2").Rows(i)("CHK") = True
                    Next
                End If
                BindToDataset(ds, "Data")
            Else
                MsgBox(dr("StatusMessage"))
                Exit Sub
            End If
        End If
        ' Turning each CRLF into LF and then each LF into CRLF makes bare line feeds CRLF without
        ' doubling the existing CRLF pairs.
        RMK.Text = RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        Dim Ctotal As Double = 0
        Dim Vtotal As Double = 0
        Dim Ltotal As Double = 0
        For i As Integer = 0 To bgv2.RowCount - 1

            ' Each row is flagged as checked and for update, so all loaded freight rows go to the
            ' server as updates.
            bgv2.SetRowCellValue(i, "_CHKFLAG", True)
            bgv2.SetRowCellValue(i, "_INSFLAG", "U")
            Ctotal = Ctotal + bgv2.GetRowCellValue(i, "FARE_AMT")
            Ltotal = Ltotal + bgv2.GetRowCellValue(i, "FARE_LOC_AMT")
            Vtotal = Vtotal + (bgv2.GetRowCellValue(i, "FARE_LOC_AMT") + bgv2.GetRowCellValue(i, "FARE_VAT_AMT"))
        Next
        T_FARE_AMT.Text = Ctotal
        ' T_FARE_LOC_AMT receives the local amount plus VAT and T_VAT_AMT receives the plain local
        ' total.
        T_FARE_LOC_AMT.Text = Vtotal
        T_VAT_AMT.Text = Ltotal
        ' A payment with no department takes the signed-in user's organization as its default.
        If DEPT_CD.Text = "" Then
            DEPT_CD.Text = ClientSessionInfo.OrganizationCode
            DEPT_NM.Text = ClientSessionInfo.OrganizationName
        End If
        If PL_CONFIRM.Text = "Y" Then
            PL_CONFIRM_NM.ForeColor = Color.Red
        Else
            PL_CONFIRM_NM.ForeColor = Color.Blue
        End If
        INV_YMD.Focus()
        ' Resets the state after the cell edits above, so loading a record does not count as a
        ' user change.
        DataState = DataStates.Normal
    End Sub
    Private Function getToDataSet() As DataSet
        Dim resultDs As DataSet = ConvertToDataset()
        Dim num As Integer = 0
        ' Removes unchecked freight rows in place: num only advances when a row is kept, because
        ' RemoveAt shifts the later rows down. For CHK True, False, True, the second row is
        ' removed and the third is then read at index 1.
        For i As Integer = 0 To resultDs.Tables("WG2").Rows.Count - 1
            If resultDs.Tables("WG2").Rows(num)("CHK") = False Then
                resultDs.Tables("WG2").Rows.RemoveAt(num)
            Else
                num = num + 1
            End If
        Next
        ' Empty PKG_UNIT and ISDTRS_YN columns are added when absent, so the server always
        ' receives both.
        If Not resultDs.Tables("WG2").Columns.Contains("PKG_UNIT") Then
            resultDs.Tables("WG2").Columns.Add(New DataColumn("PKG_UNIT", GetType(String)))
        End If
        If Not resultDs.Tables("WG2").Columns.Contains("ISDTRS_YN") Then
            resultDs.Tables("WG2").Columns.Add(New DataColumn("ISDTRS_YN", GetType(String)))
        End If
        Return resultDs
    End Function
    Public Sub SaveData()
        If Not ValidateActionDataLogic(ActionTypes.Save) Then
            Exit Sub
        End If

        Dim previewArgs() As Object
        Dim tmp_ins_flag As String = ""
        ' The server gets "I" for a new record and "U" otherwise.
        If Me.DataState = DataStates.Inserted Then
            tmp_ins_flag = "I"
        Else
            tmp_ins_flag = "U"
        End If

        previewArgs = New Object(1) {tmp_ins_flag, getToDataSet()}
        Dim previewDs As DataSet
        Try
            ' A server-side check runs before the user is asked to confirm; a failed check stops
            ' the save with the server's message.
            previewDs = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay31M", "SaveChk", previewArgs, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim previewDr As DataRow = previewDs.Tables("KEY_VALUE_PAIRS").Rows(0)
        If previewDr("Status") = "SUCCESS" Then
            save_Data()
        Else
            MsgBox(previewDr("StatusMessage"))
            Exit Sub
        End If

    End Sub
    Private Sub save_Data()
        If (MessageBox.Show("Do you want to save?", "CALRENOR", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then
            Exit Sub
        End If
        If REQ_SVC.Text = "" Then
            MsgBox("Service is required!")
            REQ_SVC.Focus()
            Exit Sub
        End If
        If CUST_CD.Text = "" Then
            MsgBox("Customer is required!")
            Exit Sub
        End If

        If INV_YMD.Text = "" Then
            MsgBox("Payment Date is required!")
            INV_YMD.Focus()
            Exit Sub
        End If
        If PAY_CURR.Text = "" Then
            MsgBox("Pay Currency is required!")
            PAY_CURR.Focus()
            Exit Sub
        End If
        If PRE_SLIP_YYMM.Text = "" Then
            MsgBox("Account Month is required!")
            PRE_SLIP_YYMM.Focus()
            Exit Sub
        End If
        ' The first six characters of the payment date must equal the account month; on a mismatch
        ' the month is cleared so that it has to be entered again.
        If Not INV_YMD.Text.Substring(0, 6) = PRE_SLIP_YYMM.Text Then
            MsgBox("Payment_Date and Account_Month must be the same.")
            PRE_SLIP_YYMM.Text = ""
            PRE_SLIP_YYMM.Focus()
            Exit Sub
        End If
        ' A record that already has a slip number is not saved again.
        If Not SLIP_NO.Text = "" Then
            MsgBox("Slip No is already exits!")
            INV_YMD.Focus()
            Exit Sub
        End If

        Dim rowCount As Integer = 0
        For i As Integer = 0 To bgv2.RowCount - 1
            ' At least one freight row must stay checked, because getToDataSet would send only
            ' checked rows.
            If bgv2.GetRowCellValue(i, "CHK") = True Then
                rowCount = rowCount + 1
            End If
        Next i
        If rowCount = 0 Then
            MsgBox("Check the Freight!")
            INV_YMD.Focus()
            Exit Sub
        End If

        Dim saveArgs() As Object
        Dim tmp_ins_flag As String = ""
        If Me.DataState = DataStates.Inserted Then
            tmp_ins_flag = "I"
        Else
            tmp_ins_flag = "U"
        End If
        ' The dataset is rebuilt here rather than reused from SaveData, so it reflects the grid as
        ' it stands after the confirmations.
        saveArgs = New Object(1) {tmp_ins_flag, getToDataSet()}
        Dim saveDs As DataSet
        Try
            saveDs = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay31M", "Save", saveArgs, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim saveDr As DataRow = saveDs.Tables("KEY_VALUE_PAIRS").Rows(0)
        If saveDr("Status") <> "SUCCESS" Then
            MsgBox(saveDr("StatusMessage"))
            Exit Sub
        End If

        ' Binds the returned record so the screen shows the values the server saved.
        BindToDataset(saveDs, "SearchResult.Data")

        MsgBox("Operation completed successfully.")

        DataState = DataStates.Normal

        ' Re-running the search refreshes the result list and, through its completion handler, the
        ' detail.
        SearchData()
    End Sub

End Class
