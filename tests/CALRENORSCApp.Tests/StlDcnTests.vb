Imports System.IO
Imports System.Reflection
Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The D/C note screens StlDcn01L, StlDcn02P and StlDcn31M, run from the program's start, and the server rules they rest on.</summary>
Public Class StlDcnTests

    Private Shared Function Ctl(Of T As Control)(ByVal view As Form, ByVal name As String) As T
        Return CType(view.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Function Grid(ByVal view As Form, ByVal name As String) As GridView
        Return CType(Ctl(Of WebGrid)(view, name).MainView, GridView)
    End Function

    Private Shared Function Column(ByVal view As GridView, ByVal field As String) As String()
        Return Enumerable.Range(0, view.RowCount).Select(Function(i) Convert.ToString(view.GetRowCellValue(i, field))).ToArray()
    End Function

    Private Shared Sub Click(ByVal run As ProgramRun, ByVal view As Form, ByVal button As String)
        Ctl(Of CALRENOR.SC.UI.SCControls.Button)(view, button).PerformClick()
        run.Pump()
    End Sub

    Private Shared Function Number(ByVal view As Form, ByVal name As String) As Double
        Return CDbl(Ctl(Of Control)(view, name).Text)
    End Function

    ''' <summary>StlDcn02P searched on the invoice dates given.</summary>
    Private Shared Function Search02P(ByVal run As ProgramRun, ByVal fromYmd As String, ByVal toYmd As String) As StlDcn02P
        Dim view As StlDcn02P = run.Open(Of StlDcn02P)()
        Ctl(Of DateBox)(view, "FR_YMD").Text = fromYmd
        Ctl(Of DateBox)(view, "TO_YMD").Text = toYmd
        Click(run, view, "btnSearch")
        Return view
    End Function

    ''' <summary>StlDcn31M searched on service and note number.</summary>
    Private Shared Function Search31M(ByVal run As ProgramRun, ByVal svc As String, ByVal invNo As String) As StlDcn31M
        Dim view As StlDcn31M = run.Open(Of StlDcn31M)()
        view.S_REQ_SVC.SelectedValue = svc
        view.S_INV_NO.Text = invNo
        Click(run, view, "btnSearch")
        Return view
    End Function

    ''' <summary>The table a previewed report lists (its layout's DataMember).</summary>
    Private Shared Function Listed(ByVal report As DevExpress.XtraReports.UI.XtraReport) As DataTable
        Dim member As String = CStr(GetType(DevExpress.XtraReports.UI.XtraReport).GetField("DataMember", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(report))
        Return CType(report.DataSource, DataSet).Tables(member)
    End Function

    Private Shared Function Stored(ByVal table As String, ByVal key As Object) As DataRow
        CALRENOR.Biz.DataStore.Reload()
        Return CALRENOR.Biz.DataStore.Data.Tables(table).Rows.Find(key)
    End Function

#Region "StlDcn01L"
    <Fact>
    Public Sub StlDcn01L_Search_ListsTheOfficesNotesByCriteriaAndTotals()
        Using run As New ProgramRun()
            Dim view As StlDcn01L = run.Open(Of StlDcn01L)()
            Assert.Equal(Now.AddDays(-6).ToString("yyyyMMdd"), Ctl(Of DateBox)(view, "DATE_FROM").Text)
            Ctl(Of DateBox)(view, "DATE_FROM").Text = "20261201"
            Ctl(Of DateBox)(view, "DATE_TO").Text = "20261231"
            Click(run, view, "btnSearch")
            Assert.Equal({"DC2612001", "DC2612002", "DC2612005"}, Column(Grid(view, "WG1"), "INV_NO"))
            Assert.Equal({"70", "-80", "100"}, Column(Grid(view, "WG1"), "FARE_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            Assert.Equal(90, Number(view, "T_FARE_AMT"))
            Assert.Equal(136200, Number(view, "T_FARE_LOC_AMT"))
            Ctl(Of CodeBox)(view, "CUST_CD").Text = "A001"
            Ctl(Of ComboBox)(view, "SVC_TYPE").SelectedValue = "AIR"
            Click(run, view, "btnSearch")
            Assert.Equal({"DC2612002"}, Column(Grid(view, "WG1"), "INV_NO"))
            Assert.Equal(-110400, Number(view, "T_FARE_LOC_AMT"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn01L_Excel_WritesTheGridAsXls()
        Using run As New ProgramRun()
            Dim view As StlDcn01L = run.Open(Of StlDcn01L)()
            Ctl(Of DateBox)(view, "DATE_FROM").Text = "20250101"
            Click(run, view, "btnSearch")
            run.SaveAs = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
            Click(run, view, "btnExcel")
            Try
                Assert.Equal({"Save complete."}, run.Messages)
                Using stream As New FileStream(run.SaveAs, FileMode.Open, FileAccess.Read)
                    Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheetAt(0)
                    Dim col As Integer = sheet.GetRow(0).Cells.First(Function(c) c.StringCellValue = "D/C Note No").ColumnIndex
                    Assert.Equal(Column(Grid(view, "WG1"), "INV_NO"), Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(col).StringCellValue))
                    Assert.Equal(8, sheet.LastRowNum)
                End Using
            Finally
                File.Delete(run.SaveAs)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn01L_DoubleClick_OpensTheNoteOrTheWjaxScreen()
        Using run As New ProgramRun()
            Dim view As StlDcn01L = run.Open(Of StlDcn01L)()
            ClientSessionOfficeInfo.CustomsCode = "WJAX"
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl(Of WebGrid)(view, "WG1"), {EventArgs.Empty}) ' the empty grid
            Assert.Equal({"No Data."}, run.Messages)
            Ctl(Of DateBox)(view, "DATE_FROM").Text = "20261201"
            Click(run, view, "btnSearch")
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 0, "INV_NO", True)
            Assert.Single(run.Main.MdiChildren) ' StlDcn01M is not a screen of this program
            ClientSessionOfficeInfo.CustomsCode = ""
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 2, "INV_NO", True)
            Dim note As StlDcn31M = run.Main.MdiChildren.OfType(Of StlDcn31M)().Single()
            Assert.Equal("SEA", note.S_REQ_SVC.SelectedValue)
            Assert.Equal("DC2612005", Ctl(Of TextBox)(note, "INV_NO").Text)
            Assert.Equal(3, Grid(note, "WG2").RowCount)
            Assert.Equal({"No Data."}, run.Messages)
        End Using
    End Sub
#End Region

#Region "StlDcn02P"
    <Fact>
    Public Sub StlDcn02P_Load_SetsDefaultsCheckColumnsAndCiCaption()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = run.Open(Of StlDcn02P)()
            Assert.Equal({"", "", "", "D", ""}, {"REQ_SVC", "EX_IM_TYPE", "SLIP_YN", "REPORT_TYPE", "DR_CR"}.Select(Function(n) CStr(Ctl(Of ComboBox)(view, n).SelectedValue)))
            Assert.Equal(Now.ToString("yyyyMM") & "01", Ctl(Of DateBox)(view, "FR_YMD").Text)
            For Each gridName As String In {"WG1", "WG2"}
                Dim check = Grid(view, gridName).Columns("CHK_ALL")
                Assert.Equal("All", check.Caption)
                Assert.Equal(0, check.VisibleIndex)
            Next
            Assert.Equal("Invoice No", Grid(view, "WG1").Columns("CI_NO").Caption)
            Assert.False(Grid(view, "WG1").Columns("CI_NO").Visible)
        End Using
        Using run As New ProgramRun()
            ClientSessionOfficeInfo.CustomsCode = "SMCI"
            Dim view As StlDcn02P = run.Open(Of StlDcn02P)()
            Assert.Equal({"AIR", "E", "N", "D", "DR"}, {"REQ_SVC", "EX_IM_TYPE", "SLIP_YN", "REPORT_TYPE", "DR_CR"}.Select(Function(n) CStr(Ctl(Of ComboBox)(view, n).SelectedValue)))
            Assert.Equal("C/I No", Grid(view, "WG1").Columns("CI_NO").Caption)
            Assert.True(Grid(view, "WG1").Columns("CI_NO").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Search_ListsNotesPartnersAndCurrenciesAllTicked()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261101", "20261231")
            Dim wg1 As GridView = Grid(view, "WG1")
            Assert.Equal({"DC2611001", "DC2611002", "DC2612001", "DC2612002", "DC2612005"}, Column(wg1, "INV_NO"))
            Assert.Equal({"35", "70", "20", "-80", "100"}, Column(wg1, "BALANCE").Select(Function(v) CDec(v).ToString("0.##")))
            Assert.Equal({"True", "True", "True", "True", "True"}, Column(wg1, "CHK_ALL"))
            Assert.Contains("Balance: 145.00", Ctl(Of WebGrid)(view, "WG1").Controls(1).Text)
            Assert.Equal({"A002", "A001"}, Column(Grid(view, "WG2"), "CUST_CD"))
            Assert.Equal({"205", "-60"}, Column(Grid(view, "WG2"), "BALANCE").Select(Function(v) CDec(v).ToString("0.##")))
            Assert.Equal({"True", "True"}, Column(Grid(view, "WG2"), "CHK_ALL"))
            Assert.Equal({"EUR", "USD"}, Column(Grid(view, "WG3"), "CURR_CD"))
            Ctl(Of ComboBox)(view, "REPORT_TYPE").SelectedValue = "S"
            Ctl(Of ComboBox)(view, "SLIP_YN").SelectedValue = "N"
            Ctl(Of ComboBox)(view, "DR_CR").SelectedValue = "DR"
            Click(run, view, "btnSearch")
            Assert.True(Ctl(Of WebGrid)(view, "WG2").Visible)
            Assert.False(Ctl(Of WebGrid)(view, "WG1").Visible)
            Assert.Equal({"DC2611001", "DC2611002", "DC2612001", "DC2612005"}, Column(wg1, "INV_NO"))
            Ctl(Of DateBox)(view, "FR_YMD").Text = ""
            Click(run, view, "btnSearch")
            Assert.Equal({"Invoice Date OR Tax Issue Month is required!"}, run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Print_PreviewsTheDetailOrSummaryLayout()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261101", "20261231")
            Click(run, view, "btnPrint")
            Ctl(Of ComboBox)(view, "REPORT_TYPE").SelectedValue = "S"
            Click(run, view, "btnPrint")
            Assert.Equal(2, run.Previews.Count)
            Assert.Equal("WG1", Listed(run.Previews(0)).TableName)
            Assert.Equal(5, Listed(run.Previews(0)).Rows.Count)
            Assert.Equal({"A002", "A001"}, Listed(run.Previews(1)).Rows.Cast(Of DataRow)().Select(Function(r) r("CUST_CD")))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Excel_WritesWG1AsXls()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261101", "20261231")
            run.SaveAs = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xls")
            Click(run, view, "btnExcel")
            Try
                Assert.Equal({"Save complete."}, run.Messages)
                Using stream As New FileStream(run.SaveAs, FileMode.Open, FileAccess.Read)
                    Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheetAt(0)
                    Dim col As Integer = sheet.GetRow(0).Cells.First(Function(c) c.StringCellValue = "Balance").ColumnIndex
                    Assert.Equal({35.0, 70, 20, -80, 100}, Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(col).NumericCellValue))
                End Using
            Finally
                File.Delete(run.SaveAs)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_GroupNoCreate_GroupsTheTickedNoteAndSearchesIt()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261201", "20261231")
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 1, "CHK_ALL")
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 2, "CHK_ALL")
            Click(run, view, "btnSave")
            Dim groupNo As String = Ctl(Of TextBox)(view, "INV_GRP_NO").Text
            Assert.Matches("^GR\d{7}$", groupNo)
            Assert.Equal({"Operation completed successfully."}, run.Messages)
            Assert.Equal({"DC2612001"}, Column(Grid(view, "WG1"), "INV_NO"))
            Assert.Equal({groupNo}, Column(Grid(view, "WG1"), "INV_GRP_NO"))
            Assert.Equal(groupNo, Stored("INVOICE", "DC2612001")("INV_GRP_NO"))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_GroupNoCreate_RefusesSlipPartnersPlConfirmGroupAndNothing()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261201", "20261231")
            Click(run, view, "btnSave") ' DC2612001 then DC2612002, PL-confirm N
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 1, "CHK_ALL")
            Click(run, view, "btnSave") ' DC2612001 (A001) and DC2612005 (A002)
            For i As Integer = 0 To 2 Step 2
                run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), i, "CHK_ALL")
            Next
            Click(run, view, "btnSave")
            Search02P(run, "20261101", "20261130")
            Click(run, view, "btnSave")
            Search02P(run, "20251001", "20251031")
            Click(run, view, "btnSave")
            Assert.Equal({"PL-Confirm 'NO' base cannot generate the Group Invoice.", "Customer exists more than one. Processing canceled!",
                          "Please select at least one fare!", "Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked.",
                          "Slip no or Tax no exist. Process canceled!"}, run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_GroupNoDelete_UngroupsTheTickedNotes()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261101", "20261130")
            Assert.Equal({"GR2611003", "GR2611003"}, Column(Grid(view, "WG1"), "INV_GRP_NO"))
            Click(run, view, "btnDelete")
            Assert.Equal({"Do you want to delete?", "Operation completed successfully."}, run.Messages)
            Assert.Equal({"", ""}, Column(Grid(view, "WG1"), "INV_GRP_NO"))
            Assert.True(IsDBNull(Stored("INVOICE", "DC2611002")("INV_GRP_NO")))
            Search02P(run, "20261201", "20261231")
            Click(run, view, "btnDelete")
            Assert.Equal("Group invoice does not exist.", run.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_ColumnsReportTypeDoubleClickAndSlip()
        Using run As New ProgramRun()
            Dim view As StlDcn02P = Search02P(run, "20261201", "20261231")
            Dim shpr As CheckBox = Ctl(Of CheckBox)(view, "SHPR")
            shpr.Checked = True
            Assert.True(Grid(view, "WG1").Columns("SHPR").Visible)
            shpr.Checked = False
            Assert.False(Grid(view, "WG1").Columns("SHPR").Visible)
            Ctl(Of CheckBox)(view, "PIC_CD").Checked = True
            Assert.True(Grid(view, "WG1").Columns("PIC_NM").Visible)
            Ctl(Of ComboBox)(view, "REPORT_TYPE").SelectedValue = "S"
            Assert.True(Ctl(Of WebGrid)(view, "WG2").Visible)
            Ctl(Of ComboBox)(view, "REPORT_TYPE").SelectedValue = "D"
            Assert.True(Ctl(Of WebGrid)(view, "WG1").Visible)
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 1, "INV_NO", True)
            Dim note As StlDcn31M = run.Main.MdiChildren.OfType(Of StlDcn31M)().Single()
            Assert.Equal({"DC2612002"}, Column(Grid(note, "WG1"), "INV_NO"))
            Assert.Equal("CREDIT", Ctl(Of Label)(note, "lblBalance").Text)
            Ctl(Of TextBox)(view, "INV_GRP_NO").Text = "GR2611003"
            Click(run, view, "btnSlip") ' OvsSlp01M is not a screen of this program
            Assert.Equal(2, run.Main.MdiChildren.Length)
            Assert.Empty(run.Messages)
        End Using
    End Sub
#End Region

#Region "StlDcn31M"
    <Fact>
    Public Sub StlDcn31M_Search_ShowsTheFirstNoteThenTheClickedOne()
        Using run As New ProgramRun()
            Dim view As StlDcn31M = Search31M(run, "SEA", "")
            Assert.Equal({"DC2510001", "DC2607001", "DC2611002", "DC2612001", "DC2612005"}, Column(Grid(view, "WG1"), "INV_NO"))
            Assert.Equal("DC2510001", Ctl(Of TextBox)(view, "INV_NO").Text)
            run.ClickCell(Ctl(Of WebGrid)(view, "WG1"), 3, "INV_NO")
            Assert.Equal("DC2612001", Ctl(Of TextBox)(view, "INV_NO").Text)
            Assert.Equal("John Smith", Ctl(Of TextBox)(view, "CUST_PIC_NM").Text)
            Assert.Equal("202612", Ctl(Of MaskedTextBox)(view, "PRE_SLIP_YYMM").Text)
            Assert.Equal({"48", "49", "50"}, Column(Grid(view, "WG2"), "FARE_SEQ"))
            Assert.Equal({"True", "True", "True"}, Column(Grid(view, "WG2"), "CHK"))
            Assert.Equal({130.0, 60, 70, 96600}, {"T_DR_AMT", "T_CR_AMT", "T_BAL_AMT", "T_BAL_LOC_AMT"}.Select(Function(n) Number(view, n)))
            Assert.Equal("DEBIT", Ctl(Of Label)(view, "lblBalance").Text)
            Assert.Equal(System.Drawing.Color.Blue, Ctl(Of Label)(view, "lblBalance").ForeColor)
            run.ClickCell(Ctl(Of WebGrid)(view, "WG2"), 1, "CHK")
            Assert.Equal({"True", "False", "True"}, Column(Grid(view, "WG2"), "CHK"))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Save_StoresTheHeaderAndKeepsTheTickedLines()
        Using run As New ProgramRun()
            Dim view As StlDcn31M = Search31M(run, "SEA", "DC2612005")
            run.ClickCell(Ctl(Of WebGrid)(view, "WG2"), 1, "CHK")
            Ctl(Of TextBox)(view, "PTN_INV_NO").Text = "ET-26-2400"
            Click(run, view, "btnSave")
            Assert.Equal({"Do you want to save?", "Operation completed successfully."}, run.Messages)
            Assert.Equal({"501", "503"}, Column(Grid(view, "WG2"), "FARE_SEQ"))
            Assert.Equal("ET-26-2400", Ctl(Of TextBox)(view, "PTN_INV_NO").Text)
            Assert.Equal(70, Number(view, "T_BAL_AMT"))
            Assert.True(IsDBNull(Stored("FARE", 502)("INV_NO")))
            Search31M(run, "SEA", "DC2612001")
            Click(run, view, "btnSave")
            Assert.Equal("PL-Confirm 'YES' can not be saved.", run.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Delete_DeletesTheNoteAndFreesItsLines()
        Using run As New ProgramRun()
            Dim view As StlDcn31M = Search31M(run, "SEA", "DC2612001")
            Click(run, view, "btnDelete")
            Assert.Equal({"PL-Confirm 'YES' can not be deleted."}, run.Messages)
            Search31M(run, "AIR", "DC2612002")
            Click(run, view, "btnDelete")
            Assert.Equal({"Do you want to delete?", "Operation completed successfully."}, run.Messages.Skip(1))
            Assert.Equal(0, Grid(view, "WG1").RowCount)
            Assert.Null(Stored("INVOICE", "DC2612002"))
            Assert.True(IsDBNull(Stored("FARE", 61)("INV_NO")))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Print_PreviewsTheServicesLayoutTitledDebitOrCredit()
        Using run As New ProgramRun()
            Dim view As StlDcn31M = Search31M(run, "AIR", "DC2612002")
            Click(run, view, "btnPrint")
            Search31M(run, "SEA", "DC2612001")
            Click(run, view, "btnPrint")
            Assert.Equal({"CREDIT", "DEBIT"}, run.Previews.Select(Function(p) p.Parameters("TITLE").Value))
            Assert.Equal({"DC2612002", "DC2612001"}, run.Previews.Select(Function(p) CType(p.DataSource, DataSet).Tables("HEAD").Rows(0)("INV_NO")))
            Assert.Equal({"HDL,PSH", "HDL,DOC,PSH"}, run.Previews.Select(Function(p) String.Join(",", Listed(p).Rows.Cast(Of DataRow)().Select(Function(r) r("FARE_CD")))))
        End Using
    End Sub
#End Region

#Region "Server rules"
    ''' <summary>A request: table Data with the given control values (name, value, name, value ...).</summary>
    Private Shared Function Request(ByVal ParamArray values() As String) As DataSet
        Dim ds As New DataSet()
        Dim data As DataTable = ds.Tables.Add("Data")
        Dim row As DataRow = data.Rows.Add()
        For i As Integer = 0 To values.Length - 1 Step 2
            data.Columns.Add(values(i))
            row(values(i)) = values(i + 1)
        Next
        Return ds
    End Function

    ''' <summary>A request whose WG1 holds these notes, ticked (CHK_ALL) as the screen sends them.</summary>
    Private Shared Function Ticked(ByVal ParamArray invNos() As String) As DataSet
        Dim ds As DataSet = Request()
        Dim wg1 As DataTable = ds.Tables.Add("WG1")
        wg1.Columns.Add("INV_NO") : wg1.Columns.Add("CHK_ALL", GetType(Boolean))
        For Each invNo As String In invNos
            wg1.Rows.Add(invNo, True)
        Next
        Return ds
    End Function

    Private Shared Function Status(ByVal reply As DataSet) As String
        Dim row As DataRow = reply.Tables("KEY_VALUE_PAIRS").Rows(0)
        Return row("Status") & ": " & row("StatusMessage")
    End Function

    Private Shared Function Notes(ByVal reply As DataSet) As String()
        Return reply.Tables("Data.WG1").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("INV_NO"))).ToArray()
    End Function

    <Fact>
    Public Sub Server_StatementBalancesAndFilters()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlDcn02P()
            Dim all As DataTable = server.Search(Request("FR_YMD", "20250101", "TO_YMD", "20261231")).Tables("Data.WG1")
            Dim amounts As Func(Of String, Decimal()) = Function(invNo) {"DEBIT", "CREDIT", "RNPAY_AMT", "BALANCE"}.Select(Function(c) CDec(all.Select("INV_NO = '" & invNo & "'")(0)(c))).ToArray()
            Assert.Equal({200D, 80D, 120D, 0D}, amounts("DC2510001"))   ' debit note fully received
            Assert.Equal({50D, 300D, 100D, -150D}, amounts("DC2603001")) ' credit note partly paid
            Assert.Equal({130D, 60D, 50D, 20D}, amounts("DC2612001"))   ' debit note partly received
            Assert.Equal(8, all.Rows.Count) ' the session office's (SEL) notes only
            Assert.DoesNotContain("DC2510001", Notes(server.Search(Request("FR_YMD", "20250101", "TO_YMD", "20261231", "UNSTLE_TYPE", "Y"))))
            Assert.Equal({"DC2603001", "DC2612002"}, Notes(server.Search(Request("FR_YMD", "20250101", "TO_YMD", "20261231", "DR_CR", "CR"))))
            Assert.Equal({"DC2510001", "DC2603001", "DC2607001"}, Notes(server.Search(Request("FR_YMD", "20250101", "TO_YMD", "20261231", "SLIP_YN", "Y"))))
            Assert.Equal({"DC2611001", "DC2611002"}, Notes(server.Search(Request("PRE_SLIP_YYMM", "202611", "SHPR", "Y"))))
            Assert.Equal({"DC2603001", "DC2612002"}, Notes(server.Search(Request("CUST_CD", "A001", "REQ_SVC", "AIR"))))
            Assert.Equal({"DC2612002"}, Notes(New CALRENOR.Biz.StlDcn01L().Search("SEL", Request("PTN_INV_NO", "1212", "POD_CD", "USLAX"))))
            Assert.Equal({"DC2612003"}, Notes(New CALRENOR.Biz.StlDcn01L().Search("JAX", Request())))
        End Using
    End Sub

    <Fact>
    Public Sub Server_GroupNumbersAreGivenOnlyToFreeConfirmedNotesOfOnePartner()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlDcn02P()
            Assert.Equal({"ERROR: Please select at least one fare!", "ERROR: Slip no or Tax no exist. Process canceled!",
                          "ERROR: Customer exists more than one. Processing canceled!", "ERROR: PL-Confirm 'NO' base cannot generate the Group Invoice.",
                          "ERROR: Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked."},
                         {Ticked(), Ticked("DC2510001"), Ticked("DC2612001", "DC2612005"), Ticked("DC2612002"), Ticked("DC2611001")}.Select(Function(r) Status(server.Save("", r))))
            Dim saved As DataSet = server.Save("", Ticked("DC2612001"))
            Dim groupNo As String = CStr(saved.Tables("KEY_VALUE_PAIRS").Rows(0)("ReturnCode"))
            Assert.Equal("GR" & Today.ToString("yyMM") & "001", groupNo)
            Assert.Equal(groupNo, Stored("INVOICE", "DC2612001")("INV_GRP_NO"))
            Assert.Equal("ERROR: Group invoice does not exist.", Status(server.Delete(Ticked("DC2612001", "DC2612002"))))
            Assert.Equal("SUCCESS: Operation completed successfully.", Status(server.Delete(Ticked("DC2612001"))))
            Assert.True(IsDBNull(Stored("INVOICE", "DC2612001")("INV_GRP_NO")))
        End Using
    End Sub

    <Fact>
    Public Sub Server_NoteSaveRefusesSlipPlConfirmAndOtherLines()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlDcn31M()
            Dim check As Func(Of String, Integer, String) = Function(invNo, fareSeq)
                                                                 Dim ds As DataSet = Request("INV_NO", invNo)
                                                                 ds.Tables.Add("WG2").Columns.Add("FARE_SEQ")
                                                                 ds.Tables("WG2").Rows.Add(fareSeq)
                                                                 Return Status(server.Save("Q", ds))
                                                             End Function
            Assert.Equal("ERROR: Slip No is already exist! (SL2603003)", check("DC2603001", 15))
            Assert.Equal("ERROR: PL-Confirm 'YES' can not be saved.", check("DC2612001", 48))
            Assert.Equal("ERROR: Freight 48 is not on D/C note DC2612005.", check("DC2612005", 48))
            Assert.Equal("SUCCESS: ", check("DC2612005", 503))
            Assert.Equal({"503"}, CALRENOR.Biz.DataStore.Data.Tables("FARE").Select("INV_NO = 'DC2612005'").Select(Function(r) r("FARE_SEQ").ToString()))
            Assert.Equal("ERROR: PL-Confirm 'YES' can not be deleted.", Status(server.Delete(Request("INV_NO", "DC2612001"))))
        End Using
    End Sub
#End Region

End Class
