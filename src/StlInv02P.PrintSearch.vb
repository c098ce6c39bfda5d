' Handles the printing and searching of an invoice list for the chosen service. Both paths check
' the form's inputs, turn the form into a dataset with ConvertToDataset, and call a named business
' method. Each reply carries a status row in its KEY_VALUE_PAIRS table. Printing runs
' asynchronously and builds a report preview in the completion callback. Searching runs
' synchronously, binds the result to the grid and fills the total fields from the grid view. The
' OTH1–OTH5 labels set by gridChangeInfo show up as report parameters in the detail layout.
Imports CALRENOR.SC.UI
Imports DevExpress.XtraGrid
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports CALRENOR.SC.WCF.SRBiz

Partial Public Class StlInv02P
    Inherits CALRENOR.SC.UI.SCView

    ''' <summary>
    ''' Checks the service, then the from date, then the to date, stopping at the first empty one
    ''' and focusing it. Unlike SearchData, both dates are always required here.
    ''' </summary>
    Public Overloads Sub PrintData()
        If REQ_SVC.SelectedValue = "" Then
            MsgBox("Please Service Select.")
            REQ_SVC.Focus()
            Exit Sub
        ElseIf FR_YMD.Text = "" Then
            MsgBox("Please Input From Date.")
            FR_YMD.Focus()
            Exit Sub
        ElseIf TO_YMD.Text = "" Then
            MsgBox("Please Input To Date.")
            TO_YMD.Focus()
            Exit Sub
        End If

        Dim args(0) As Object
        args(0) = Me.ConvertToDataset

        Try
            ' The report is built in print_OnCompleted once the call completes. This Catch only
            ' covers exceptions thrown while starting the call.
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlInv02P", "Print", args, AddressOf print_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the asynchronous Print call completes. It only proceeds when there is no transport
    ''' error and the first status row reads "SUCCESS".
    ''' </summary>
    Private Sub print_OnCompleted(ByVal sender As Object, ByVal e As MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        Dim kvp As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        If kvp("Status") = "SUCCESS" Then
            Dim rpt As New XtraReport

            ' A print type of "S" uses the summary layout with no parameters set. Any other value
            ' uses the detail layout, whose title, charge labels and local currency come from the
            ' current form.
            If Me.PRINT_TYPE.SelectedValue = "S" Then
                rpt.LoadLayout(Common.ReportPath & "STL\StlInv02P_S.repx")
            Else
                rpt.LoadLayout(Common.ReportPath & "STL\StlInv02P_D.repx")
                rpt.Parameters("TITLE").Value = "Invoice List (" & Me.REQ_SVC.Text & ")"
                rpt.Parameters("OTH1").Value = Me.OTH1.Text
                rpt.Parameters("OTH2").Value = Me.OTH2.Text
                rpt.Parameters("OTH3").Value = Me.OTH3.Text
                rpt.Parameters("OTH4").Value = Me.OTH4.Text
                rpt.Parameters("OTH5").Value = Me.OTH5.Text
                rpt.Parameters("LOC_CUR").Value = ClientSessionOfficeInfo.CurrencyCode
            End If

            rpt.DataSource = Common.AdaptDataSourceForReport(ds)
            ' Turning this off keeps the preview from asking the user for parameter values, since
            ' they were set above or are not used.
            rpt.RequestParameters = False
            ' ShowPreviewDialog is modal, so the report is disposed only after the user closes the
            ' preview.
            Using pt As ReportPrintTool = New ReportPrintTool(rpt)
                pt.ShowPreviewDialog()
            End Using
            rpt.Dispose()
        Else
            MsgBox(kvp("StatusMessage"))
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Requires a service, then either both invoice dates or a tax issue month. For example, a
    ''' blank FR_YMD with PRE_SLIP_YYMM = "202401" passes, but a blank FR_YMD with a blank month
    ''' stops here.
    ''' </summary>
    Public Overloads Sub SearchData()
        If REQ_SVC.SelectedValue = "" Then
            MsgBox("Please Service Select.")
            REQ_SVC.Focus()
            Exit Sub
        End If

        If ((Me.FR_YMD.Text = "") Or (Me.TO_YMD.Text = "")) Then
            If Me.PRE_SLIP_YYMM.Text = "" Then
                MsgBox("Invoice Date OR Tax Issue Month is required!")
                FR_YMD.Focus()
                Exit Sub
            End If
        End If

        Dim resultSet As DataSet
        Dim drkvp As DataRow

        ' The grid must already be bound to a DataTable for this cast. Because the rows are
        ' cleared before the call, a failed search leaves the grid empty instead of showing stale
        ' results.
        CType(Me.WG_AIR.DataSource, DataTable).Rows.Clear()
        Try
            resultSet = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlInv02P", "Search", Me.ConvertToDataset, False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        drkvp = resultSet.Tables("KEY_VALUE_PAIRS").Rows(0)
        If drkvp("Status") = "SUCCESS" Then
            If resultSet.Tables.Contains("Data.WG_AIR") = True Then
                ' The reply has no CHK or FARE_CHK columns, so they are added here. Each row is
                ' set to False so the check boxes start unchecked rather than DBNull.
                resultSet.Tables("Data.WG_AIR").Columns.Add(New DataColumn("CHK", GetType(Boolean)))
                resultSet.Tables("Data.WG_AIR").Columns.Add(New DataColumn("FARE_CHK", GetType(Boolean)))
                For i As Integer = 0 To resultSet.Tables("Data.WG_AIR").Rows.Count - 1
                    resultSet.Tables("Data.WG_AIR").Rows(i)("CHK") = False
                    resultSet.Tables("Data.WG_AIR").Rows(i)("FARE_CHK") = False
                Next
            End If

            ' The reply's tables are bound by the "Data" prefix, so "Data.WG_AIR" feeds the WG_AIR
            ' grid.
            Me.BindToDataset(resultSet, "Data")
        Else
            MsgBox(drkvp("StatusMessage"))
            Exit Sub
        End If

        Me.DataState = DataStates.Browsing
        Dim frt_amt As Double = 0.0
        Dim tot_amt As Double = 0.0
        Dim frt_loc_amt As Double = 0.0
        Dim oth1_amt As Double = 0.0
        Dim oth2_amt As Double = 0.0
        Dim oth3_amt As Double = 0.0
        Dim oth4_amt As Double = 0.0
        Dim oth5_amt As Double = 0.0
        Dim oth_amt As Double = 0.0
        Dim vat_amt As Double = 0.0
        Dim tot_loc_amt As Double = 0.0

        ' The totals walk the rows of the bgv_AIR view rather than the DataTable, so they follow
        ' whatever rows the view currently shows.
        For i As Integer = 0 To Me.bgv_AIR.RowCount - 1
            frt_amt += Me.bgv_AIR.GetRowCellValue(i, "FRT_AMT")
            tot_amt += Me.bgv_AIR.GetRowCellValue(i, "TOT_AMT")
            frt_loc_amt += Me.bgv_AIR.GetRowCellValue(i, "FRT_LOC_AMT")
            oth1_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH1_AMT")
            oth2_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH2_AMT")
            oth3_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH3_AMT")
            oth4_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH4_AMT")
            oth5_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH5_AMT")
            oth_amt += Me.bgv_AIR.GetRowCellValue(i, "OTH_AMT")
            vat_amt += Me.bgv_AIR.GetRowCellValue(i, "VAT_AMT")
            tot_loc_amt += Me.bgv_AIR.GetRowCellValue(i, "TOT_LOC_AMT")
        Next

        Me.T_FRT_AMT.Text = frt_amt
        Me.T_TOT_AMT.Text = tot_amt
        Me.T_FRT_LOC_AMT.Text = frt_loc_amt
        Me.T_OTH1_AMT.Text = oth1_amt
        Me.T_OTH2_AMT.Text = oth2_amt
        Me.T_OTH3_AMT.Text = oth3_amt
        Me.T_OTH4_AMT.Text = oth4_amt
        Me.T_OTH5_AMT.Text = oth5_amt
        Me.T_OTH_AMT.Text = oth_amt
        Me.T_VAT_AMT.Text = vat_amt
        Me.T_TOT_LOC_AMT.Text = tot_loc_amt

        If Me.bgv_AIR.RowCount > 0 Then
            ' The tax remark is taken from the first row only.
            Me.TAX_RMK.Text = Me.bgv_AIR.GetRowCellValue(0, "TAX_RMK").ToString
            ' Collapsing CRLF to LF and then expanding every LF to CRLF gives uniform line breaks.
            ' For example, "a\nb\r\nc" becomes "a\r\nb\r\nc" without doubling the existing CRLF.
            Me.TAX_RMK.Text = Me.TAX_RMK.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End If

    End Sub

    ''' <summary>
    ''' Sets the five extra-charge labels for the "SEA", "AIR" or "TMS" code. Any other code leaves
    ''' the labels as they were.
    ''' </summary>
    Private Sub gridChangeInfo(ByVal params As String)

        Select Case params
            Case "SEA"
                Me.OTH1.Text = "THC"
                Me.OTH2.Text = "WFG"
                Me.OTH3.Text = "DOC"
                Me.OTH4.Text = "CFS"
                Me.OTH5.Text = "CTX"
            Case "AIR"
                Me.OTH1.Text = "LTR"
                Me.OTH2.Text = "FSC"
                Me.OTH3.Text = ""
                Me.OTH4.Text = ""
                Me.OTH5.Text = ""
            Case "TMS"
                Me.OTH1.Text = ""
                Me.OTH2.Text = ""
                Me.OTH3.Text = ""
                Me.OTH4.Text = ""
                Me.OTH5.Text = ""
        End Select

    End Sub

End Class
