Imports CALRENOR.SC.UI.SCControls
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>The AR/AP screens StlArap01L and StlArap04L, run from the program's start, and the server rules they rest on.</summary>
Public Class StlArapTests

    ''' <summary>StlArap01L's criteria: invoices of 2025-01-01 .. 2026-07-31 at the base date 2026-12-14, all AR/AP, local and pending filters off.</summary>
    Private Shared Function Open01L(ByVal run As ProgramRun) As StlArap01L
        ' The arguments alternate a control name and the text to put in it, so the screen is
        ' searched on a fixed period and base date instead of the dates Load fills in from the
        ' clock.
        Return run.Open(Of StlArap01L)("S_INV_YMD_FM", "20250101", "S_INV_YMD_TO", "20260731", "S_BASIC_YMD", "20261214", "S_LOC_TYPE", "", "S_PEND", "N")
    End Function

    ''' <summary>StlArap04L's criteria: SEL slips of 2025-01-01 .. 2026-11-30 on the accounts 1100 .. 1199 at 2026-12-14.</summary>
    Private Shared Function Open04L(ByVal run As ProgramRun) As StlArap04L
        ' The account range 1100 to 1199 is the criterion that the later tests clear to provoke
        ' "Please input Account Code!".
        Return run.Open(Of StlArap04L)("S_SLIP_YMD_FM", "20250101", "S_SLIP_YMD_TO", "20261130", "S_BASIC_YMD", "20261214", "S_ACCT_CD_FM", "1100", "S_ACCT_CD_TO", "1199")
    End Function

    <Fact>
    Public Sub StlArap01L_Load_DefaultsDatesAndLocksOfficeUnlessAuthorized()
        Using run As New ProgramRun()
            Dim screen As StlArap01L = run.Open(Of StlArap01L)()
            ' On load the from-date goes seven days back, and the to-date and base date are today.
            Assert.Equal(Now.AddDays(-7).ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "S_INV_YMD_FM").Text)
            Assert.Equal(Now.ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "S_INV_YMD_TO").Text)
            Assert.Equal(Now.ToString("yyyyMMdd"), Ctl(Of DateBox)(screen, "S_BASIC_YMD").Text)
            ' With the default AuthorizationType of "0", the office can still be chosen.
            Assert.True(Ctl(Of ComboBox)(screen, "OFFICE_CD").Enabled)
            Dim offices As DataTable = CType(Ctl(Of ComboBox)(screen, "OFFICE_CD").DataSource, DataTable)
            ' The first office code is the empty choice, ahead of the three offices.
            Assert.Equal({"", "SEL", "JAX", "NKG"}, Rows(offices, "CODE"))
            Assert.Contains("Sea", Rows(CType(Ctl(Of ComboBox)(screen, "S_REQ_SVC").DataSource, DataTable), "NAME"))
            Assert.Equal("D", Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue)
            ' The detail grid WG1 is shown and the summary grid WG2 is hidden, matching the
            ' default print type "D".
            Assert.True(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.False(Ctl(Of WebGrid)(screen, "WG2").Visible)
            screen.Close()
            ' AuthorizationType is set on ClientSessionInfo itself and not on the run, so Finally
            ' puts it back to "0" to keep other tests from seeing "1".
            ClientSessionInfo.AuthorizationType = "1"
            Try
                ' Only a newly opened screen reads the new authorization, which is why the first
                ' one is closed before this.
                Assert.False(Ctl(Of ComboBox)(run.Open(Of StlArap01L)(), "OFFICE_CD").Enabled)
            Finally
                ClientSessionInfo.AuthorizationType = "0"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StlArap01L_Search_ListsDocumentsBlsAndCustomerAging()
        Using run As New ProgramRun()
            Dim screen As StlArap01L = Open01L(run)
            Ctl(Of ComboBox)(screen, "S_ARAP").SelectedValue = "AR"
            run.Click(screen, "btnSearch")
            Assert.Equal({"DC2510001", "DC2607001", "IV2603001", "IV2510001", "IV2607001"}, Column(View(screen, "WG1"), "INV_NO"))
            ' The pending amounts are formatted with "0.##" so that decimals compare equal
            ' whatever their scale.
            Assert.Equal({"0", "60", "1140", "0", "459460"}, Column(View(screen, "WG1"), "PEND_FCUR_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            ' The invoiced local total is 7,339,660, and 2,104,660 of it is still pending.
            Assert.Equal(7339660, Number(screen, "TXT_INV_LOC_AMT"))
            Assert.Equal(2104660, Number(screen, "TXT_PEND_LOC_AMT"))
            Ctl(Of ComboBox)(screen, "S_LOC_TYPE").SelectedValue = "F" ' customers of another country than the office's
            run.Click(screen, "btnSearch")
            ' Only the two D/C notes have customers outside the office's country.
            Assert.Equal({"DC2510001", "DC2607001"}, Column(View(screen, "WG1"), "INV_NO"))

            Ctl(Of ComboBox)(screen, "S_LOC_TYPE").SelectedValue = ""
            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "B"
            Ctl(Of ComboBox)(screen, "S_ARAP").SelectedValue = "AP"
            run.Click(screen, "btnSearch")
            ' Print type "B" lists the AP rows by management number instead of by invoice number.
            Assert.Equal({"SELA2603001", "180-12345675", "SELI2607001", "HDMU5012345"}, Column(View(screen, "WG1"), "MNGT_NO"))
            ' DC2603001 (SELA2603001) is AP by its net: USD 50 debit less 300 credit, 100 of it paid
            Assert.Equal({"150", "1366000", "198000", "0"}, Column(View(screen, "WG1"), "PEND_FCUR_AMT").Select(Function(v) CDec(v).ToString("0.##")))

            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            Ctl(Of ComboBox)(screen, "S_ARAP").SelectedValue = "AR"
            Ctl(Of ComboBox)(screen, "S_PEND").SelectedValue = "Y"
            run.Click(screen, "btnSearch")
            ' Print type "S" swaps the grids, so the per-customer summary shows in WG2 and WG1 is
            ' hidden.
            Assert.False(Ctl(Of WebGrid)(screen, "WG1").Visible)
            Assert.Equal({"A003", "C001", "C004"}, Column(View(screen, "WG2"), "CUST_CD"))
            Assert.Equal(2104660, Number(screen, "TXT_TOT_LOC_AMT"))
            ' The two aging buckets, 542,860 + 1,561,800, add up to the 2,104,660 total, which
            ' equals the pending local amount that the AR detail search gave under the same
            ' criteria.
            Assert.Equal(542860, Number(screen, "TXT_MON6_LOC_AMT"))
            Assert.Equal(1561800, Number(screen, "TXT_MON12_LOC_AMT"))
            ' The invoice total reads 0 after a summary search.
            Assert.Equal(0, Number(screen, "TXT_INV_LOC_AMT"))

            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "D"
            Ctl(Of ComboBox)(screen, "S_CUST_TYPE").SelectedValue = "G"
            Ctl(Of CodeBox)(screen, "S_CUST_CD").Text = "C001" ' the group of C001 and C002
            Ctl(Of DateBox)(screen, "S_INV_YMD_TO").Text = "20261130"
            run.Click(screen, "btnSearch")
            ' Moving the to-date to 2026-11-30 brings in the group's two November invoices.
            Assert.Equal({"IV2603001", "IV2611001", "IV2611002"}, Column(View(screen, "WG1"), "INV_NO"))
            Ctl(Of ComboBox)(screen, "S_SLIP_YN").SelectedValue = "Y"
            run.Click(screen, "btnSearch")
            ' With S_SLIP_YN set to "Y", IV2603001 is the one row left.
            Assert.Equal({"IV2603001"}, Column(View(screen, "WG1"), "INV_NO"))
            Ctl(Of ComboBox)(screen, "S_YMD_TYPE").SelectedValue = "S"
            Ctl(Of DateBox)(screen, "S_INV_YMD_FM").Text = "20260316" ' after IV2603001's invoice date, before its slip date
            run.Click(screen, "btnSearch")
            ' With S_YMD_TYPE set to "S", the from-date filters on the slip date, so IV2603001
            ' stays listed although its invoice date falls before 2026-03-16.
            Assert.Equal({"IV2603001"}, Column(View(screen, "WG1"), "INV_NO"))

            ' IV2603001 alone (2026-03-15) before its USD 1,000 receipt of 2026-04-20: all of it pending, in its first month
            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            Ctl(Of DateBox)(screen, "S_BASIC_YMD").Text = "20260414"
            run.Click(screen, "btnSearch")
            Assert.Equal(2931800, Number(screen, "TXT_TOT_LOC_AMT"))
            ' With the base date before the receipt, the full 2,931,800 sits in the first aging
            ' bucket, so it equals the total.
            Assert.Equal(2931800, Number(screen, "TXT_MON1_LOC_AMT"))

            Ctl(Of DateBox)(screen, "S_BASIC_YMD").Text = ""
            run.Click(screen, "btnSearch")
            ' An empty base date stops the search with one message, and it is the only message, so
            ' none of the earlier searches raised any.
            Assert.Equal({"Please input Date!"}, run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlArap01L_Excel_WritesTheShownGridAsXls()
        Using run As New ProgramRun()
            Dim screen As StlArap01L = Open01L(run)
            run.Click(screen, "btnSearch")
            ' The sheet is saved as the old .xls format, and the one message confirms the save.
            Dim sheet = run.SaveExcel(screen, ".xls")
            Assert.Equal({"Save complete."}, run.Messages)
            ' LastRowNum is the zero-based index of the last row, so with the header in row 0 it
            ' equals the number of grid rows.
            Assert.Equal(View(screen, "WG1").RowCount, sheet.LastRowNum)
            Assert.Equal("Service", sheet.GetRow(0).GetCell(0).StringCellValue)
            ' Column 4 of each data row holds the invoice number, in the same order as the grid.
            Assert.Equal(Column(View(screen, "WG1"), "INV_NO"), Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(4).StringCellValue))
        End Using
    End Sub

    <Fact>
    Public Sub StlArap01L_Print_PreviewsDetailSummaryAndStatement()
        Using run As New ProgramRun()
            Dim screen As StlArap01L = Open01L(run)
            Ctl(Of ComboBox)(screen, "S_ARAP").SelectedValue = "AR"
            ' The CodeBox wraps an inner TextBox, and that inner box is the one the user types
            ' into.
            Dim typed As Windows.Forms.TextBox = Ctl(Of CodeBox)(screen, "S_CUST_CD").Controls.OfType(Of Windows.Forms.TextBox)().Single()
            typed.Text = "C001" : typed.Modified = True ' typed by the user; leaving the box checks the code
            ' OnValidating is protected on Control, so reflection with NonPublic and Instance
            ' raises Validating on the inner box, as losing focus would; the check fills in the
            ' customer shown in the CUST parameter.
            GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(typed, {New ComponentModel.CancelEventArgs()})
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "S_RPT_TYPE").SelectedValue = "C"
            Ctl(Of CodeBox)(screen, "S_CUST_CD").Text = ""
            ' Three prints follow: the detail (print type "D"), the summary ("S"), then the
            ' combined statement (report type "C") with the customer cleared.
            run.Click(screen, "btnPrint")

            Assert.Equal(3, run.Previews.Count)
            Dim detail = run.Previews(0)
            Assert.Equal("[C001] Hanil Electronics Co., Ltd.|AR|2025-01-01 ~ 2026-07-31|All|AR Detail List",
                         String.Join("|", {"CUST", "AR_AP", "PERIOD", "SALES", "TITLE"}.Select(Function(p) detail.Parameters(p).Value)))
            ' The detail layout defines nine parameters, and only five of them are checked here.
            Assert.Equal(9, detail.Parameters.Count)
            ' The detail report lists only IV2603001, the one invoice left by the customer C001.
            Assert.Equal({"IV2603001"}, Rows(CType(detail.DataSource, DataSet).Tables("WG1"), "INV_NO"))
            Assert.Equal("AR Summary List", run.Previews(1).Parameters("TITLE").Value)
            Assert.Equal({"C001"}, Rows(CType(run.Previews(1).DataSource, DataSet).Tables("WG2"), "CUST_CD"))
            ' The statement layout declares no parameters, so LoadLayout leaves the collection
            ' empty.
            Assert.Empty(run.Previews(2).Parameters)
            Dim statement As DataTable = CType(run.Previews(2).DataSource, DataSet).Tables("WG1")
            Assert.Equal({"A001", "A002", "A003", "C001", "C003", "C004", "P001", "P002", "P003"}, Rows(statement, "CUST_CD"))
            Assert.Equal(4, statement.Select("ARAP = 'AP'").Length) ' the AR filter does not apply to the combined statement
            Assert.Empty(run.Messages)
            Ctl(Of Control)(screen, "S_INV_YMD_FM").Text = ""
            run.Click(screen, "btnPrint")
            Assert.Equal({"Please input Date!"}, run.Messages)
            ' An empty from-date stops printing with a message, and the count staying at three
            ' shows that no fourth preview opened.
            Assert.Equal(3, run.Previews.Count)
        End Using
    End Sub

    <Fact>
    Public Sub StlArap04L_Search_ListsSlipBalancesAndMonthlyAging()
        Using run As New ProgramRun()
            Dim screen As StlArap04L = Open04L(run)
            ' StlArap04L opens with SEL as its office.
            Assert.Equal("SEL", Ctl(Of ComboBox)(screen, "OFFICE_CD").SelectedValue)
            run.Click(screen, "btnSearch")
            Dim wg1 As GridView = View(screen, "WG1")
            Assert.Equal({"SL2510001", "SL2510003", "SL2603001", "SL2607001", "SL2607003", "SL2610001"}, Column(wg1, "SLIP_NO"))
            Assert.Equal({"0", "0", "1140", "459460", "60", "167000"}, Column(wg1, "BAL_FCUR_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            ' The footer's local total of 2,271,660 is the 2,104,660 pending on StlArap01L's AR
            ' invoices plus SL2610001's balance of 167,000.
            Assert.Contains("Local: 2,271,660.00", Ctl(Of WebGrid)(screen, "WG1").Controls(1).Text) ' the balance footer

            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnSearch")
            Assert.True(Ctl(Of WebGrid)(screen, "WG2").Visible)
            Dim wg2 As GridView = View(screen, "WG2")
            Assert.Equal({"A003", "C001", "C003", "C004"}, Column(wg2, "CUST_CD"))
            ' The 167,000 balance of SL2610001 falls into C003's second-month bucket.
            Assert.Equal({"0", "0", "167000", "0"}, Column(wg2, "MON2_LOC_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            ' The fifth-month bucket holds 83,400 + 1,561,800 + 459,460 = 2,104,660, and with the
            ' 167,000 of the second month that makes the 2,271,660 seen in the detail footer.
            Assert.Equal({"83400", "1561800", "0", "459460"}, Column(wg2, "MON5_LOC_AMT").Select(Function(v) CDec(v).ToString("0.##")))

            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "B"
            run.Click(screen, "btnSearch")
            ' Print type "B" lists by management number, so a slip's number can appear on more
            ' than one row.
            Assert.Equal({"SELS2510001", "SELS2510001", "SELA2603001", "SELI2607001", "SELI2607001", "TMS2610001"}, Column(View(screen, "WG1"), "MNGT_NO"))
            Ctl(Of DateBox)(screen, "S_BASIC_YMD").Text = "20261130" ' before IV2610001's receipt of 2026-12-10 (KRW 150,000)
            run.Click(screen, "btnSearch")
            ' Before the 150,000 receipt, TMS2610001's balance is 167,000 + 150,000 = 317,000.
            Assert.Equal({"0", "0", "1561800", "459460", "83400", "317000"}, Column(View(screen, "WG1"), "BAL_LOC_AMT").Select(Function(v) CDec(v).ToString("0.##")))
            Ctl(Of CodeBox)(screen, "S_ACCT_CD_TO").Text = ""
            run.Click(screen, "btnSearch")
            Ctl(Of ComboBox)(screen, "OFFICE_CD").SelectedValue = ""
            run.Click(screen, "btnSearch")
            ' The second search had both the account code and the office empty but added only the
            ' office message, so the office is checked before the account code.
            Assert.Equal({"Please input Account Code!", "Please input OFFICE!"}, run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StlArap04L_Excel_WritesTheShownGridAsXlsx()
        Using run As New ProgramRun()
            Dim screen As StlArap04L = Open04L(run)
            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnSearch")
            Dim sheet = run.SaveExcel(screen, ".xlsx")
            Assert.Equal({"Save complete."}, run.Messages)
            ' The .xlsx sheet carries the summary grid, whose first header is "Code".
            Assert.Equal("Code", sheet.GetRow(0).GetCell(0).StringCellValue)
            Assert.Equal({"A003", "C001", "C003", "C004"}, Enumerable.Range(1, sheet.LastRowNum).Select(Function(r) sheet.GetRow(r).GetCell(0).StringCellValue))
            ' Sheet row 2 is C001, since row 0 is the header, and 1,561,800 is C001's fifth-month
            ' amount in the summary grid.
            Assert.Equal(1561800, sheet.GetRow(2).GetCell(13).NumericCellValue)
        End Using
    End Sub

    <Fact>
    Public Sub StlArap04L_Print_PreviewsDetailSummaryAndStatement()
        Using run As New ProgramRun()
            Dim screen As StlArap04L = Open04L(run)
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "S_PRT_TYPE").SelectedValue = "S"
            run.Click(screen, "btnPrint")
            Ctl(Of ComboBox)(screen, "S_RPT_TYPE").SelectedValue = "C"
            run.Click(screen, "btnPrint")
            Ctl(Of CodeBox)(screen, "S_ACCT_CD_FM").Text = ""
            ' The fourth print has an empty account-from, so it is refused, which leaves three
            ' previews and one message.
            run.Click(screen, "btnPrint")

            Assert.Equal(3, run.Previews.Count)
            ' The period is shown as "yyyy-MM-dd ~ yyyy-MM-dd", built from the yyyyMMdd boxes, and
            ' the customer reads "All" when none is given.
            Assert.Equal("SEL|2025-01-01 ~ 2026-11-30|2026-12-14|1100 ~ 1199|All|AR/AP Balance Detail List",
                         String.Join("|", {"OFFICE", "PERIOD", "BASIC", "ACCT", "CUST", "TITLE"}.Select(Function(p) run.Previews(0).Parameters(p).Value)))
            ' The detail report lists the same six slips as the detail search.
            Assert.Equal(6, CType(run.Previews(0).DataSource, DataSet).Tables("WG1").Rows.Count)
            Assert.Equal("AR/AP Balance Summary List", run.Previews(1).Parameters("TITLE").Value)
            Assert.Equal(4, CType(run.Previews(1).DataSource, DataSet).Tables("WG2").Rows.Count)
            ' The combined statement lists customers beyond the summary's four, and C003 appears
            ' twice.
            Assert.Equal({"A002", "A003", "C001", "C003", "C003", "C004"}, Rows(CType(run.Previews(2).DataSource, DataSet).Tables("WG1"), "CUST_CD"))
            Assert.Equal({"Please input Account Code!"}, run.Messages)
        End Using
    End Sub

End Class
