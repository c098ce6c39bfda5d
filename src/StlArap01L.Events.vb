' Event handlers for a report list screen. Load fills default values, and the search, Excel and
' print buttons each hand off to their own routine. The print-type selector switches which grid is
' visible. print_OnCompleted takes a finished service call's DataSet, picks a DevExpress report
' layout from the report and print types, fills its header parameters from the search controls,
' binds the data and shows a modal preview.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.Data

Imports System.Linq.Expressions

Partial Public Class StlArap01L
    Inherits CALRENOR.SC.UI.SCView

    ''' <summary>
    ''' Callback for a completed service call; a call error only shows its message, so no report is
    ''' built.
    ''' </summary>
    Sub print_OnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        ' The DataSet carries a KEY_VALUE_PAIRS status table alongside the report data, and the
        ' whole set is handed to the report.
        Dim ds As DataSet = e.Result
        Dim drKeys As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        ' Only a SUCCESS status opens a preview. Any other status shows its message, and the first
        ' row of KEY_VALUE_PAIRS must exist.
        If drKeys("Status") = "SUCCESS" Then
            Dim report As New DevExpress.XtraReports.UI.XtraReport

            ' Report type "C" takes precedence over print type. For example, with "C" and print
            ' type "S", the _03 layout loads and no parameters are set here.
            If S_RPT_TYPE.SelectedValue = "C" Then
                report.LoadLayout(Common.ReportPath & "STL\StlArap01L_03.repx")
            Else
                If S_PRT_TYPE.SelectedValue = "S" Then
                    report.LoadLayout(Common.ReportPath & "STL\StlArap01L_02.repx")
                    report.Parameters("TITLE").Value = S_ARAP.Text & " Summary List"
                Else
                    ' request parameters
                    report.LoadLayout(Common.ReportPath & "STL\StlArap01L_01.repx")

                    ' Appending "" turns a Nothing selection into an empty string, so an empty
                    ' selection prints "All".
                    report.Parameters("SYS").Value = IIf(S_SYS.SelectedValue & "" = "", "All", S_SYS.Text)
                    report.Parameters("REQ_SVC").Value = IIf(S_REQ_SVC.SelectedValue & "" = "", "All", S_REQ_SVC.Text)
                    ' Unlike the other filters, this prints the office code itself
                    ' (SelectedValue), not the displayed text.
                    report.Parameters("OFFICE").Value = IIf(OFFICE_CD.SelectedValue & "" = "", "All", OFFICE_CD.SelectedValue)
                    ' The period text is assumed to be eight digits split as 4-2-2. For example,
                    ' "12345678" becomes "1234-56-78".
                    report.Parameters("PERIOD").Value = Mid(S_INV_YMD_FM.Text, 1, 4) & "-" & Mid(S_INV_YMD_FM.Text, 5, 2) & "-" & Mid(S_INV_YMD_FM.Text, 7, 2) & " ~ " &
                                                        Mid(S_INV_YMD_TO.Text, 1, 4) & "-" & Mid(S_INV_YMD_TO.Text, 5, 2) & "-" & Mid(S_INV_YMD_TO.Text, 7, 2)
                    ' Only a blank customer name yields "All"; the code alone is ignored.
                    report.Parameters("CUST").Value = IIf(Trim(S_CUST_NM.Text) = "", "All", "[" & S_CUST_CD.Text & "] " & S_CUST_NM.Text)
                    report.Parameters("AR_AP").Value = IIf(S_ARAP.SelectedValue & "" = "", "All", S_ARAP.Text)
                    report.Parameters("SLIP").Value = IIf(S_SLIP_YN.SelectedValue & "" = "", "All", S_SLIP_YN.Text)
                    report.Parameters("SALES").Value = IIf(Trim(S_SALES_NM.Text) <> "", S_SALES_NM.Text, "All")
                    report.Parameters("TITLE").Value = IIf(S_ARAP.SelectedValue & "" = "", "AR/AP", S_ARAP.Text) & " Detail List"

                End If
            End If

            ' Stops the preview from prompting for parameter values that are already filled in
            ' above.
            report.RequestParameters = False
            ' Bind the report to the data source.
            report.DataSource = Common.AdaptDataSourceForReport(ds)

            If Not report Is Nothing Then
                Using printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    printTool.ShowPreviewDialog()
                End Using
                ' The preview dialog is modal, so the report is disposed only after the user
                ' closes it.
                report.Dispose()
            End If
        Else
            MsgBox(drKeys("StatusMessage"))
        End If
    End Sub

    ''' <summary>
    ''' Defaults are set once, when the form loads.
    ''' </summary>
    Private Sub StlArap01L_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        setDefaultValues()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click

        ExcelData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub S_PRT_TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles S_PRT_TYPE.SelectedIndexChanged
        ' "S" shows the summary grid and hides the detail grid. An empty value leaves visibility
        ' unchanged, and any other value shows the detail grid.
        If S_PRT_TYPE.SelectedValue = "S" Then
            WG1.Visible = False
            DETAIL1.Visible = False

            WG2.Visible = True
            SUMMARY1.Visible = True
        Else
            If S_PRT_TYPE.SelectedValue = "" Then
                Return
            End If

            WG1.Visible = True
            DETAIL1.Visible = True

            WG2.Visible = False
            SUMMARY1.Visible = False
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        PrintData()
    End Sub
End Class
