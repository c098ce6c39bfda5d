Imports System.Reflection
Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The D/C note screens StlDcn01L, StlDcn02P and StlDcn31M, run from the program's start.</summary>
Public Class StlDcnTests

    ''' <summary>StlDcn02P searched on the invoice dates given.</summary>
    Private Shared Function Search02P(ByVal run As ProgramRun, ByVal fromYmd As String, ByVal toYmd As String) As StlDcn02P
        ' The arguments alternate a control name and its text, and the screen is searched before
        ' it is returned, so callers work on its filled grids.
        Dim screen As StlDcn02P = run.Open(Of StlDcn02P)("FR_YMD", fromYmd, "TO_YMD", toYmd)
        run.Click(screen, "btnSearch")
        Return screen
    End Function

    ''' <summary>The table a previewed report lists (its layout's DataMember).</summary>
    Private Shared Function Listed(ByVal report As DevExpress.XtraReports.UI.XtraReport) As DataTable
        ' DataMember is Friend in XtraReport, so from the test assembly it is read through
        ' reflection with NonPublic and Instance; it holds the layout's DataMember attribute
        ' exactly as LoadLayout read it.
        Dim member As String = CStr(GetType(DevExpress.XtraReports.UI.XtraReport).GetField("DataMember", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(report))
        ' Unlike XtraReport.ListedTable, this looks the table up by name only, with no fallback to
        ' the first table, and the cast needs a DataSet as the source.
        Return CType(report.DataSource, DataSet).Tables(member)
    End Function

#Region "StlDcn01L"
    <Fact>
    Public Sub StlDcn01L_Search_ListsTheOfficesNotesByCriteriaAndTotals()
        Using run As New ProgramRun()
            Dim screen As StlDcn01L = run.Open(Of StlDcn01L)()
            ' DATE_FROM defaults to six days back, one day fewer than StlArap01L's from-date.
            Assert.Equal(Now.AddDays(-6).ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "DATE_FROM").Text)
            Ctl(Of DateBox)(screen, "DATE_FROM").Text = "20261201"
            Ctl(Of DateBox)(screen, "DATE_TO").Text = "20261231"
            run.Click(screen, "btnSearch")
            Assert.Equal({"DC2612001", "DC2612002", "DC2612005"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({"70", "-80", "100"}, Column(View(screen, "WG1"), "FARE_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            ' The fare totals are signed sums of the listed notes: 70 - 80 + 100 = 90.
            Assert.Equal(90, Number(screen, "T_FARE_AMT"))
            Assert.Equal(136200, Number(screen, "T_FARE_LOC_AMT"))
            Ctl(Of CodeBox)(screen, "CUST_CD").Text = "A001"
            Ctl(Of ComboBox)(screen, "SVC_TYPE").SelectedValue = "AIR"
            run.Click(screen, "btnSearch")
            Assert.Equal({"DC2612002"}, Column(View(screen, "WG1"), "INV_NO"))
            ' The local total is negative because only the -80 credit note is left.
            Assert.Equal(-110400, Number(screen, "T_FARE_LOC_AMT"))
            Ctl(Of ComboBox)(screen, "SVC_TYPE").SelectedValue = ""
            Ctl(Of TextBox)(screen, "PTN_INV_NO").Text = "1210" ' part of PL-1210-05
            run.Click(screen, "btnSearch")
            ' Matching on the partner invoice number finds text inside the number, not just at its
            ' start.
            Assert.Equal({"DC2612001"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Empty(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn01L_Excel_WritesTheGridAsXls()
        Using run As New ProgramRun()
            Dim screen As StlDcn01L = run.Open(Of StlDcn01L)("DATE_FROM", "20250101", "DATE_TO", "20261231")
            run.Click(screen, "btnSearch")
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            ' The column is found by its header caption and not by a fixed index, so the check
            ' holds even if the column order changes.
            Dim col As Integer = sheet.GetRow(0).Cells.First(Function(c) c.StringCellValue = "D/C Note No").ColumnIndex
            Assert.Equal(Column(View(screen, "WG1"), "INV_NO"), Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(col).StringCellValue))
            ' Eight data rows below the header means eight notes in the period.
            Assert.Equal(8, sheet.LastRowNum)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn01L_DoubleClick_OpensTheNoteInAWindowOfItsOwn()
        Using run As New ProgramRun()
            Dim screen As StlDcn01L = run.Open(Of StlDcn01L)()
            ' Row -1 with the double-click flag set, on a grid that has not been searched, gives
            ' "No Data." instead of opening a note.
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), -1, "", True) ' the empty grid
            Assert.Equal({"No Data."}, run.Messages)
            Dim statement As StlDcn02P = Search02P(run, "20261201", "20261231")
            ' A double-click in StlDcn02P opens DC2612002 in a StlDcn31M that is an MDI child, as
            ' the later check on MdiChildren shows.
            run.ClickCell(Ctl(Of WebGrid)(statement, "WG1"), 1, "INV_NO", True) ' DC2612002 in the D/C Note Management screen
            Ctl(Of DateBox)(screen, "DATE_FROM").Text = "20261201"
            run.Click(screen, "btnSearch")
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 2, "INV_NO", True)
            ' A double-click in StlDcn01L opens StlDcn31M as a window owned by the main form, not
            ' as an MDI child, so it sits apart from the one opened from StlDcn02P.
            Dim note As StlDcn31M = run.Main.OwnedForms.OfType(Of StlDcn31M)().Single()
            Assert.Null(note.MdiParent)
            ' The note's window takes the service of the note (SEA) in its search box.
            Assert.Equal("SEA", note.S_REQ_SVC.SelectedValue)
            Assert.Equal("DC2612005", Ctl(Of TextBox)(note, "INV_NO").Text)
            ' The note loads with its three fare lines.
            Assert.Equal(3, View(note, "WG2").RowCount)
            run.ClickCell(Ctl(Of WebGrid)(statement, "WG1"), 1, "INV_NO", True)
            ' Single() shows that the second double-click reused the MDI window instead of adding
            ' another, and that window now shows DC2612002.
            Assert.Equal({"DC2612002"}, Column(View(run.Main.MdiChildren.OfType(Of StlDcn31M)().Single(), "WG1"), "INV_NO"))
            ' The message list still holds only "No Data.", so nothing after the first click
            ' raised a message.
            Assert.Equal({"No Data."}, run.Messages)
        End Using
    End Sub
#End Region

#Region "StlDcn02P"
    <Fact>
    Public Sub StlDcn02P_Load_SetsDefaultsCheckColumnsAndCiCaption()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = run.Open(Of StlDcn02P)()
            ' Without a customs code, every default is blank except REPORT_TYPE, which is "D".
            Assert.Equal({"", "", "", "D", ""}, SelectedValues(screen, "REQ_SVC", "EX_IM_TYPE", "SLIP_YN", "REPORT_TYPE", "DR_CR"))
            ' FR_YMD defaults to the first day of the current month.
            Assert.Equal(Now.ToString("yyyyMM") & "01", Ctl(Of DateBox)(screen, "FR_YMD").Text)
            For Each gridName As String In {"WG1", "WG2"}
                Dim check = View(screen, gridName).Columns("CHK_ALL")
                Assert.Equal("All", check.Caption)
                ' In both grids the tick column comes first.
                Assert.Equal(0, check.VisibleIndex)
            Next
            ' Without a customs code, CI_NO is captioned "Invoice No" and hidden.
            Assert.Equal("Invoice No", View(screen, "WG1").Columns("CI_NO").Caption)
            Assert.False(View(screen, "WG1").Columns("CI_NO").Visible)
        End Using
        Using run As New ProgramRun()
            ' The customs code is set after the new run starts but before the screen opens, so the
            ' load sees it and picks the AIR/E/N/D/DR defaults and the "C/I No" column.
            ClientSessionOfficeInfo.CustomsCode = "SMCI"
            Dim screen As StlDcn02P = run.Open(Of StlDcn02P)()
            Assert.Equal({"AIR", "E", "N", "D", "DR"}, SelectedValues(screen, "REQ_SVC", "EX_IM_TYPE", "SLIP_YN", "REPORT_TYPE", "DR_CR"))
            Assert.Equal("C/I No", View(screen, "WG1").Columns("CI_NO").Caption)
            Assert.True(View(screen, "WG1").Columns("CI_NO").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Search_ListsNotesPartnersAndCurrenciesAllTicked()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261101", "20261231")
            Dim wg1 As GridView = View(screen, "WG1")
            Assert.Equal({"DC2611001", "DC2611002", "DC2612001", "DC2612002", "DC2612005"}, Column(wg1, "INV_NO"))
            ' The balances add up to 35 + 70 + 20 - 80 + 100 = 145, the total the footer shows.
            Assert.Equal({"35", "70", "20", "-80", "100"}, Column(wg1, "BALANCE").Select(Function(v) CDec(v).ToString("0.##")))
            Assert.Equal({"True", "True", "True", "True", "True"}, Column(wg1, "CHK_ALL"))
            Assert.Contains("Balance: 145.00", Ctl(Of WebGrid)(screen, "WG1").Controls(1).Text)
            Assert.Equal({"A002", "A001"}, Column(View(screen, "WG2"), "CUST_CD"))
            ' Per customer, A002 has 35 + 70 + 100 = 205 and A001 has 20 - 80 = -60, which again
            ' makes 145.
            Assert.Equal({"205", "-60"}, Column(View(screen, "WG2"), "BALANCE").Select(Function(v) CDec(v).ToString("0.##")))
            ' After a search every row of both grids is ticked.
            Assert.Equal({"True", "True"}, Column(View(screen, "WG2"), "CHK_ALL"))
            Assert.Equal({"EUR", "USD"}, Column(View(screen, "WG3"), "CURR_CD"))
            Ctl(Of ComboBox)(screen, "REPORT_TYPE").SelectedValue = "S"
            Ctl(Of ComboBox)(screen, "SLIP_YN").SelectedValue = "N"
            Ctl(Of ComboBox)(screen, "DR_CR").SelectedValue = "DR"
            run.Click(screen, "btnSearch")
            Assert.True(Ctl(Of WebGrid)(screen, "WG2").Visible)
            Assert.False(Ctl(Of WebGrid)(screen, "WG1").Visible)
            ' The wg1 view is still refreshed while hidden; DR_CR "DR" drops DC2612002, the only
            ' negative balance.
            Assert.Equal({"DC2611001", "DC2611002", "DC2612001", "DC2612005"}, Column(wg1, "INV_NO"))
            Ctl(Of DateBox)(screen, "FR_YMD").Text = ""
            run.Click(screen, "btnSearch")
            ' Searching needs either an invoice date or a tax issue month, and with both empty it
            ' is refused.
            Assert.Equal({"Invoice Date OR Tax Issue Month is required!"}, run.Messages)
            Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text = "202611" ' the tax issue month will do instead
            run.Click(screen, "btnSearch")
            ' Only the two November notes carry the tax issue month 2026-11.
            Assert.Equal({"DC2611001", "DC2611002"}, Column(wg1, "INV_NO"))
            Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text = ""
            Ctl(Of DateBox)(screen, "FR_YMD").Text = "20250101"
            Ctl(Of ComboBox)(screen, "SLIP_YN").SelectedValue = "Y"
            Ctl(Of ComboBox)(screen, "DR_CR").SelectedValue = ""
            Ctl(Of ComboBox)(screen, "UNSTLE_TYPE").SelectedValue = "Y"
            run.Click(screen, "btnSearch") ' DC2510001 (received in full) is settled
            Assert.Equal({"DC2603001", "DC2607001"}, Column(wg1, "INV_NO"))
            Assert.Equal({"-150", "60"}, Column(wg1, "BALANCE").Select(Function(v) CDec(v).ToString("0.##"))) ' credit 250, 100 of it paid
            Ctl(Of ComboBox)(screen, "SLIP_YN").SelectedValue = ""
            Ctl(Of CodeBox)(screen, "CUST_CD").Text = "A001"
            Ctl(Of ComboBox)(screen, "REQ_SVC").SelectedValue = "AIR"
            run.Click(screen, "btnSearch")
            ' The customer A001 with the service AIR leaves the credit note from 2026-03 and
            ' DC2612002.
            Assert.Equal({"DC2603001", "DC2612002"}, Column(wg1, "INV_NO"))
            ' The one message is the refused search, so no other search raised one.
            Assert.Single(run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Print_PreviewsTheDetailOrSummaryLayout()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261101", "20261231")
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "REPORT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            Assert.Equal(2, run.Previews.Count)
            ' The detail layout's DataMember is WG1, which lists the five notes.
            Assert.Equal("WG1", Listed(run.Previews(0)).TableName)
            Assert.Equal(5, Listed(run.Previews(0)).Rows.Count)
            ' The summary layout lists WG2, the customer rows in grid order.
            Assert.Equal({"A002", "A001"}, Rows(Listed(run.Previews(1)), "CUST_CD"))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_Excel_WritesWG1AsXls()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261101", "20261231")
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            ' The Balance column is found by its caption.
            Dim col As Integer = sheet.GetRow(0).Cells.First(Function(c) c.StringCellValue = "Balance").ColumnIndex
            ' The balances are written as numeric cells, so they are read as doubles and the signs
            ' are kept.
            Assert.Equal({35.0, 70, 20, -80, 100}, Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(col).NumericCellValue))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_GroupNoCreate_RefusesOrGroupsTheTickedNoteAndSearchesIt()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261201", "20261231")
            Dim grid As WebGrid = Ctl(Of WebGrid)(screen, "WG1")
            run.Click(screen, "btnSave") ' DC2612001 then DC2612002, PL-confirm N
            ' Unticking row 1 (DC2612002) leaves notes of two customers ticked.
            run.ClickCell(grid, 1, "CHK_ALL")
            run.Click(screen, "btnSave") ' DC2612001 (A001) and DC2612005 (A002)
            ' Unticking rows 0 and 2 as well leaves nothing ticked, which gives "Please select at
            ' least one fare!".
            For i As Integer = 0 To 2 Step 2
                run.ClickCell(grid, i, "CHK_ALL")
            Next
            run.Click(screen, "btnSave")
            ' The already open screen is searched again on November, whose notes already share a
            ' group number.
            Search02P(run, "20261101", "20261130")
            run.Click(screen, "btnSave")
            ' October 2025 holds a note with a slip, so grouping is refused with "Slip no or Tax
            ' no exist. Process canceled!".
            Search02P(run, "20251001", "20251031")
            run.Click(screen, "btnSave")

            Search02P(run, "20261201", "20261231")
            run.ClickCell(grid, 1, "CHK_ALL")
            run.ClickCell(grid, 2, "CHK_ALL")
            ' With rows 1 and 2 unticked, only DC2612001 stays ticked, and grouping it is the one
            ' save that succeeds.
            run.Click(screen, "btnSave")
            Assert.Equal({"PL-Confirm 'NO' base cannot generate the Group Invoice.", "Customer exists more than one. Processing canceled!",
                          "Please select at least one fare!", "Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked.",
                          "Slip no or Tax no exist. Process canceled!", "Operation completed successfully."}, run.Messages)
            Dim groupNo As String = Ctl(Of TextBox)(screen, "INV_GRP_NO").Text
            ' The group number is "GR", then today's yyMM, then a sequence that starts at 001 in a
            ' month with no group yet.
            Assert.Equal("GR" & Today.ToString("yyMM") & "001", groupNo)
            Assert.Equal({"DC2612001"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal({groupNo}, Column(View(screen, "WG1"), "INV_GRP_NO"))
            ' After the save the screen lists the new group, and the group number is also stored
            ' on the INVOICE row.
            Assert.Equal(groupNo, Stored("INVOICE", "DC2612001")("INV_GRP_NO"))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_GroupNoDelete_UngroupsTheTickedNotes()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261101", "20261130")
            ' Both November notes share the group GR2611003, which the delete removes.
            Assert.Equal({"GR2611003", "GR2611003"}, Column(View(screen, "WG1"), "INV_GRP_NO"))
            run.Click(screen, "btnDelete")
            ' The delete asks for confirmation first, then reports success.
            Assert.Equal({"Do you want to delete?", "Operation completed successfully."}, run.Messages)
            Assert.Equal({"", ""}, Column(View(screen, "WG1"), "INV_GRP_NO"))
            ' Ungrouping stores DBNull, and the grid shows it as an empty text.
            Assert.True(IsDBNull(Stored("INVOICE", "DC2611002")("INV_GRP_NO")))
            Search02P(run, "20261201", "20261231")
            run.Click(screen, "btnDelete")
            ' The December notes have no group, so the delete is refused.
            Assert.Equal("Group invoice does not exist.", run.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn02P_ColumnsReportTypeAndDoubleClick()
        Using run As New ProgramRun()
            Dim screen As StlDcn02P = Search02P(run, "20261201", "20261231")
            Dim shpr As CheckBox = Ctl(Of CheckBox)(screen, "SHPR")
            shpr.Checked = True
            ' Ticking a column checkbox shows its grid column at once, and unticking hides it
            ' again.
            Assert.True(View(screen, "WG1").Columns("SHPR").Visible)
            shpr.Checked = False
            Assert.False(View(screen, "WG1").Columns("SHPR").Visible)
            Ctl(Of CheckBox)(screen, "PIC_CD").Checked = True
            ' The PIC_CD checkbox controls the PIC_NM column.
            Assert.True(View(screen, "WG1").Columns("PIC_NM").Visible)
            Ctl(Of ComboBox)(screen, "REPORT_TYPE").SelectedValue = "S"
            ' Changing REPORT_TYPE swaps the visible grid without a new search.
            Assert.True(Ctl(Of WebGrid)(screen, "WG2").Visible)
            Ctl(Of ComboBox)(screen, "REPORT_TYPE").SelectedValue = "D"
            Assert.True(Ctl(Of WebGrid)(screen, "WG1").Visible)
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 1, "INV_NO", True)
            Dim note As StlDcn31M = run.Main.MdiChildren.OfType(Of StlDcn31M)().Single()
            Assert.Equal({"DC2612002"}, Column(View(note, "WG1"), "INV_NO"))
            ' DC2612002's balance is -80, so the note's label reads CREDIT.
            Assert.Equal("CREDIT", Ctl(Of Label)(note, "lblBalance").Text)
            Assert.Empty(run.Messages)
        End Using
    End Sub
#End Region

#Region "StlDcn31M"
    <Fact>
    Public Sub StlDcn31M_Search_ShowsTheFirstNoteThenTheClickedOne()
        Using run As New ProgramRun()
            ' Searching SEA with no note number lists the service's five notes and loads the first
            ' of them.
            Dim screen As StlDcn31M = Search31M(Of StlDcn31M)(run, "SEA", "")
            Assert.Equal({"DC2510001", "DC2607001", "DC2611002", "DC2612001", "DC2612005"}, Column(View(screen, "WG1"), "INV_NO"))
            Assert.Equal("DC2510001", Ctl(Of TextBox)(screen, "INV_NO").Text)
            ' A plain click, without the double-click flag, loads the note of that row into the
            ' same window.
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG1"), 3, "INV_NO")
            Assert.Equal("DC2612001", Ctl(Of TextBox)(screen, "INV_NO").Text)
            Assert.Equal("John Smith", Ctl(Of TextBox)(screen, "CUST_PIC_NM").Text)
            Assert.Equal("202612", Ctl(Of MaskedTextBox)(screen, "PRE_SLIP_YYMM").Text)
            Assert.Equal({"48", "49", "50"}, Column(View(screen, "WG2"), "FARE_SEQ"))
            Assert.Equal({"True", "True", "True"}, Column(View(screen, "WG2"), "CHK"))
            ' The note's debit of 130 less its credit of 60 leaves a balance of 70, with 96,600 in
            ' local money.
            Assert.Equal({130.0, 60, 70, 96600}, {"T_DR_AMT", "T_CR_AMT", "T_BAL_AMT", "T_BAL_LOC_AMT"}.Select(Function(n) Number(screen, n)))
            Assert.Equal("DEBIT", Ctl(Of Label)(screen, "lblBalance").Text)
            ' A positive balance reads DEBIT, in blue.
            Assert.Equal(System.Drawing.Color.Blue, Ctl(Of Label)(screen, "lblBalance").ForeColor)
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK")
            ' Clicking the tick cell toggles that line only.
            Assert.Equal({"True", "False", "True"}, Column(View(screen, "WG2"), "CHK"))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Save_StoresTheHeaderAndKeepsTheTickedLines()
        Using run As New ProgramRun()
            Dim screen As StlDcn31M = Search31M(Of StlDcn31M)(run, "SEA", "DC2612005")
            run.ClickCell(Ctl(Of WebGrid)(screen, "WG2"), 1, "CHK")
            Ctl(Of TextBox)(screen, "PTN_INV_NO").Text = "ET-26-2400"
            run.Click(screen, "btnSave")
            Assert.Equal({"Do you want to save?", "Operation completed successfully."}, run.Messages)
            Assert.Equal({"501", "503"}, Column(View(screen, "WG2"), "FARE_SEQ"))
            Assert.Equal("ET-26-2400", Ctl(Of TextBox)(screen, "PTN_INV_NO").Text)
            Assert.Equal(70, Number(screen, "T_BAL_AMT"))
            ' The dropped line stays in FARE with its INV_NO emptied, so it can be used again.
            Assert.True(IsDBNull(Stored("FARE", 502)("INV_NO")))
            Search31M(Of StlDcn31M)(run, "SEA", "DC2612001")
            run.Click(screen, "btnSave")
            Search31M(Of StlDcn31M)(run, "AIR", "DC2603001")
            run.Click(screen, "btnSave")
            ' Skip(2) passes over the first save's confirmation and success; DC2612001 is refused
            ' for being PL-confirmed, and the note from 2026-03 is refused because its slip
            ' SL2603003 exists.
            Assert.Equal({"PL-Confirm 'YES' can not be saved.", "Slip No is already exist! (SL2603003)"}, run.Messages.Skip(2))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Delete_DeletesTheNoteAndFreesItsLines()
        Using run As New ProgramRun()
            Dim screen As StlDcn31M = Search31M(Of StlDcn31M)(run, "SEA", "DC2612001")
            run.Click(screen, "btnDelete")
            ' A PL-confirmed note is refused before any confirmation is asked.
            Assert.Equal({"PL-Confirm 'YES' can not be deleted."}, run.Messages)
            Search31M(Of StlDcn31M)(run, "AIR", "DC2612002")
            run.Click(screen, "btnDelete")
            Assert.Equal({"Do you want to delete?", "Operation completed successfully."}, run.Messages.Skip(1))
            Assert.Equal(0, View(screen, "WG1").RowCount)
            Assert.Null(Stored("INVOICE", "DC2612002"))
            Assert.True(IsDBNull(Stored("FARE", 61)("INV_NO")))
        End Using
    End Sub

    <Fact>
    Public Sub StlDcn31M_Print_PreviewsTheServicesLayoutTitledDebitOrCredit()
        Using run As New ProgramRun()
            Dim screen As StlDcn31M = Search31M(Of StlDcn31M)(run, "AIR", "DC2612002")
            screen.S_REQ_SVC.SelectedValue = "TMS" ' the layout follows the loaded note, not the search box
            run.Click(screen, "btnPrint")
            Search31M(Of StlDcn31M)(run, "SEA", "DC2612001")
            run.Click(screen, "btnPrint")
            ' The title follows the sign of the loaded note's balance: DC2612002 is a credit and
            ' DC2612001 a debit.
            Assert.Equal({"CREDIT", "DEBIT"}, run.Previews.Select(Function(p) p.Parameters("TITLE").Value))
            ' Each preview's HEAD table holds the printed note in its first row.
            Assert.Equal({"DC2612002", "DC2612001"}, run.Previews.Select(Function(p) CType(p.DataSource, DataSet).Tables("HEAD").Rows(0)("INV_NO")))
            ' The listed table holds one row per fare line, so DC2612001's three lines give three
            ' fare codes.
            Assert.Equal({"HDL,PSH", "HDL,DOC,PSH"}, run.Previews.Select(Function(p) String.Join(",", Rows(Listed(p), "FARE_CD"))))
        End Using
    End Sub
#End Region

End Class
