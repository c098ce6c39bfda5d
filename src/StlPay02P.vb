' Drives a payment-list screen. SearchData loads rows from the "Search" business method into two
' grids, ticks every detail row and totals the amounts. SaveData sends the ticked rows to "Save"
' and shows the returned group number. PrintData requests "Print" asynchronously and previews the
' result as a detail or summary report. Every server reply is a DataSet whose KEY_VALUE_PAIRS
' table's first row carries Status and StatusMessage; anything other than SUCCESS is shown to the
' user and ends the step. The DETAIL_SUMMARY choice decides both which grid is totalled and which
' report layout is loaded.
Imports System.Diagnostics

Imports CALRENOR.SC.UI
Imports CALRENOR.SC.UI.SCControls
Imports CALRENOR.SC.UI.SCControls.StripCollections

Imports CALRENOR.SC.App.Common
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.WCF.SRBiz

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Partial Public Class StlPay02P
    Inherits CALRENOR.SC.UI.SCView

#Region "Methods"
    ''' <summary>
    ''' Printing needs both dates, unlike searching, which also accepts the tax issue month alone.
    ''' The call returns at once, and the report is built in print_Oncompleted when the server
    ''' replies.
    ''' </summary>
    Public Sub PrintData()
        If FR_YMD.Text = "" Then
            MsgBox("Please Input From Date.")
            FR_YMD.Focus()
            Exit Sub
        End If
        If TO_YMD.Text = "" Then
            MsgBox("Please Input To Date.")
            TO_YMD.Focus()
            Exit Sub
        End If
        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlPay02P", "Print", ConvertToDataset, New EventHandler(Of MethodCallCompletedEventArgs)(AddressOf print_Oncompleted))
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the asynchronous Print call finishes. A transport error or a non-SUCCESS status
    ''' ends it with a message and no report.
    ''' </summary>
    Private Sub print_Oncompleted(ByVal sender As System.Object, ByVal e As MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result
        Dim kvp As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If kvp("Status") <> "SUCCESS" Then
            MsgBox(kvp("StatusMessage"))
            Exit Sub
        End If
        Dim report As New XtraReport
        ' Only the detail layout gets the office currency code through LOC_CUR.
        If DETAIL_SUMMARY.SelectedValue = "D" Then
            report.LoadLayout(ReportPath & "STL\StlPay02P_D.repx")
            report.Parameters("LOC_CUR").Value = ClientSessionOfficeInfo.CurrencyCode
        Else
            report.LoadLayout(ReportPath & "STL\StlPay02P_S.repx")
        End If
        ' With RequestParameters off, the preview opens straight away with the values set here
        ' instead of prompting for parameters.
        report.RequestParameters = False
        report.Parameters("COMPANY").Value = ClientSessionOfficeInfo.OfficeName
        report.Parameters("PERIOD").Value = dateFormat(FR_YMD.Text) + " ~ " + dateFormat(TO_YMD.Text)
        report.Parameters("TITLE").Value = "Payment List(" + REQ_SVC.Text + ")"
        report.DataSource = AdaptDataSourceForReport(ds)
        ' ShowPreviewDialog is modal, so the report is disposed only after the user closes the
        ' preview.
        Using printTool As New ReportPrintTool(report)
            printTool.ShowPreviewDialog()
        End Using
        report.Dispose()
    End Sub
    Public Sub SearchData()
        ' A search needs either both payment dates or the tax issue month. With either date blank
        ' and no month, it stops and puts the cursor in the From Date box.
        If FR_YMD.Text = "" Or TO_YMD.Text = "" Then
            If PRE_SLIP_YYMM.Text = "" Then
                MsgBox("Payment Date OR Tax Issue Month is required!")
                FR_YMD.Focus()
                Exit Sub
            End If
        End If

        ' Both grids are emptied before the call, so a failed search leaves them blank instead of
        ' showing rows from an earlier search.
        CType(WG1.DataSource, DataTable).Rows.Clear()
        CType(WG2.DataSource, DataTable).Rows.Clear()
        Dim ds As DataSet
        Try
            ds = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay02P", "Search", ConvertToDataset, False)
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim kvp As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If kvp("Status") = "SUCCESS" Then
            BindToDataset(ds, "Data")
            ' Every returned detail row starts ticked, so a save right after a search includes all
            ' rows unless the user unticks some.
            For i As Integer = 0 To GV1.RowCount - 1
                GV1.SetRowCellValue(i, "CHK_ALL", True)
            Next
            Wg1Subtotal()
        Else
            ' On a failed search the total boxes are zeroed to match the emptied grids.
            T_FRT_LOC_AMT.Text = 0
            T_OTH_AMT.Text = 0
            T_VAT_AMT.Text = 0
            T_AMT.Text = 0
            TF_AMT.Text = 0
            MsgBox(kvp("StatusMessage"))
            Exit Sub
        End If
        ' Only a successful search reaches this state change.
        DataState = DataStates.RowSelected
    End Sub
    ''' <summary>
    ''' Fills the five total boxes from the detail grid GV1 in D mode and from the summary grid GV2
    ''' otherwise. For example, two detail rows with FRT_LOC_AMT 100 and 250 put 350 in
    ''' T_FRT_LOC_AMT.
    ''' </summary>
    Private Sub Wg1Subtotal()
        Dim FRT_LOC_AMT As Double = 0
        Dim OTH_AMT As Double = 0
        Dim VAT_AMT As Double = 0
        Dim TOT_LOC_AMT As Double = 0
        Dim TOT_AMT As Double = 0
        If DETAIL_SUMMARY.SelectedValue = "D" Then
            For i As Integer = 0 To GV1.RowCount - 1
                FRT_LOC_AMT += GV1.GetRowCellValue(i, "FRT_LOC_AMT")
                OTH_AMT += GV1.GetRowCellValue(i, "OTH_AMT")
                ' A blank VAT counts as zero; any other value, negative ones included, is added as is.
                VAT_AMT += If(Convert.ToString(GV1.GetRowCellValue(i, "VAT_AMT")) = "", 0, GV1.GetRowCellValue(i, "VAT_AMT"))
                TOT_LOC_AMT += GV1.GetRowCellValue(i, "TOT_LOC_AMT")
                TOT_AMT += GV1.GetRowCellValue(i, "TOT_AMT")
            Next
        Else
            For i As Integer = 0 To GV2.RowCount - 1
                FRT_LOC_AMT += GV2.GetRowCellValue(i, "FRT_LOC_AMT")
                OTH_AMT += GV2.GetRowCellValue(i, "OTH_AMT")
                VAT_AMT += GV2.GetRowCellValue(i, "VAT_AMT")
                TOT_LOC_AMT += GV2.GetRowCellValue(i, "TOT_LOC_AMT")
                ' In summary mode the foreign total is reset on each row, so TF_AMT always shows
                ' 0.
                TOT_AMT = 0
            Next
        End If
        T_FRT_LOC_AMT.Text = FRT_LOC_AMT
        T_OTH_AMT.Text = OTH_AMT
        T_VAT_AMT.Text = VAT_AMT
        T_AMT.Text = TOT_LOC_AMT
        TF_AMT.Text = TOT_AMT
    End Sub
    ''' <summary>
    ''' Saves the ticked detail rows as one group. Before that it checks that no ticked row already
    ''' has a slip number, that all ticked rows share one customer and that none has PL_CONFIRM "N".
    ''' </summary>
    Public Sub SaveData()
        ' Ticked rows that are unchanged are marked Added, and unticked rows have their pending
        ' changes accepted. After this, only ticked rows remain as changes in the grid's data.
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "CHK_ALL") = True Then
                If GV1.GetDataRow(i).RowState = DataRowState.Unchanged Then
                    GV1.GetDataRow(i).SetAdded()
                End If
            Else
                GV1.GetDataRow(i).AcceptChanges()
            End If
        Next
        If Not ValidateActionDataLogic(ActionTypes.Save) Then Exit Sub

        If GV1.RowCount = 0 Then
            MsgBox("Select Check!")
            Exit Sub
        End If
        Dim ROW_CHK As Double = 0
        Dim NULL_ERR As Double = 0
        Dim CUST_ERR As Double = 0
        Dim CUST_BF As String = ""
        Dim CONF_ERR As Double = 0

        ' Checks stop at the first failing row, so at most one error counter becomes nonzero. For
        ' example, ticked rows with customers A, A, B set CUST_ERR on the third row.
        For g1RowIndex As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(g1RowIndex, "CHK_ALL") = True Then
                ROW_CHK += 1
                ' A ticked row that already has a slip number is rejected.
                If Not IsDBNull(GV1.GetRowCellValue(g1RowIndex, "SLIP_NO")) Then
                    NULL_ERR += 1
                    Exit For
                Else
                    If CUST_BF = "" Then
                        CUST_BF = GV1.GetRowCellValue(g1RowIndex, "CUST_CD")
                    Else
                        If CUST_BF <> GV1.GetRowCellValue(g1RowIndex, "CUST_CD") Then
                            CUST_ERR += 1
                            Exit For
                        End If
                    End If
                End If
                ' Rows with PL_CONFIRM "N" block the whole save.
                If GV1.GetRowCellValue(g1RowIndex, "PL_CONFIRM").ToString = "N" Then
                    CONF_ERR += 1
                    Exit For
                End If
            End If
        Next
        If ROW_CHK = 0 Then
            MsgBox("Please select at least one fare!")
            Exit Sub
        End If
        If NULL_ERR > 0 Then
            MsgBox("Slip no or Tax no exist. Process canceled!")
            Exit Sub
        End If
        If CUST_ERR > 0 Then
            MsgBox("Customer exists more than one. Processing canceled!")
            Exit Sub
        End If
        If CONF_ERR > 0 Then
            MsgBox("PL-Confirm 'NO' base cannot generate the Group Invoice.")
            Exit Sub
        End If
        Dim ds As DataSet
        ds = ConvertToDataset()
        Try
            ds = WCFBiz.Instance.MethodCall("CALRENOR.Biz.StlPay02P", "Save", ConvertToDataset, False)
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim kvp As DataRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)
        If kvp("Status") <> "SUCCESS" Then
            MsgBox(kvp("StatusMessage"))
            Exit Sub
        End If
        ' On success ReturnCode is shown as the group number. SearchData then reloads the grids
        ' and ticks every row again.
        INV_GRP_NO.Text = kvp("ReturnCode")
        MsgBox("Operation completed successfully.")
        DataState = DataStates.RowSelected
        SearchData()
    End Sub

#End Region
End Class
