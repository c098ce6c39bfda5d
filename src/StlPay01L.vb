' Searches records for the current office through an asynchronous remote "Search" call, binds the
' returned "Data" table to the WG1 grid and shows the sum of its FARE_LOC_AMT column. On load the
' form fills the lookup parameters and a seven-day date range, and the buttons call SearchData and
' ExcelData. Results are handled in searchData_OnCompleted once the call finishes, so the grid and
' total change then rather than when SearchData returns. Double-clicking a row opens one of three
' detail screens, chosen by the office's customs code and the row's service type, fills in its
' keys and starts its search.
#Region " Imports "

Imports CALRENOR.SC
Imports CALRENOR.SC.UI

#End Region

Partial Public Class StlPay01L

#Region " Member Variables "
#End Region

#Region " Enums "
#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()
    End Sub

#End Region

#Region " Properties "
#End Region

#Region " Base Overrides "
#End Region

#Region " Event-Handlers "
#End Region

#Region " Public Methods "

    Public Sub SearchData()
        Dim searchParam(1) As Object
        searchParam(0) = ClientSessionInfo.OfficeCode
        ' The parameters are positional: the office code first, then the form's controls converted
        ' to a dataset.
        searchParam(1) = Me.ConvertToDataset()

        Try
            ' This call returns at once. The Try catches only failures raised while starting the
            ' call; errors from the call itself arrive in e.Error in the completion handler.
            WCF.WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlPay01L", "Search", searchParam, AddressOf searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub searchData_OnCompleted(ByVal sender As Object, ByVal e As WCF.SRBiz.MethodCallCompletedEventArgs)

        ' On error the grid and total keep their earlier contents, but DataState still goes back
        ' to Browsing.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Me.DataState = DataStates.Browsing
            Exit Sub
        End If

        Dim ds As DataSet = e.Result
        Dim statusRow As DataRow
        ' The old total and rows are cleared before binding so that new results never mix with old
        ' ones. This relies on the grid's DataSource already being a DataTable.
        Me.T_FARE_LOC_AMT.Text = ""
        CType(Me.WG1.DataSource, DataTable).Rows.Clear()

        ' The first row of KEY_VALUE_PAIRS carries the status, so a reply without that table or
        ' row throws here.
        statusRow = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        If statusRow.Item("Status") = "SUCCESS" Then
            Me.BindToDataset(ds, "Data")
            ' This must run after binding, because the subtotal reads the rows through GV1.
            Me.Wg1Subtotal()
        Else
            MsgBox(statusRow.Item("StatusMessage"))
        End If

        Me.DataState = DataStates.Browsing

    End Sub

    Private Sub Wg1Subtotal()
        Dim total As Double = 0
        Dim i As Integer

        For i = 0 To GV1.RowCount - 1
            ' Blank amounts are skipped, so the amounts 100, blank and 50.5 give a total of 150.5.
            If GV1.GetRowCellValue(i, "FARE_LOC_AMT").ToString <> "" Then
                total = total + Convert.ToDouble(GV1.GetRowCellValue(i, "FARE_LOC_AMT"))
            End If
        Next

        Me.T_FARE_LOC_AMT.Text = total.ToString

    End Sub

    Public Sub ExcelData()

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        Dim result As DialogResult

        view = Me.WG1.MainView

        If Not view Is Nothing Then
            result = Me.dlgSaveExcel.ShowDialog

            If result = DialogResult.OK Then
                ' Detail rows are expanded so that they are included in the exported file.
                view.OptionsPrint.ExpandAllDetails = True
                view.ExportToXls(Me.dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If

    End Sub
#End Region

#Region " Private Methods "

    Private Sub setDefaultValues()
        Me.POL_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Me.setType(), Me.setSeaAir(), ClientSessionOfficeInfo.CountryCode)
        Me.POD_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Me.setType(), Me.setSeaAir(), ClientSessionOfficeInfo.CountryCode)
        Me.INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)

        ' The range includes today and the six days before it; for example, the 10th gives a range
        ' from the 4th to the 10th, both written as yyyyMMdd.
        Me.DATE_FROM.Text = Now.AddDays(-6).ToString("yyyyMMdd")
        Me.DATE_TO.Text = Now.ToString("yyyyMMdd")

        Me.DATE_FROM.Focus()
    End Sub

    Private Function setType() As String

        ' An empty service type gives "DLV" and any other value gives "POD". The result feeds the
        ' POL_CD and POD_CD lookup parameters.
        If Me.SVC_TYPE.SelectedValue = "" Then
            Return "DLV"
        Else
            Return "POD"
        End If

    End Function

    Private Function setSeaAir() As String

        ' Only "AIR" maps to "A"; every other value, including an empty one, maps to "S".
        If Me.SVC_TYPE.SelectedValue = "AIR" Then
            Return "A"
        Else
            Return "S"
        End If

    End Function

#End Region

    Private Sub StlPay01L_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        setDefaultValues()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub GV1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GV1.DoubleClick
        If Me.GV1.RowCount = 0 Then
            MsgBox("No Data.")
            Exit Sub
        End If

        ' When the customs code is not "WJAX", every row opens StlPay31M. For "WJAX", ETC rows
        ' open StlPay02M and all other rows open StlPay01M.
        If ClientSessionOfficeInfo.CustomsCode <> "WJAX" Then
            Dim mf As IMainForm = Me.MdiParent
            Dim f As Object

            ' f is a late-bound Object, so control names such as S_INV_NO are resolved only at run
            ' time. A Nothing result from NavigateTo skips the hand-off.
            f = mf.NavigateTo("StlPay31M", NavigatedWindowModes.Normal, True)
            If f IsNot Nothing Then
                f.S_INV_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "INV_NO")
                f.S_REQ_SVC.SelectedValue = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SVC_TYPE")
                f.SearchData()
            End If

        Else
            If Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SVC_TYPE") = "ETC" Then
                Dim mf As IMainForm = Me.MdiParent
                Dim f As Object
                f = mf.NavigateTo("StlPay02M", NavigatedWindowModes.Normal, True)
                If f IsNot Nothing Then
                    f.MBLHBL.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "MBL_HBL_TYPE")
                    f.INV_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "INV_NO")
                    f.MNGT_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SR_NO")
                    f.SVC_TYPE.SelectedValue = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SVC_TYPE")
                    f.SearchData()
                End If
            Else
                Dim mf As IMainForm = Me.MdiParent
                Dim f As Object
                f = mf.NavigateTo("StlPay01M", NavigatedWindowModes.Normal, True)
                If f IsNot Nothing Then
                    f.SVC_TYPE.SelectedValue = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SVC_TYPE")
                    f.MBLHBL.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "MBL_HBL_TYPE")
                    ' For "M" rows, MBL_NO and SR_NO fill the origin and house fields; other rows
                    ' use their own ORGN_HBL_NO and HBL_NO values.
                    If Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "MBL_HBL_TYPE") = "M" Then
                        f.ORGN_HBL_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "MBL_NO")
                        f.HBL_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "SR_NO")
                    Else
                        f.ORGN_HBL_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "ORGN_HBL_NO")
                        f.HBL_NO.Text = Me.GV1.GetRowCellValue(Me.GV1.FocusedRowHandle, "HBL_NO")
                    End If
                    f.SearchData()
                End If
            End If
        End If
    End Sub

End Class
