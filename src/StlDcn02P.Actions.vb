' Backs a group-invoice screen with two grids: GV1 is the detail grid inside WG1 and GV2 is the
' grid shown for report type "S". Both grids share the CHK_ALL check-mark column, which
' setDefaultValues attaches when the form loads. SaveData and DeleteData read those marks, check
' the selected GV1 rows on the client, and then send a DataSet from ConvertToDataset to the
' CALRENOR.Biz.StlDcn02P service. A successful save writes the returned group number into
' INV_GRP_NO, and btnSlip uses that value to open the slip screen.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.UI.SCGridControls
Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid


Partial Public Class StlDcn02P
    Inherits SCView

    ''' <summary>
    ''' Before any validation, every checked row in both grids gets a changed (Added) state and
    ''' every unchecked row has its pending changes accepted, which leaves it Unchanged. These row
    ''' states are left in place even if a later check returns early.
    ''' </summary>
    Public Sub SaveData()
        For i As Integer = 0 To GV2.RowCount - 1
            If GV2.GetRowCellValue(i, "CHK_ALL") = True Then
                If GV2.GetDataRow(i).RowState = DataRowState.Unchanged Then
                    GV2.GetDataRow(i).SetAdded()
                End If
            Else
                GV2.GetDataRow(i).AcceptChanges()
            End If
        Next

        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                If GV1.GetDataRow(i).RowState = DataRowState.Unchanged Then
                    GV1.GetDataRow(i).SetAdded()
                End If
            Else
                GV1.GetDataRow(i).AcceptChanges()
            End If
        Next


        ' Validation runs only after the row states are set, so ValidateActionDataLogic sees the
        ' marked rows.
        If Not ValidateActionDataLogic(ActionTypes.Save) Then
            Return
        End If

        If GV1.RowCount = 0 Then
            MsgBox("No row checked!")
            Return
        End If
        Dim tot As Double = 0
        Dim tot_slip As Double = 0
        Dim tot_cust As Double = 0
        Dim tot_notse As Double = 0
        Dim tot_grpno As Double = 0
        Dim cust_cd As String = ""

        ' Counts the checked rows and stops at the first checked row that breaks a rule: it has a
        ' slip number, it has a different customer, its PL_CONFIRM is "N", or it already has a
        ' non-empty group number. The customer, confirm and group tests apply only to rows without
        ' a slip number. For example, checked rows with customers C1 then C2 give tot=2 and
        ' tot_cust=1, so the customer message is shown.
        For i As Integer = 0 To GV1.RowCount - 1
            If CBool(GV1.GetRowCellValue(i, "CHK_ALL")) = True Then
                tot = tot + 1
                If (Not IsDBNull(GV1.GetRowCellValue(i, "SLIP_NO"))) Then
                    tot_slip = tot_slip + 1
                    Exit For
                Else
                    ' The first checked row sets the customer that later rows are compared with.
                    ' If that row's CUST_CD is an empty string, cust_cd stays empty and the next
                    ' row sets it instead.
                    If cust_cd = "" Then
                        cust_cd = GV1.GetRowCellValue(i, "CUST_CD")
                    ElseIf cust_cd <> GV1.GetRowCellValue(i, "CUST_CD") Then
                        tot_cust = tot_cust + 1
                        Exit For
                    End If
                    If (GV1.GetRowCellValue(i, "PL_CONFIRM").ToString = "N") Then
                        tot_notse = tot_notse + 1
                        Exit For
                    End If
                    If (Not IsDBNull(GV1.GetRowCellValue(i, "INV_GRP_NO"))) AndAlso GV1.GetRowCellValue(i, "INV_GRP_NO").ToString <> "" Then
                        tot_grpno = tot_grpno + 1
                        Exit For
                    End If
                End If
            End If

        Next

        ' tot is zero only when no row is checked, because every checked row is counted before any
        ' Exit For. Because the scan stops at the first failure, at most one of the later counters
        ' is non-zero.
        If tot = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If

        If tot_slip > 0 Then
            MsgBox("Slip no or Tax no exist. Process canceled!")
            Exit Sub
        End If

        If tot_cust > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If
        If tot_notse > 0 Then
            MsgBox("PL-Confirm 'NO' base cannot generate the Group Invoice.")
            Exit Sub
        End If
        If tot_grpno > 0 Then
            MsgBox("Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked.")
            Exit Sub
        End If

        Dim ds As DataSet = ConvertToDataset()
        ' The Save call wraps the DataSet in a two-element argument array with an empty first
        ' element, while Delete passes the DataSet directly.
        Dim param() As Object = {"", ds}
        Dim retVal As DataSet
        Try
            retVal = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn02P", "Save", param, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try

        ' The service reports its result in the first row of the KEY_VALUE_PAIRS table. On
        ' success, ReturnCode becomes the group number shown on screen, and btnSlip_Click depends
        ' on that value.
        Dim row As DataRow = retVal.Tables("KEY_VALUE_PAIRS").Rows(0)
        If row("Status") <> "SUCCESS" Then
            MsgBox(row("StatusMessage"))
        Else
            Me.INV_GRP_NO.Text = row("ReturnCode")
            MsgBox("Operation completed successfully.")
            ' The form is reset to its normal state and the grid is reloaded, so the new group
            ' numbers are shown and the same rows cannot be saved twice without a fresh search.
            DataState = DataStates.Normal
            SearchData()
        End If
    End Sub
    Public Sub DeleteData()
        If Not ValidateActionDataLogic(ActionTypes.Delete) Then
            Return
        End If
        ' The user is asked to confirm before any validation, so the checks below run only after
        ' the user answers Yes.
        If MessageBox.Show("Do you want to delete?", "Statement", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Return
        End If

        Dim tot As Double = 0
        Dim tot_notgrpno As Double = 0
        Dim tot_cust As Double = 0
        Dim cust_cd As String = ""
        ' Stops at the first checked row that breaks a rule. Customers are compared only on rows
        ' with a non-null SEQ, and a checked row with a null INV_GRP_NO cancels the delete.
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                tot = tot + 1
                If Not IsDBNull(GV1.GetRowCellValue(i, "SEQ")) Then
                    If cust_cd = "" Then
                        cust_cd = GV1.GetRowCellValue(i, "CUST_CD")
                    ElseIf cust_cd <> GV1.GetRowCellValue(i, "CUST_CD") Then
                        tot_cust = tot_cust + 1
                        Exit For
                    End If
                End If
                If (IsDBNull(GV1.GetRowCellValue(i, "INV_GRP_NO"))) Then
                    tot_notgrpno = tot_notgrpno + 1
                    Exit For
                End If

            End If
        Next
        If tot = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If
        If tot_cust > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If
        If tot_notgrpno > 0 Then
            MsgBox("Group invoice does not exist.")
            Exit Sub
        End If

        Dim ds As DataSet = ConvertToDataset()

        ' Builds a new WG1 table holding only the invoice number and group number of each checked
        ' row.
        Dim dtd As New DataTable("WG1")
        dtd.Columns.Add("INV_NO")
        dtd.Columns.Add("INV_GRP_NO")

        Dim ii As Integer = 0
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                ' ii counts the rows added so far, so dtd.Rows(ii) is always the row just added,
                ' even though the grid index i skips unchecked rows.
                dtd.Rows.Add()
                dtd.Rows(ii)("INV_NO") = GV1.GetRowCellValue(i, "INV_NO")
                dtd.Rows(ii)("INV_GRP_NO") = GV1.GetRowCellValue(i, "INV_GRP_NO")
                ii = ii + 1
            End If
        Next

        ' Removing a table by name throws if it is missing, so ConvertToDataset must return a
        ' table named WG1 here. The slim table then takes its place under the same name.
        ds.Tables.Remove("WG1")
        ds.Tables.Add(dtd)

        Dim retVal As DataSet
        Try
            retVal = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlDcn02P", "Delete", ds, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try

        Dim row As DataRow = retVal.Tables("KEY_VALUE_PAIRS").Rows(0)
        ' The status message is shown in both branches, but only a success resets the form state
        ' and reloads the grid.
        If row("Status") = "SUCCESS" Then
            MsgBox(row("StatusMessage"))
            DataState = DataStates.Normal
            SearchData()
        Else
            MsgBox(row("StatusMessage"))
        End If

    End Sub
    Public Sub ExcelData()
        ' Always exports WG1's main view, even when report type "S" is showing WG2 instead.
        ' ExpandAllDetails makes detail rows part of the output.
        Dim vw As GridView = Me.WG1.MainView
        If vw IsNot Nothing Then
            If dlgSaveExcel.ShowDialog() = DialogResult.OK Then
                vw.OptionsPrint.ExpandAllDetails = True
                vw.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub
    Private Sub setDefaultValues()
        ' The SMCI office gets preset search defaults; every other office starts these filters
        ' blank. Report type "D" is the default for all offices.
        If ClientSessionOfficeInfo.CustomsCode = "SMCI" Then
            Me.REQ_SVC.DefVal = "AIR"
            Me.EX_IM_TYPE.DefVal = "E"
            Me.SLIP_YN.DefVal = "N"
            Me.REPORT_TYPE.DefVal = "D"
            Me.DR_CR.DefVal = "DR"
        Else
            Me.REQ_SVC.DefVal = ""
            Me.EX_IM_TYPE.DefVal = ""
            Me.SLIP_YN.DefVal = ""
            Me.REPORT_TYPE.DefVal = "D"
            Me.DR_CR.DefVal = ""
        End If
        Me.UNSTLE_TYPE.DefVal = ""

        ' The default date range runs from the first day of the current month to today, both in
        ' yyyyMMdd format.
        Me.FR_YMD.Text = Now.ToString("yyyyMM") & "01"
        Me.TO_YMD.Text = Now.ToString("yyyyMMdd")
        ' Adds a check-mark column bound to CHK_ALL as the first column of each grid. SaveData and
        ' DeleteData read that field to find the selected rows.
        Dim cmsl As New GridCheckMarksSelection(GV1)
        cmsl.CheckMarkColumn.VisibleIndex = 0 ' makes check mark column first
        cmsl.CheckMarkColumn.FieldName = "CHK_ALL"
        cmsl.CheckMarkColumn.Caption = "All"
        cmsl.CheckMarkColumn.Width = 10

        Dim cmsl1 As New GridCheckMarksSelection(GV2)
        cmsl1.CheckMarkColumn.VisibleIndex = 0 ' makes check mark column first
        cmsl1.CheckMarkColumn.FieldName = "CHK_ALL"
        cmsl1.CheckMarkColumn.Caption = "All"
        cmsl1.CheckMarkColumn.Width = 10

        ' For SMCI the CI_NO column is shown with a C/I caption; for other offices it stays
        ' hidden.
        If ClientSessionOfficeInfo.CustomsCode = "SMCI" Then
            GV1.Columns("CI_NO").Caption = "C/I No"
            GV1.Columns("CI_NO").Visible = True
        Else
            GV1.Columns("CI_NO").Caption = "Invoice No"
            GV1.Columns("CI_NO").Visible = False
        End If

        ' Limits the user and department lookups to the current office code, and checks DEPT_CD
        ' against that office.
        INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)
        DEPT_CD.ValidateKeys = String.Format("OrganizationCode:@DEPT_CD,OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        DEPT_CD.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
    End Sub
    Public Sub UpdateRemark()
    End Sub
    ''' <summary>
    ''' Defaults and grid columns are set once, when the form loads.
    ''' </summary>
    Private Sub StlDcn02P_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call setDefaultValues()
    End Sub
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub
    Private Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub
    Private Sub btnSlip_Click(sender As System.Object, e As System.EventArgs) Handles btnSlip.Click
        ' Nothing happens until a group number is present, for example one written by a successful
        ' SaveData.
        If Me.INV_GRP_NO.Text = "" Then
            Exit Sub
        End If
        Dim parent As IMainForm = Me.MdiParent
        ' The target form is held as Object, so S_INV_GRP_NO, S_CUST_CD and SearchData are
        ' resolved at run time. If that form lacks one of these members, the call fails only when
        ' this line runs.
        Dim fOvsSlp01M As Object = parent.NavigateTo("OvsSlp01M", NavigatedWindowModes.Normal, True)
        If Not fOvsSlp01M Is Nothing Then
            fOvsSlp01M.S_INV_GRP_NO.Text = Me.INV_GRP_NO.Text
            fOvsSlp01M.S_CUST_CD.Text = Me.CUST_CD.Text
            fOvsSlp01M.SearchData()
        End If
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        PrintData()
    End Sub
    ''' <summary>
    ''' This handler and the ones after it each show or hide one GV1 column to match a checkbox.
    ''' Note that PIC_CD controls the PIC_NM column.
    ''' </summary>
    Private Sub SHPR_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHPR.CheckStateChanged
        If SHPR.CheckState = CheckState.Checked Then
            GV1.Columns("SHPR").Visible = True
        Else
            GV1.Columns("SHPR").Visible = False
        End If
    End Sub
    Private Sub CNEE_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CNEE.CheckStateChanged
        If CNEE.CheckState = CheckState.Checked Then
            GV1.Columns("CNEE").Visible = True
        Else
            GV1.Columns("CNEE").Visible = False
        End If
    End Sub
    Private Sub NOTI_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOTI.CheckStateChanged
        If NOTI.CheckState = CheckState.Checked Then
            GV1.Columns("NOTI").Visible = True
        Else
            GV1.Columns("NOTI").Visible = False
        End If
    End Sub
    Private Sub CNTR_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CNTR.CheckStateChanged
        If CNTR.CheckState = CheckState.Checked Then
            GV1.Columns("CNTR").Visible = True
        Else
            GV1.Columns("CNTR").Visible = False
        End If
    End Sub
    Private Sub PIC_CD_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PIC_CD.CheckStateChanged
        If PIC_CD.CheckState = CheckState.Checked Then
            GV1.Columns("PIC_NM").Visible = True
        Else
            GV1.Columns("PIC_NM").Visible = False
        End If
    End Sub
    Private Sub POL_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POL.CheckStateChanged
        If POL.CheckState = CheckState.Checked Then
            GV1.Columns("POL").Visible = True
        Else
            GV1.Columns("POL").Visible = False
        End If
    End Sub
    Private Sub POD_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POD.CheckStateChanged
        If POD.CheckState = CheckState.Checked Then
            GV1.Columns("POD").Visible = True
        Else
            GV1.Columns("POD").Visible = False
        End If
    End Sub

    Private Sub GV1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GV1.DoubleClick
        ' WJAX opens StlDcn01M and every other office opens StlDcn31M. Either way the focused GV1
        ' row's values are copied into the new form, and its search is run.
        If ClientSessionOfficeInfo.CustomsCode = "WJAX" Then
            Dim parent As IMainForm = Me.MdiParent
            Dim fStlDcn01M As Object = parent.NavigateTo("StlDcn01M", NavigatedWindowModes.Normal, True)
            If Not fStlDcn01M Is Nothing Then
                ' Appending "" turns a null cell into an empty string before it is assigned to the
                ' text box.
                fStlDcn01M.MBLHBL.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_HBL_TYPE") & ""
                fStlDcn01M.SVC_TYPE.SelectedValue = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE") & ""
                fStlDcn01M.ORGN_HBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO") & ""
                fStlDcn01M.HBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO") & ""
                fStlDcn01M.btnSearch_Click(sender, e)
            End If
        Else
            Dim parent As IMainForm = Me.MdiParent
            Dim fStlDcn31M As Object = parent.NavigateTo("StlDcn31M", NavigatedWindowModes.Normal, True)
            If Not fStlDcn31M Is Nothing Then
                fStlDcn31M.S_MBL_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO") & ""
                fStlDcn31M.S_SR_NO.Text = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SR_NO") & ""
                fStlDcn31M.S_REQ_SVC.SelectedValue = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE") & ""
                ' The house B/L filter is cleared so a value left over from an earlier search does
                ' not narrow this one.
                fStlDcn31M.S_HBL_NO.Text = ""
                fStlDcn31M.btnSearch_Click(sender, e)
            End If

        End If


    End Sub

    Private Sub REPORT_TYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REPORT_TYPE.SelectedIndexChanged
        ' "D" shows the detail grid WG1 and "S" shows WG2. Any other value leaves the visibility
        ' of both grids unchanged.
        Dim ss As String = Me.REPORT_TYPE.SelectedValue
        Select Case ss
            Case "D"
                Me.WG1.Visible = True
                Me.WG2.Visible = False
            Case "S"
                Me.WG2.Visible = True
                Me.WG1.Visible = False
        End Select

    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        SaveData()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        DeleteData()
    End Sub
End Class
