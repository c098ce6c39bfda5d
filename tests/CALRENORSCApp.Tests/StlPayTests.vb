Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The payment screens StlPay01L, StlPay02P, StlPay31M, run from the program's start, and the server rules they rest on.</summary>
Public Class StlPayTests

#Region "Helpers"
    Private Shared Function OpenList(ByVal run As ProgramRun) As StlPay02P
        Return run.Open(Of StlPay02P)("FR_YMD", "20261201", "TO_YMD", "20261214")
    End Function
#End Region

#Region "StlPay01L"
    <Fact>
    Public Sub Pay01L_Search_ListsTheOfficesPaymentsAndTotalsThem()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)("DATE_FROM", "20261201", "DATE_TO", "20261214")
            run.Click(screen, "btnSearch")
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal({"PY2612005", "PY2612001", "PY2612002", "PY2612006", "PY2612003"}, Column(gv, "INV_NO"))
            Assert.Equal({"522000", "4195200", "3508825", "625600", "260000"}, Column(gv, "FARE_LOC_AMT"))
            Assert.Equal(9111625.0, Number(screen, "T_FARE_LOC_AMT"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay01L_Excel_WritesTheGrid()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)("DATE_FROM", "20261201")
            run.Click(screen, "btnSearch")
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            Assert.Equal(1 + 5, sheet.PhysicalNumberOfRows)
        End Using
    End Sub

    <Fact>
    Public Sub Pay01L_DoubleClick_OpensThePayment()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)()
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            run.ClickCell(grid, -1, "", True) ' a double-click below the (no) rows
            Assert.Equal({"No Data."}, run.Messages)

            Ctl(Of DateBox)(screen, "DATE_FROM").Text = "20261201"
            run.Click(screen, "btnSearch")
            run.ClickCell(grid, 1, "INV_NO", True)
            Dim pay As StlPay31M = Assert.IsType(Of StlPay31M)(run.Main.ActiveMdiChild)
            Assert.Equal("SEA", pay.S_REQ_SVC.SelectedValue)
            Assert.Equal("PY2612001", Ctl(Of TextBox)(pay, "INV_NO").Text)
            Assert.Equal(2, View(pay, "WG2").RowCount)

            ClientSessionOfficeInfo.CustomsCode = "WJAX" ' hands on to StlPay01M / StlPay02M, not part of this program
            Try
                run.ClickCell(grid, 0, "INV_NO", True)
                Assert.Equal(2, run.Main.MdiChildren.Length)
                Assert.Equal("PY2612001", Ctl(Of TextBox)(pay, "INV_NO").Text)
            Finally
                ClientSessionOfficeInfo.CustomsCode = ""
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Pay01L_Server_FiltersByEveryCriterion()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlPay01L()
            Dim search = Function(office As String, pairs() As String) Rows(server.Search(office, Request(pairs)).Tables("Data.WG1"), "INV_NO")
            Assert.Equal({"PY2612004"}, search("JAX", {"DATE_FROM", "20261201"}))
            Assert.Equal({"PY2612005", "PY2612002"}, search("SEL", {"DATE_FROM", "20261201", "SVC_TYPE", "AIR"}))
            Assert.Equal({"PY2607001"}, search("SEL", {"ORGN_HBL_NO", "SSS2607"}))
            Assert.Equal({"PY2611001", "PY2611002"}, search("SEL", {"PRE_SLIP_YYMM", "202611"}))
            Assert.Equal({"PY2612001", "PY2612006"}, search("SEL", {"MBL_NO", "HDMU5111222", "POD_CD", "USLAX"}))
            Assert.Equal({"PY2612006"}, search("SEL", {"CUST_CD", "P002", "DATE_FROM", "20261201", "DATE_TO", "20261212", "PTN_INV_NO", "HJT"}))
            Dim row As DataRow = server.Search("SEL", Request("INV_NO", "PY2612003")).Tables("Data.WG1").Rows(0)
            Assert.True(IsDBNull(row("SLIP_NO")))
            Assert.Equal({"TX2612002", "SEA", "H", "ETG2611088"}, {"TAX_BILL_NO", "SVC_TYPE", "MBL_HBL_TYPE", "ORGN_HBL_NO"}.Select(Function(n) CStr(row(n))))
        End Using
    End Sub
#End Region

#Region "StlPay02P"
    <Fact>
    Public Sub Pay02P_Load_AddsTheCheckColumnAndDefaults()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = run.Open(Of StlPay02P)()
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal("All", gv.Columns("CHK_ALL").Caption)
            Assert.True(CType(Ctl(Of WebGrid)(screen, "WG1").DataSource, DataTable).Columns.Contains("CHK_ALL"))
            Assert.Equal(Now.ToString("yyyyMM") & "01", Ctl(Of DateBox)(screen, "FR_YMD").Text)
            Assert.Equal(Now.ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "TO_YMD").Text)
            Assert.Equal({"AIR", "E", "M", "N", "D"}, SelectedValues(screen, "REQ_SVC", "EX_IM_TYPE", "MBL_HBL_TYPE", "SLIP_YN", "DETAIL_SUMMARY"))
            Assert.True(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.False(Ctl(Of WebGrid)(screen, "WG2").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_Search_DetailAndSummary()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            Ctl(Of DateBox)(screen, "FR_YMD").Text = ""
            run.Click(screen, "btnSearch")
            Assert.Equal({"Payment Date OR Tax Issue Month is required!"}, run.Messages)

            Ctl(Of DateBox)(screen, "FR_YMD").Text = "20261201"
            run.Click(screen, "btnSearch")
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal({"PY2612005", "PY2612002"}, Column(gv, "INV_NO"))
            Assert.Equal({"True", "True"}, Column(gv, "CHK_ALL"))
            Dim totals = Function() {"T_FRT_LOC_AMT", "T_OTH_AMT", "T_VAT_AMT", "T_AMT", "TF_AMT"}.Select(Function(n) Number(screen, n)).ToArray()
            Assert.Equal({3204150.0, 826675.0, 0.0, 4030825.0, 0.0}, totals())

            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "SEA"
            Ctl(Of ComboBox)(screen, "DETAIL_SUMMARY").SelectedValue = "S"
            run.Click(screen, "btnSearch")
            Assert.False(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.True(Ctl(Of WebGrid)(screen, "WG2").Visible)
            Assert.Equal({"P003", "P002"}, Column(View(screen, "WG2"), "CUST_CD"))
            Assert.Equal({3864000.0, 956800.0, 46000.0, 4866800.0, 0.0}, totals())

            Ctl(Of ComboBox)(screen, "MBL_HBL_TYPE").SelectedValue = "H"
            Assert.Equal("HBL No", gv.Columns("MNGT_NO").Caption)
            Assert.Single(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_Print_DetailAndSummaryLayouts()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            run.Click(screen, "btnPrint")
            run.Pump(800)
            Ctl(Of ComboBox)(screen, "DETAIL_SUMMARY").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            run.Pump(800)
            Assert.Equal(2, run.Previews.Count)
            Dim detail = run.Previews(0), summary = run.Previews(1)
            Assert.Equal({"Seoul Office", "2026-12-01 ~ 2026-12-14", "Payment List(Air)", "KRW"},
                         {"COMPANY", "PERIOD", "TITLE", "LOC_CUR"}.Select(Function(n) CStr(detail.Parameters(n).Value)))
            Assert.Equal(2, CType(detail.DataSource, DataSet).Tables("WG1").Rows.Count)
            Assert.Null(summary.Parameters("LOC_CUR"))
            Assert.Equal("Payment List(Air)", summary.Parameters("TITLE").Value)
            Assert.Equal({"P001"}, Rows(CType(summary.DataSource, DataSet).Tables("WG2"), "CUST_CD"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_Excel_WritesWG1()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            run.Click(screen, "btnSearch")
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            Assert.Equal(1 + 2, sheet.PhysicalNumberOfRows)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_GroupNoCreateAndDelete()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            run.Click(screen, "btnSearch")
            run.Click(screen, "btnDelete")
            run.Click(screen, "btnSave")
            Assert.Equal({"Do you want to delete?", "Group invoice does not exist.", "PL-Confirm 'NO' base cannot generate the Group Invoice."}, run.Messages)

            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 1, "CHK_ALL") ' untick PY2612002 (PL-Confirm NO)
            run.Click(screen, "btnSave")
            Dim groupNo As String = Ctl(Of TextBox)(screen, "INV_GRP_NO").Text
            Assert.StartsWith("GR" & Today.ToString("yyMM"), groupNo)
            Assert.Equal(groupNo, Stored("INVOICE", "PY2612005")("INV_GRP_NO"))
            Assert.True(IsDBNull(Stored("INVOICE", "PY2612002")("INV_GRP_NO")))
            Assert.Equal({"PY2612005"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({groupNo}, Column(View(screen, "WG1"), "INV_GRP_NO"))
            run.Click(screen, "btnBuyingSlip") ' BuySlp31M: not part of this program
            Assert.Same(screen, run.Main.ActiveMdiChild)

            run.Click(screen, "btnDelete")
            Assert.Equal("Operation completed successfully.", run.Messages.Last())
            Assert.True(IsDBNull(Stored("INVOICE", "PY2612005")("INV_GRP_NO")))
            Assert.Equal(0, View(screen, "WG1").RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_DoubleClick_OpensThePaymentAndShowsPlConfirm()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            run.Click(screen, "btnSearch")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            run.ClickCell(grid, 0, "MNGT_NO", True) ' AIR master B/L screen: not part of this program
            Assert.Same(screen, run.Main.ActiveMdiChild)

            run.ClickCell(grid, 1, "INV_NO", True)
            Dim pay As StlPay31M = Assert.IsType(Of StlPay31M)(run.Main.ActiveMdiChild)
            Assert.Equal("PY2612002", Ctl(Of TextBox)(pay, "INV_NO").Text)
            Assert.Equal("AIR", pay.S_REQ_SVC.SelectedValue)

            Assert.Equal({System.Drawing.Color.Red, System.Drawing.Color.Blue}, {CellForeColor(grid, 0, "PL_CONFIRM_NM"), CellForeColor(grid, 1, "PL_CONFIRM_NM")})
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay02P_Server_FiltersComputesAndRefuses()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlPay02P()
            Dim invNos = Function(pairs() As String) Rows(server.Search(Request(pairs)).Tables("Data.WG1"), "INV_NO")
            Assert.Equal({"PY2612005", "PY2612001", "PY2612002", "PY2612006", "PY2612003"}, invNos({"FR_YMD", "20261201", "TO_YMD", "20261214", "SLIP_YN", "N"}))
            Assert.Equal({"PY2611002"}, invNos({"PRE_SLIP_YYMM", "202611", "SLIP_YN", "Y"}))
            Assert.Equal({"PY2612001"}, invNos({"PRE_SLIP_YYMM", "202612", "CUST_TYPE", "C", "REQ_SVC", "SEA"}))
            Assert.Equal({"PY2612003"}, invNos({"PRE_SLIP_YYMM", "202612", "MNGT_NO", "SELI2612", "MBL_HBL_TYPE", "H", "EX_IM_TYPE", "I"}))

            Dim reply As DataSet = server.Search(Request("INV_NO", "PY2612006"))
            Dim row As DataRow = reply.Tables("Data.WG1").Rows(0)
            Assert.Equal({"M", "HDMU5111222", "20261208", "USLAX", "YES", "40HC"}, {"MH_TYPE", "MNGT_NO", "ETD_ETA", "PORT_CD", "PL_CONFIRM_NM", "CNTR_TYPE"}.Select(Function(n) CStr(row(n))))
            Assert.Equal({0D, 625600D, 0D, 46000D, 671600D, 120D}, {"FRT_LOC_AMT", "OTH_AMT", "WFG_AMT", "VAT_AMT", "TOT_LOC_AMT", "TOT_AMT"}.Select(Function(n) CDec(row(n))))
            Assert.True(IsDBNull(row("SLIP_NO")) AndAlso IsDBNull(row("INV_GRP_NO")))
            Assert.Equal(671600D, reply.Tables("Data.WG2").Rows(0)("TOT_LOC_AMT"))

            Dim ticked = Function(invNo() As String)
                             Dim ds As DataSet = Request("INV_GRP_NO", "")
                             Dim wg1 As DataTable = ds.Tables.Add("WG1")
                             wg1.Columns.Add("INV_NO") : wg1.Columns.Add("INV_GRP_NO") : wg1.Columns.Add("CHK_ALL", GetType(Boolean))
                             For Each n In invNo : wg1.Rows.Add(n, DBNull.Value, True) : Next
                             Return ds
                         End Function
            Assert.Equal("ERROR: Slip no or Tax no exist. Process canceled!", Status(server.Save(ticked({"PY2611002"}))))
            Assert.Equal("ERROR: Customer exists more than one. Processing canceled!", Status(server.Save(ticked({"PY2612001", "PY2612006"}))))
            Assert.Equal("ERROR: Please select at least one fare!", Status(server.Save(ticked(New String() {}))))
            Assert.Equal("ERROR: Slip no or Tax no exist. Process canceled!", Status(server.Delete(ticked({"PY2603001"}))))
            Assert.Equal("ERROR: Group invoice does not exist.", Status(server.Delete(ticked({"PY2612001"}))))
        End Using
    End Sub
#End Region

#Region "StlPay31M"
    <Fact>
    Public Sub Pay31M_Search_ShowsPaymentsOfTheBlAndTheirLines()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = run.Open(Of StlPay31M)("S_REQ_SVC", "SEA", "S_MBL_NO", "HDMU5111222")
            run.Click(screen, "btnSearch")
            Assert.Equal({"PY2612001", "PY2612006", ""}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({"P003", "P002", "P002"}, Column(View(screen, "WG1"), "CUST_CD"))
            Dim wg2 As GridView = View(screen, "WG2")
            Assert.Equal({"OFT", "THC"}, Column(wg2, "FARE_CD"))
            Assert.Equal({"True", "True"}, Column(wg2, "CHK"))
            Dim shown = Function() Texts(screen, "INV_NO", "CUST_NM", "PL_CONFIRM_NM", "T_FARE_AMT", "T_FARE_LOC_AMT", "T_VAT_AMT", "DEPT_CD")
            Assert.Equal({"PY2612001", "HMM Co., Ltd.", "YES", "3,040.00", "4,195,200.00", "4,195,200.00", "D100"}, shown())
            Assert.Equal(System.Drawing.Color.Red, Ctl(Of TextBox)(screen, "PL_CONFIRM_NM").ForeColor)

            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 1, "CUST_CD")
            Assert.Equal({"PY2612006", "Hanjin Trucking Co.", "YES", "460,120.00", "671,600.00", "625,600.00", "D100"}, shown())
            Assert.Equal({"KRW", "USD"}, Column(wg2, "CURR_CD"))
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK")
            Assert.Equal({"True", "False"}, Column(wg2, "CHK"))

            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 2, "CUST_CD") ' buy lines on no payment yet
            Assert.Equal({"", "SELS2612001", Today.ToString("yyyyMMdd")}, Texts(screen, "INV_NO", "HBL_NO", "INV_YMD"))
            Assert.Equal({"TRK"}, Column(wg2, "FARE_CD"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay31M_Save_KeepsExactlyTheTickedLines()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = Search31M(Of StlPay31M)(run, "SEA", "PY2510001")
            run.Click(screen, "btnSave")
            Assert.Equal({"Slip No is already exist! (SL2510002)"}, run.Messages)

            screen.S_INV_NO.Text = "PY2612006"
            run.Click(screen, "btnSearch")
            Ctl(Of TextBox)(screen, "PTN_INV_NO").Text = "HJT-2612-0499"
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK") ' untick the USD line
            run.Click(screen, "btnSave")
            Assert.Equal({"Do you want to save?", "Operation completed successfully."}, run.Messages.Skip(1))
            Assert.Equal("PY2612006", Stored("FARE", 301)("INV_NO"))
            Assert.True(IsDBNull(Stored("FARE", 302)("INV_NO")))
            Assert.Equal({"KRW", "HJT-2612-0499"}, {Stored("INVOICE", "PY2612006")("CURR_CD"), Stored("INVOICE", "PY2612006")("PTN_INV_NO")})
            Assert.Equal({"TRK"}, Column(View(screen, "WG2"), "FARE_CD"))
            Assert.Equal("506,000.00", Ctl(Of TextBox)(screen, "T_FARE_LOC_AMT").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Pay31M_Delete_RemovesThePaymentAndFreesItsLines()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = Search31M(Of StlPay31M)(run, "AIR", "PY2612002")
            run.Click(screen, "btnDelete")
            Assert.Equal({"Operation completed successfully."}, run.Messages)
            Assert.Null(Stored("INVOICE", "PY2612002"))
            Assert.True(IsDBNull(Stored("FARE", 58)("INV_NO")) AndAlso IsDBNull(Stored("FARE", 59)("INV_NO")))
            Assert.Equal(0, View(screen, "WG1").RowCount)
            Assert.Equal("", Ctl(Of TextBox)(screen, "INV_NO").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Pay31M_Print_LocalForeignAndSeveralCurrencies()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = run.Open(Of StlPay31M)()
            run.Click(screen, "btnPrint")
            Assert.Equal({"Please search Payment"}, run.Messages)
            For Each payment In {({"AIR", "PY2612005"}), ({"SEA", "PY2612001"}), ({"SEA", "PY2612006"})}
                Search31M(Of StlPay31M)(run, payment(0), payment(1))
                run.Click(screen, "btnPrint")
                run.Pump(800)
            Next
            Assert.Equal(3, run.Previews.Count)
            Dim param = Function(i As Integer, n As String) Convert.ToString(run.Previews(i).Parameters(n).Value)
            Dim names = {"ROWCOUNT", "AMT", "AMT1", "SAY", "TOT_AMT", "TOT_AMT1", "FLIGHT_NO", "VSL_VOY", "VOL_MSR", "VOL_MSR1", "VOL_MSR2"}
            Assert.Equal({"1", "KRW", "522,000.00", "FIVE HUNDRED TWENTY TWO THOUSAND ONLY", "", "", "Flight No", "KE607", "Vol. Weight", "180", "KG"}, names.Select(Function(n) param(0, n)))
            Assert.Equal({"1", "USD", "3,040.00", "THREE THOUSAND FORTY ONLY", "Total(KRW)", "4,195,200.00", "VSL/VOY", "HMM OAKLAND / 034E", "Measure", "110", "CBM"}, names.Select(Function(n) param(1, n)))
            Assert.Equal({"2", "KRW" & vbCrLf & "USD", "460,000.00" & vbCrLf & "120.00", "", "Total(KRW)", "671,600.00"}, names.Take(6).Select(Function(n) param(2, n)))
            Assert.Equal({"TRK", "DTC"}, Rows(CType(run.Previews(2).DataSource, DataSet).Tables("DETAIL"), "FARE_CD"))
            Assert.Single(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Pay31M_Server_CreatesFromFreeLinesAndRefuses()
        Using run As New ProgramRun()
            Dim server As New CALRENOR.Biz.StlPay31M()
            Dim detail As DataSet = server.Search_Detail("HDMU5111222", "SR2612001", "SELS2612001", "SEA", "", "P002")
            Dim saveRequest As DataSet = Request("INV_NO", "", "INV_YMD", "20261214", "PRE_SLIP_YYMM", "202612", "PAY_CURR", "L", "ADD_YN", "N")
            Dim lines As DataTable = detail.Tables("Data.WG2").Copy()
            lines.TableName = "WG2"
            saveRequest.Tables.Add(lines)
            Dim reply As DataSet = server.Save("U", saveRequest)
            Dim invNo As String = reply.Tables("KEY_VALUE_PAIRS").Rows(0)("ReturnCode")
            Assert.Equal("PY" & Today.ToString("yyMM") & "007", invNo)
            Assert.Equal(invNo, reply.Tables("SearchResult.Data").Rows(0)("INV_NO"))
            Dim doc As DataRow = Stored("INVOICE", invNo)
            Assert.Equal({"AP", "SEL", "P002", "H", "SELS2612001", "SR2612001", "HMM OAKLAND", "KRW", "N"}, {"KIND", "OFFICE_CD", "CUST_CD", "MBL_HBL_TYPE", "HBL_NO", "SR_NO", "VSL", "CURR_CD", "PL_CONFIRM"}.Select(Function(n) CStr(doc(n))))
            Assert.Equal(invNo, Stored("FARE", 52)("INV_NO"))
            Assert.Equal({invNo}, Rows(server.Search("SEA", "", "", "SELS2612001", "").Tables("Data.WG1"), "INV_NO"))

            Assert.Equal("ERROR: Freight Trucking Charge is on payment " & invNo & ".", Status(server.SaveChk("U", saveRequest)))
            Assert.Equal("ERROR: Slip No is already exist!", Status(server.Delete(Request("INV_NO", "PY2611002"))))
            Assert.Equal("ERROR: PL-Confirm 'YES' can not be deleted.", Status(server.Delete(Request("INV_NO", "PY2612005"))))
            Assert.Equal("ERROR: Payment PY0000000 does not exist.", Status(server.Print("PY0000000", "")))
        End Using
    End Sub
#End Region

End Class
