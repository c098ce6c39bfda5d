' Form view that checks the date range, office code and report type, then sends the form's data as
' a dataset to the remote business class's Print or Search method. Results come back
' asynchronously. In each completion handler, the first row of the KEY_VALUE_PAIRS table decides
' success. Print then previews a report whose layout depends on REPORT_TYPE. Search binds the
' result to the grids and ticks CHK_ALL on every row.
#Region "Imports"
Imports CALRENOR.SC
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.UI.SCControls
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.WCF.SRBiz
Imports CALRENOR.SC.UI.SCExtensions
#End Region

Partial Public Class StlDcn02P
    Inherits CALRENOR.SC.UI.SCView

#Region "Report"
    Public Sub PrintData()
        If Not ValidateActionDataLogic(ActionTypes.Print) Then Exit Sub
        If FR_YMD.Text = "" Then
            MsgBox("Please Input From Date.")
            FR_YMD.Focus()
            Exit Sub
        ElseIf TO_YMD.Text = "" Then
            MsgBox("Please Input To Date.")
            TO_YMD.Focus()
            Exit Sub
        End If
        If ClientSessionInfo.OfficeCode = "" Then
            MsgBox("Office code is missing. Re-Login is required.")
            Exit Sub
        End If
        If REPORT_TYPE.SelectedValue = "" Then
            MsgBox("Please select Report Type.")
            REPORT_TYPE.Focus()
            Exit Sub
        End If
        Try
            ' The call returns at once and the reply goes to print_OnCompleted. The Catch only
            ' sees errors raised while starting the call; server-side errors arrive in e.Error.
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlDcn02P", "Print", ConvertToDataset, AddressOf print_OnCompleted)
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    Private Sub print_OnCompleted(sender As Object, e As MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        ' Row 0 holds the status, so a reply without this table or row throws here.
        Dim dr As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If dr("Status") <> "SUCCESS" Then
            MsgBox(dr("StatusMessage"))
            Exit Sub
        End If
        Dim report As New DevExpress.XtraReports.UI.XtraReport
        ' REPORT_TYPE is read when the reply arrives, not when the request was sent. "D" picks the
        ' D layout and any other value picks the S layout.
        If REPORT_TYPE.SelectedValue = "D" Then
            report.LoadLayout(Common.ReportPath & "STL\StlDcn02P_D.repx")
        Else
            report.LoadLayout(Common.ReportPath & "STL\StlDcn02P_S.repx")
        End If
        ' Turning off parameter requests lets the preview open straight away without a parameter
        ' prompt.
        report.RequestParameters = False
        report.DataSource = Common.AdaptDataSourceForReport(ds)
        Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
            printTool.ShowPreviewDialog()
        End Using
        report.Dispose()
    End Sub
#End Region

    Public Sub SearchData()
        ' If either date is blank, the tax issue month must be given instead.
        If FR_YMD.Text = "" Or TO_YMD.Text = "" Then
            If PRE_SLIP_YYMM.Text = "" Then
                MsgBox("Invoice Date OR Tax Issue Month is required!")
                FR_YMD.Focus()
                Exit Sub
            End If
        End If
        If ClientSessionInfo.OfficeCode = "" Then
            MsgBox("Office code is missing. Re-Login is required.")
            Exit Sub
        End If
        If REPORT_TYPE.SelectedValue = "" Then
            MsgBox("Please select Report Type.")
            REPORT_TYPE.Focus()
            Exit Sub
        End If

        ' These CTypes assume each grid is bound to a DataTable; emptying them first keeps stale
        ' rows from showing while the search runs.
        CType(WG1.DataSource, DataTable).Rows.Clear()
        CType(WG2.DataSource, DataTable).Rows.Clear()
        CType(WG3.DataSource, DataTable).Rows.Clear()

        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlDcn02P", "Search", ConvertToDataset, AddressOf search_OnCompleted)
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try

    End Sub

    Private Sub search_OnCompleted(sender As Object, e As MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        Dim dr As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If dr("Status") = "SUCCESS" Then
            Me.BindToDataset(ds, "Data")
            ' Every returned row in GV2 and then GV1 starts out selected.
            For i As Integer = 0 To GV2.RowCount - 1
                GV2.SetRowCellValue(i, "CHK_ALL", True)
            Next
            For i As Integer = 0 To GV1.RowCount - 1
                GV1.SetRowCellValue(i, "CHK_ALL", True)
            Next
        Else
            ' Only WG3 is cleared here, because WG1 and WG2 were emptied before the call.
            Me.ClearView(AppliedRangeTypes.Detail, WG3)
            MsgBox(dr("StatusMessage"))
            Exit Sub
        End If
        ' The view is marked Modified only after a successful bind.
        Me.DataState = DataStates.Modified
    End Sub

    Private Sub GridChangeInfo(ByVal params As String)

    End Sub
End Class
