' Runs a search, export and print screen for AR/AP balances. On load it fills default criteria,
' and the Search, Excel and Print buttons run SearchData, ExcelData and PrintData. Search and
' print validate on the client, then send the form to the server's StlArap04L Search or Print
' method without waiting. Their completion handlers check the first row of KEY_VALUE_PAIRS before
' using the result. The search type S_PRT_TYPE decides which grid is shown, which grid is exported
' and, together with the report type, which report layout opens.
Partial Public Class StlArap04L
    Inherits CALRENOR.SC.UI.SCView

    Private Sub setDefaultValues()
        OFFICE_CD.SelectedValue = ClientSessionInfo.OfficeCode
        S_ACCT_CD_FM.DataParams = "OfficeCode:" & ClientSessionInfo.OfficeCode
        S_ACCT_CD_TO.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        ' The slip range starts seven days back and ends today, and the base date is today. All
        ' three are yyyyMMdd text, the shape that print_OnCompleted later cuts apart with Mid.
        S_SLIP_YMD_FM.Text = DateAndTime.Now.AddDays(-7).ToString("yyyyMMdd")
        S_SLIP_YMD_TO.Text = DateAndTime.Now.Date.ToString("yyyyMMdd")
        S_BASIC_YMD.Text = DateAndTime.Now.Date.ToString("yyyyMMdd")

        S_SLIP_YMD_FM.Focus()
    End Sub

    ''' <summary>
    ''' Fields are checked top to bottom, and the first empty one stops the search with a message
    ''' and focus, so nothing is sent. The server's Check runs the same tests and returns the same
    ''' messages.
    ''' </summary>
    Public Sub SearchData()
        If OFFICE_CD.SelectedValue = "" Then
            MsgBox("Please input OFFICE!")
            OFFICE_CD.Focus()
            Return
        End If

        If S_SLIP_YMD_FM.Text = "" Then
            MsgBox("Please input SLIP Date!")
            S_SLIP_YMD_FM.Focus()
            Return
        End If

        If S_SLIP_YMD_TO.Text = "" Then
            MsgBox("Please input SLIP Date!")
            S_SLIP_YMD_TO.Focus()
            Return
        End If

        If S_BASIC_YMD.Text = "" Then
            MsgBox("Please input BASIC Date!")
            S_BASIC_YMD.Focus()
            Return
        End If

        If S_ACCT_CD_FM.Text = "" Then
            MsgBox("Please input Account Code!")
            S_ACCT_CD_FM.Focus()
            Return
        End If

        If S_ACCT_CD_TO.Text = "" Then
            MsgBox("Please input Account Code!")
            S_ACCT_CD_TO.Focus()
            Return
        End If

        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()
            Return
        End If

        Try
            ' Errors raised while starting the call land in Catch. Errors from the call itself
            ' come back through e.Error in searchData_OnCompleted.
            WCF.WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap04L", "Search", ConvertToDataset(), AddressOf searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub searchData_OnCompleted(ByVal sender As Object, _
                                       ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim dsResult As DataSet = e.Result
        Dim dtResult As DataTable
        ' The rows are cleared before the status is read, so a refused search leaves WG1 empty
        ' rather than showing the old results. WG2 is not cleared here.
        CType(WG1.DataSource, DataTable).Rows.Clear()

        dtResult = dsResult.Tables("KEY_VALUE_PAIRS")

        ' The first row of KEY_VALUE_PAIRS is read without a count check. Status must equal
        ' "SUCCESS" exactly for the data to be bound.
        Dim drStatusInfo As DataRow = dtResult.Rows(0)
        If drStatusInfo("Status") = "SUCCESS" Then
            BindToDataset(dsResult, "Data")
        Else
            MsgBox(drStatusInfo("StatusMessage"))
            Return
        End If

        ' The screen enters Browse state only after a successful bind. Both the error and the
        ' refused paths return before this line.
        Me.DataState = CALRENOR.SC.UI.DataStates.Browse

    End Sub


    Public Sub ExcelData()
        Dim work As CALRENOR.SC.UI.SCControls.WebGrid
        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()
            Return
        Else
            ' Types D and B both export WG1, and any other non-empty type, such as S, exports WG2.
            ' This matches the grid that S_PRT_TYPE_SelectedIndexChanged makes visible.
            If S_PRT_TYPE.SelectedValue = "D" Then
                work = WG1
            ElseIf S_PRT_TYPE.SelectedValue = "B" Then
                work = WG1
            Else
                work = WG2
            End If
        End If

        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = work.MainView
        If gv IsNot Nothing Then
            dlgSaveExcel.Filter = "Excel 2007 File (*.xlsx)|*.xlsx|All Files (*.*)|*.*"

            If dlgSaveExcel.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Detail views are expanded so the exported file also contains them.
                gv.OptionsPrint.ExpandAllDetails = True
                gv.ExportToXlsx(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    Public Sub PrintData()
        ' Appending "" turns an unselected value of Nothing into "", so it counts as empty. Only
        ' the report type is checked here; the server's Check tests the other criteria and sends a
        ' refusal back as StatusMessage.
        If S_RPT_TYPE.SelectedValue & "" = "" Then
            MsgBox("Please Select Report Type!")
            S_RPT_TYPE.Focus()
            Return
        End If

        Try
            WCF.WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap04L", "Print", ConvertToDataset(), AddressOf print_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the preview: report type C takes the combined statement, otherwise the search type picks the detail
    ''' (D, B) or summary (S) layout. A refused print shows the server's message.
    ''' </summary>
    Sub print_OnCompleted(ByVal sender As Object, ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        Dim drKeys As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        If drKeys("Status") = "SUCCESS" Then
            Dim report As New DevExpress.XtraReports.UI.XtraReport

            If S_RPT_TYPE.SelectedValue = "C" Then
                report.LoadLayout(Common.ReportPath & "STL\StlArap04L_03.repx")
            ElseIf S_PRT_TYPE.SelectedValue = "S" Then
                report.LoadLayout(Common.ReportPath & "STL\StlArap04L_02.repx")
                report.Parameters("TITLE").Value = "AR/AP Balance Summary List"
            Else
                report.LoadLayout(Common.ReportPath & "STL\StlArap04L_01.repx")
                report.Parameters("OFFICE").Value = OFFICE_CD.SelectedValue
                ' Each yyyyMMdd text is cut into yyyy-MM-dd pieces with Mid, so the period reads
                ' "yyyy-MM-dd ~ yyyy-MM-dd". Text that is shorter than eight characters yields
                ' shorter pieces rather than an error.
                report.Parameters("PERIOD").Value = Mid(S_SLIP_YMD_FM.Text, 1, 4) & "-" & Mid(S_SLIP_YMD_FM.Text, 5, 2) & "-" & Mid(S_SLIP_YMD_FM.Text, 7, 2) & " ~ " &
                                                    Mid(S_SLIP_YMD_TO.Text, 1, 4) & "-" & Mid(S_SLIP_YMD_TO.Text, 5, 2) & "-" & Mid(S_SLIP_YMD_TO.Text, 7, 2)
                report.Parameters("BASIC").Value = Mid(S_BASIC_YMD.Text, 1, 4) & "-" & Mid(S_BASIC_YMD.Text, 5, 2) & "-" & Mid(S_BASIC_YMD.Text, 7, 2)
                report.Parameters("ACCT").Value = S_ACCT_CD_FM.Text & " ~ " & S_ACCT_CD_TO.Text
                ' The customer parameter depends only on the name. With code C01 and name ABC it
                ' reads "[C01] ABC", but a blank name gives "All" even when a code is entered.
                report.Parameters("CUST").Value = IIf(Trim(S_CUST_NM.Text) = "", "All", "[" & S_CUST_CD.Text & "] " & S_CUST_NM.Text)
                report.Parameters("TITLE").Value = "AR/AP Balance Detail List"
            End If

            ' This stops the preview from prompting for parameter values, since they are all set
            ' above.
            report.RequestParameters = False
            report.DataSource = Common.AdaptDataSourceForReport(ds)

            ' ShowPreviewDialog is modal, so the report is disposed only after the preview closes.
            Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                printTool.ShowPreviewDialog()
            End Using
            report.Dispose()
        Else
            MsgBox(drKeys("StatusMessage"))
        End If
    End Sub

    Private Sub StlArap04L_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setDefaultValues()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrintData()
    End Sub

    Private Sub S_PRT_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles S_PRT_TYPE.SelectedIndexChanged
        ' Type S, the summary, shows WG2 and hides WG1. Every other value, including none, shows
        ' WG1.
        If S_PRT_TYPE.SelectedValue = "S" Then
            WG1.Visible = False
            WG2.Visible = True
        Else
            WG1.Visible = True
            WG2.Visible = False
        End If
    End Sub

End Class
