' Lists rows in a grid, lets the user delete the checked rows through a remote business call,
' exports the grid to an Excel file, and opens related screens in the MDI parent when a cell is
' double-clicked. On load, setDefaultValues limits the lookups to the session office, adds a
' check-mark column bound to CHK_ALL, and fills in the date range. DeleteData reads that CHK_ALL
' field to choose the rows it sends, replacing the WG1 table in the dataset from ConvertToDataset,
' and on success it calls SearchData to reload. Each navigation helper opens a screen by name,
' writes key values into that screen's text fields through late binding, and then calls its
' SearchData.
Partial Public Class StlPay02P
    Inherits CALRENOR.SC.UI.SCView

    Public Sub DeleteData()
        If Not Me.ValidateActionDataLogic(CALRENOR.SC.UI.ActionTypes.Delete) Then Return
        ' The prompt offers only Yes and No, so only an explicit No cancels, and it appears only
        ' after validation has passed.
        If MessageBox.Show("Do you want to delete?", "Statement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return

        ' These are used only as counters, and any value above zero blocks the delete.
        Dim iSelectRow As Double = 0
        Dim iDeleteRow As Double = 0
        Dim iCusCheck As Double = 0
        Dim sCUST_CD As String = ""
        ' A single pass over the checked rows stops at the first problem. Checked rows that have a
        ' SEQ must all share the CUST_CD of the first such row. For example, with checked rows A
        ' (SEQ, C1) and B (SEQ, C2), the loop exits at B with iCusCheck = 1. Rows without a SEQ
        ' skip the customer comparison.
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                iSelectRow = iSelectRow + 1
                If Not IsDBNull(GV1.GetRowCellValue(i, "SEQ")) Then
                    If sCUST_CD = "" Then
                        sCUST_CD = CStr(GV1.GetRowCellValue(i, "CUST_CD"))
                    Else
                        If sCUST_CD <> GV1.GetRowCellValue(i, "CUST_CD") Then
                            iCusCheck = iCusCheck + 1
                            Exit For
                        End If
                    End If
                End If
                ' The group check runs for every checked row, whether or not it has a SEQ. The
                ' first checked row with no INV_GRP_NO ends the loop, so later rows are never
                ' counted.
                If IsDBNull(GV1.GetRowCellValue(i, "INV_GRP_NO")) Then
                    iDeleteRow = iDeleteRow + 1
                    Exit For
                End If
            End If
        Next
        ' Because the loop exits at the first problem, at most one of the two failure counters is
        ' set. The no-selection message takes priority over both.
        If iSelectRow = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If
        If iCusCheck > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If
        If iDeleteRow > 0 Then
            MsgBox("Group invoice does not exist.")
            Exit Sub
        End If

        ' DataTableCollection.Remove throws if no table named WG1 exists, so ConvertToDataset must
        ' return one. It is replaced with a table holding only INV_NO and INV_GRP_NO for the
        ' checked rows.
        Dim DsReq As DataSet
        DsReq = Me.ConvertToDataset()

        Dim CTGrid As New DataTable("WG1")
        CTGrid.Columns.Add("INV_NO")
        CTGrid.Columns.Add("INV_GRP_NO")

        ' iRow stays equal to the index of the row just added, because exactly one row is added
        ' for each checked grid row.
        Dim iRow As Integer = 0
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                CTGrid.Rows.Add()
                CTGrid.Rows(iRow).Item("INV_NO") = GV1.GetRowCellValue(i, "INV_NO")
                CTGrid.Rows(iRow).Item("INV_GRP_NO") = GV1.GetRowCellValue(i, "INV_GRP_NO")
                iRow = iRow + 1
            End If
        Next
        ' The new table is created with the name WG1, so it takes the place of the removed table
        ' under the same name.
        DsReq.Tables.Remove("WG1")
        DsReq.Tables.Add(CTGrid)

        Dim DsRes As DataSet
        Dim DrRes As DataRow
        ' Any exception from the remote call shows its message and ends the method, leaving the
        ' grid as it was.
        Try
            DsRes = CALRENOR.SC.WCF.WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay02P", "Delete", DsReq, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The reply is read from the first row of KEY_VALUE_PAIRS. Status SUCCESS reloads the
        ' grid; any other value only shows StatusMessage.
        DrRes = DsRes.Tables("KEY_VALUE_PAIRS").Rows(0)
        If DrRes("Status") = "SUCCESS" Then
            MsgBox(DrRes("StatusMessage"))
            ' The view is marked Modified and then reloaded, so the deleted rows drop out of the
            ' grid.
            Me.DataState = CALRENOR.SC.UI.DataStates.Modified
            Me.SearchData()
        Else
            MsgBox(DrRes("StatusMessage"))
        End If
    End Sub

    Public Sub ExcelData()
        Dim excelView As DevExpress.XtraGrid.Views.Grid.GridView
        ' Only WG1's main view is exported, so WG2 is never written even while it is the visible
        ' grid.
        excelView = WG1.MainView

        If excelView IsNot Nothing Then
            If dlgSaveExcel.ShowDialog() = DialogResult.OK Then
                ' Detail rows are expanded before the export so they appear in the file.
                ' Cancelling the dialog skips the export.
                excelView.OptionsPrint.ExpandAllDetails = True
                excelView.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    Private Sub setDefaultValues()
        ' Each lookup is limited to the session's office code through a parameter string. DEPT_CD
        ' validation also binds the typed value as @DEPT_CD.
        Me.OP_CD.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)
        Me.INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)
        Me.DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        Me.DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)

        ' The check-mark column is bound to CHK_ALL, the same field that DeleteData scans to find
        ' the selected rows.
        Dim chkCheckMarksSelection As New CALRENOR.SC.UI.GridCheckMarksSelection(GV1)
        chkCheckMarksSelection.CheckMarkColumn.VisibleIndex = 0
        chkCheckMarksSelection.CheckMarkColumn.FieldName = "CHK_ALL"
        chkCheckMarksSelection.CheckMarkColumn.Caption = "All"
        chkCheckMarksSelection.CheckMarkColumn.Width = 10

        ' The default range runs from the first day of the current month to today, as yyyyMMdd
        ' text. For example, on the 15th it covers the 1st through the 15th.
        Me.FR_YMD.Text = Now.ToString("yyyyMM") & "01"
        Me.TO_YMD.Text = Now.ToString("yyyyMMdd")
        Me.FR_YMD.Focus()
    End Sub

    Private Sub StlPay02P_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        setDefaultValues()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As System.EventArgs) Handles btnSearch.Click
        Me.SearchData()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As System.EventArgs) Handles btnPrint.Click
        Me.PrintData()
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As System.EventArgs) Handles btnExcel.Click
        Me.ExcelData()
    End Sub

    Private Sub MBL_HBL_TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MBL_HBL_TYPE.SelectedIndexChanged
        ' Values other than M or H leave the current caption unchanged.
        Dim slap As String = CType(Me.MBL_HBL_TYPE.SelectedValue, String)
        Select Case slap
            Case "M"
                GV1.Columns.Item("MNGT_NO").Caption = "MBL No"
            Case "H"
                GV1.Columns.Item("MNGT_NO").Caption = "HBL No"
        End Select
    End Sub

    Private Sub targetM_onLoad(frmName As String, SR_NO As String)
        ' _childView is typed Object, so SR_NO and SearchData are resolved at run time, and a
        ' screen without them fails when called. If NavigateTo returns Nothing, no screen is
        ' filled in.
        Dim _mainView As CALRENOR.SC.UI.IMainForm
        Dim _childView As Object
        _mainView = CType(MdiParent, CALRENOR.SC.UI.IMainForm)

        _childView = _mainView.NavigateTo(frmName, CALRENOR.SC.UI.NavigatedWindowModes.AllowOpenNewWindow, True)

        If _childView IsNot Nothing Then
            _childView.SR_NO.Text = SR_NO
            _childView.SearchData()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same late-bound pattern as targetM_onLoad, filling HBL_NO instead.
    ''' </summary>
    Private Sub targetH_onLoad(frmName As String, HBL_NO As String)
        Dim _mainView As CALRENOR.SC.UI.IMainForm
        Dim _childView As Object
        _mainView = CType(MdiParent, CALRENOR.SC.UI.IMainForm)

        _childView = _mainView.NavigateTo(frmName, CALRENOR.SC.UI.NavigatedWindowModes.AllowOpenNewWindow, True)

        If _childView IsNot Nothing Then
            _childView.HBL_NO.Text = HBL_NO
            _childView.SearchData()
        End If
    End Sub

    ''' <summary>
    ''' Navigate to invoice screen
    ''' direct invoice
    ''' </summary>
    ''' <param name="frmName">Screen name</param>
    ''' <param name="S_INV_NO">Invoice number</param>
    Private Sub targetI_onLoad(frmName As String, S_INV_NO As String, S_REQ_SVC As String)
        Dim _mainView As CALRENOR.SC.UI.IMainForm
        Dim _childView As Object
        _mainView = CType(MdiParent, CALRENOR.SC.UI.IMainForm)

        _childView = _mainView.NavigateTo(frmName, CALRENOR.SC.UI.NavigatedWindowModes.AllowOpenNewWindow, True)

        ' Both the invoice number and the service are written before SearchData, so the search
        ' runs with both values set.
        If _childView IsNot Nothing Then
            _childView.S_INV_NO.Text = S_INV_NO
            _childView.S_REQ_SVC.Text = S_REQ_SVC
            _childView.SearchData()
        End If
    End Sub

    ''' <summary>
    ''' Navigate to SlpMgt01M - Screen
    ''' direct buying
    ''' </summary>
    ''' <param name="frmName">Screen name</param>
    ''' <param name="SLIP_NO">Voucher(Slip) Number</param>
    Private Sub targetSP_onLoad(frmName As String, SLIP_NO As String)
        ' Fills SLIP_NO on the target screen and runs its search, using the same late-bound
        ' pattern.
        Dim _mainView As CALRENOR.SC.UI.IMainForm
        Dim _childView As Object
        _mainView = CType(MdiParent, CALRENOR.SC.UI.IMainForm)

        _childView = _mainView.NavigateTo(frmName, CALRENOR.SC.UI.NavigatedWindowModes.AllowOpenNewWindow, True)

        If _childView IsNot Nothing Then
            _childView.SLIP_NO.Text = SLIP_NO
            _childView.SearchData()
        End If
    End Sub

    ''' <summary>
    ''' Passes both the group number and the customer code, because the buying slip screen searches
    ''' on the pair.
    ''' </summary>
    Private Sub target_onLoad(frmName As String, S_INV_GRP_NO As String, S_CUST_CD As String)
        Dim _mainView As CALRENOR.SC.UI.IMainForm
        Dim _childView As Object
        _mainView = CType(MdiParent, CALRENOR.SC.UI.IMainForm)

        _childView = _mainView.NavigateTo(frmName, CALRENOR.SC.UI.NavigatedWindowModes.AllowOpenNewWindow, True)

        If _childView IsNot Nothing Then
            _childView.S_INV_GRP_NO.Text = S_INV_GRP_NO
            _childView.S_CUST_CD.Text = S_CUST_CD
            _childView.SearchData()
        End If
    End Sub

    Private Sub btnBuyingSlip_Click(sender As System.Object, e As System.EventArgs) Handles btnBuyingSlip.Click
        ' With no group number on this screen, the button does nothing.
        If Me.INV_GRP_NO.Text <> "" Then
            target_onLoad("BuySlp31M", Me.INV_GRP_NO.Text, Me.CUST_CD.Text)
        End If
    End Sub

    Private Sub DETAIL_SUMMARY_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles DETAIL_SUMMARY.SelectedIndexChanged
        ' D shows only WG1 and S shows only WG2. Any other value leaves visibility unchanged.
        Select Case DETAIL_SUMMARY.SelectedValue
            Case "D"
                Me.WG1.Visible = True
                Me.WG2.Visible = False
            Case "S"
                Me.WG1.Visible = False
                Me.WG2.Visible = True
        End Select
    End Sub

    Private Sub GV1_DoubleClick(sender As Object, e As System.EventArgs) Handles GV1.DoubleClick
        ' Routing depends on the focused column. MNGT_NO opens a master or house screen chosen by
        ' MH_TYPE. Other columns open StlPay31M when INV_NO is non-empty, otherwise a second
        ' master or house screen. AIR and SEA map to different screen names, and other services
        ' open nothing here.
        Dim ReqSvc As Object = GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC")
        If GV1.FocusedColumn IsNot GV1.Columns("SLIP_NO") AndAlso ReqSvc = "AIR" Then
            If GV1.FocusedColumn Is GV1.Columns("MNGT_NO") Then
                If GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "M" Then
                    Me.targetM_onLoad("AirMbl01M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                ElseIf GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "H" Then
                    Me.targetH_onLoad("AirHbl51M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                End If
            Else
                ' The invoice screen receives the row's own REQ_SVC, so the same screen name
                ' serves both AIR and SEA.
                If (GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO") <> "") Then
                    Me.targetI_onLoad("StlPay31M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO"), GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC"))
                Else
                    If GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "M" Then
                        Me.targetM_onLoad("AirMbl02M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                    ElseIf GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "H" Then
                        Me.targetH_onLoad("AirHbl02M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                    End If
                End If
            End If
        ElseIf GV1.FocusedColumn IsNot GV1.Columns("SLIP_NO") AndAlso ReqSvc = "SEA" Then
            If GV1.FocusedColumn Is GV1.Columns("MNGT_NO") Then
                If GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "M" Then
                    Me.targetM_onLoad("SeaMbl31M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                ElseIf GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "H" Then
                    Me.targetH_onLoad("SeaHbl31M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                End If
            Else
                If (GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO") <> "") Then
                    Me.targetI_onLoad("StlPay31M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO"), GV1.GetRowCellValue(GV1.FocusedRowHandle, "REQ_SVC"))
                Else
                    If GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "M" Then
                        Me.targetM_onLoad("SeaMbl32M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                    ElseIf GV1.GetRowCellValue(GV1.FocusedRowHandle, "MH_TYPE") = "H" Then
                        Me.targetH_onLoad("SeaHbl32M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "MNGT_NO"))
                    End If
                End If
            End If
        End If
        ' This check runs whatever the service is. The branches above skip the slip column, so
        ' only the slip screen opens for it.
        If GV1.FocusedColumn Is GV1.Columns("SLIP_NO") Then
            Me.targetSP_onLoad("SlpMgt01M", GV1.GetRowCellValue(GV1.FocusedRowHandle, "SLIP_NO"))
        End If
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Me.SaveData()
    End Sub

    Private Sub GV1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GV1.RowCellStyle
        ' Negative handles are not data rows, so only real rows are coloured.
        If (e.RowHandle < 0) Then Exit Sub
        Dim Col As String() = {"PL_CONFIRM_NM"}
        ' Only PL_CONFIRM_NM is styled: YES shows in red and every other value, including empty,
        ' shows in blue.
        If Col.Contains(e.Column.FieldName) Then
            If e.CellValue = "YES" Then
                e.Appearance.ForeColor = Color.Red
            Else
                e.Appearance.ForeColor = Color.Blue
            End If
        End If
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Me.DeleteData()
    End Sub

    Private Function dateFormat(ByVal strDate As String) As String
        ' Splits yyyyMMdd text at fixed positions, so "12345678" becomes "1234-56-78". Shorter
        ' input gives shorter pieces, but the dashes are still added.
        dateFormat = Mid(strDate, 1, 4) & "-" & Mid(strDate, 5, 2) & "-" & Mid(strDate, 7, 2)
    End Function
End Class
