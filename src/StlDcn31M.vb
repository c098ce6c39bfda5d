' Drives a D/C note screen. A search grid (WG1) lists notes; clicking one loads its header and
' freight lines (GV2) and totals them into debit, credit and balance. The Save, Delete and Print
' buttons act on the loaded note through the CALRENOR.Biz.StlDcn31M server methods. Search and
' print use asynchronous calls whose completion handlers read Status and StatusMessage from the
' first KEY_VALUE_PAIRS row. Detail, save and delete call synchronously and read the same row.
' Saving has two phases: SaveChk, then Save_Data, which sends only the ticked lines built by
' getToDataSet. A successful save or delete reruns the search.
Imports System.Windows.Forms
Imports CALRENOR.SC.WCF
Imports System.Drawing.Color
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class StlDcn31M
    Inherits CALRENOR.SC.UI.SCView

    Public Sub PrintData()
        ' The note number is the only key the server's Print needs, so nothing else is checked
        ' before the call.
        If Not Me.ValidateRequiredData(New Control() {Me.INV_NO}) Then Return
        Dim args As Object() = New Object() {Trim(INV_NO.Text)}
        Try
            ' Only errors raised while starting the call are caught here; failures reported by the
            ' server arrive in printData_OnCompleted through e.Error or the Status row.
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlDcn31M", "Print", args, AddressOf Me.printData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub printData_OnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim resultSet As DataSet = e.Result
        Dim kvpTable As DataTable = resultSet.Tables("KEY_VALUE_PAIRS")
        Dim kvp As DataRow = kvpTable.Rows(0)

        ' On failure the server returns only the KEY_VALUE_PAIRS table, so no report is built.
        If kvp("Status") = "SUCCESS" Then
            Dim report As New DevExpress.XtraReports.UI.XtraReport

            ' The layout follows the loaded note's service: AIR and SEA each have their own layout file.
            If REQ_SVC.Text = "AIR" Then
                report.LoadLayout(Common.ReportPath + "STL\StlDcn31M_A.repx")
            Else
                If REQ_SVC.Text = "SEA" Then
                    report.LoadLayout(Common.ReportPath + "STL\StlDcn31M_S.repx")
                Else
                    MsgBox("No print layout for service " & REQ_SVC.Text)
                    Return
                End If
            End If


            report.RequestParameters = False
            ' The title reuses the DEBIT or CREDIT label that SearchDetail derived from the
            ' balance, so printing before a detail load gives an empty title, since the form's
            ' Load handler clears the label.
            report.Parameters("TITLE").Value = lblBalance.Text
            report.DataSource = Common.AdaptDataSourceForReport(resultSet)
            Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                printTool.AutoShowParametersPanel = False
                printTool.ShowPreviewDialog()
            End Using
            ' ShowPreviewDialog is modal, so the report is disposed only after the preview window
            ' closes.
            report.Dispose()
        Else
            MsgBox(kvp("StatusMessage"))
        End If
    End Sub

    Public Sub SearchData()

        ' The argument order matches the server Search signature (service, MBL, S/R, HBL, note
        ' number); the server matches every filled value and returns Data.WG1.
        Dim args As Object() = New Object() {S_REQ_SVC.SelectedValue, S_MBL_NO.Text, S_SR_NO.Text, S_HBL_NO.Text, S_INV_NO.Text}
        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlDcn31M", "Search", args, AddressOf Me.searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub searchData_OnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim resultSet As DataSet = e.Result
        Dim kvpTable As DataTable = resultSet.Tables("KEY_VALUE_PAIRS")
        Dim kvp As DataRow = kvpTable.Rows(0)
        ' The view is cleared before the status is checked, so a failed search leaves an empty
        ' screen rather than stale results.
        Me.ClearView()
        If kvp("Status") = "SUCCESS" Then
            Me.BindToDataset(resultSet, "Data")

            ' Loads the focused row of the fresh list, which is how save and delete refresh the
            ' detail pane after rerunning the search.
            Me.SearchDetail()
        Else
            MsgBox(kvp("StatusMessage"))
            Return
        End If
        Me.DataState = UI.DataStates.Browse

    End Sub
    Private Sub SearchDetail()
        ' With no notes listed there is no focused row to read, so the detail pane stays as
        ' ClearView left it.
        If GV1.RowCount = 0 Then Exit Sub
        ' Clears every control except the search filters and the WG1 list, so the list and its
        ' focus survive while the detail fields are rebuilt.
        Me.ClearView(UI.AppliedRangeTypes.Control, New Control() {S_REQ_SVC, S_MBL_NO, S_SR_NO, S_HBL_NO, S_INV_NO, WG1})
        INV_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO").ToString
        CURR_CD.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CURR_CD").ToString
        CUST_CD.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_CD").ToString
        CUST_NM.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "CUST_NM").ToString
        REQ_SVC.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC").ToString
        MBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO").ToString

        HBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO").ToString
        SR_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SR_NO").ToString

        ' A focused row without a customer skips the server call, but the totals below are still
        ' recomputed from whatever GV2 holds.
        If Not CUST_CD.Text = "" Then

            Dim resultToDataSet As DataSet
            Try
                ' ConvertToDataset carries the INV_NO just copied from the grid, which
                ' Search_Detail uses to find the note and return header "Data" plus lines
                ' Data.WG2.
                resultToDataSet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn31M", "Search_Detail", Me.ConvertToDataset, False)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            End Try
            Dim kvp As DataRow = resultToDataSet.Tables("KEY_VALUE_PAIRS").Rows(0)
            If kvp("Status") = "SUCCESS" Then

                ' Every line returned already belongs to the note, so all start ticked; the server
                ' Save keeps exactly the ticked lines on the note, and unticking one frees it.
                resultToDataSet.Tables("Data.WG2").Columns.Add(New DataColumn("CHK", GetType(Boolean)))

                For i As Integer = 0 To resultToDataSet.Tables("Data.WG2").Rows.Count - 1

                    resultToDataSet.Tables("Data.WG2").Rows(i).Item("CHK") = True

                Next

                Me.BindToDataset(resultToDataSet, "Data")

                Me.BindToDataset(resultToDataSet, "Data2")
            Else
                MsgBox(kvp("StatusMessage"))
                Return
            End If
        End If
        ' Converting CRLF to LF first and then LF to CRLF turns lone line feeds into CRLF without
        ' doubling existing ones, e.g. "a\r\nb\nc" becomes "a\nb\nc" and then "a\r\nb\r\nc".
        BANK_INFO.Text = BANK_INFO.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)

        RMK.Text = RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)

        Dim INV_AMT As Double = 0
        Dim INV_LOC_AMT As Double = 0
        Dim CRE_AMT As Double = 0
        Dim CRE_LOC_AMT As Double = 0

        Dim BAL_AMT As Double = 0
        Dim BAL_LOC_AMT As Double = 0

        ' Sums every GV2 row, ticked or not; Search_Detail fills DR_* for sell lines and CR_* for
        ' the rest.
        For i As Integer = 0 To GV2.RowCount - 1
            INV_AMT += GV2.GetRowCellValue(i, "DR_AMT")
            INV_LOC_AMT += GV2.GetRowCellValue(i, "DR_LOC_AMT")
            CRE_AMT += GV2.GetRowCellValue(i, "CR_AMT")
            CRE_LOC_AMT += GV2.GetRowCellValue(i, "CR_LOC_AMT")
        Next

        BAL_AMT = INV_AMT - CRE_AMT
        BAL_LOC_AMT = INV_LOC_AMT - CRE_LOC_AMT

        ' A zero balance counts as CREDIT: debit 500 and credit 200 give 300 (DEBIT, blue), while
        ' 100 and 100 give 0 (CREDIT, red).
        If BAL_AMT > 0 Then
            lblBalance.Text = "DEBIT"
            lblBalance.ForeColor = Blue
            T_BAL_AMT.ForeColor = Blue
            T_BAL_LOC_AMT.ForeColor = Blue
        Else
            lblBalance.Text = "CREDIT"
            lblBalance.ForeColor = Red
            T_BAL_AMT.ForeColor = Red
            T_BAL_LOC_AMT.ForeColor = Red

        End If

        T_DR_AMT.Text = INV_AMT
        T_DR_LOC_AMT.Text = INV_LOC_AMT
        T_CR_AMT.Text = CRE_AMT
        T_CR_LOC_AMT.Text = CRE_LOC_AMT
        T_BAL_AMT.Text = BAL_AMT
        T_BAL_LOC_AMT.Text = BAL_LOC_AMT

        ' A note without a department defaults to the session's organization, which a save would
        ' then send as DEPT_CD.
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
        Me.DataState = UI.DataStates.Browse
    End Sub
    Private Function getToDataSet() As DataSet
        Dim ds As DataSet
        ds = Me.ConvertToDataset

        ' i is the index of the row under test while j only counts the original rows, because
        ' RemoveAt shifts later rows down. With CHK [T, F, T], i goes 0 to 1, stays 1 when the F
        ' row is removed, then reaches 2, leaving two rows.
        Dim i As Integer = 0

        For j As Integer = 0 To ds.Tables("WG2").Rows.Count - 1
            If ds.Tables("WG2").Rows(i).Item("CHK") = False Then
                ds.Tables("WG2").Rows.RemoveAt(i)
            Else
                i = i + 1
            End If
        Next

        ' Makes sure WG2 carries these two columns even when the bound grid's table lacks them, so
        ' the request always has the same line shape.
        If Not ds.Tables("WG2").Columns.Contains("PKG_UNIT") Then ds.Tables("WG2").Columns.Add(New DataColumn("PKG_UNIT", GetType(String)))
        If Not ds.Tables("WG2").Columns.Contains("ISDTRS_YN") Then ds.Tables("WG2").Columns.Add(New DataColumn("ISDTRS_YN", GetType(String)))

        Return ds
    End Function
    Public Sub SaveData()
        If Not Me.ValidateActionDataLogic(UI.ActionTypes.Save) Then Return
        Dim mySaveStatus As String = ""
        ' Append maps to "I", Edit to "U", and any other state, including Browse after a detail
        ' load, to "Q".
        Select Case Me.DataState
            Case UI.DataStates.Append
                mySaveStatus = "I"
            Case UI.DataStates.Edit
                mySaveStatus = "U"
            Case Else
                mySaveStatus = "Q"
        End Select
        Dim methodArgs As Object() = New Object() {mySaveStatus, getToDataSet()}
        Dim resultToDataSet As DataSet
        Try
            ' SaveChk rejects a note that has a slip number, is PL-confirmed, or is sent lines
            ' that are not on it; only a pass leads to the confirmation prompt in Save_Data.
            resultToDataSet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn31M", "SaveChk", methodArgs, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try

        Dim kvp As DataRow = resultToDataSet.Tables("KEY_VALUE_PAIRS").Rows(0)

        If kvp("Status") = "SUCCESS" Then
            Call Save_Data()
        Else
            MsgBox(kvp("StatusMessage"))
            Return
        End If

    End Sub
    Private Sub Save_Data()

        If MessageBox.Show("Do you want to save?", "CALRENOR", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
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
            MsgBox("Settlement Date is required!")
            INV_YMD.Focus()
            Exit Sub
        End If
        If PRE_SLIP_YYMM.Text = "" Then
            MsgBox("Account Month is required!")
            PRE_SLIP_YYMM.Focus()
            Exit Sub

        End If

        ' The first six characters of the settlement date must equal the account month, so a
        ' yyyyMMdd date is compared against a yyyyMM month. On a mismatch the month is blanked for
        ' re-entry.
        If Not INV_YMD.Text.Substring(0, 6) = PRE_SLIP_YYMM.Text Then
            MsgBox("Settlement_Date and Account_Month must be the same.")
            PRE_SLIP_YYMM.Text = ""
            PRE_SLIP_YYMM.Focus()
            Exit Sub

        End If

        Dim resultToDataSet As DataSet
        Dim ds As DataSet

        ds = getToDataSet()

        Dim slipNo As String = SLIP_NO.Text

        ' Only the form's SLIP_NO is checked here; the server's Save reruns SaveChk against the
        ' stored note as well.
        If Not slipNo = "" Then
            MsgBox("Slip No is already exits!")
            INV_YMD.Focus()
            Exit Sub
        End If
        Dim Count As Integer = 0
        ' Counts ticked lines in the grid itself; the server Save also refuses an empty ticked set
        ' with the same message.
        For i As Integer = 0 To GV2.RowCount - 1
            If GV2.GetRowCellValue(i, "CHK") = True Then Count = Count + 1
        Next

        If Count = 0 Then
            MsgBox("Check the Freight!")
            INV_YMD.Focus()
            Exit Sub
        End If


        Dim mySaveStatus As String = ""
        Select Case Me.DataState
            Case UI.DataStates.Append
                mySaveStatus = "I"
            Case UI.DataStates.Edit
                mySaveStatus = "U"
            Case Else
                mySaveStatus = "Q"
        End Select
        Dim methodArgs As Object() = New Object() {mySaveStatus, getToDataSet()}

        Try
            resultToDataSet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn31M", "Save", methodArgs, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try
        Dim kvp As DataRow = resultToDataSet.Tables("KEY_VALUE_PAIRS").Rows(0)
        If kvp("Status") <> "SUCCESS" Then
            MsgBox(kvp("StatusMessage"))
            Return
        End If
        ' After binding the save result, SearchData reruns the search with the current filters,
        ' which reloads the detail of the focused note.
        Me.BindToDataset(resultToDataSet, "SearchResult.Data")
        Me.DataState = UI.DataStates.Browse
        MsgBox("Operation completed successfully.")
        SearchData()
    End Sub
    Public Sub DeleteData()
        If Not Me.ValidateActionDataLogic(UI.ActionTypes.Delete) Then Return

        ' These checks use the loaded fields; the server's delete refuses a note with a slip or PL
        ' confirmation on its own as well.
        If PL_CONFIRM.Text = "Y" Then
            MsgBox("PL-Confirm 'YES' can not be deleted.")
            Return
        End If

        If MessageBox.Show("Do you want to delete?", "Statement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If


        If Trim(INV_NO.Text) = "" Then
            MsgBox("Please Select!")
            INV_NO.Focus()
            Exit Sub
        End If

        If Not SLIP_NO.Text = "" Then
            MsgBox("Slip No is already exist!")
            INV_YMD.Focus()
            Exit Sub
        End If


        Dim resultToDataSet As DataSet
        Try
            ' The server's Delete reads INV_NO from the form's dataset, deletes the note and frees
            ' its lines.
            resultToDataSet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn31M", "Delete", Me.ConvertToDataset, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try
        Dim kvp As DataRow = resultToDataSet.Tables("KEY_VALUE_PAIRS").Rows(0)

        If kvp("Status") = "SUCCESS" Then

            SearchData()
            MsgBox("Operation completed successfully.")
        Else
            MsgBox(kvp("StatusMessage"))
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first empty control in array order, reports it by its control Name and moves
    ''' focus there.
    ''' </summary>
    Private Function RequiredData(ByVal ctrArray() As System.Windows.Forms.Control) As Boolean
        For i As Integer = 0 To ctrArray.Length - 1
            If ctrArray(i).Text = "" Then
                MsgBox(ctrArray(i).Name + " is required!")
                ctrArray(i).Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub StlDcn31M_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblBalance.Text = ""

        ' Limits the department lookup to organizations of the session's office; @DEPT_CD is left
        ' in the key string for the control to fill.
        DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)

    End Sub

    Public Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.SearchData()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.SaveData()
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.DeleteData()
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.PrintData()
    End Sub

    Private Sub WG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WG1.Click
        ' Any click on the list reloads the detail from the focused row, replacing unsaved edits
        ' in the detail pane.
        SearchDetail()
    End Sub

    Private Sub GV2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GV2.Click
        ' The tick flips only when the click lands in the CHK column, so clicks elsewhere on a
        ' line leave its selection unchanged.
        If GV2.FocusedColumn Is GV2.Columns("CHK") Then
            If GV2.GetRowCellValue(GV2.FocusedRowHandle, "CHK") Then
                GV2.SetRowCellValue(GV2.FocusedRowHandle, "CHK", False)
            Else
                GV2.SetRowCellValue(GV2.FocusedRowHandle, "CHK", True)
            End If
        End If

    End Sub

End Class
