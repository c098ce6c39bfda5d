' Stand-in for the business server's StlArap01L (AR/AP list): invoice detail, B/L summary and customer aging of the stored documents.
Imports System.Globalization

Namespace CALRENOR.Biz

    ''' <summary>
    ''' Every INVOICE row is an AR or AP document: KIND AR and AP as they are, a D/C note AR when its debit (sell) lines
    ''' exceed its credit (buy) lines, else AP, for the difference. Its amount (INV_*) is the sum of its FARE lines with VAT,
    ''' in its currency (FCUR) and the office's (LOC); receipt/payment (RNPAY_*) the RECEIPT rows up to the base date;
    ''' pending (PEND_*) the rest.
    ''' </summary>
    Public Class StlArap01L

        Private Const DetailAmounts As String = "EXRT,INV_FCUR_AMT,INV_LOC_AMT,RNPAY_FCUR_AMT,RNPAY_LOC_AMT,PEND_FCUR_AMT,PEND_LOC_AMT"
        Private Shared ReadOnly Ages() As String = {"MON1", "MON3", "MON6", "MON12", "MON13"}

        ''' <summary>S_PRT_TYPE D: Data.WG1 a row per document; B: Data.WG1 a row per B/L, customer, AR/AP and currency;
        ''' S: Data.WG2 a row per customer and AR/AP, pending by age at the base date. The other grid's table comes empty.</summary>
        Public Function Search(ByVal ds As DataSet) As DataSet
            Dim refusal As String = Check(ds)
            If refusal <> "" Then Return Fail(refusal)
            Return Ok(List(ds, Arg(ds, "S_PRT_TYPE"), Arg(ds, "S_ARAP"), Arg(ds, "S_BASIC_YMD")))
        End Function

        ''' <summary>The rows of the report: as Search; report type C (combined statement) lists the documents of both AR
        ''' and AP by customer. A summary print (table DATE = ActBal01L.SetSearchDate's reply) ages at that date.</summary>
        Public Function Print(ByVal ds As DataSet) As DataSet
            Dim refusal As String = Check(ds)
            If refusal <> "" Then Return Fail(refusal)
            Dim baseYmd As String = Arg(ds, "S_BASIC_YMD")
            If ds.Tables.Contains("DATE") Then baseYmd = Txt(ds.Tables("DATE").Rows(0)("ReturnCode"))
            If Arg(ds, "S_RPT_TYPE") = "C" Then Return Ok(List(ds, "C", "", baseYmd))
            Return Ok(List(ds, Arg(ds, "S_PRT_TYPE"), Arg(ds, "S_ARAP"), baseYmd))
        End Function

        Private Function Check(ByVal ds As DataSet) As String
            If Arg(ds, "S_INV_YMD_FM") = "" OrElse Arg(ds, "S_INV_YMD_TO") = "" OrElse Arg(ds, "S_BASIC_YMD") = "" Then Return "Please input Date!"
            If Arg(ds, "S_PRT_TYPE") = "" Then Return "Please Select Search Type!"
            Return ""
        End Function

        Private Function List(ByVal ds As DataSet, ByVal type As String, ByVal arap As String, ByVal baseYmd As String) As DataTable()
            Dim docs As DataTable = Documents(ds, arap, baseYmd)
            Dim summary As DataTable = NewTable("Data.WG2", "CUST_CD,CUST_NM,ARAP", "TOT_FCUR_AMT,TOT_LOC_AMT," & String.Join(",", Ages.Select(Function(a) a & "_FCUR_AMT," & a & "_LOC_AMT")))
            If type = "S" Then
                For Each doc As DataRow In docs.Rows
                    Dim age As String = Ages({0, 1, 1, 2, 2, 2, 3, 3, 3, 3, 3, 3, 4}(Math.Min(AgeMonths(doc("INV_YMD"), baseYmd), 12)))
                    AddAged(GroupRow(summary, doc, "CUST_CD,ARAP"), doc, "PEND_", age)
                Next
                docs.Rows.Clear()
            ElseIf type = "B" Then
                docs = Grouped(docs, "MNGT_NO,CUST_CD,ARAP,CURR_CD", DetailAmounts.Split(","c).Skip(1))
            End If
            If type = "C" Then docs.DefaultView.Sort = "CUST_CD, ARAP, INV_YMD, INV_NO"
            summary.DefaultView.Sort = "CUST_CD, ARAP"
            Return {docs.DefaultView.ToTable(), summary.DefaultView.ToTable()}
        End Function

        ''' <summary>The row of table whose key columns equal those of source; added (source's fields, amounts 0) when there is none.</summary>
        Friend Shared Function GroupRow(ByVal table As DataTable, ByVal source As DataRow, ByVal keys As String) As DataRow
            Dim cols() As String = keys.Split(","c)
            Dim row As DataRow = table.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) cols.All(Function(c) Txt(r(c)) = Txt(source(c))))
            If row IsNot Nothing Then Return row
            row = table.NewRow()
            CopyFields(source, row)
            For Each col As DataColumn In table.Columns
                If col.ColumnName.EndsWith("_AMT") Then row(col) = 0D ' the caller adds the amounts
            Next
            table.Rows.Add(row)
            Return row
        End Function

        ''' <summary>Adds the source's amount pair (prefix & "FCUR_AMT", prefix & "LOC_AMT") to the row's TOT_ pair and to its pair of that age.</summary>
        Friend Shared Sub AddAged(ByVal row As DataRow, ByVal source As DataRow, ByVal prefix As String, ByVal age As String)
            For Each cur As String In {"FCUR", "LOC"}
                row("TOT_" & cur & "_AMT") += source(prefix & cur & "_AMT")
                row(age & "_" & cur & "_AMT") += source(prefix & cur & "_AMT")
            Next
        End Sub

        ''' <summary>The table's rows summed per key (GroupRow): their INV_NOs joined, the amount columns added.</summary>
        Friend Shared Function Grouped(ByVal table As DataTable, ByVal keys As String, ByVal amounts As IEnumerable(Of String)) As DataTable
            Dim result As DataTable = table.Clone()
            For Each source As DataRow In table.Rows
                Dim row As DataRow = GroupRow(result, source, keys)
                If Txt(row("INV_NO")) <> Txt(source("INV_NO")) Then row("INV_NO") = row("INV_NO") & ", " & source("INV_NO")
                For Each col As String In amounts
                    row(col) += source(col)
                Next
            Next
            Return result
        End Function

        ''' <summary>The documents that fit every filled criterion, one Data.WG1 row each, amounts as of the base date.</summary>
        Private Function Documents(ByVal ds As DataSet, ByVal arap As String, ByVal baseYmd As String) As DataTable
            Dim table As DataTable = NewTable("Data.WG1", "REQ_SVC,CUST_CD,CUST_NM,MNGT_NO,INV_NO,INV_YMD,ARAP,CURR_CD,SLIP_NO,SLIP_YMD,TAX_NO,PIC_NM", DetailAmounts)
            Dim dateColumn As String = If(Arg(ds, "S_YMD_TYPE") = "S", "SLIP_YMD", "INV_YMD")
            Dim customers As List(Of String) = CustomerCodes(Arg(ds, "S_CUST_TYPE"), Arg(ds, "S_CUST_CD"))
            Dim slip As String = Arg(ds, "S_SLIP_YN"), local As String = Arg(ds, "S_LOC_TYPE")
            For Each inv As DataRow In Data.Tables("INVOICE").Rows
                If Not (InRange(inv(dateColumn), Arg(ds, "S_INV_YMD_FM"), Arg(ds, "S_INV_YMD_TO")) AndAlso Match(inv("OFFICE_CD"), Arg(ds, "OFFICE_CD")) _
                    AndAlso Match(inv("SYS"), Arg(ds, "S_SYS")) AndAlso Match(inv("REQ_SVC"), Arg(ds, "S_REQ_SVC")) _
                    AndAlso Match(inv("SALES_CD"), Arg(ds, "S_SALES_CD")) AndAlso Match(inv("INV_NO"), Arg(ds, "S_INV_NO"), True) _
                    AndAlso Match(inv("CURR_CD"), Arg(ds, "S_CURR_CD"))) Then Continue For
                If customers IsNot Nothing AndAlso Not customers.Contains(Txt(inv("CUST_CD"))) Then Continue For
                If Not NumberFits(inv("SLIP_NO"), slip) Then Continue For
                If local <> "" AndAlso (CodeValue("Customer", inv("CUST_CD"), "COUNTRY_CD") = CodeValue("Office", inv("OFFICE_CD"), "COUNTRY_CD")) <> (local = "L") Then Continue For
                Dim amount() As Decimal = DocumentAmount(inv)
                Dim type As String = If(Txt(inv("KIND")) = "AP" OrElse amount(0) < 0, "AP", "AR")
                If arap <> "" AndAlso type <> arap Then Continue For
                Dim paid() As Decimal = Received(inv("INV_NO"), baseYmd)
                Dim row As DataRow = table.NewRow()
                CopyFields(inv, row)
                row("CUST_NM") = CodeName("Customer", inv("CUST_CD"))
                row("MNGT_NO") = ManagementNo(inv)
                row("ARAP") = type
                row("TAX_NO") = inv("TAX_BILL_NO")
                row("PIC_NM") = CodeName("User", If(Txt(inv("SALES_CD")) <> "", inv("SALES_CD"), inv("OP_CD")))
                row("INV_FCUR_AMT") = Math.Abs(amount(0)) : row("INV_LOC_AMT") = Math.Abs(amount(1))
                row("RNPAY_FCUR_AMT") = paid(0) : row("RNPAY_LOC_AMT") = paid(1)
                row("PEND_FCUR_AMT") = row("INV_FCUR_AMT") - paid(0) : row("PEND_LOC_AMT") = row("INV_LOC_AMT") - paid(1)
                If Arg(ds, "S_PEND") = "Y" AndAlso row("PEND_FCUR_AMT") = 0 AndAlso row("PEND_LOC_AMT") = 0 Then Continue For
                table.Rows.Add(row)
            Next
            table.DefaultView.Sort = "CUST_CD, INV_YMD, INV_NO"
            Return table.DefaultView.ToTable()
        End Function

        ''' <summary>{in the document's currency, in the office's}: its FARE lines with VAT (a D/C note: debit less credit).</summary>
        Private Function DocumentAmount(ByVal inv As DataRow) As Decimal()
            Dim inLocal As Boolean = Txt(inv("CURR_CD")) = CodeValue("Office", inv("OFFICE_CD"), "CURR_CD")
            Dim amount(1) As Decimal
            For Each fare As DataRow In Data.Tables("FARE").Rows
                If Txt(fare("INV_NO")) <> Txt(inv("INV_NO")) Then Continue For
                Dim sign As Decimal = If(Txt(inv("KIND")) = "DC" AndAlso Txt(fare("SELL_BUY_TYPE")) = "B", -1D, 1D)
                Dim localAmount As Decimal = fare("FARE_LOC_AMT") + fare("FARE_VAT_AMT")
                amount(0) += sign * If(inLocal, localAmount, fare("FARE_AMT") + If(fare("EXRT") = 0, 0D, fare("FARE_VAT_AMT") / fare("EXRT")))
                amount(1) += sign * localAmount
            Next
            Return {Math.Round(amount(0), 2), Math.Round(amount(1), 2)}
        End Function

        ''' <summary>Nothing for no customer; type G: the customers of that group (GRP_CD); else the code itself.</summary>
        Friend Shared Function CustomerCodes(ByVal type As String, ByVal code As String) As List(Of String)
            If code = "" Then Return Nothing
            If type <> "G" Then Return New List(Of String) From {code}
            Return Data.Tables("CODE").Rows.Cast(Of DataRow)().Where(Function(r) Txt(r("CODE_TYPE")) = "Customer" AndAlso (Match(r("GRP_CD"), code) AndAlso Txt(r("GRP_CD")) <> "" OrElse Match(r("CODE"), code))).Select(Function(r) Txt(r("CODE"))).ToList()
        End Function

        ''' <summary>Whole months from the date to the base date (0 within the first month; never below 0).</summary>
        Friend Shared Function AgeMonths(ByVal ymd As Object, ByVal baseYmd As String) As Integer
            Dim d, b As Date
            If Not Date.TryParseExact(Txt(ymd), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
               Not Date.TryParseExact(baseYmd, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, b) Then Return 0
            Return Math.Max(0, (b.Year - d.Year) * 12 + b.Month - d.Month - If(b.Day < d.Day, 1, 0))
        End Function

    End Class

End Namespace
