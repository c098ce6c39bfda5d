' Drives a receivables and payables search screen that checks its criteria, calls a remote
' business service asynchronously and shows the returned data in two grids with column totals.
' SearchData sends the form's parameters to the "Search" method, and searchData_OnCompleted binds
' the result and calls getSubtotal. ExcelData exports one of the grids, chosen by the search type.
' PrintData either calls "Print" directly or first calls "SetSearchDate" on another service, and
' print_Summary then sends "Print" with that date result attached.
#Region "Imports..."
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.UI.SCControls

Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.WCF.SRBiz

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Imports CALRENOR.SC.App.Class_Common
#End Region

Partial Public Class StlArap01L
    Inherits CALRENOR.SC.UI.SCView

#Region "Private Functions"
    ''' <summary>
    ''' Restricts the sales-code lookup to the session's office. It fills the invoice range with the
    ''' last seven days up to today and sets the basic date to today, all as yyyyMMdd text. The
    ''' office selector stays editable only when the authorization type is "0".
    ''' </summary>
    Private Sub setDefaultValues()
        Me.S_SALES_CD.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)

        S_INV_YMD_FM.Text = Now.AddDays(-7).ToString("yyyyMMdd")
        S_INV_YMD_TO.Text = Now.Date.ToString("yyyyMMdd")
        S_BASIC_YMD.Text = Now.Date.ToString("yyyyMMdd")

        If ClientSessionInfo.AuthorizationType <> "0" Then
            Me.OFFICE_CD.Enabled = False
        End If

        S_INV_YMD_FM.Focus()
    End Sub

#End Region

#Region "Toolbar Control"

#Region "表示ボタン"
    ''' <summary>
    ''' Checks are made in order, and the first failure shows a message, focuses that control and
    ''' stops. An empty date-type selection is not rejected; it falls back to "I".
    ''' </summary>
    Public Sub SearchData()

        If S_INV_YMD_FM.Text = "" Then
            MsgBox("Please input Date!")
            S_INV_YMD_FM.Focus()
            Exit Sub
        End If

        If S_INV_YMD_TO.Text = "" Then
            MsgBox("Please input Date!")
            S_INV_YMD_TO.Focus()
            Exit Sub
        End If


        If S_BASIC_YMD.Text = "" Then
            MsgBox("Please input Date!")
            S_BASIC_YMD.Focus()
            Exit Sub
        End If


        If S_YMD_TYPE.SelectedValue = "" Then
            S_YMD_TYPE.SelectedValue = "I"
        End If


        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()
            Exit Sub
        End If


        ' The call returns before the service answers, so this Catch only sees errors raised while
        ' sending the request. Service errors arrive in the callback's e.Error.
        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap01L", "Search", ConvertToDataset(), AddressOf searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the Search call completes. WG1's rows are cleared before the status is checked, so
    ''' a failed search leaves that grid empty. The status comes from the first row of the
    ''' KEY_VALUE_PAIRS table. DataState moves to Display only on success.
    ''' </summary>
    Private Sub searchData_OnCompleted(ByVal sender As Object, ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)

        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim result As DataSet = e.Result
        DirectCast(WG1.DataSource, DataTable).Rows.Clear()

        Dim row As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)

        If row("Status") = "SUCCESS" Then
            BindToDataset(result, "Data")
            getSubtotal()
        Else
            MsgBox(row("StatusMessage"))
            Return
        End If

        DataState = DataStates.Display

    End Sub

    ''' <summary>
    ''' Adds up the amount columns of every row in GV1 and then GV2 and writes each sum to its text
    ''' box through VB's implicit number-to-text conversion. Only INV_LOC_AMT and TOT_LOC_AMT treat
    ''' DBNull as 0; the other columns go straight through CDbl. For example, INV_LOC_AMT values of
    ''' 100 and DBNull give a total of 100.
    ''' </summary>
    Private Sub getSubtotal()

        Dim tInvLocAmt As Double = 0
        Dim tInvFcurAmt As Double = 0
        Dim tRnpayFcurAmt As Double = 0
        Dim tRnpayLocAmt As Double = 0
        Dim tPendFcurAmt As Double = 0
        Dim tPendLocAmt As Double = 0

        For i As Integer = 0 To GV1.RowCount - 1
            tInvFcurAmt += CDbl(GV1.GetRowCellValue(i, "INV_FCUR_AMT"))
            tInvLocAmt += If(IsDBNull(GV1.GetRowCellValue(i, "INV_LOC_AMT")), 0, CDbl(GV1.GetRowCellValue(i, "INV_LOC_AMT")))
            tRnpayFcurAmt += CDbl(GV1.GetRowCellValue(i, "RNPAY_FCUR_AMT"))
            tRnpayLocAmt += CDbl(GV1.GetRowCellValue(i, "RNPAY_LOC_AMT"))
            tPendFcurAmt += CDbl(GV1.GetRowCellValue(i, "PEND_FCUR_AMT"))
            tPendLocAmt += CDbl(GV1.GetRowCellValue(i, "PEND_LOC_AMT"))
        Next

        TXT_INV_FCUR_AMT.Text = tInvFcurAmt
        TXT_INV_LOC_AMT.Text = tInvLocAmt
        TXT_RNPAY_FCUR_AMT.Text = tRnpayFcurAmt
        TXT_RNPAY_LOC_AMT.Text = tRnpayLocAmt
        TXT_PEND_FCUR_AMT.Text = tPendFcurAmt
        TXT_PEND_LOC_AMT.Text = tPendLocAmt


        ' The second grid's totals are worked out the same way, one accumulator for each
        ' foreign-currency and local column pair.
        Dim tTotFcurAmt As Double = 0
        Dim tTotLocAmt As Double = 0
        Dim tMon1FcurAmt As Double = 0
        Dim tMon1LocAmt As Double = 0
        Dim tMon3FcurAmt As Double = 0
        Dim tMon3LocAmt As Double = 0
        Dim tMon6FcurAmt As Double = 0
        Dim tMon6LocAmt As Double = 0
        Dim tMon12FcurAmt As Double = 0
        Dim tMon12LocAmt As Double = 0
        Dim tMon13FcurAmt As Double = 0
        Dim tMon13LocAmt As Double = 0

        For i As Integer = 0 To GV2.RowCount - 1
            tTotFcurAmt += CDbl(GV2.GetRowCellValue(i, "TOT_FCUR_AMT"))
            tTotLocAmt += If(IsDBNull(GV2.GetRowCellValue(i, "TOT_LOC_AMT")), 0, CDbl(GV2.GetRowCellValue(i, "TOT_LOC_AMT")))
            tMon1FcurAmt += CDbl(GV2.GetRowCellValue(i, "MON1_FCUR_AMT"))
            tMon1LocAmt += CDbl(GV2.GetRowCellValue(i, "MON1_LOC_AMT"))
            tMon3FcurAmt += CDbl(GV2.GetRowCellValue(i, "MON3_FCUR_AMT"))
            tMon3LocAmt += CDbl(GV2.GetRowCellValue(i, "MON3_LOC_AMT"))
            tMon6FcurAmt += CDbl(GV2.GetRowCellValue(i, "MON6_FCUR_AMT"))
            tMon6LocAmt += CDbl(GV2.GetRowCellValue(i, "MON6_LOC_AMT"))
            tMon12FcurAmt += CDbl(GV2.GetRowCellValue(i, "MON12_FCUR_AMT"))
            tMon12LocAmt += CDbl(GV2.GetRowCellValue(i, "MON12_LOC_AMT"))
            tMon13FcurAmt += CDbl(GV2.GetRowCellValue(i, "MON13_FCUR_AMT"))
            tMon13LocAmt += CDbl(GV2.GetRowCellValue(i, "MON13_LOC_AMT"))
        Next

        TXT_TOT_FCUR_AMT.Text = tTotFcurAmt
        TXT_TOT_LOC_AMT.Text = tTotLocAmt
        TXT_MON1_FCUR_AMT.Text = tMon1FcurAmt
        TXT_MON1_LOC_AMT.Text = tMon1LocAmt
        TXT_MON3_FCUR_AMT.Text = tMon3FcurAmt
        TXT_MON3_LOC_AMT.Text = tMon3LocAmt
        TXT_MON6_FCUR_AMT.Text = tMon6FcurAmt
        TXT_MON6_LOC_AMT.Text = tMon6LocAmt
        TXT_MON12_FCUR_AMT.Text = tMon12FcurAmt
        TXT_MON12_LOC_AMT.Text = tMon12LocAmt
        TXT_MON13_FCUR_AMT.Text = tMon13FcurAmt
        TXT_MON13_LOC_AMT.Text = tMon13LocAmt

    End Sub

#End Region

#Region "Excel Export"

    ''' <summary>
    ''' "D" and "B" both export WG1, and any other non-empty type exports WG2. ExpandAllDetails
    ''' makes the file include detail rows. Cancelling the save dialog exports nothing.
    ''' </summary>
    Public Sub ExcelData()

        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()

        Else

            Dim wGrid As WebGrid
            If S_PRT_TYPE.SelectedValue = "D" Then
                wGrid = WG1
            ElseIf S_PRT_TYPE.SelectedValue = "B" Then
                wGrid = WG1
            Else
                wGrid = WG2
            End If

            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = wGrid.MainView
            If Not view Is Nothing Then
                If dlgSaveExcel.ShowDialog() = DialogResult.OK Then
                    view.OptionsPrint.ExpandAllDetails = True
                    view.ExportToXls(dlgSaveExcel.FileName)
                    MsgBox("Save complete.")
                End If
            End If

        End If

    End Sub

#End Region
#End Region

#Region "帳票出力"

    ''' <summary>
    ''' When both the report type and the search type are "S", the print takes two steps:
    ''' "SetSearchDate" receives the end date, and print_Summary then sends "Print". Every other
    ''' combination sends "Print" at once with the form's parameters.
    ''' </summary>
    Public Sub PrintData()

        If S_RPT_TYPE.SelectedValue & "" = "" Then
            MsgBox("Please Select Search Type!")
            S_RPT_TYPE.Focus()
            Exit Sub
        End If

        Try
            If S_RPT_TYPE.SelectedValue = "S" AndAlso S_PRT_TYPE.SelectedValue = "S" Then
                WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.ActBal01L", "SetSearchDate", New Object() {S_INV_YMD_TO.Text}, AddressOf print_Summary)
            Else
                WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap01L", "Print", ConvertToDataset(), AddressOf print_OnCompleted)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the Print request from the form parameters plus the date result. When the status is
    ''' not SUCCESS, nothing is printed and the status message is shown.
    ''' </summary>
    Private Sub print_Summary(ByVal sender As Object, ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)

        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim result As DataSet = e.Result
        ' Builds a new parameter set from the form so that the date result can be added to it.
        Dim TmpResult As DataSet = ConvertToDataset()

        Dim row As DataRow = result.Tables("KEY_VALUE_PAIRS").Rows(0)

        If row("Status") = "SUCCESS" Then
            ' The table is copied because a DataTable that already belongs to one DataSet cannot
            ' be added to another. The rename lets "Print" receive the date result under the name
            ' "DATE".
            TmpResult.Tables.Add(result.Tables("KEY_VALUE_PAIRS").Copy())
            TmpResult.Tables("KEY_VALUE_PAIRS").TableName = "DATE"

            ' As in SearchData, this only catches failures while sending. The Print result is
            ' handled in print_OnCompleted.
            Try
                WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap01L", "Print", TmpResult, AddressOf print_OnCompleted)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            End Try
        Else
            MsgBox(row("StatusMessage"))
        End If

    End Sub
#End Region

End Class
