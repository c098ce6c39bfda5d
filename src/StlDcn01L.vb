' Lists settlement records for a date range and service type through an asynchronous call to the
' "CALRENOR.Biz.StlDcn01L" Search method, shows them in the WG1 grid and sums the fare columns
' into two total boxes. On load, setDefaultValues fills the lookup filters and dates; Search posts
' the request and searchData_OnCompleted binds the reply, then Wg1Subtotal totals it.
' Double-clicking a row opens a detail form and starts its search, and the Excel button exports
' the grid.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.UI.SCControls
Imports CALRENOR.SC.WCF
Imports DevExpress
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Public Class StlDcn01L
    Inherits SCView

#Region " Windows Form 디자이너에 의해 생성된 코드 "

    Public Sub New()
        MyBase.New()

        '이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        '필요한 경우 InitializeComponent() 호출 뒤에 초기화 코드를 추가합니다.

    End Sub
#End Region


    ''' <summary>
    ''' The port lookups are filtered by Type(), SeaAir() and the office country, so they reflect
    ''' SVC_TYPE as it is at load. The default range is seven days inclusive: on the 10th it runs
    ''' from the 4th to the 10th.
    ''' </summary>
    Private Sub setDefaultValues()
        POL_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Type(), SeaAir(), ClientSessionOfficeInfo.CountryCode)
        POD_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Type(), SeaAir(), ClientSessionOfficeInfo.CountryCode)
        INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)

        DATE_FROM.Text = Now.AddDays(-6).ToString("yyyyMMdd")
        DATE_TO.Text = Now.ToString("yyyyMMdd")

        DATE_FROM.Focus()
    End Sub

    ''' <summary>
    ''' An empty service selection gives "DLV"; any other value, including "AIR", gives "POD".
    ''' </summary>
    Private Function Type() As String
        If SVC_TYPE.SelectedValue = "" Then
            Return "DLV"
        Else
            Return "POD"
        End If
    End Function

    ''' <summary>
    ''' Only "AIR" gives "A"; every other value, including empty, gives "S".
    ''' </summary>
    Private Function SeaAir() As String
        If SVC_TYPE.SelectedValue = "AIR" Then
            Return "A"
        Else
            Return "S"
        End If
    End Function

    ''' <summary>
    ''' The call returns at once and the reply arrives in searchData_OnCompleted, so the Catch only
    ''' reports failures raised while starting the call.
    ''' </summary>
    Public Sub SearchData()
        Dim args As Object() = New Object(1) {}
        args(0) = ClientSessionInfo.OfficeCode
        args(1) = ConvertToDataset()

        Try
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlDcn01L", "Search", args, AddressOf searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On a transport error the grid and totals keep their old contents; otherwise the first row of
    ''' KEY_VALUE_PAIRS decides success.
    ''' </summary>
    Private Sub searchData_OnCompleted(ByVal sender As Object, ByVal e As SRBiz.MethodCallCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Return
        End If
        Dim ds As DataSet = e.Result : Dim dr As DataRow

        ' The grid and totals are cleared before the status is checked, so a failed search
        ' leaves an empty grid. WG1.DataSource must already be a DataTable.
        T_FARE_AMT.Text = "" : T_FARE_LOC_AMT.Text = "" : CType(WG1.DataSource, DataTable).Rows.Clear()
        dr = ds.Tables("KEY_VALUE_PAIRS").Rows(0)

        If dr("Status") = "SUCCESS" Then
            BindToDataset(ds, "Data")
            ' Totals are taken after binding so they cover the rows just loaded.
            Wg1Subtotal()
        Else
            MsgBox(dr("StatusMessage"))
            Return
        End If
        ' Browsing state is set only after a successful search.
        DataState = DataStates.Browsing
    End Sub

    ''' <summary>
    ''' Both totals are accumulated from the grid view rows together. A row adds to them only when
    ''' FARE_LOC_AMT is not empty, so a row with a fare but no local amount adds nothing to either
    ''' total.
    ''' </summary>
    Private Sub Wg1Subtotal()
        Dim fareAmt As Double = 0 : Dim fareLocAmt As Double = 0

        For row As Integer = 0 To bgv1.RowCount - 1
            If bgv1.GetRowCellValue(row, "FARE_LOC_AMT").ToString() <> "" Then
                fareAmt += Convert.ToDouble(bgv1.GetRowCellValue(row, "FARE_AMT"))
                fareLocAmt += Convert.ToDouble(bgv1.GetRowCellValue(row, "FARE_LOC_AMT"))
            End If
        Next

        T_FARE_AMT.Text = fareAmt.ToString()
        T_FARE_LOC_AMT.Text = fareLocAmt.ToString()
    End Sub

    Public Sub ExcelData()
        Dim view As GridView = WG1.MainView

        If Not view Is Nothing Then
            If dlgSaveExcel.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Detail rows are expanded so the export includes them; if the dialog is
                ' cancelled, nothing is written.
                view.OptionsPrint.ExpandAllDetails = True
                view.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    Private Sub StlDcn01L_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        setDefaultValues()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    ''' <summary>
    ''' Opens the named form through the MDI parent and sets its controls late-bound. Appending ""
    ''' turns Nothing into an empty string before the form's own search is started.
    ''' </summary>
    Private Sub target_onLoad(ByVal frmName As String, ByVal MblHbl As String, ByVal Mbl As String _
                              , ByVal SrNo As String, ByVal Svc As String)
        Dim parent As IMainForm = Me.MdiParent
        Dim fStlDcn01M As Object = parent.NavigateTo(frmName, NavigatedWindowModes.Normal, True)
        If Not fStlDcn01M Is Nothing Then
            fStlDcn01M.MBLHBL.Text = MblHbl & ""
            fStlDcn01M.SVC_TYPE.SelectedValue = Svc & ""
            fStlDcn01M.ORGN_HBL_NO.Text = Mbl & ""
            fStlDcn01M.HBL_NO.Text = SrNo & ""
            fStlDcn01M.btnSearch_Click(Me, EventArgs.Empty)
        End If
    End Sub
    Private Sub target_onLoad2(ByVal frmName As String, ByVal Svc As String, ByVal InvNo As String)
        Dim form As IMainForm = MdiParent
        ' This form opens as a popup and is searched by service and invoice number.
        Dim InvForm As Object = form.NavigateTo(frmName, NavigatedWindowModes.Popup, True)

        If Not InvForm Is Nothing Then
            InvForm.S_REQ_SVC.SelectedValue = Svc
            InvForm.S_INV_NO.Text = InvNo
            InvForm.SearchData()
        End If
    End Sub

    ''' <summary>
    ''' Offices whose customs code is "WJAX" open StlDcn01M using the focused row's B/L values; all
    ''' others open StlDcn31M by invoice number.
    ''' </summary>
    Private Sub WG1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgv1.DoubleClick

        If bgv1.RowCount = 0 Then
            MsgBox("No Data.")
            Exit Sub
        End If

        If ClientSessionOfficeInfo.CustomsCode = "WJAX" Then
            target_onLoad("StlDcn01M", bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "MBL_HBL_TYPE"), bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "MBL_NO") _
                          , bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "SR_NO"), bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "SVC_TYPE"))
        Else
            target_onLoad2("StlDcn31M", bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "SVC_TYPE"), bgv1.GetRowCellValue(bgv1.FocusedRowHandle, "INV_NO"))
        End If

    End Sub
End Class
