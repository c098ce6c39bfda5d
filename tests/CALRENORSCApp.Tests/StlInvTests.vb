Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The invoice screens StlInv01L, StlInv02P, StlInv31M, run from the program's start, and the rules they rest on.</summary>
Public Class StlInvTests

#Region "Helpers"
    ''' <summary>Every cell text of the sheet, row by row.</summary>
    Private Shared Function Lines(ByVal sheet As NPOI.SS.UserModel.ISheet) As List(Of String)
        ' Each row from index 0 through LastRowNum becomes one string, its cells' ToString texts
        ' joined by "|". LastRowNum is zero-based, hence the +1: a header plus five data rows
        ' gives six strings, which is what the Excel tests count. Numbers come out as stored, for
        ' example 660000 with no grouping separators.
        Return Enumerable.Range(0, sheet.LastRowNum + 1).Select(Function(r) String.Join("|", sheet.GetRow(r).Cells.Select(Function(c) c.ToString()))).ToList()
    End Function

    ''' <summary>
    ''' The shared StlInv01L baseline: the criteria go as alternating name and value pairs, and
    ''' every criterion not named keeps the screen's default. Several tests start from the five
    ''' invoices this search returns.
    ''' </summary>
    Private Shared Function Search01L(ByVal run As ProgramRun) As StlInv01L
        Dim screen As StlInv01L = run.Open(Of StlInv01L)("DATE_FROM", "20261201", "DATE_TO", "20261214")
        run.Click(screen, "btnSearch")
        Return screen
    End Function

    ''' <summary>StlInv02P searched on a service and invoice dates (no slip, no tax number: the screen's defaults).</summary>
    Private Shared Function Search02P(ByVal run As ProgramRun, ByVal svc As String, ByVal fromYmd As String) As StlInv02P
        ' Only the service and the start date vary, and the end date is fixed. The start date
        ' decides which invoices come back: the earlier start adds IV2611001, while the later
        ' start leaves only IV2612006, IV2612002 and IV2612007.
        Dim screen As StlInv02P = run.Open(Of StlInv02P)("REQ_SVC", svc, "FR_YMD", fromYmd, "TO_YMD", "20261214")
        run.Click(screen, "btnSearch")
        Return screen
    End Function
#End Region

#Region "StlInv01L"
    ''' <summary>
    ''' Runs the baseline search first. It then narrows the search with the on-screen controls, and
    ''' finally feeds criteria straight to the open screen, checking both the rows found and the
    ''' local-amount total each time.
    ''' </summary>
    <Fact>
    Public Sub Inv01L_Search_ListsTheOfficesInvoicesAndTotalsThem()
        Using run As New ProgramRun()
            Dim screen As StlInv01L = Search01L(run)
            ' The expected order is the order the screen returns, not invoice-number order, so a
            ' change in the server's sort breaks these asserts.
            Assert.Equal({"IV2612003", "IV2612006", "IV2612001", "IV2612002", "IV2612007"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({"1860000", "660000", "5409600", "4277354", "306000"}, Column(View(screen, "WG1"), "FARE_LOC_AMT"))
            ' The total is the sum of the five amounts above: 1,860,000 + 660,000 + 5,409,600 +
            ' 4,277,354 + 306,000 = 12,512,954, shown with thousands separators.
            Assert.Equal("12,512,954", Ctl(Of NumericTextBox)(screen, "T_FARE_LOC_AMT").Text)

            Ctl(Of ComboBox)(screen, "SVC_TYPE").SelectedValue = "AIR"
            Ctl(Of CodeBox)(screen, "CUST_CD").Text = "C003"
            run.Click(screen, "btnSearch")
            Assert.Equal({"IV2612006", "IV2612007"}, Column(View(screen, "WG1"), "INV_NO"))
            ' Only the two AIR invoices of C003 are left, and the total is recomputed from them:
            ' 660,000 + 306,000 = 966,000.
            Assert.Equal("966,000", Ctl(Of NumericTextBox)(screen, "T_FARE_LOC_AMT").Text)

            ' The results are read from the captured screen, not from what Open returns, so Open
            ' must reach the same StlInv01L. Criteria also pile up from call to call, which is why
            ' each call blanks the criteria the previous call set.
            Dim search = Function(criteria As String()) As String() ' fills those criteria (the others stay as they are) and searches
                             run.Click(run.Open(Of StlInv01L)(criteria), "btnSearch")
                             Return Column(View(screen, "WG1"), "INV_NO")
                         End Function
            ' The blank SVC_TYPE drops the AIR filter set through the combo box above. The earlier
            ' start date widens the range so that invoices of the previous month appear too.
            Assert.Equal({"IV2611001", "IV2611002", "IV2612001", "IV2612002"}, search({"SVC_TYPE", "", "S_CUST_TYPE", "G", "CUST_CD", "C001", "DATE_FROM", "20261101"})) ' C002 is of C001's group
            ' The group customer criteria from the previous call are still in force, so only
            ' C001-group invoices are candidates here.
            Assert.Equal({"IV2612001"}, search({"S_YMD_TYPE", "P", "DATE_FROM", "20261208", "DATE_TO", "20261208"})) ' performed on the 8th, invoiced on the 9th
            ' The customer filter is reset (type N, blank code), and the range is widened so that
            ' the house-number fragment alone decides the result.
            Assert.Equal({"IV2612003"}, search({"S_CUST_TYPE", "N", "CUST_CD", "", "S_YMD_TYPE", "I", "DATE_FROM", "20250101", "DATE_TO", "20261214", "ORGN_HBL_NO", "ETG26"})) ' the original house number
            ' The wide date range from the previous call still applies, which is why older
            ' invoices appear alongside the December one.
            Assert.Equal({"IV2510001", "IV2607001", "IV2612003"}, search({"ORGN_HBL_NO", "", "INS_USR", "U003", "TAX_NO", "TX"}))
            ' The user and tax criteria are blanked again. The results are then filtered by the
            ' tax issue month and the port of loading within the same wide range.
            Assert.Equal({"IV2612006", "IV2612002", "IV2612007"}, search({"INS_USR", "", "TAX_NO", "", "PRE_SLIP_YYMM", "202612", "POL_CD", "KRICN"}))
            ' None of the searches above may raise a message, whether a validation message or an
            ' error.
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Saves the baseline grid to an .xls file, reads it back with NPOI and checks the row count
    ''' and one data row.
    ''' </summary>
    <Fact>
    Public Sub Inv01L_Excel_WritesTheGrid()
        Using run As New ProgramRun()
            Dim screen As StlInv01L = Search01L(run)
            Dim rows As List(Of String) = Lines(run.SaveExcel(screen, ".xls"))
            Assert.Equal({"Save complete."}, run.Messages)
            Assert.Equal(1 + 5, rows.Count)
            ' rows(0) is the header, so rows(2) is the second data row. It starts with its row
            ' number, 2, followed by the invoice, customer, house number, amount and date columns.
            Assert.StartsWith("2|IV2612006|C003|SELA2612002|660000|20261207", rows(2))
        End Using
    End Sub

    ''' <summary>
    ''' A double-click on an empty grid only reports "No Data.". After a search, a double-click on
    ''' an invoice number opens that invoice in StlInv31M, with its service, header and fare lines
    ''' loaded.
    ''' </summary>
    <Fact>
    Public Sub Inv01L_DoubleClick_OpensTheInvoiceInStlInv31M()
        Using run As New ProgramRun()
            Dim screen As StlInv01L = run.Open(Of StlInv01L)()
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            ' Row -1 with no column stands for a double-click that hits no data row. The final
            ' True makes the click a double-click.
            run.ClickCell(grid, -1, "", True) ' a double-click on the empty grid
            Assert.Equal({"No Data."}, run.Messages)

            ' The returned screen is ignored because the grid captured above belongs to the same
            ' StlInv01L, which now holds the search results.
            Search01L(run)
            run.ClickCell(grid, 2, "INV_NO", True)
            Dim inv As StlInv31M = Assert.IsType(Of StlInv31M)(run.Main.ActiveMdiChild)
            Assert.Equal("SEA", inv.S_REQ_SVC.SelectedValue)
            Assert.Equal({"IV2612001", "C001"}, Texts(inv, "INV_NO", "CUST_CD"))
            Assert.Equal(3, View(inv, "WG2").RowCount)
            ' The single message is the earlier "No Data.", so opening StlInv31M must add none.
            Assert.Single(run.Messages)
        End Using
    End Sub
#End Region

#Region "StlInv02P"
    ''' <summary>
    ''' Checks the load defaults (invoice dates from the first of the month to today, AIR export,
    ''' every Y/N flag N) and how the chosen service renames the five surcharge labels: two for AIR,
    ''' five for SEA, none for TMS.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_Load_SetsDefaultsAndTheServiceSetsTheSurchargeLabels()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = run.Open(Of StlInv02P)()
            Dim labels As String() = {"OTH1", "OTH2", "OTH3", "OTH4", "OTH5"}
            Assert.Equal({Now.ToString("yyyyMM") & "01", Now.ToString("yyyyMMdd")}, Texts(screen, "FR_YMD", "TO_YMD"))
            Assert.Equal({"AIR", "E", "N", "N", "N"}, SelectedValues(screen, "REQ_SVC", "EX_IM_TYPE", "SLIP_YN", "TAX_YN", "CUST_TYPE"))
            Assert.Equal({"LTR", "FSC", "", "", ""}, Texts(screen, labels))
            Assert.Equal("Detail,Summary", Ctl(Of ComboBox)(screen, "PRINT_TYPE").ItemTextList)
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "SEA"
            Assert.Equal({"THC", "WFG", "DOC", "CFS", "CTX"}, Texts(screen, labels))
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "TMS"
            Assert.Equal({"", "", "", "", ""}, Texts(screen, labels))
            ' The screen is closed so that the next Open loads it afresh while the customs code is
            ' set, and so gets the other print-type list.
            screen.Close()

            ' CustomsCode is shared session state. Finally puts it back to blank even if an assert
            ' fails, so that other tests still see the default print types.
            ClientSessionOfficeInfo.CustomsCode = "SMCI"
            Try
                screen = run.Open(Of StlInv02P)()
                Assert.Equal("Vendor,LGD,Summary", Ctl(Of ComboBox)(screen, "PRINT_TYPE").ItemTextList)
                Assert.Equal("V", Ctl(Of ComboBox)(screen, "PRINT_TYPE").SelectedValue)
            Finally
                ClientSessionOfficeInfo.CustomsCode = ""
            End Try
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' First the two search validations: a blank service, then a blank start date with no tax
    ''' month. Then an AIR search with its lines and totals, a SEA search with a slip, and a search
    ''' by tax issue month.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_Search_ListsTheInvoiceLinesAndFillsTheTotals()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = run.Open(Of StlInv02P)("REQ_SVC", "")
            run.Click(screen, "btnSearch")
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "AIR"
            Ctl(Of DateBox)(screen, "FR_YMD").Text = ""
            run.Click(screen, "btnSearch")
            Assert.Equal({"Please Service Select.", "Invoice Date OR Tax Issue Month is required!"}, run.Messages)

            screen = Search02P(run, "AIR", "20261101")
            Dim gv As GridView = View(screen, "WG_AIR")
            Assert.Equal({"IV2611001", "IV2612006", "IV2612002", "IV2612002", "IV2612007"}, Column(gv, "INV_NO"))
            ' The USD line of IV2612002 carries no sequence, so SEQ counts invoices rather than
            ' grid lines.
            Assert.Equal({"1", "2", "3", "", "4"}, Column(gv, "SEQ"))
            Assert.Equal({"KRW", "KRW", "KRW", "USD", "KRW"}, Column(gv, "CURR_CD"))
            Assert.Equal({"GR2611001", "", "", "", ""}, Column(gv, "INV_GRP_NO"))
            ' The total amount adds freight, the first three surcharges and the other amount, but
            ' not VAT: 5,369,450 + 100,000 + 1,239,225 + 0 + 70,084.55 = 6,778,759.55.
            Assert.Equal({"5,369,450", "5,369,450", "100,000", "1,239,225", "0", "70,084.55", "17,000", "6,778,759.55", "6,912,354"},
                         Texts(screen, "T_FRT_AMT", "T_FRT_LOC_AMT", "T_OTH1_AMT", "T_OTH2_AMT", "T_OTH3_AMT", "T_OTH_AMT", "T_VAT_AMT", "T_TOT_AMT", "T_TOT_LOC_AMT"))
            ' The remark belongs to the group of the first row, IV2611001 of GR2611001, and it is
            ' filled as part of the search.
            Assert.Equal("Group billing Hanil Display Nov 2026", Ctl(Of TextBox)(screen, "TAX_RMK").Text)

            ' Criteria left out keep their last values on the reused screen. The gv taken above is
            ' read again, so these SEA results land in that same view.
            screen = run.Open(Of StlInv02P)("REQ_SVC", "SEA", "EX_IM_TYPE", "", "FR_YMD", "20251001", "SLIP_YN", "Y", "TAX_YN", "") ' labels THC, WFG, DOC, CFS, CTX
            run.Click(screen, "btnSearch")
            Assert.Equal({"IV2510001", "IV2510001", "IV2607001", "IV2607001", "IV2612003"}, Column(gv, "INV_NO"))
            Assert.Equal({"20251018", "20251018", "20260713", "20260713", "20261202"}, Column(gv, "ETD_ETA")) ' an export: ETD, port of discharge; an import: ETA, port of loading
            Assert.Equal({"DEHAM", "DEHAM", "CNSHA", "CNSHA", "DEHAM"}, Column(gv, "PORT_CD"))
            Assert.Equal({"410,520", "0", "100,000", "105,000", "0", "20"}, Texts(screen, "T_OTH1_AMT", "T_OTH2_AMT", "T_OTH3_AMT", "T_OTH4_AMT", "T_OTH5_AMT", "T_OTH_AMT"))
            ' REQ_SVC and SLIP_YN keep their SEA and Y values from the previous search. Only the
            ' date pair is swapped for the tax issue month, which the validation accepts in place
            ' of dates.
            screen = run.Open(Of StlInv02P)("FR_YMD", "", "TO_YMD", "", "PRE_SLIP_YYMM", "202607") ' the tax issue month instead of invoice dates
            run.Click(screen, "btnSearch")
            Assert.Equal({"IV2607001", "IV2607001"}, Column(gv, "INV_NO"))
            ' The two messages are the validation messages from the start of this test, so none of
            ' the three searches added one.
            Assert.Equal(2, run.Messages.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Detail prints the grid with a title, the service's surcharge labels and the local currency
    ''' as report parameters. Summary prints a SUMMARY table with no parameters.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_Print_DetailWithItsParametersAndSummary()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261101")
            Ctl(Of ComboBox)(screen, "PRINT_TYPE").SelectedValue = "D"
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "PRINT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            Assert.Equal(2, run.Previews.Count)
            Dim detail = run.Previews(0)
            ' The OTH3 label is blank because AIR names only two surcharges. LOC_CUR is the local
            ' currency used for the totals.
            Assert.Equal({"Invoice List (Air)", "LTR", "FSC", "", "KRW"}, {"TITLE", "OTH1", "OTH2", "OTH3", "LOC_CUR"}.Select(Function(n) CStr(detail.Parameters(n).Value)))
            Assert.Equal(5, CType(detail.DataSource, DataSet).Tables("WG_AIR").Rows.Count)
            Assert.Empty(run.Previews(1).Parameters)
            Dim summary As DataTable = CType(run.Previews(1).DataSource, DataSet).Tables("SUMMARY")
            ' One summary row per customer and currency, in the order customers first appear in
            ' the grid. C003 totals 660,000 + 306,000 = 966,000, and C001 is split into KRW and
            ' USD. The "0.##" format drops trailing zeros.
            Assert.Equal({"C002 KRW 1652000", "C003 KRW 966000", "C001 KRW 4160675", "C001 USD 84.55"},
                         summary.Rows.Cast(Of DataRow)().Select(Function(r) r("CUST_CD") & " " & r("CURR_CD") & " " & CDec(r("TOT_AMT")).ToString("0.##")))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Inv02P_Excel_WritesTheGrid()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261101")
            Dim rows As List(Of String) = Lines(run.SaveExcel(screen, ".xls"))
            Assert.Equal({"Save complete."}, run.Messages)
            Assert.Equal(1 + 5, rows.Count)
            ' rows(3) is the third data row, the KRW line of IV2612002, and it carries its
            ' PL-confirm value NO in the next column.
            Assert.Contains("|IV2612002|NO|", rows(3))
        End Using
    End Sub

    ''' <summary>
    ''' Create refuses, in this order: nothing ticked, an invoice whose PL-confirm is NO, and ticked
    ''' invoices of more than one customer. Once a group is saved, the grid shows only that group.
    ''' Ticking an invoice already in a group is refused, and so is an invoice with a slip.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_GroupNoCreate_NumbersTheTickedInvoicesOrRefuses()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261201") ' IV2612006 C003, IV2612002 C001 PL-N (KRW, USD), IV2612007 C003
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG_AIR")
            run.Click(screen, "btnSave")
            run.ClickCell(grid, 1, "CHK")
            ' Row 1 is IV2612002, whose PL-confirm is NO, so this save is refused before the
            ' customer check.
            run.Click(screen, "btnSave")
            run.ClickCell(grid, 0, "CHK")
            ' Rows 0 and 1 are now ticked, with customers C003 and C001, so the customer check
            ' refuses.
            run.Click(screen, "btnSave")
            Assert.Equal({"Please select at least one fare!", "PL-Confirm 'NO' base cannot generate the Group Invoice.",
                          "Customer exists more than one. Processing canceled!"}, run.Messages)

            ' Row 1 is unticked and row 3 ticked, leaving IV2612006 and IV2612007, both of C003.
            ' Row 3's fare is also given item name FG03 before the save.
            run.ClickCell(grid, 1, "CHK")
            run.ClickCell(grid, 3, "CHK")
            run.ClickCell(grid, 3, "FARE_CHK")
            Ctl(Of ComboBox)(screen, "FARE_GRP_GB").SelectedValue = "FG03"
            run.Click(screen, "btnSave")
            Assert.Equal("Operation completed successfully.", run.Messages.Last())
            Dim month As String = "GR" & Today.ToString("yyMM") ' the server numbers by today's month; the seed's groups are of 2603 and 2611 only
            Assert.Equal(month & "001", Ctl(Of TextBox)(screen, "INV_GRP_NO").Text)
            Dim gv As GridView = View(screen, "WG_AIR")
            ' After the save the grid is searched again by the new group number, so only the two
            ' grouped invoices remain.
            Assert.Equal({"IV2612006", "IV2612007"}, Column(gv, "INV_NO"))
            Assert.Equal({month & "001", month & "001"}, Column(gv, "INV_GRP_NO"))
            Assert.Equal({"", "FG03"}, Column(gv, "FARE_GRP_GB"))
            Assert.Equal(month & "001", Stored("INVOICE", "IV2612007")("INV_GRP_NO"))
            ' Fare 401 is the line of row 3 that got FG03, so the item name is saved together with
            ' the group number.
            Assert.Equal("FG03", Stored("FARE", 401)("FARE_GRP_GB"))
            Assert.True(IsDBNull(Stored("INVOICE", "IV2612002")("INV_GRP_NO")))

            run.ClickCell(grid, 0, "CHK")
            run.Click(screen, "btnSave")
            Assert.Equal("Group invoice data that already exists." & vbNewLine & "Please you have to delete and re-worked.", run.Messages.Last())

            run.Open(Of StlInv02P)("REQ_SVC", "SEA", "INV_GRP_NO", "") ' IV2612001 C001 (the save left its number as a criterion)
            run.Click(screen, "btnSearch")
            run.ClickCell(grid, 0, "CHK")
            run.Click(screen, "btnSave")
            ' The second group in the same month gets the next number, 002 after 001.
            Assert.Equal(month & "002", Stored("INVOICE", "IV2612001")("INV_GRP_NO"))
            run.Open(Of StlInv02P)("REQ_SVC", "AIR", "INV_GRP_NO", "", "FR_YMD", "20260301", "SLIP_YN", "Y") ' IV2603001 has a slip
            run.Click(screen, "btnSearch")
            run.ClickCell(grid, 0, "CHK")
            run.Click(screen, "btnSave")
            Assert.Equal("Slip-no or Tax-no exist. Process canceled!", run.Messages.Last())
        End Using
    End Sub

    ''' <summary>
    ''' Delete asks for confirmation before any check. An invoice with no group is reported only
    ''' after the answer. A No answer deletes nothing. Only the ticked invoice is cleared, and other
    ''' invoices of the same group keep their number.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_GroupNoDelete_ClearsTheGroupOfTheTickedInvoices()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261101")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG_AIR")
            run.ClickCell(grid, 1, "CHK")
            run.Click(screen, "btnDelete")
            run.ClickCell(grid, 1, "CHK")
            run.ClickCell(grid, 0, "CHK")
            ' The queued No answers the next confirmation only. The delete after it gets the
            ' default answer and goes through.
            run.Answers.Enqueue(DialogResult.No)
            run.Click(screen, "btnDelete")
            run.Click(screen, "btnDelete")
            Assert.Equal({"Do you want to delete?", "Group invoice does not exist.", "Do you want to delete?", "Do you want to delete?",
                          "Operation completed successfully."}, run.Messages)
            Assert.True(IsDBNull(Stored("INVOICE", "IV2611001")("INV_GRP_NO")))
            ' IV2611002 is still in GR2611001 although IV2611001 left it, so the group number
            ' survives while any of its invoices keeps it.
            Assert.Equal("GR2611001", Stored("INVOICE", "IV2611002")("INV_GRP_NO"))

            run.Open(Of StlInv02P)("FR_YMD", "20260301", "SLIP_YN", "Y") ' IV2603001 of GR2603001 has a slip
            run.Click(screen, "btnSearch")
            run.ClickCell(grid, 0, "CHK")
            run.Click(screen, "btnDelete")
            Assert.Equal("Slip-no or Tax-no exist. Process canceled!", run.Messages.Last())
            ' The slip refusal leaves the group number in place.
            Assert.Equal("GR2603001", Stored("INVOICE", "IV2603001")("INV_GRP_NO"))
        End Using
    End Sub

    ''' <summary>
    ''' Focusing a row loads its group's remark into TAX_RMK. The update refuses when the focused
    ''' row has no group. Otherwise the remark is written to the invoices of that group: it is saved
    ''' through IV2611001 and read back on IV2611002.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_GroupTaxRemark_StoresTheRemarkOnTheFocusedRowsGroup()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261101")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG_AIR")
            Dim remark As TextBox = Ctl(Of TextBox)(screen, "TAX_RMK")
            run.ClickCell(grid, 1, "INV_NO")
            Assert.Equal("", remark.Text)
            run.Click(screen, "btnRemarkUpdate")
            run.ClickCell(grid, 0, "INV_NO")
            Assert.Equal("Group billing Hanil Display Nov 2026", remark.Text)
            remark.Text = "Tax invoice per group" & vbCrLf & "Nov 2026"
            run.Click(screen, "btnRemarkUpdate")
            Assert.Equal({"Change the Tax-Remark does not exist.", "Operation completed successfully."}, run.Messages)
            ' Stored line breaks are CRLF turned into LF, while the text box keeps its CRLF text.
            Assert.Equal("Tax invoice per group" & vbLf & "Nov 2026", Stored("INVOICE", "IV2611002")("TAX_RMK"))
            Assert.Equal("Tax invoice per group" & vbCrLf & "Nov 2026", remark.Text)
        End Using
    End Sub

    ''' <summary>
    ''' CHK_ALL ticks every CHK, and CHK_ALL_TAX ticks every FARE_CHK. Naming fare-ticked lines is
    ''' refused when they span two currencies or two customers, and the refused lines keep their
    ''' ticks. A name that is accepted clears every FARE_CHK.
    ''' </summary>
    <Fact>
    Public Sub Inv02P_Grid_TicksSetsItemNamesAndColoursPlConfirm()
        Using run As New ProgramRun()
            Dim screen As StlInv02P = Search02P(run, "AIR", "20261201") ' IV2612006 C003, IV2612002 C001 (KRW, USD), IV2612007 C003
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG_AIR")
            Dim gv As GridView = View(screen, "WG_AIR")
            run.ClickCell(grid, 2, "CHK")
            Assert.Equal({"False", "False", "True", "False"}, Column(gv, "CHK"))
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL").Checked = True
            Assert.Equal({"True", "True", "True", "True"}, Column(gv, "CHK"))

            Dim fareGroup As ComboBox = Ctl(Of ComboBox)(screen, "FARE_GRP_GB")
            run.ClickCell(grid, 1, "FARE_CHK")
            ' Rows 1 and 2 are the KRW and USD lines of IV2612002, so FG03 is refused for mixed
            ' currency.
            run.ClickCell(grid, 2, "FARE_CHK")
            fareGroup.SelectedValue = "FG03"
            run.ClickCell(grid, 2, "FARE_CHK")
            ' Row 2 is unticked and row 0 ticked, leaving C003 and C001, so FG05 is refused for
            ' mixed customers.
            run.ClickCell(grid, 0, "FARE_CHK")
            fareGroup.SelectedValue = "FG05"
            run.ClickCell(grid, 1, "FARE_CHK")
            ' Only rows 0 and 3, both C003 in KRW, remain ticked, so FG04 is applied to them. Row
            ' 2 keeps the FG02 it already had.
            run.ClickCell(grid, 3, "FARE_CHK")
            fareGroup.SelectedValue = "FG04"
            Assert.Equal({"Currency exists more than one. Processing canceled!", "Customer exists more than one. Processing canceled!"}, run.Messages)
            Assert.Equal({"FG04", "", "FG02", "FG04"}, Column(gv, "FARE_GRP_GB"))
            Assert.Equal({"Terminal Charge", "", "Air Freight", "Terminal Charge"}, Column(gv, "FARE_GRP_GB_NM"))
            Assert.Equal({"False", "False", "False", "False"}, Column(gv, "FARE_CHK"))
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL_TAX").Checked = True
            Assert.Equal({"True", "True", "True", "True"}, Column(gv, "FARE_CHK"))

            ' PL-confirm YES on row 0 shows red and NO on row 1 shows blue.
            Assert.Equal({Drawing.Color.Red, Drawing.Color.Blue}, {CellForeColor(grid, 0, "PL_CONFIRM_NM"), CellForeColor(grid, 1, "PL_CONFIRM_NM")})
            Assert.Equal(2, run.Messages.Count)
        End Using
    End Sub
#End Region

#Region "StlInv31M"
    ''' <summary>
    ''' Searching with an invoice number loads that invoice's header, totals and fare lines, all
    ''' ticked. Searching without one lists the service's invoices and loads the first of them.
    ''' Clicking a listed invoice loads that one instead.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_Search_ShowsTheInvoiceItsLinesAndTotals()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = Search31M(Of StlInv31M)(run, "SEA", "IV2612001")
            Assert.Equal({"IV2612001"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({"IV2612001", "Hanil Electronics Co., Ltd.", "C001-02", "Lee Jiyoung", "20261209", "202612", "YES", "2 x 40HC", "5,409,600.00", "3,920.00"},
                         Texts(screen, "INV_NO", "CUST_NM", "CUST_PIC_CD", "CUST_PIC_NM", "INV_YMD", "PRE_SLIP_YYMM", "PL_CONFIRM_NM", "RMK", "T_FARE_LOC_AMT", "T_FARE_AMT"))
            Dim lines As GridView = View(screen, "WG2")
            Assert.Equal({"43", "44", "45"}, Column(lines, "FARE_SEQ"))
            Assert.Equal({"True", "True", "True"}, Column(lines, "CHK"))
            Assert.Equal({"FG01", "FG04", "FG05"}, Column(lines, "FARE_GRP_GB"))

            screen.S_REQ_SVC.SelectedValue = "AIR"
            screen.S_INV_NO.Text = ""
            run.Click(screen, "btnSearch")
            Assert.Equal({"IV2603001", "IV2611001", "IV2612006", "IV2612002", "IV2612007"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal("IV2603001", Ctl(Of TextBox)(screen, "INV_NO").Text)
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 3, "INV_NO")
            Assert.Equal({"IV2612002", "NO", "4,283,354.00"}, Texts(screen, "INV_NO", "PL_CONFIRM_NM", "T_FARE_LOC_AMT"))
            Assert.Equal({"54", "55", "56", "57"}, Column(lines, "FARE_SEQ"))

            Dim billing As ComboBox = Ctl(Of ComboBox)(screen, "BILG_TYPE")
            billing.SelectedValue = "ETC"
            ' Only the billing type ETC enables the reason code, and NOR disables it again.
            Assert.True(Ctl(Of ComboBox)(screen, "BILG_RSN_CD").Enabled)
            billing.SelectedValue = "NOR"
            Assert.False(Ctl(Of ComboBox)(screen, "BILG_RSN_CD").Enabled)
            ' Here CHK_ALL ticks FARE_CHK on every line, unlike StlInv02P, where it ticks CHK.
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL").Checked = True
            Assert.Equal({"True", "True", "True", "True"}, Column(lines, "FARE_CHK"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' An item name may only cover lines of one currency. The check takes in the lines that already
    ''' carry the name, not just the ticked ones.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_ItemName_OneNameKeepsToOneCurrency()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = Search31M(Of StlInv31M)(run, "AIR", "IV2612002") ' lines 54, 55 KRW (FG02), 56 KRW (FG03), 57 USD (FG02)
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG2")
            Dim fareGroup As ComboBox = Ctl(Of ComboBox)(screen, "FARE_GRP_GB")
            run.ClickCell(grid, 2, "FARE_CHK")
            fareGroup.SelectedValue = "FG02"
            Assert.Equal({"Currency exists more than one. Processing canceled!"}, run.Messages)
            Assert.Equal({"FG02", "FG02", "", "FG02"}, Column(View(screen, "WG2"), "FARE_GRP_GB"))
            run.ClickCell(grid, 2, "FARE_CHK")
            fareGroup.SelectedValue = "FG03"
            Assert.Equal({"FG02", "FG02", "FG03", "FG02"}, Column(View(screen, "WG2"), "FARE_GRP_GB"))
            Assert.Equal("Handling Charge", View(screen, "WG2").GetRowCellValue(2, "FARE_GRP_GB_NM"))
            ' Every line of IV2612002 ticked means KRW and USD together, so FG05 is refused again.
            ' This refusal's message carries the " ==> 4" suffix.
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL").Checked = True ' every line of two currencies: refused
            fareGroup.SelectedValue = "FG05"

            screen = Search31M(Of StlInv31M)(run, "AIR", "IV2612006") ' every line of one currency: named
            ' CHK_ALL may still be True from the previous invoice on this reused screen. Setting
            ' False first makes True a real change, so the tick-all runs.
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL").Checked = False
            Ctl(Of DevExpress.XtraEditors.CheckEdit)(screen, "CHK_ALL").Checked = True
            fareGroup.SelectedValue = "FG03"
            Assert.Equal({"FG03", "FG03", "FG03"}, Column(View(screen, "WG2"), "FARE_GRP_GB"))
            Assert.Equal({"Currency exists more than one. Processing canceled!", "Currency exists more than one. Processing canceled! ==> 4"}, run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Save is refused for an invoice that already has a slip. Otherwise it asks for confirmation
    ''' and writes the header fields. Ticked lines stay on the invoice with their item names, and an
    ''' unticked line is freed.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_Save_KeepsExactlyTheTickedLinesWithTheirItemNames()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = Search31M(Of StlInv31M)(run, "SEA", "IV2612003")
            run.Click(screen, "btnSave")
            Assert.Equal({"Slip No is already exits!"}, run.Messages)

            screen = Search31M(Of StlInv31M)(run, "SEA", "IV2612001")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG2")
            Ctl(Of DateBox)(screen, "INV_YMD").Text = Now.ToString("yyyyMMdd")
            Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text = Now.ToString("yyyyMM")
            Ctl(Of TextBox)(screen, "RMK").Text = "2 x 40HC, revised"
            ' Nothing in the grid is changed here, so this save must keep every line, fare 45
            ' included.
            run.Click(screen, "btnSave") ' unchanged lines
            Dim inv As DataRow = Stored("INVOICE", "IV2612001")
            Assert.Equal({Now.ToString("yyyyMMdd"), Now.ToString("yyyyMM"), "2 x 40HC, revised"}, {inv("INV_YMD"), inv("PRE_SLIP_YYMM"), inv("RMK")})
            Assert.Equal("IV2612001", Stored("FARE", 45)("INV_NO"))

            run.ClickCell(grid, 1, "FARE_CHK")
            Ctl(Of ComboBox)(screen, "FARE_GRP_GB").SelectedValue = "FG03"
            ' Row 1 is fare 44, now named FG03, and row 2 is fare 45, now unticked. So after the
            ' save, 44 keeps the invoice and its name while 45 loses the invoice.
            run.ClickCell(grid, 2, "CHK")
            run.Click(screen, "btnSave")
            Assert.Equal({"Slip No is already exits!", "Do you want to save?", "Operation completed successfully.", "Do you want to save?",
                          "Operation completed successfully."}, run.Messages)
            Assert.Equal({"IV2612001", "FG03"}, {Stored("FARE", 44)("INV_NO"), Stored("FARE", 44)("FARE_GRP_GB")})
            Assert.True(IsDBNull(Stored("FARE", 45)("INV_NO")))
        End Using
    End Sub

    ''' <summary>
    ''' Delete refuses a PL-confirm YES invoice without asking. Otherwise it confirms, removes the
    ''' invoice, frees its fare lines and clears both the list and the header.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_Delete_RemovesTheInvoiceAndFreesItsLines()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = Search31M(Of StlInv31M)(run, "AIR", "IV2612006")
            run.Click(screen, "btnDelete")
            screen = Search31M(Of StlInv31M)(run, "AIR", "IV2612002")
            run.Click(screen, "btnDelete")
            Assert.Equal({"PL-Confirm 'YES' can not be deleted.", "Do you want to delete?", "Operation completed successfully."}, run.Messages)
            Assert.Null(Stored("INVOICE", "IV2612002"))
            Assert.True(IsDBNull(Stored("FARE", 54)("INV_NO")))
            Assert.Equal(0, View(screen, "WG1").RowCount)
            Assert.Equal("", Ctl(Of TextBox)(screen, "INV_NO").Text)
        End Using
    End Sub

    ''' <summary>
    ''' An update with nothing loaded is refused. Once an invoice is loaded, the contact, bank text,
    ''' tax remark and remark are stored. Stored line breaks are CRLF turned into LF, while the
    ''' screen keeps CRLF.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_RemarkUpdate_StoresPicBankAndRemarks()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = run.Open(Of StlInv31M)()
            run.Click(screen, "btnRemarkUpdate")
            screen = Search31M(Of StlInv31M)(run, "AIR", "IV2612006")
            Ctl(Of CodeBox)(screen, "CUST_PIC_CD").Text = "C003-01"
            Ctl(Of TextBox)(screen, "BANK_INFO").Text = "Woori Bank 1002-300-445566"
            Ctl(Of TextBox)(screen, "TAX_RMK").Text = "Air export Dec"
            Ctl(Of TextBox)(screen, "RMK").Text = "Line one" & vbCrLf & "Line two"
            run.Click(screen, "btnRemarkUpdate")
            Assert.Equal({"INVOICE does not exist.", "Operation completed successfully."}, run.Messages)
            Dim inv As DataRow = Stored("INVOICE", "IV2612006")
            Assert.Equal({"C003-01", "Woori Bank 1002-300-445566", "Air export Dec", "Line one" & vbLf & "Line two"}, {inv("CUST_PIC_CD"), inv("BANK_INFO"), inv("TAX_RMK"), inv("RMK")})
            Assert.Equal({"Woori Bank 1002-300-445566", "Line one" & vbCrLf & "Line two"}, Texts(screen, "BANK_INFO", "RMK"))
        End Using
    End Sub

    ''' <summary>
    ''' Without a loaded invoice, print is refused. Three invoices then cover a KRW-only invoice, a
    ''' single foreign currency with a KRW total, and two currencies.
    ''' </summary>
    <Fact>
    Public Sub Inv31M_Print_OneCurrencyForeignCurrencyAndSeveral()
        Using run As New ProgramRun()
            Dim screen As StlInv31M = run.Open(Of StlInv31M)()
            run.Click(screen, "btnPrint")
            Assert.Equal({"Please search Invoice"}, run.Messages)
            For Each inv In {"AIR IV2612006", "SEA IV2612001", "AIR IV2612002"}
                screen = Search31M(Of StlInv31M)(run, inv.Split(" "c)(0), inv.Split(" "c)(1))
                screen.S_REQ_SVC.SelectedValue = "TMS" ' the layout follows the loaded invoice, not the search box
                run.Click(screen, "btnPrint")
            Next
            Dim p = Function(i As Integer, name As String) Convert.ToString(run.Previews(i).Parameters(name).Value)
            Dim names As String() = {"ROWCOUNT", "AMT", "AMT1", "TOT_AMT", "TOT_AMT1", "SAY"}
            ' KRW only: one currency row, no local-total caption, and the amount spelled out in
            ' SAY.
            Assert.Equal({"1", "KRW", "663,000.00", "", "", "SIX HUNDRED SIXTY THREE THOUSAND ONLY"}, names.Select(Function(n) p(0, n)))
            ' The USD amount is shown with a Total(KRW) line. SAY spells the USD amount, and CNTR
            ' joins the containers.
            Assert.Equal({"1", "USD", "3,920.00", "Total(KRW)", "5,409,600.00", "THREE THOUSAND NINE HUNDRED TWENTY ONLY"}, names.Select(Function(n) p(1, n)))
            Assert.Equal("HDMU3344556 / 40HC     HDMU3344561 / 40HC", p(1, "CNTR"))
            ' With two currencies, AMT and AMT1 join their values with CRLF and SAY stays blank.
            ' ROWCOUNT is the number of currencies.
            Assert.Equal({"2", "KRW" & vbCrLf & "USD", "4,160,675.00" & vbCrLf & "84.55", "Total(KRW)", "4,283,354.00", ""}, names.Select(Function(n) p(2, n)))
            Assert.Null(run.Previews(2).Parameters("CNTR"))
            Assert.Equal(3, CType(run.Previews(1).DataSource, DataSet).Tables("FARE").Rows.Count)
            ' The single message is the refusal before any search, so the three prints add none.
            Assert.Single(run.Messages)
        End Using
    End Sub

    ''' <summary>
    ''' Amounts are rounded to cents first: 99.999 becomes 100.00 and is read "ONE HUNDRED ONLY".
    ''' Cents follow "AND CENTS", negatives start with MINUS, and 0.05 reads FIVE.
    ''' </summary>
    <Fact>
    Public Sub CurrencyToWord_SaysTheAmountInWords()
        Dim words As New CurrencyToWord()
        Assert.Equal("ZERO ONLY", words.AmtInWord(0))
        Assert.Equal("EIGHTY FOUR AND CENTS FIFTY FIVE ONLY", words.AmtInWord(84.55))
        Assert.Equal("ONE THOUSAND TWO HUNDRED THIRTY FOUR AND CENTS FIFTY ONLY", words.AmtInWord(1234.5))
        Assert.Equal("ONE HUNDRED ONLY", words.AmtInWord(99.999))
        Assert.Equal("TWELVE MILLION FIVE HUNDRED TWELVE THOUSAND NINE HUNDRED FIFTY FOUR ONLY", words.AmtInWord(12512954))
        Assert.Equal("ONE BILLION ONE ONLY", words.AmtInWord(1000000001))
        Assert.Equal("MINUS SEVENTEEN AND CENTS FIVE ONLY", words.AmtInWord(-17.05))
    End Sub
#End Region

End Class
