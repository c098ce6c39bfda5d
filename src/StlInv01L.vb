' Runs a server search for the session office, shows the rows in a grid with a total of their
' local fare amounts, exports the grid to Excel, and opens a detail form for a double-clicked row.
' On load, lookup parameters and a seven-day date range are set. The search button sends the
' office code and the screen's dataset to the server asynchronously, and searchOnCompleted clears
' the view, checks the status row, binds the data and recomputes the total. A double-click picks
' one of three destination forms by customs code and service type, fills its fields through late
' binding and starts its search.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

Public Class StlInv01L

    '----------------------------------------------------------------------------------------------------
    '   Methods
    '----------------------------------------------------------------------------------------------------
    Private Sub setDefaultValues()
        '초기화 -----------------------------------------------------------------------

        POL_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Type, seaAir, ClientSessionOfficeInfo.CountryCode)
        ' POL_CD and POD_CD get the same string. For example, with SVC_TYPE set to "AIR" it reads
        ' Type:'POD',SeaAir:'A',Country: plus the office country code. It is built only at load,
        ' so a later change to SVC_TYPE does not rebuild it here.
        POD_CD.DataParams = String.Format("Type:'{0}',SeaAir:'{1}',Country:'{2}'", Type, seaAir, ClientSessionOfficeInfo.CountryCode)
        INS_USR.DataParams = String.Format("Office:'{0}'", ClientSessionInfo.OfficeCode)

        ' Six days back plus today gives a seven-day inclusive range: if today is the 10th, the
        ' range runs from the 4th to the 10th.
        DATE_FROM.Text = Now.AddDays(-6).ToString("yyyyMMdd")
        DATE_TO.Text = Now.ToString("yyyyMMdd")

        DATE_FROM.Focus()

    End Sub

    ''' <summary>
    ''' Returns "DLV" only when no service type is selected (empty value); any selection gives
    ''' "POD".
    ''' </summary>
    Private Function Type() As String

        If SVC_TYPE.SelectedValue = "" Then
            Return "DLV"
        Else
            Return "POD"
        End If

    End Function

    ''' <summary>
    ''' Only "AIR" maps to "A"; every other value, including empty, maps to "S".
    ''' </summary>
    Private Function seaAir() As String
        If SVC_TYPE.SelectedValue = "AIR" Then
            Return "A"
        Else
            Return "S"
        End If

    End Function

    Public Sub SearchData()
        ' The server receives the office code first and the dataset built from the screen's bound
        ' controls second.
        Dim params() As Object = {ClientSessionInfo.OfficeCode, ConvertToDataset()}
        Try
            ' The call returns at once and the result arrives in searchOnCompleted. The Catch sees
            ' only errors raised while starting the call; server-side errors come back through
            ' e.Error.
            WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlInv01L", "Search", params, AddressOf searchOnCompleted) '서버 호출
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub searchOnCompleted(ByVal sender As Object, ByVal e As WCF.SRBiz.MethodCallCompletedEventArgs)
        ' On a transport error the state is reset and the method exits before ClearView, so the
        ' previous grid contents stay visible.
        If e.Error IsNot Nothing Then MsgBox(e.Error.Message) : DataState = DataStates.Browsing : Exit Sub
        Dim rtnSet As DataSet = e.Result                        '서버 사이드에서 전송된 DataSet 수신
        ' Clearing happens before the status is checked, so a business-logic failure leaves the
        ' grid and total empty.
        ClearView(AppliedRangeTypes.DataMemberAttribute, WG1, T_FARE_LOC_AMT)           '조회시 화면 초기화
        ' Expects a KEY_VALUE_PAIRS table with at least one row in every reply.
        Dim checkRow As DataRow = rtnSet.Tables!KEY_VALUE_PAIRS.Rows(0)  'Default 서버 DataSet의 Key 와 Value로부터 수신된 값 확인

        If (checkRow!Status = "SUCCESS") Then       '서버조회가 정상적으로 수행되어 업무로직상의 성공이 판단됨.
            BindToDataset(rtnSet, "Data")           '화면바인딩 수신된 rtnSet은 디폴트 DataSet 방식이므로 다른 DataSet일 경우에는 메서드로 해당 DataSet을 지정. 
            ' Must follow binding, because the subtotal reads the rows now in GV1.
            Wg1Subtotal()
        Else                                        '서버조회에서 업무로직상의 오류가 판단됨, 클라이언트 경우 오류메세지를 출력한다.
            MsgBox(checkRow!StatusMessage)
        End If

        DataState = DataStates.Browsing             '화면 DataState를 논리적으로 수정
    End Sub

    ''' <summary>
    ''' Sums FARE_LOC_AMT over all grid rows and skips empty cells: rows of 100, "" and 25.5 give
    ''' 125.5. With no rows the total shows 0.
    ''' </summary>
    Private Sub Wg1Subtotal()
        Dim amt_h As Double = 0
        For i As Integer = 0 To GV1.RowCount - 1
            If GV1.GetRowCellValue(i, "FARE_LOC_AMT").ToString <> "" Then
                amt_h = amt_h + Convert.ToDouble(GV1.GetRowCellValue(i, "FARE_LOC_AMT"))
            End If
        Next i
        T_FARE_LOC_AMT.Text = amt_h.ToString
    End Sub

    Public Sub ExcelData()
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = CType(WG1.MainView, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Export runs only when the main view is a GridView and the user confirms a file name.
        If Not view Is Nothing Then
            If dlgSaveExcel.ShowDialog() = DialogResult.OK Then

                view.OptionsPrint.ExpandAllDetails = True   'Detail이 Grid로 표현되는 경우 엑셀에서 내역이 확장될 수 있도록 한다.
                view.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")

            End If
        End If

    End Sub

    '----------------------------------------------------------------------------------------------------
    '   Event Area
    '----------------------------------------------------------------------------------------------------
    Private Sub StlInv01L_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Search criteria get their defaults before the user can press Search.
        setDefaultValues()

    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        '엑셀 다운
        ExcelData()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        '조회수행  
        SearchData()

    End Sub

    ''' <summary>
    ''' Opens the named form through the MDI parent's main-form interface. Because wnd is Object,
    ''' field access and SearchData are resolved at run time. If NavigateTo returns Nothing, nothing
    ''' further happens.
    ''' </summary>
    Private Sub target_onLoad_Smci(ByVal frmName As String, ByVal invNo As String, ByVal Reqsvc As String)

        Dim target As CALRENOR.SC.UI.IMainForm = CType(Me.MdiParent, CALRENOR.SC.UI.IMainForm)
        Dim wnd As Object = target.NavigateTo(frmName, NavigatedWindowModes.Normal, True)

        If Not wnd Is Nothing Then

            wnd.S_INV_NO.Text = invNo
            wnd.S_REQ_SVC.SelectedValue = Reqsvc

            wnd.SearchData()

        End If
    End Sub

    ''' <summary>
    ''' The mbl argument carries the row's MBL_HBL_TYPE, and mngt carries its HBL_NO.
    ''' </summary>
    Private Sub target_onLoad_Etc(ByVal frmName As String, ByVal mbl As String, ByVal inv As String, ByVal mngt As String, ByVal svc As String)
        '목적 화면과 연결  
        Dim target As CALRENOR.SC.UI.IMainForm = CType(Me.MdiParent, CALRENOR.SC.UI.IMainForm)
        Dim wnd As Object = target.NavigateTo(frmName, NavigatedWindowModes.Normal, True)

        If Not wnd Is Nothing Then

            wnd.MBLHBL.Text = mbl
            wnd.INV_NO.Text = inv
            wnd.HBL_NO.Text = mngt
            wnd.SVC_TYPE.SelectedValue = svc

            ' The target form must expose MBLHBL, INV_NO, HBL_NO, SVC_TYPE and Search.
            wnd.Search()
        End If
    End Sub


    ''' <summary>
    ''' MblHbl carries the row's MBL_HBL_TYPE value into the target's MBLHBL field.
    ''' </summary>
    Private Sub target_onLoad(ByVal frmName As String, ByVal MblHbl As String, ByVal Hbl As String, ByVal Mbl As String, ByVal OrgnHbl As String, ByVal SrNo As String, ByVal Svc As String)
        '목적 화면과 연결  
        Dim target As CALRENOR.SC.UI.IMainForm = CType(Me.MdiParent, CALRENOR.SC.UI.IMainForm)
        Dim wnd As Object = target.NavigateTo(frmName, NavigatedWindowModes.Normal, True)

        If Not wnd Is Nothing Then

            wnd.MBLHBL.Text = MblHbl
            ' With no house number, the master number goes into HBL_NO and the SR number into
            ' ORGN_HBL_NO, so the target searches at master level.
            If Hbl <> "" Then '현재 화면에 House 영역없으므로 MBL 선 조회 => ""
                wnd.HBL_NO.Text = Hbl
                wnd.ORGN_HBL_NO.Text = OrgnHbl
            Else
                wnd.HBL_NO.Text = Mbl
                wnd.ORGN_HBL_NO.Text = SrNo
            End If
            wnd.SVC_TYPE.SelectedValue = Svc

            wnd.Search()
        End If
    End Sub

    ''' <summary>
    ''' The route depends first on the office customs code, then on the focused row's SVC_TYPE. The
    ''' target fields and search are set after navigation.
    ''' </summary>
    Private Sub GV1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GV1.DoubleClick
        '목적화면으로 이동후  조건 값 설정 및 조회 수행 
        If GV1.RowCount = 0 Then MsgBox("No Data.") : Exit Sub
        '-----------------------------------------------------------------------------------------------
        '세관코드가 WJAX 가 아닌 경우
        If ClientSessionOfficeInfo.CustomsCode <> "WJAX" Then

            '----------------------------------------------
            '1. 기본 로직
            '----------------------------------------------
            '  Invoice search 에서 Double click => Invoice 로
            '----------------------------------------------
            Dim invNo As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO")
            ' Non-WJAX offices always open StlInv31M with the invoice number and service type.
            Dim Reqsvc As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE")
            target_onLoad_Smci("StlInv31M", invNo, Reqsvc)

        Else
            '세관코드가 WJAX 인 경우

            If GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE") = "ETC" Then
                '----------------------------------------------
                '2. SERVICE = "ETC"
                '----------------------------------------------

                Dim mbl As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_HBL_TYPE")
                ' For ETC rows under WJAX, StlInv02M is opened with the type, invoice and house
                ' number.
                Dim invNo As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "INV_NO")
                Dim mngtNo As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO")
                Dim Reqsvc As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE")

                target_onLoad_Etc("StlInv02M", mbl, invNo, mngtNo, Reqsvc)
            Else

                '----------------------------------------------
                '3. WJAX 로직
                '----------------------------------------------
                '대상화면이 다른 화면이므로 화면 이동 후 조회조건을 임의로 설정 후 조회 수행
                Dim mbl As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_HBL_TYPE")
                ' All other WJAX rows open StlInv01M. Both master and house values are passed, and
                ' target_onLoad decides which pair to use from whether HBL_NO is empty.
                Dim hbl As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "HBL_NO")
                Dim Mbl_no As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "MBL_NO")
                Dim Orgn_hbl As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "ORGN_HBL_NO")
                Dim SR_NO As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SR_NO")
                Dim Svc As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "SVC_TYPE")

                target_onLoad("StlInv01M", mbl, hbl, Mbl_no, Orgn_hbl, SR_NO, Svc)

            End If

        End If

    End Sub
End Class
