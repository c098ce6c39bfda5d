' Stand-in for the business server's StlArap04L (AR/AP balance by slip account): the stored slip lines and their balances.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' The SLIP lines of the office in the account code range and the slip date range: issued (FCUR_AMT / LOC_AMT = the
    ''' line's debit or credit), received/paid (RNPAY_*: the RECEIPT rows of its invoice up to the base date) and the
    ''' balance (BAL_*) = issued - received/paid.
    ''' </summary>
    Public Class StlArap04L

        Private Const Amounts As String = "FCUR_AMT,LOC_AMT,RNPAY_FCUR_AMT,RNPAY_LOC_AMT,BAL_FCUR_AMT,BAL_LOC_AMT"

        ''' <summary>S_PRT_TYPE D: Data.WG1 a row per slip line; B: Data.WG1 a row per customer, B/L and currency;
        ''' S: Data.WG2 a row per customer with a balance, by the slip's age at the base date (month 1 to 4, over 4).</summary>
        Public Function Search(ByVal ds As DataSet) As DataSet
            Dim refusal As String = Check(ds)
            If refusal <> "" Then Return Fail(refusal)
            Return Ok(List(ds, Arg(ds, "S_PRT_TYPE")))
        End Function

        ''' <summary>The rows of the report: as Search; report type C (combined statement) lists the slip lines by customer.</summary>
        Public Function Print(ByVal ds As DataSet) As DataSet
            Dim refusal As String = Check(ds)
            If refusal <> "" Then Return Fail(refusal)
            Return Ok(List(ds, If(Arg(ds, "S_RPT_TYPE") = "C", "C", Arg(ds, "S_PRT_TYPE"))))
        End Function

        Private Function Check(ByVal ds As DataSet) As String
            If Arg(ds, "OFFICE_CD") = "" Then Return "Please input OFFICE!"
            If Arg(ds, "S_SLIP_YMD_FM") = "" OrElse Arg(ds, "S_SLIP_YMD_TO") = "" Then Return "Please input SLIP Date!"
            If Arg(ds, "S_BASIC_YMD") = "" Then Return "Please input BASIC Date!"
            If Arg(ds, "S_ACCT_CD_FM") = "" OrElse Arg(ds, "S_ACCT_CD_TO") = "" Then Return "Please input Account Code!"
            If Arg(ds, "S_PRT_TYPE") = "" Then Return "Please Select Search Type!"
            Return ""
        End Function

        Private Function List(ByVal ds As DataSet, ByVal type As String) As DataTable()
            Dim lines As DataTable = SlipLines(ds)
            Dim summary As DataTable = NewTable("Data.WG2", "CUST_CD,CUST_NM", "TOT_FCUR_AMT,TOT_LOC_AMT,MON1_FCUR_AMT,MON1_LOC_AMT,MON2_FCUR_AMT,MON2_LOC_AMT," &
                                                "MON3_FCUR_AMT,MON3_LOC_AMT,MON4_FCUR_AMT,MON4_LOC_AMT,MON5_FCUR_AMT,MON5_LOC_AMT")
            If type = "S" Then
                For Each line As DataRow In lines.Rows
                    Dim age As String = "MON" & (Math.Min(StlArap01L.AgeMonths(line("SLIP_YMD"), Arg(ds, "S_BASIC_YMD")), 4) + 1)
                    StlArap01L.AddAged(StlArap01L.GroupRow(summary, line, "CUST_CD"), line, "BAL_", age)
                Next
                lines.Rows.Clear()
                summary.DefaultView.RowFilter = "TOT_FCUR_AMT <> 0 OR TOT_LOC_AMT <> 0" ' settled customers are left out
            ElseIf type = "B" Then
                lines = StlArap01L.Grouped(lines, "CUST_CD,MNGT_NO,CURR_CD", Amounts.Split(","c))
            End If
            lines.DefaultView.Sort = If(type = "C", "CUST_CD, SLIP_YMD, SLIP_NO", "SLIP_YMD, SLIP_NO, SLIP_SEQ")
            summary.DefaultView.Sort = "CUST_CD"
            Return {lines.DefaultView.ToTable(), summary.DefaultView.ToTable()}
        End Function

        ''' <summary>The slip lines that fit every filled criterion, one Data.WG1 row each.</summary>
        Private Function SlipLines(ByVal ds As DataSet) As DataTable
            Dim table As DataTable = NewTable("Data.WG1", "CUST_CD,CUST_NM,MNGT_NO,INV_NO,SLIP_NO,SLIP_SEQ,SLIP_YMD,CURR_CD,EXRT,RMK", Amounts)
            Dim customers As List(Of String) = StlArap01L.CustomerCodes(Arg(ds, "S_CUST_TYPE"), Arg(ds, "S_CUST_CD"))
            Dim acctFrom As String = Arg(ds, "S_ACCT_CD_FM"), acctTo As String = Arg(ds, "S_ACCT_CD_TO")
            For Each slip As DataRow In Data.Tables("SLIP").Rows
                Dim acct As String = Txt(slip("ACCT_CD"))
                If Not (Match(slip("OFFICE_CD"), Arg(ds, "OFFICE_CD")) AndAlso InRange(slip("SLIP_YMD"), Arg(ds, "S_SLIP_YMD_FM"), Arg(ds, "S_SLIP_YMD_TO")) _
                    AndAlso String.CompareOrdinal(acct, acctFrom) >= 0 AndAlso String.CompareOrdinal(acct, acctTo) <= 0 _
                    AndAlso Match(slip("INV_NO"), Arg(ds, "S_INV_NO"), True) AndAlso Match(slip("CURR_CD"), Arg(ds, "S_CURR_CD"))) Then Continue For
                If customers IsNot Nothing AndAlso Not customers.Contains(Txt(slip("CUST_CD"))) Then Continue For
                Dim inv As DataRow = Data.Tables("INVOICE").Rows.Find(Txt(slip("INV_NO")))
                If (Arg(ds, "S_SYS") <> "" OrElse Arg(ds, "S_REQ_SVC") <> "") AndAlso
                   (inv Is Nothing OrElse Not Match(inv("SYS"), Arg(ds, "S_SYS")) OrElse Not Match(inv("REQ_SVC"), Arg(ds, "S_REQ_SVC"))) Then Continue For
                Dim paid() As Decimal = Received(slip("INV_NO"), Arg(ds, "S_BASIC_YMD"))
                Dim row As DataRow = table.NewRow()
                CopyFields(slip, row)
                row("CUST_NM") = CodeName("Customer", slip("CUST_CD"))
                If inv IsNot Nothing Then row("MNGT_NO") = ManagementNo(inv)
                row("FCUR_AMT") = slip("DR_AMT") + slip("CR_AMT") : row("LOC_AMT") = slip("DR_LOC_AMT") + slip("CR_LOC_AMT")
                row("RNPAY_FCUR_AMT") = paid(0) : row("RNPAY_LOC_AMT") = paid(1)
                row("BAL_FCUR_AMT") = row("FCUR_AMT") - paid(0) : row("BAL_LOC_AMT") = row("LOC_AMT") - paid(1)
                table.Rows.Add(row)
            Next
            Return table
        End Function

    End Class

End Namespace
