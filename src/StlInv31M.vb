' Drives an invoice screen that searches invoices through a WCF business service, loads one
' invoice's detail lines and totals, saves the checked lines and prints a DevExpress report.
' SearchData calls Search asynchronously, and its callback binds the list and calls searchDetail.
' searchDetail reads the focused row's keys, fetches Search_Detail synchronously and fills the
' total boxes. PrintData and SaveData rely on that state: printing reads the invoice number, the
' bgv2 rows and those totals, and saving sends only rows whose CHK is True. For each reply handled
' here, Status in the first KEY_VALUE_PAIRS row decides success; otherwise StatusMessage is shown.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

Partial Public Class StlInv31M
    Inherits CALRENOR.SC.UI.SCView


    ''' <summary>
    ''' Needs an invoice loaded by searchDetail. The check trims the box, so whitespace counts as
    ''' empty. The service call returns at once and PrintOnCompleted does the rest.
    ''' </summary>
    Sub PrintData()
        If Trim(INV_NO.Text) = "" Then
            MsgBox("Please search Invoice")
            Exit Sub
        End If
        Dim args() As Object = {INV_NO.Text, CUST_CD.Text}
        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlInv31M", "Print", args, AddressOf Me.PrintOnCompleted)
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the Print call finishes. It groups the bgv2 rows by CURR_CD to choose a parameter
    ''' layout: LOCAL when the only currency is the office's, FCUR for a single other currency, and
    ''' ALL otherwise, including when there are no rows.
    ''' </summary>
    Private Sub PrintOnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim result As DataSet = e.Result

        Dim statusRow As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)

        If statusRow("Status") = "SUCCESS" Then
            Dim Say_Local As Double = 0

            Dim Say_Fcur As Double = 0
            Dim Say_all As Double = 0
            Dim Cntr_nm As String
            Dim CurrencyList As String = ""
            Dim totalcurrency As String = ""
            Dim OverseaCurr As String = ""
            Dim Rcount As Integer = 0
            Dim localIndex As Integer = -1
            ' Builds a slash-terminated list of distinct currency codes in first-seen row order.
            ' The trailing slash makes Split return one extra empty element, so Rcount equals the
            ' number of distinct codes.
            For i As Integer = 0 To bgv2.RowCount - 1
                If CurrencyList.Contains(bgv2.GetRowCellValue(i, "CURR_CD").ToString) = False Then
                    CurrencyList += bgv2.GetRowCellValue(i, "CURR_CD") & "/"
                End If
            Next
            ' Rows USD, EUR, USD give "USD/EUR/", COUNTARR {"USD","EUR",""} and Rcount 2.
            Dim COUNTARR As String() = Split(CurrencyList, "/")
            Rcount = COUNTARR.Length - 1
            Dim PrintType As String
            If Rcount = 1 Then
                If COUNTARR(0) = ClientSessionOfficeInfo.CurrencyCode Then
                    PrintType = "LOCAL"
                Else
                    PrintType = "FCUR"
                    OverseaCurr = COUNTARR(0)
                End If

            Else
                PrintType = "ALL"
                ' VB array bounds are upper indexes, so Currlist has one slot more than there are
                ' currencies. The last slot stays empty, and the totals loop stops before it.
                Dim Currlist(COUNTARR.Length - 1) As String
                ' Puts the office currency, when present, first in both OverseaCurr and Currlist,
                ' so it heads the printed currency column and its totals.
                For i As Integer = 0 To COUNTARR.Length - 2
                    If COUNTARR(i) = ClientSessionOfficeInfo.CurrencyCode Then
                        OverseaCurr = OverseaCurr + COUNTARR(i) + vbCrLf
                        Currlist(0) = COUNTARR(i)
                        localIndex = i
                        Exit For
                    End If
                Next
                ' Other currencies fill from slot 1 when the office currency took slot 0, else
                ' from slot 0, and keep their first-seen order. With office currency USD and codes
                ' {USD, EUR}, OverseaCurr becomes USD, a line break, EUR, and Currlist becomes
                ' {USD, EUR, ""}.
                Dim slot As Integer = If(localIndex = -1, 0, 1)
                For i As Integer = 0 To COUNTARR.Length - 2
                    If i <> localIndex Then
                        If i = COUNTARR.Length - 2 Then
                            OverseaCurr = OverseaCurr + COUNTARR(i)
                        Else
                            OverseaCurr = OverseaCurr + COUNTARR(i) + vbCrLf
                        End If
                        Currlist(slot) = COUNTARR(i)
                        slot = slot + 1
                    End If
                Next
                Dim currencyTotal As Double = 0
                ' Computes one total per Currlist entry, joined by line breaks in OverseaCurr's
                ' order. The office currency sums FARE_LOC_AMT and every other currency sums its
                ' FARE_AMT, so in the example the lines are the USD rows' FARE_LOC_AMT and the EUR
                ' rows' FARE_AMT, each formatted with two decimals.
                For i As Integer = 0 To Currlist.Length - 2
                    For j As Integer = 0 To bgv2.RowCount - 1
                        If Currlist(i) = bgv2.GetRowCellValue(j, "CURR_CD").ToString Then
                            If Currlist(i) = ClientSessionOfficeInfo.CurrencyCode Then
                                currencyTotal = currencyTotal + bgv2.GetRowCellValue(j, "FARE_LOC_AMT")
                            Else
                                currencyTotal = currencyTotal + bgv2.GetRowCellValue(j, "FARE_AMT")
                            End If

                        End If

                    Next
                    If i = COUNTARR.Length - 2 Then
                        totalcurrency = totalcurrency + Format(currencyTotal, "#,##0.00")
                    Else
                        totalcurrency = totalcurrency + Format(currencyTotal, "#,##0.00") + vbCrLf
                    End If
                    currencyTotal = 0
                Next
            End If

            Dim rptStl As New DevExpress.XtraReports.UI.XtraReport

            ' The layout file follows the service type. Any value other than AIR or SEA shows a
            ' message and leaves without printing or changing DataState.
            If REQ_SVC.Text = "AIR" Then
                rptStl.LoadLayout(Common.ReportPath + "STL\StlInv31M_A.repx")
            ElseIf REQ_SVC.Text = "SEA" Then
                rptStl.LoadLayout(Common.ReportPath + "STL\StlInv31M_S.repx")
            Else
                MsgBox("No print layout for service " & REQ_SVC.Text)
                Exit Sub
            End If


            rptStl.RequestParameters = False
            ' These conversions read the totals that searchDetail wrote into the text boxes.
            Say_Local = CDbl(T_FARE_LOC_AMT.Text)
            Say_Fcur = CDbl(T_FARE_AMT.Text)
            Say_all = CDbl(T_EXCHG_AMT.Text)
            ' ROWCOUNT receives the number of distinct currencies, not the number of detail rows.
            rptStl.Parameters("ROWCOUNT").Value = Rcount
            ' SAY, the amount in words, comes from the local-with-VAT total for LOCAL and from the
            ' summed FARE_AMT for FCUR; ALL sets no SAY. FCUR and ALL also print the
            ' local-with-VAT total under an office-currency Total label.
            If PrintType = "LOCAL" Then
                rptStl.Parameters("AMT").Value = ClientSessionOfficeInfo.CurrencyCode
                rptStl.Parameters("AMT1").Value = T_FARE_LOC_AMT.Text
                rptStl.Parameters("SAY").Value = New CurrencyToWord().AmtInWord(Say_Local)
            ElseIf PrintType = "FCUR" Then
                rptStl.Parameters("AMT").Value = OverseaCurr
                rptStl.Parameters("AMT1").Value = T_FARE_AMT.Text

                rptStl.Parameters("TOT_AMT").Value = "Total(" + ClientSessionOfficeInfo.CurrencyCode + ")"
                rptStl.Parameters("TOT_AMT1").Value = T_FARE_LOC_AMT.Text
                rptStl.Parameters("SAY").Value = New CurrencyToWord().AmtInWord(Say_Fcur)
            ElseIf PrintType = "ALL" Then
                rptStl.Parameters("AMT").Value = OverseaCurr
                rptStl.Parameters("AMT1").Value = totalcurrency
                rptStl.Parameters("TOT_AMT").Value = "Total(" + ClientSessionOfficeInfo.CurrencyCode + ")"
                rptStl.Parameters("TOT_AMT1").Value = T_FARE_LOC_AMT.Text
            End If
            ' For sea invoices with a Data.CONTAINER table, each container prints as CNTR_NO /
            ' CNTR_TYPE. Entries are separated by five spaces, with none after the last.
            If REQ_SVC.Text = "SEA" Then
                If result.Tables.Contains("Data.CONTAINER") Then
                    Cntr_nm = ""
                    For h As Integer = 0 To result.Tables("Data.CONTAINER").Rows.Count - 1
                        If h < result.Tables("Data.CONTAINER").Rows.Count - 1 Then
                            Cntr_nm = Cntr_nm & result.Tables("Data.CONTAINER").Rows(h)("CNTR_NO") & " / " & result.Tables("Data.CONTAINER").Rows(h)("CNTR_TYPE") & "     "
                        Else
                            Cntr_nm = Cntr_nm & result.Tables("Data.CONTAINER").Rows(h)("CNTR_NO") & " / " & result.Tables("Data.CONTAINER").Rows(h)("CNTR_TYPE")
                        End If
                    Next
                    rptStl.Parameters("CNTR").Value = Cntr_nm
                End If
            Else

            End If


            ' ShowPreviewDialog is modal, so the report is disposed and DataState reset only after
            ' the preview closes.
            rptStl.DataSource = Common.AdaptDataSourceForReport(result)
            Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(rptStl)
                printTool.AutoShowParametersPanel = False

                printTool.ShowPreviewDialog()
            End Using
            rptStl.Dispose()


        Else
            MsgBox(statusRow("StatusMessage"))
            Exit Sub
        End If
        DataState = DataStates.None
    End Sub


    ''' <summary>
    ''' Sends the five search boxes, service type first, to Search. Results arrive in
    ''' searchOnCompleted.
    ''' </summary>
    Sub SearchData()
        Dim args() As Object = {S_REQ_SVC.SelectedValue, S_MBL_NO.Text, S_SR_NO.Text, S_HBL_NO.Text, S_INV_NO.Text}

        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlInv31M", "Search", args, AddressOf Me.searchOnCompleted)

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub searchOnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)

        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim result As DataSet = e.Result

        Me.ClearView(AppliedRangeTypes.Range1, S_HBL_NO, S_INV_NO, S_MBL_NO, S_REQ_SVC, S_SR_NO)

        Dim statusRow As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)
        ' On success the Data tables are bound and searchDetail loads the focused invoice. A
        ' failure shows StatusMessage and leaves DataState unchanged.
        If statusRow("Status") = "SUCCESS" Then
            Me.BindToDataset(result, "Data")
            searchDetail()
        Else
            MsgBox(statusRow("StatusMessage"))
            Exit Sub
        End If
        DataState = DataStates.ReadyToEdit

    End Sub

    ''' <summary>
    ''' Loads the invoice focused in GV1 and recomputes the total boxes that PrintData reads later.
    ''' When CUST_CD is empty the Search_Detail call is skipped, and the totals come from whatever
    ''' rows bgv2 currently shows.
    ''' </summary>
    Private Sub searchDetail()
        If Me.GV1.RowCount = 0 Then
            Exit Sub
        End If
        Me.ClearView(AppliedRangeTypes.Range1, S_REQ_SVC, S_MBL_NO, S_SR_NO, S_HBL_NO, S_INV_NO, WG1)
        INV_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO").ToString
        CUST_CD.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_CD").ToString
        CUST_NM.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_NM").ToString
        REQ_SVC.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC").ToString
        MBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO").ToString
        HBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO").ToString
        SR_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SR_NO").ToString
        If Not CUST_CD.Text = "" Then
            Dim args() As Object = {MBL_NO.Text, SR_NO.Text, HBL_NO.Text, REQ_SVC.Text, INV_NO.Text, CUST_CD.Text}
            Dim result As DataSet
            Try
                result = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv31M", "Search_Detail", args, False)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            Dim statusRow As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)
            If statusRow("Status") = "SUCCESS" Then
                ' CHK and FARE_CHK are added on the client before binding. CHK starts True on
                ' every line, so every line is kept when getToDataSet filters on it at save time.
                result.Tables("Data.WG2").Columns.Add(New DataColumn("CHK", GetType(Boolean)))
                result.Tables("Data.WG2").Columns.Add(New DataColumn("FARE_CHK", GetType(Boolean)))
                For i As Integer = 0 To result.Tables("Data.WG2").Rows.Count - 1
                    result.Tables("Data.WG2").Rows(i)("CHK") = True
                    result.Tables("Data.WG2").Rows(i)("FARE_CHK") = False
                Next
                Me.BindToDataset(result, "Data")
                Me.BindToDataset(result, "Data2")
            Else
                MsgBox(statusRow("StatusMessage"))
                Exit Sub
            End If
        End If
        ' Turning CRLF into LF and then every LF into CRLF makes all line breaks CRLF without
        ' doubling existing ones: a CRLF b LF c becomes a CRLF b CRLF c.
        BANK_INFO.Text = BANK_INFO.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        RMK.Text = RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        TAX_RMK.Text = TAX_RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        If OPT_ITEM3.Text = "" Then
            DivLgdInfo.Visible = False
        Else
            DivLgdInfo.Visible = True
        End If
        Dim sumFare As Double = 0
        Dim sumFareL As Double = 0
        Dim sumVat As Double = 0
        Dim SumFareFcur As Double = 0
        ' sumFare adds FARE_AMT across all rows whatever their currency. sumFareL adds the local
        ' amount plus VAT. SumFareFcur collects the local amount of rows not in the office
        ' currency.
        For i As Integer = 0 To bgv2.RowCount - 1
            sumFare = sumFare + bgv2.GetRowCellValue(i, "FARE_AMT")
            sumVat = sumVat + bgv2.GetRowCellValue(i, "FARE_LOC_AMT")
            sumFareL = sumFareL + (bgv2.GetRowCellValue(i, "FARE_LOC_AMT") + bgv2.GetRowCellValue(i, "FARE_VAT_AMT"))
            If bgv2.GetRowCellValue(i, "CURR_CD").ToString <> ClientSessionOfficeInfo.CurrencyCode Then
                SumFareFcur = SumFareFcur + bgv2.GetRowCellValue(i, "FARE_LOC_AMT")
            End If


        Next
        T_FARE_AMT.Text = sumFare
        T_FARE_LOC_AMT.Text = sumFareL

        ' T_VAT_AMT, labelled "Except VAT", receives the local amount without VAT: the sum of FARE_LOC_AMT.
        T_VAT_AMT.Text = sumVat
        ' Example: an office-currency row with FARE_LOC_AMT 100 and FARE_VAT_AMT 10, plus a
        ' foreign row with FARE_LOC_AMT 200 and no VAT, give T_FARE_LOC_AMT 310, T_VAT_AMT 300 and
        ' T_EXCHG_AMT 310 - 200 = 110.
        T_EXCHG_AMT.Text = sumFareL - SumFareFcur

        ' A blank department defaults to the signed-in organization.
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
        DataState = DataStates.ReadyToEdit
    End Sub


    Sub SaveData()
        If Not ValidateActionDataLogic(ActionTypes.Save) Then Exit Sub

        Dim saveType As String = ""
        Select Case DataState
            Case DataStates.NewRegistration
                saveType = "I"
            Case DataStates.ReadyToModify
                saveType = "U"
            Case Else
                saveType = "Q"
        End Select

        Dim args() As Object = {saveType, Me.getToDataSet}
        Dim result As DataSet
        Try
            result = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv31M", "SaveChk", args, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim statusRow As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)
        If statusRow("Status") = "SUCCESS" Then
            saveComplete()
        Else
            MsgBox(statusRow("StatusMessage"))
            Exit Sub
        End If
        DataState = DataStates.ReadyToEdit
    End Sub
    ''' <summary>
    ''' Builds the save payload from the form and drops WG2 lines whose CHK is False.
    ''' </summary>
    Private Function getToDataSet() As DataSet
        Dim ds As DataSet = ConvertToDataset()

        ' A VB For bound is evaluated once, so the loop runs once per original row. j advances
        ' only past kept rows, because RemoveAt shifts the next row into index j. CHK {True,
        ' False, False, True} leaves two rows, with i=1 and i=2 both removing at index 1.
        Dim j As Integer = 0
        For i As Integer = 0 To ds.Tables("WG2").Rows.Count - 1
            If ds.Tables("WG2").Rows(j)("CHK") = False Then
                ds.Tables("WG2").Rows.RemoveAt(j)
            Else
                j = j + 1
            End If
        Next
        ' ISDTRS_YN is added only when the form data lacks it, and the existing rows get no value
        ' in it.
        If Not ds.Tables("WG2").Columns.Contains("ISDTRS_YN") Then
            ds.Tables("WG2").Columns.Add(New DataColumn("ISDTRS_YN", GetType(String)))
        End If
        Return ds
    End Function

End Class
