Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The payment screens StlPay01L, StlPay02P, StlPay31M, run from the program's start, and the server rules they rest on.</summary>
Public Class StlPayTests

#Region "Helpers"
    ''' <summary>
    ''' Every 02P test that calls this opens the list on 2026-12-01 to 2026-12-14, leaving the other
    ''' criteria at their defaults (AIR service, slip N, detail). On those defaults the list holds
    ''' PY2612005 and PY2612002. Open puts the dates in as text because the date boxes are not combo
    ''' boxes.
    ''' </summary>
    Private Shared Function OpenList(ByVal run As ProgramRun) As StlPay02P
        Return run.Open(Of StlPay02P)("FR_YMD", "20261201", "TO_YMD", "20261214")
    End Function
#End Region

#Region "StlPay01L"
    ''' <summary>
    ''' Searches a fortnight of payments, then narrows the same screen one criterion at a time and
    ''' checks which invoice numbers remain.
    ''' </summary>
    <Fact>
    Public Sub Pay01L_Search_ListsTheOfficesPaymentsAndTotalsThem()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)("DATE_FROM", "20261201", "DATE_TO", "20261214")
            run.Click(screen, "btnSearch")
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal({"PY2612005", "PY2612001", "PY2612002", "PY2612006", "PY2612003"}, Column(gv, "INV_NO"))
            Assert.Equal({"522000", "4195200", "3508825", "625600", "260000"}, Column(gv, "FARE_LOC_AMT"))
            ' The total is the sum of the five FARE_LOC_AMT values: 522000 + 4195200 + 3508825 +
            ' 625600 + 260000 = 9111625.
            Assert.Equal(9111625.0, Number(screen, "T_FARE_LOC_AMT"))

            ' Open only sets the controls it is given, so the criteria build up from one call to
            ' the next. Each call blanks the filter used before it, and gv keeps reading the one
            ' grid that is brought forward.
            Dim search = Function(criteria() As String) As String() ' filled in on this screen, which the menu brings forward
                             run.Click(run.Open(Of StlPay01L)(criteria), "btnSearch")
                             Return Column(gv, "INV_NO")
                         End Function
            Assert.Equal({"PY2612005", "PY2612002"}, search({"SVC_TYPE", "AIR"}))
            ' DATE_FROM 20261201 is still set from the first Open, so this asks for P002 between
            ' the 1st and the 12th.
            Assert.Equal({"PY2612006"}, search({"SVC_TYPE", "", "CUST_CD", "P002", "DATE_TO", "20261212"}))
            ' With the dates cleared, the partial MBL number HDMU5 together with the discharge
            ' port USLAX is enough to find both payments on HDMU5111222.
            Assert.Equal({"PY2612001", "PY2612006"}, search({"CUST_CD", "", "DATE_FROM", "", "DATE_TO", "", "MBL_NO", "HDMU5", "POD_CD", "USLAX"}))
            Assert.Equal({"PY2611002"}, search({"MBL_NO", "", "POD_CD", "", "PRE_SLIP_YYMM", "202611", "PTN_INV_NO", "HMM"}))
            Assert.Equal({"PY2607001"}, search({"PRE_SLIP_YYMM", "", "PTN_INV_NO", "", "ORGN_HBL_NO", "SSS2607"})) ' its original HBL
            Assert.Equal({"PY2612003"}, search({"ORGN_HBL_NO", "SELI", "INV_NO", "PY2612"})) ' its HBL
            ' No message box was recorded during the seven searches.
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Exports the searched grid and reads back the sheet that was written.
    ''' </summary>
    <Fact>
    Public Sub Pay01L_Excel_WritesTheGrid()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)("DATE_FROM", "20261201", "DATE_TO", "20261214")
            run.Click(screen, "btnSearch")
            ' SaveExcel picks a temporary file name. AnswerModals types it into the save dialog,
            ' and the file is read back and then deleted.
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            ' One header row plus the five payments found by the search.
            Assert.Equal(1 + 5, sheet.PhysicalNumberOfRows)
        End Using
    End Sub

    ''' <summary>
    ''' A double-click on an empty grid only reports, while a double-click on an invoice opens that
    ''' payment in StlPay31M.
    ''' </summary>
    <Fact>
    Public Sub Pay01L_DoubleClick_OpensThePayment()
        Using run As New ProgramRun()
            Dim screen As StlPay01L = run.Open(Of StlPay01L)()
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            ' No search has run yet, so the double-click lands on an empty grid. Row -1 sends a
            ' mouse double-click at x 20, half way down the cell area.
            run.ClickCell(grid, -1, "", True) ' a double-click below the (no) rows
            Assert.Equal({"No Data."}, run.Messages)

            ' The dates are set straight on the controls here, rather than through Open's
            ' criteria.
            Ctl(Of DateBox)(screen, "DATE_FROM").Text = "20261201"
            Ctl(Of DateBox)(screen, "DATE_TO").Text = "20261214"
            run.Click(screen, "btnSearch")
            ' Row 1 is PY2612001, given the order the search gave at the start of the previous
            ' test.
            run.ClickCell(grid, 1, "INV_NO", True)
            Dim pay As StlPay31M = Assert.IsType(Of StlPay31M)(run.Main.ActiveMdiChild)
            Assert.Equal("SEA", pay.S_REQ_SVC.SelectedValue)
            Assert.Equal("PY2612001", Ctl(Of TextBox)(pay, "INV_NO").Text)
            ' Two lines, which for this payment are the OFT and THC lines that the 31M search test
            ' lists.
            Assert.Equal(2, View(pay, "WG2").RowCount)
        End Using
    End Sub
#End Region

#Region "StlPay02P"
    ''' <summary>
    ''' The check column is added both to the grid view and to its DataTable. The period defaults to
    ''' the first of this month through today.
    ''' </summary>
    <Fact>
    Public Sub Pay02P_Load_AddsTheCheckColumnAndDefaults()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = run.Open(Of StlPay02P)()
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal("All", gv.Columns("CHK_ALL").Caption)
            Assert.True(CType(Ctl(Of WebGrid)(screen, "WG1").DataSource, DataTable).Columns.Contains("CHK_ALL"))
            ' Checked against Now, so the expected dates follow the day the test runs.
            Assert.Equal(Now.ToString("yyyyMM") & "01", Ctl(Of DateBox)(screen, "FR_YMD").Text)
            Assert.Equal(Now.ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "TO_YMD").Text)
            Assert.Equal({"AIR", "E", "M", "N", "D"}, SelectedValues(screen, "REQ_SVC", "EX_IM_TYPE", "MBL_HBL_TYPE", "SLIP_YN", "DETAIL_SUMMARY"))
            Assert.True(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.False(Ctl(Of WebGrid)(screen, "WG2").Visible)
        End Using
    End Sub

    ''' <summary>
    ''' Checks the date-or-month rule, filtering by customer type, the switch to the summary grid,
    ''' and the columns that change with export/import and master/house.
    ''' </summary>
    <Fact>
    Public Sub Pay02P_Search_DetailAndSummary()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            Ctl(Of DateBox)(screen, "FR_YMD").Text = ""
            run.Click(screen, "btnSearch")
            ' TO_YMD alone does not count; a FROM date or a tax issue month is required.
            Assert.Equal({"Payment Date OR Tax Issue Month is required!"}, run.Messages)

            Ctl(Of DateBox)(screen, "FR_YMD").Text = "20261201"
            run.Click(screen, "btnSearch")
            Dim gv As GridView = View(screen, "WG1")
            Assert.Equal({"PY2612005", "PY2612002"}, Column(gv, "INV_NO"))
            ' A search ticks every row it returns.
            Assert.Equal({"True", "True"}, Column(gv, "CHK_ALL"))
            Dim totals = Function() {"T_FRT_LOC_AMT", "T_OTH_AMT", "T_VAT_AMT", "T_AMT", "TF_AMT"}.Select(Function(n) Number(screen, n)).ToArray()
            ' T_AMT adds freight, other and VAT: 3204150 + 826675 + 0 = 4030825.
            Assert.Equal({3204150.0, 826675.0, 0.0, 4030825.0, 0.0}, totals())
            ' The MNGT_NO, ETD_ETA and PORT_CD columns show different data for export/import and
            ' for master/house, as the two checks in this test show.
            Dim shown = Function() {"MNGT_NO", "ETD_ETA", "PORT_CD", "CNTR_TYPE"}.Select(Function(n) Convert.ToString(gv.GetRowCellValue(0, n))).ToArray()
            Assert.Equal({"180-33445566", "20261207", "HKHKG", ""}, shown()) ' export master: MBL, ETD, port of discharge

            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "SEA"
            Ctl(Of ComboBox)(screen, "CUST_TYPE").SelectedValue = "N"
            run.Click(screen, "btnSearch")
            Assert.Equal({"PY2612006"}, Column(gv, "INV_NO")) ' PY2612001 is a carrier's
            ' 120 matches the USD line of PY2612006, which the 31M print test shows as 120.00 next
            ' to 460,000.00 KRW.
            Assert.Equal(120.0, Number(screen, "TF_AMT")) ' its USD line, not its KRW one

            Ctl(Of ComboBox)(screen, "CUST_TYPE").SelectedValue = ""
            Ctl(Of ComboBox)(screen, "DETAIL_SUMMARY").SelectedValue = "S"
            run.Click(screen, "btnSearch")
            Assert.False(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.True(Ctl(Of WebGrid)(screen, "WG2").Visible)
            ' REQ_SVC is still SEA and the customer type is cleared, so the two SEA payments are
            ' summed per customer: P003 for PY2612001 and P002 for PY2612006.
            Assert.Equal({"P003", "P002"}, Column(View(screen, "WG2"), "CUST_CD"))
            ' The total again equals the sum of the first three: 3864000 + 956800 + 46000 =
            ' 4866800.
            Assert.Equal({3864000.0, 956800.0, 46000.0, 4866800.0, 0.0}, totals())

            Ctl(Of DateBox)(screen, "FR_YMD").Text = "" ' a tax issue month alone is enough
            Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text = "202612"
            Ctl(Of ComboBox)(screen, "MBL_HBL_TYPE").SelectedValue = "H"
            Ctl(Of ComboBox)(screen, "EX_IM_TYPE").SelectedValue = "I"
            Ctl(Of ComboBox)(screen, "DETAIL_SUMMARY").SelectedValue = "D"
            run.Click(screen, "btnSearch")
            ' Choosing house B/L renames the management number column.
            Assert.Equal("HBL No", gv.Columns("MNGT_NO").Caption)
            Assert.Equal({"PY2612003"}, Column(gv, "INV_NO"))
            Assert.Equal({"SELI2612001", "20261202", "DEHAM", "40GP"}, shown()) ' import house: HBL, ETA, port of loading
            ' The only message is the required-date one from the start of the test; none of the
            ' later searches added another.
            Assert.Single(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Prints the detail layout, then the summary layout. Each preview is taken from its form's Tag
    ''' by the modal timer and closed.
    ''' </summary>
    <Fact>
    Public Sub Pay02P_Print_DetailAndSummaryLayouts()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            run.Click(screen, "btnPrint")
            ' The longer wait gives the 100 ms timer time to catch the preview window.
            run.Pump(800)
            Ctl(Of ComboBox)(screen, "DETAIL_SUMMARY").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            run.Pump(800)
            Assert.Equal(2, run.Previews.Count)
            Dim detail = run.Previews(0), summary = run.Previews(1)
            ' The header parameters: office, the period formatted with dashes, the title by
            ' service, and the local currency.
            Assert.Equal({"Seoul Office", "2026-12-01 ~ 2026-12-14", "Payment List(Air)", "KRW"},
                         {"COMPANY", "PERIOD", "TITLE", "LOC_CUR"}.Select(Function(n) CStr(detail.Parameters(n).Value)))
            ' No search is clicked in this test before printing.
            Assert.Equal(2, CType(detail.DataSource, DataSet).Tables("WG1").Rows.Count)
            ' The summary report has no LOC_CUR parameter at all, so the lookup returns Nothing.
            Assert.Null(summary.Parameters("LOC_CUR"))
            Assert.Equal("Payment List(Air)", summary.Parameters("TITLE").Value)
            Assert.Equal({"P001"}, Rows(CType(summary.DataSource, DataSet).Tables("WG2"), "CUST_CD"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' One header row plus the two AIR payments of the default list.
    ''' </summary>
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

    ''' <summary>
    ''' Walks the group-invoice rules: no group to delete, a PL-Confirm NO payment, nothing ticked,
    ''' several customers, and slipped payments. Then it creates a group and deletes it.
    ''' </summary>
    <Fact>
    Public Sub Pay02P_GroupNoCreateAndDelete()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = OpenList(run)
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            run.Click(screen, "btnSearch")
            ' No answers are queued, so the delete confirmation is answered Yes and the screen
            ' goes on to report that there is no group.
            run.Click(screen, "btnDelete")
            run.Click(screen, "btnSave")
            ' Clicking the check cell toggles it, so these two clicks untick both rows that the
            ' search had ticked.
            run.ClickCell(grid, 0, "CHK_ALL")
            run.ClickCell(grid, 1, "CHK_ALL")
            run.Click(screen, "btnSave")
            Assert.Equal({"Do you want to delete?", "Group invoice does not exist.", "PL-Confirm 'NO' base cannot generate the Group Invoice.", "Please select at least one fare!"}, run.Messages)

            run.ClickCell(grid, 0, "CHK_ALL") ' PY2612005 alone (PY2612002 is PL-Confirm NO)
            run.Click(screen, "btnSave")
            Dim groupNo As String = Ctl(Of TextBox)(screen, "INV_GRP_NO").Text
            Assert.StartsWith("GR" & Today.ToString("yyMM"), groupNo)
            Assert.Equal(groupNo, Stored("INVOICE", "PY2612005")("INV_GRP_NO"))
            Assert.True(IsDBNull(Stored("INVOICE", "PY2612002")("INV_GRP_NO")))
            ' After saving, the grid shows only the grouped payment. INV_GRP_NO keeps the new
            ' number, which is why it is blanked before the next search.
            Assert.Equal({"PY2612005"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({groupNo}, Column(View(screen, "WG1"), "INV_GRP_NO"))

            run.Click(screen, "btnDelete")
            Assert.Equal("Operation completed successfully.", run.Messages.Last())
            Assert.True(IsDBNull(Stored("INVOICE", "PY2612005")("INV_GRP_NO")))
            Assert.Equal(0, View(screen, "WG1").RowCount)

            Ctl(Of TextBox)(screen, "INV_GRP_NO").Text = ""
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "SEA" ' PY2612001 of P003, PY2612006 of P002
            run.Click(screen, "btnSearch")
            run.Click(screen, "btnSave")
            ' The SEA list holds payments of two customers, so saving a group is refused.
            Assert.Equal("Customer exists more than one. Processing canceled!", run.Messages.Last())

            Ctl(Of DateBox)(screen, "FR_YMD").Text = ""
            Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text = "202603"
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "AIR"
            run.Click(screen, "btnSearch")
            ' SLIP_YN still has its default N, which hides payments that have a slip.
            Assert.Equal(0, View(screen, "WG1").RowCount) ' PY2603001 has a slip
            Ctl(Of ComboBox)(screen, "SLIP_YN").SelectedValue = "Y"
            run.Click(screen, "btnSearch")
            Assert.Equal({"PY2603001"}, Column(View(screen, "WG1"), "INV_NO")) ' slipped, in group GR2603002
            run.Click(screen, "btnSave")
            run.Click(screen, "btnDelete")
            ' Skip(8) leaves out the messages of the earlier steps. Here both save and delete are
            ' refused because the payment has a slip, and the delete is refused only after its
            ' confirmation.
            Assert.Equal({"Slip no or Tax no exist. Process canceled!", "Do you want to delete?", "Slip no or Tax no exist. Process canceled!"}, run.Messages.Skip(8))
            Assert.Equal("GR2603002", Stored("INVOICE", "PY2603001")("INV_GRP_NO"))
        End Using
    End Sub

    ''' <summary>
    ''' A double-click on a slip number leaves the list in front. A double-click on an invoice opens
    ''' it. PL_CONFIRM_NM is coloured by its value.
    ''' </summary>
    <Fact>
    Public Sub Pay02P_DoubleClick_OpensThePaymentAndShowsPlConfirm()
        Using run As New ProgramRun()
            Dim screen As StlPay02P = run.Open(Of StlPay02P)("FR_YMD", "20260301", "TO_YMD", "20260331", "SLIP_YN", "Y")
            run.Click(screen, "btnSearch")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            run.ClickCell(grid, 0, "SLIP_NO", True) ' PY2603001's slip opens the slip screen only, which is not part of this program
            Assert.Same(screen, run.Main.ActiveMdiChild)
            ' The menu brings the existing list forward and refills its criteria, so screen and
            ' grid still refer to it.
            run.Open(Of StlPay02P)("FR_YMD", "20261201", "TO_YMD", "20261214", "SLIP_YN", "N")
            run.Click(screen, "btnSearch")
            ' Row 1 is PY2612002, in the order the Pay02P search test gets for this period.
            run.ClickCell(grid, 1, "INV_NO", True)
            Dim pay As StlPay31M = Assert.IsType(Of StlPay31M)(run.Main.ActiveMdiChild)
            Assert.Equal("PY2612002", Ctl(Of TextBox)(pay, "INV_NO").Text)
            Assert.Equal("AIR", pay.S_REQ_SVC.SelectedValue)

            ' Row 0, PY2612005, is PL-confirmed (the 31M delete test relies on this) and shows
            ' red. PY2612002 is PL-Confirm NO and shows blue. CellForeColor runs the cell's
            ' formatting to read the colour.
            Assert.Equal({System.Drawing.Color.Red, System.Drawing.Color.Blue}, {CellForeColor(grid, 0, "PL_CONFIRM_NM"), CellForeColor(grid, 1, "PL_CONFIRM_NM")})
            Assert.Empty(run.Messages)
        End Using
    End Sub
#End Region

#Region "StlPay31M"
    ''' <summary>
    ''' One B/L search lists its payments plus a row for the buy lines on no payment. Clicking a row
    ''' loads that payment's header and lines.
    ''' </summary>
    <Fact>
    Public Sub Pay31M_Search_ShowsPaymentsOfTheBlAndTheirLines()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = run.Open(Of StlPay31M)("S_REQ_SVC", "SEA", "S_MBL_NO", "HDMU5111222")
            run.Click(screen, "btnSearch")
            ' The third row, with no invoice number, holds P002's lines that are not yet on a
            ' payment.
            Assert.Equal({"PY2612001", "PY2612006", ""}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({"P003", "P002", "P002"}, Column(View(screen, "WG1"), "CUST_CD"))
            Dim wg2 As GridView = View(screen, "WG2")
            Assert.Equal({"OFT", "THC"}, Column(wg2, "FARE_CD"))
            Assert.Equal({"True", "True"}, Column(wg2, "CHK"))
            Dim shown = Function() Texts(screen, "INV_NO", "CUST_NM", "PL_CONFIRM_NM", "T_FARE_AMT", "T_FARE_LOC_AMT", "T_VAT_AMT", "DEPT_CD")
            Assert.Equal({"PY2612001", "HMM Co., Ltd.", "YES", "3,040.00", "4,195,200.00", "4,195,200.00", "D100"}, shown())
            Assert.Equal(System.Drawing.Color.Red, Ctl(Of TextBox)(screen, "PL_CONFIRM_NM").ForeColor)

            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 1, "CUST_CD")
            ' T_FARE_AMT matches 460,000 KRW + 120 USD added in their own currencies.
            Assert.Equal({"PY2612006", "Hanjin Trucking Co.", "YES", "460,120.00", "671,600.00", "625,600.00", "D100"}, shown())
            Assert.Equal({"KRW", "USD"}, Column(wg2, "CURR_CD"))
            ' Unticking only changes the grid; nothing is stored until a save.
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK")
            Assert.Equal({"True", "False"}, Column(wg2, "CHK"))

            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 2, "CUST_CD") ' buy lines on no payment yet
            ' A row with no payment gets an empty invoice number and today as its invoice date.
            Assert.Equal({"", "SELS2612001", Today.ToString("yyyyMMdd")}, Texts(screen, "INV_NO", "HBL_NO", "INV_YMD"))
            Assert.Equal({"TRK"}, Column(wg2, "FARE_CD"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Saving refuses a slipped payment. It keeps only the ticked lines. It creates a new payment
    ''' number for free lines, and refuses the same lines when they are saved from a second window.
    ''' </summary>
    <Fact>
    Public Sub Pay31M_Save_KeepsExactlyTheTickedLinesAndMakesNewPayments()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = Search31M(Of StlPay31M)(run, "SEA", "PY2510001")
            run.Click(screen, "btnSave")
            ' PY2510001 already has slip SL2510002, so the save stops before asking for
            ' confirmation.
            Assert.Equal({"Slip No is already exist! (SL2510002)"}, run.Messages)

            screen.S_INV_NO.Text = "PY2612006"
            run.Click(screen, "btnSearch")
            Ctl(Of TextBox)(screen, "PTN_INV_NO").Text = "HJT-2612-0499"
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK") ' untick the USD line
            run.Click(screen, "btnSave")
            ' Skip(1) drops the slip message from the first save.
            Assert.Equal({"Do you want to save?", "Operation completed successfully."}, run.Messages.Skip(1))
            Assert.Equal("PY2612006", Stored("FARE", 301)("INV_NO"))
            Assert.True(IsDBNull(Stored("FARE", 302)("INV_NO")))
            ' With only the KRW line left on the payment, the stored currency becomes KRW.
            Assert.Equal({"KRW", "HJT-2612-0499"}, {Stored("INVOICE", "PY2612006")("CURR_CD"), Stored("INVOICE", "PY2612006")("PTN_INV_NO")})
            Assert.Equal({"TRK"}, Column(View(screen, "WG2"), "FARE_CD"))
            Assert.Equal("506,000.00", Ctl(Of TextBox)(screen, "T_FARE_LOC_AMT").Text)

            ' The whole INVOICE table before the new payment is made, so the new number can be
            ' checked as unused.
            Dim existing As String() = Rows(Stored("INVOICE", "PY2612001").Table, "INV_NO")
            Dim freeLine = Sub(pay As StlPay31M) ' the B/L's trucking line of SELS2612001 (P002), on no payment
                               pay.S_REQ_SVC.SelectedValue = "SEA" : pay.S_INV_NO.Text = "" : pay.S_MBL_NO.Text = "HDMU5111222"
                               run.Click(pay, "btnSearch")
                               run.ClickCell(Ctl(Of WebGrid)(pay, "WG1"), 2, "CUST_CD")
                               Assert.Equal({"", "P002", "SELS2612001"}, Texts(pay, "INV_NO", "CUST_CD", "HBL_NO"))
                           End Sub
            freeLine(screen)
            Dim list As StlPay02P = OpenList(run)
            run.Click(list, "btnSearch")
            ' Row 0 is PY2612005. Its double-click opens a second StlPay31M, not the one already
            ' open.
            run.ClickCell(Ctl(Of WebGrid)(list, "WG1"), 0, "INV_NO", True) ' a second payment window, which still shows the line free below
            Dim other As StlPay31M = Assert.IsType(Of StlPay31M)(run.Main.ActiveMdiChild)
            Assert.NotSame(screen, other)
            freeLine(other)
            ' Saving from the first window puts FARE 52, the free trucking line, on a new payment.
            run.Click(screen, "btnSave")
            Dim invNo As String = Convert.ToString(Stored("FARE", 52)("INV_NO"))
            Assert.Matches("^PY" & Today.ToString("yyMM") & "[0-9]{3}$", invNo)
            Assert.DoesNotContain(invNo, existing)
            Assert.Equal({"P002", "SELS2612001"}, {Stored("INVOICE", invNo)("CUST_CD"), Stored("INVOICE", invNo)("HBL_NO")})
            Assert.Contains(invNo, Column(View(screen, "WG1"), "INV_NO"))
            run.Click(other, "btnSave")
            ' After the three messages of the earlier saves, the first window's save shows its
            ' confirmation and success. The second window's save shows only the conflict naming
            ' the new payment, with no confirmation of its own.
            Assert.Equal({"Do you want to save?", "Operation completed successfully.", "Freight Trucking Charge is on payment " & invNo & "."}, run.Messages.Skip(3))
        End Using
    End Sub

    ''' <summary>
    ''' A PL-confirmed payment stays. Deleting another frees its lines and clears the screen.
    ''' </summary>
    <Fact>
    Public Sub Pay31M_Delete_RemovesThePaymentAndFreesItsLinesUnlessPlConfirmed()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = Search31M(Of StlPay31M)(run, "AIR", "PY2612005") ' PL-confirmed
            run.Click(screen, "btnDelete")
            Assert.NotNull(Stored("INVOICE", "PY2612005"))

            ' Search31M brings the same screen forward and searches it, so screen now holds
            ' PY2612002.
            Search31M(Of StlPay31M)(run, "AIR", "PY2612002")
            run.Click(screen, "btnDelete")
            ' Exactly these two messages in the whole run, so neither delete asked for
            ' confirmation on this screen.
            Assert.Equal({"PL-Confirm 'YES' can not be deleted.", "Operation completed successfully."}, run.Messages)
            Assert.Null(Stored("INVOICE", "PY2612002"))
            Assert.True(IsDBNull(Stored("FARE", 58)("INV_NO")) AndAlso IsDBNull(Stored("FARE", 59)("INV_NO")))
            Assert.Equal(0, View(screen, "WG1").RowCount)
            Assert.Equal("", Ctl(Of TextBox)(screen, "INV_NO").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Prints three payments to check the currency-dependent parameters: a local-currency payment,
    ''' a foreign-currency one, and one with two currencies.
    ''' </summary>
    <Fact>
    Public Sub Pay31M_Print_LocalForeignAndSeveralCurrencies()
        Using run As New ProgramRun()
            Dim screen As StlPay31M = run.Open(Of StlPay31M)()
            run.Click(screen, "btnPrint")
            ' Printing before any search only reports this message.
            Assert.Equal({"Please search Payment"}, run.Messages)
            For Each payment In {({"AIR", "PY2612005"}), ({"SEA", "PY2612001"}), ({"SEA", "PY2612006"})}
                Search31M(Of StlPay31M)(run, payment(0), payment(1))
                ' S_REQ_SVC is changed after the search; the print still labels air and sea by the
                ' payment that was loaded.
                screen.S_REQ_SVC.SelectedValue = "TMS" ' the transport fields follow the loaded payment, not the search box
                run.Click(screen, "btnPrint")
                run.Pump(800)
            Next
            Assert.Equal(3, run.Previews.Count)
            Dim param = Function(i As Integer, n As String) Convert.ToString(run.Previews(i).Parameters(n).Value)
            Dim names = {"ROWCOUNT", "AMT", "AMT1", "SAY", "TOT_AMT", "TOT_AMT1", "FLIGHT_NO", "VSL_VOY", "VOL_MSR", "VOL_MSR1", "VOL_MSR2"}
            ' Local currency only: the amount is spelled out in SAY and the total fields stay
            ' empty. Air uses the flight and volume-weight labels in KG.
            Assert.Equal({"1", "KRW", "522,000.00", "FIVE HUNDRED TWENTY TWO THOUSAND ONLY", "", "", "Flight No", "KE607", "Vol. Weight", "180", "KG"}, names.Select(Function(n) param(0, n)))
            Assert.Equal({"1", "USD", "3,040.00", "THREE THOUSAND FORTY ONLY", "Total(KRW)", "4,195,200.00", "VSL/VOY", "HMM OAKLAND / 034E", "Measure", "110", "CBM"}, names.Select(Function(n) param(1, n)))
            ' With two currencies, AMT and AMT1 list them on separate lines, SAY is left empty,
            ' and the KRW total is still given.
            Assert.Equal({"2", "KRW" & vbCrLf & "USD", "460,000.00" & vbCrLf & "120.00", "", "Total(KRW)", "671,600.00"}, names.Take(6).Select(Function(n) param(2, n)))
            Assert.Equal({"TRK", "DTC"}, Rows(CType(run.Previews(2).DataSource, DataSet).Tables("DETAIL"), "FARE_CD"))
            ' The single message is the one from printing before the first search.
            Assert.Single(run.Messages)
        End Using
    End Sub
#End Region

End Class
