' Handles the invoice screen's actions: it checks header fields and rows of the bgv2 grid before
' sending save, delete and remark-update requests to a remote business service, then reloads the
' screen with SearchData. Each remote call returns a DataSet whose KEY_VALUE_PAIRS table has a
' first row with Status and StatusMessage, and the caller reads that row to decide success. After
' a successful operation DataState is set to Query before SearchData is called. Picking an item
' group in FARE_GRP_GB writes that group onto grid rows ticked in FARE_CHK, after checking that
' one group does not end up with rows of different currencies.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

Partial Public Class StlInv31M
    Inherits CALRENOR.SC.UI.SCView

    ''' <summary>
    ''' Runs its checks in a fixed order and stops at the first failure, so nothing is sent to the
    ''' server until every header and grid rule passes.
    ''' </summary>
    Private Sub saveComplete()

        Dim Result As DataSet

        Dim rowData As DataRow

        Dim args(1) As Object

        Dim allData As Double

        Dim vatYN As String
        Dim vatRate As String
        Dim nowYYMM As String
        Dim nowDate As Date

        Dim Invchk As Integer

        If MessageBox.Show("Do you want to save?", "CALRENOR", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        If REQ_SVC.Text = "" Then
            MsgBox("Service is required!")
            REQ_SVC.Focus()
            Exit Sub
        End If

        '---------------------------------------------------------------
        If CUST_CD.Text = "" Then
            MsgBox("Customer is required!")
            Exit Sub
        End If

        '---------------------------------------------------------------
        If INV_YMD.Text = "" Then
            MsgBox("Invoice Date is required!")
            INV_YMD.Focus()
            Exit Sub
        End If

        '---------------------------------------------------------------
        If PRE_SLIP_YYMM.Text = "" Then
            MsgBox("Tax Issue Month is required!")
            PRE_SLIP_YYMM.Focus()
            Exit Sub
        End If

        '---------------------------------------------------------
        If TAX_NO.Text <> "" Then
            MsgBox("Tax No is already exits!")
            INV_YMD.Focus()
            Exit Sub
        End If
        If Trim(SLIP_NO.Text) <> "" Then
            MsgBox("Slip No is already exits!")
            INV_YMD.Focus()
            Exit Sub
        End If
        '-------------------------------------------------------------------------------
        Invchk = 0
        For i As Integer = 0 To bgv2.RowCount - 1
            If bgv2.GetRowCellValue(i, "CHK") = True Then
                Invchk += 1
            End If
        Next

        If Invchk = 0 Then
            MsgBox("Check the Freight!")
            INV_YMD.Focus()
            Exit Sub
        End If

        '------------------------------------------------------------------------------
        allData = 0.0

        ' Counts ticked rows that are not marked "D" in _INSFLAG and have no item group. A DBNull
        ' value and an empty string are both treated as missing. The loop direction does not
        ' change the count.
        For i As Integer = bgv2.RowCount - 1 To 0 Step -1

            If bgv2.GetRowCellValue(i, "_INSFLAG") <> "D" Then

                If bgv2.GetRowCellValue(i, "CHK") = True Then

                    If IsDBNull(bgv2.GetRowCellValue(i, "FARE_GRP_GB")) Or bgv2.GetRowCellValue(i, "FARE_GRP_GB").ToString = "" Then

                        allData += 1

                    End If
                End If
            End If
        Next


        If allData > 0 Then
            MsgBox("Item Name for Tax Invoice does not exist!")
            Exit Sub
        End If

        '----------------------------------------------------------------------
        '부가세
        vatYN = ClientSessionOfficeInfo.USE_VAT
        vatRate = ClientSessionOfficeInfo.VAT_RATE

        nowDate = Now
        nowYYMM = nowDate.ToString("yyyyMM")

        If vatYN = "Y" And vatRate > "0" Then
            ' Both sides are six-character YYYYMM strings, so comparing them as strings gives
            ' calendar order.
            If Me.INV_YMD.Text.Substring(0, 6) < nowYYMM Then
                MsgBox("Invoice_Date you will not be able to enter the date of the previous month.")
                Me.INV_YMD.Text = ""
                Me.INV_YMD.Focus()
                Exit Sub
            ElseIf Me.PRE_SLIP_YYMM.Text < nowYYMM Then
                MsgBox("Tax_Issue_Month you will not be able to enter the date of the previous month.")
                Me.PRE_SLIP_YYMM.Text = ""
                Me.PRE_SLIP_YYMM.Focus()
                Exit Sub

            End If
        End If

        ' This check applies with or without VAT: the first six characters of INV_YMD, its YYYYMM
        ' part, must match PRE_SLIP_YYMM exactly.
        If Me.INV_YMD.Text.Substring(0, 6) <> Me.PRE_SLIP_YYMM.Text Then
            MsgBox("Invoice_Date and Tax_Issue_Month must be the same.")
            Me.PRE_SLIP_YYMM.Text = ""
            Me.PRE_SLIP_YYMM.Focus()
            Exit Sub
        End If


        ' Turns the form's DataState into the one-letter code the server's Save expects. Any state
        ' other than Insert or Update is sent as "Q".
        Dim State As String = ""
        Select Case Me.DataState
            Case DataStates.Insert
                State = "I"
            Case DataStates.Update
                State = "U"
            Case Else
                State = "Q"
        End Select

        ' Two arguments are sent in order: the state code, then the form data built by
        ' getToDataSet.
        args = New Object(1) {State, getToDataSet()}

        Try
            ' If the call throws, only the message is shown. No local state has changed at that
            ' point.
            Result = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv31M", "Save", args, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try

        rowData = Result.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' A non-SUCCESS status shows the server's own StatusMessage and leaves the form in its
        ' current DataState.
        If rowData("Status") <> "SUCCESS" Then
            MsgBox(rowData("StatusMessage"))
            Exit Sub

        End If
        ' The returned data is bound before the state is reset and the screen is searched again.
        BindToDataset(Result, "SearchResult.Data")

        MsgBox("Operation completed successfully.")
        Me.DataState = DataStates.Query
        SearchData()

    End Sub

    ''' <summary>
    ''' Runs the shared delete check first, then blocks invoices with PL_CONFIRM set to "Y". Only
    ''' then does it ask for confirmation and check for an invoice number and an existing slip.
    ''' </summary>
    Public Sub DeleteData()

        Dim Result As DataSet

        Dim rowData As DataRow

        If Not ValidateActionDataLogic(ActionTypes.Delete) Then
            Exit Sub
        End If

        If PL_CONFIRM.Text = "Y" Then
            MsgBox("PL-Confirm 'YES' can not be deleted.")
            Exit Sub
        End If

        If MessageBox.Show("Do you want to delete?", "Statement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        If INV_NO.Text = "" Then
            MsgBox("Please Select!")
            INV_NO.Focus()
            Exit Sub
        End If

        If SLIP_NO.Text <> "" Then
            MsgBox("Slip No is already exist!")
            INV_YMD.Focus()
            Exit Sub
        End If

        '------------------------------------------------------------

        Try
            ' The whole form is sent as one DataSet built by ConvertToDataset, not as an argument
            ' array.
            Result = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv31M", "Delete", ConvertToDataset(), False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        rowData = Result.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' On success the screen is refreshed before the message appears. This is the reverse of
        ' the order used in saveComplete.
        If rowData("Status") = "SUCCESS" Then
            Me.DataState = DataStates.Query
            SearchData()
            MsgBox("Operation completed successfully.")
        Else
            MsgBox(rowData("StatusMessage"))

        End If

    End Sub

    ''' <summary>
    ''' Returns False at the first control with empty Text, after showing a message with the
    ''' control's Name and focusing it. An empty array returns True.
    ''' </summary>
    Private Function requiredData(ByVal ctrArray() As Control) As Boolean


        For i As Integer = 0 To ctrArray.Length - 1

            If ctrArray(i).Text = "" Then
                MsgBox(ctrArray(i).Name & " is required!")
                ctrArray(i).Focus()
                Return False

            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Sends only the contact, bank and remark fields for the current INV_NO. The server receives
    ''' them positionally as six arguments.
    ''' </summary>
    Public Sub UpdateRemark()
        Dim Result As DataSet
        Dim rowData As DataRow
        Dim args(5) As Object

        Dim invNo As String = Me.INV_NO.Text.ToString

        If IsDBNull(invNo) Or invNo = "" Then
            MsgBox("INVOICE does not exist.")
            Exit Sub
        End If


        ' The argument order (invoice number, customer contact code, contact name, bank info, tax
        ' remark, remark) must match what the server's UpdateRemark reads.
        args(0) = invNo
        args(1) = CUST_PIC_CD.Text
        args(2) = CUST_PIC_NM.Text
        args(3) = BANK_INFO.Text
        args(4) = TAX_RMK.Text
        args(5) = RMK.Text

        Try
            Result = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv31M", "UpdateRemark", args, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        rowData = Result.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' A failure shows a fixed "Update Error" text instead of the server's StatusMessage.
        If rowData("Status") <> "SUCCESS" Then
            MsgBox("Update Error")
            Exit Sub
        Else
            MsgBox("Operation completed successfully.")
            Me.DataState = DataStates.Query
            SearchData()

        End If
    End Sub

    Private Sub StlInv31M_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Limits the department lookup to the session's office. For office code X, ValidateKeys
        ' becomes "OrganizationCode:@DEPT_CD,OfficeCode:'X'".
        DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)

        Label10.Text = "Tax" & ControlChars.CrLf & "Remark"

        ' In WinForms text a single & marks a keyboard mnemonic, so "&&" is needed to show a
        ' literal ampersand on the multi-line button.
        btnRemarkUpdate.Text = "Cust P.I.C" & Chr(13) & Chr(10) & _
                               "&& Bank" & Chr(13) & Chr(10) & _
                               "&& Tax Remark" & Chr(13) & Chr(10) & _
                               "&& Remark" & Chr(13) & Chr(10) & _
                               " Update "
    End Sub

    Public Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveData()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintData()

    End Sub

    Public Sub WG1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WG1.Click
        searchDetail()

    End Sub

    Private Sub BILG_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BILG_TYPE.SelectedIndexChanged
        ' A billing reason can be entered only when the billing type is "ETC".
        If BILG_TYPE.SelectedValue = "ETC" Then
            BILG_RSN_CD.Enabled = True
        Else
            BILG_RSN_CD.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' If any grid row has CNY as its currency, every check is skipped and the selection is applied
    ''' straight away, even an empty selection that clears groups. Otherwise an empty selection does
    ''' nothing, and the checks below must pass first.
    ''' </summary>
    Private Sub FARE_GRP_GB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FARE_GRP_GB.SelectedIndexChanged
        Dim currency As Integer
        Dim currChk As Integer = 0
        Dim curr As String = FARE_GRP_GB.SelectedValue


        Dim fareNowData As String = ""
        Dim fareNowCURR As String = ""
        Dim fareData As String = ""
        Dim fareDataCURR As String = ""

        Dim Nnowfare As Integer
        Dim NnowfareCurr As Integer
        Dim Nfare As Integer
        Dim dupChk As Integer = 0
        Dim Nrow As Integer

        currency = 0

        For h As Integer = 0 To bgv2.RowCount - 1

            If bgv2.GetRowCellValue(h, "CURR_CD") = "CNY" Then
                currency += 1
                Exit For
            End If
        Next

        If currency = 0 Then

            If curr = "" Then
                Exit Sub
            End If

            ' Collects the currency of the first FARE_CHK row and flags whether any other ticked
            ' row differs. currChk counts ticked rows, because curr is never empty at this point.
            Dim firstCurr As String = Nothing
            Dim mixedCurr As Boolean = False

            For h As Integer = 0 To bgv2.RowCount - 1

                If bgv2.GetRowCellValue(h, "FARE_CHK") = True Then
                    If curr <> "" Then

                        currChk += 1

                    End If
                    If firstCurr Is Nothing Then firstCurr = bgv2.GetRowCellValue(h, "CURR_CD").ToString
                    If bgv2.GetRowCellValue(h, "CURR_CD").ToString <> firstCurr Then mixedCurr = True
                End If

            Next

            ' This only cancels when every grid row is ticked and their currencies differ. For
            ' example, three of three rows ticked as USD, USD, EUR stop here. If only two of three
            ' are ticked, the pairwise checks below handle it.
            If currChk = bgv2.RowCount AndAlso mixedCurr Then
                MsgBox("Currency exists more than one. Processing canceled! ==> " & currChk)
                Exit Sub
            Else
                '---------------------------------------------------------------------
                fareNowData = ""
                fareData = ""
                fareNowCURR = ""
                fareDataCURR = ""

                For Nnowfare = 0 To bgv2.RowCount - 1

                    If bgv2.GetRowCellValue(Nnowfare, "FARE_CHK") = True Then
                        fareNowData = bgv2.GetRowCellValue(Nnowfare, "FARE_GRP_GB").ToString

                        fareNowCURR = bgv2.GetRowCellValue(Nnowfare, "CURR_CD").ToString

                        ' For a ticked row that already has a group, any other row already holding
                        ' the selected group in a different currency cancels the change. Before
                        ' exiting, this ticked row's group is cleared and it is unticked.
                        If fareNowData <> "" Then
                            For NnowfareCurr = 0 To bgv2.RowCount - 1


                                If Nnowfare <> NnowfareCurr Then

                                    fareDataCURR = (bgv2.GetRowCellValue(NnowfareCurr, "CURR_CD").ToString)
                                    fareData = bgv2.GetRowCellValue(NnowfareCurr, "FARE_GRP_GB").ToString

                                    If fareData = curr Then

                                        If fareNowCURR <> fareDataCURR Then

                                            Me.bgv2.SetRowCellValue(Nnowfare, "FARE_GRP_GB", "")
                                            Me.bgv2.SetRowCellValue(Nnowfare, "FARE_GRP_GB_NM", "")
                                            Me.bgv2.SetRowCellValue(Nnowfare, "FARE_CHK", False)

                                            MsgBox("Currency exists more than one. Processing canceled!")
                                            Exit Sub

                                        End If

                                    End If
                                End If

                            Next
                        Else
                            ' For a ticked row with no group, another row of a different currency
                            ' cancels the change in two cases. If that row already holds the
                            ' selected group, this row is cleared and the method exits. If that
                            ' row has no group but is also ticked, dupChk is increased.
                            For Nfare = 0 To bgv2.RowCount - 1

                                If Nnowfare <> Nfare Then

                                    fareDataCURR = bgv2.GetRowCellValue(Nfare, "CURR_CD").ToString

                                    If fareNowCURR <> fareDataCURR Then
                                        fareData = bgv2.GetRowCellValue(Nfare, "FARE_GRP_GB").ToString

                                        If fareData <> "" Then

                                            If curr = fareData Then

                                                Me.bgv2.SetRowCellValue(Nnowfare, "FARE_GRP_GB", "")
                                                Me.bgv2.SetRowCellValue(Nnowfare, "FARE_GRP_GB_NM", "")
                                                Me.bgv2.SetRowCellValue(Nnowfare, "FARE_CHK", False)

                                                MsgBox("Currency exists more than one. Processing canceled!")
                                                Exit Sub
                                            End If
                                        Else
                                            If bgv2.GetRowCellValue(Nfare, "FARE_CHK") = True Then
                                                dupChk += 1
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End If

                    End If
                Next

                ' dupChk is non-zero when two ticked, ungrouped rows have different currencies,
                ' such as one USD and one EUR. Each counts the other, so the total is 2.
                If dupChk > 0 Then
                    MsgBox("Currency exists more than one. Processing canceled!")
                    Exit Sub
                End If

            End If
        End If

        ' Writes the selected code and its display text onto each ticked row, using an empty name
        ' when the selection is empty. It then unticks the row, so a later selection does not
        ' reassign it.
        For Nrow = 0 To bgv2.RowCount - 1

            If bgv2.GetRowCellValue(Nrow, "FARE_CHK") = True Then
                Me.bgv2.SetRowCellValue(Nrow, "FARE_GRP_GB", FARE_GRP_GB.SelectedValue)
                Me.bgv2.SetRowCellValue(Nrow, "FARE_GRP_GB_NM", IIf(FARE_GRP_GB.SelectedValue = "", "", FARE_GRP_GB.Text))
                Me.bgv2.SetRowCellValue(Nrow, "FARE_CHK", False)
            End If

        Next

    End Sub

    Private Sub CHK_ALL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHK_ALL.CheckedChanged
        ' Ticks or unticks FARE_CHK on every row. The CHK column used by the save checks is not
        ' changed.
        If CHK_ALL.Checked = True Then
            For i As Integer = 0 To bgv2.RowCount - 1
                Me.bgv2.SetRowCellValue(i, "FARE_CHK", True)
            Next
        Else
            For i As Integer = 0 To bgv2.RowCount - 1
                Me.bgv2.SetRowCellValue(i, "FARE_CHK", False)
            Next
        End If
    End Sub

    Private Sub btnRemarkUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemarkUpdate.Click
        UpdateRemark()
    End Sub

End Class
