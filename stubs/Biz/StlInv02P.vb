' Stand-in for the business server's StlInv02P (invoice list, group invoice numbers, group tax remark).
Namespace CALRENOR.Biz

    ''' <summary>
    ''' The invoice list of the signed-in office: one row per invoice and currency (SEQ on the invoice's first row only),
    ''' its lines split into freight (OFT, AFT, TRK), the five surcharges the screen names in OTH1..OTH5, and other.
    ''' Amounts are in the row's currency, VAT_AMT and the *_LOC_AMT in the office currency; TOT_LOC_AMT includes VAT.
    ''' </summary>
    Public Class StlInv02P

        Private Shared ReadOnly Freight As String() = {"OFT", "AFT", "TRK"}

        Public Function Search(ByVal request As DataSet) As DataSet
            If Arg(request, "REQ_SVC") = "" Then Return Fail("Please Service Select.")
            If (Arg(request, "FR_YMD") = "" OrElse Arg(request, "TO_YMD") = "") AndAlso Arg(request, "PRE_SLIP_YYMM") = "" Then
                Return Fail("Invoice Date OR Tax Issue Month is required!")
            End If
            Return Ok(ListRows(request))
        End Function

        ''' <summary>The list (Data.WG_AIR) and its sums by customer and currency (Data.SUMMARY).</summary>
        Public Function Print(ByVal request As DataSet) As DataSet
            Dim list As DataTable = ListRows(request)
            Dim summary As DataTable = NewTable("Data.SUMMARY", "CUST_CD,CUST_NM,CURR_CD", "TOT_AMT,VAT_AMT,TOT_LOC_AMT")
            For Each g In list.Rows.Cast(Of DataRow)().GroupBy(Function(r) Txt(r("CUST_CD")) & "|" & Txt(r("CURR_CD")))
                Dim first As DataRow = g.First()
                summary.Rows.Add(first("CUST_CD"), first("CUST_NM"), first("CURR_CD"), g.Sum(Function(r) CDec(r("TOT_AMT"))),
                                 g.Sum(Function(r) CDec(r("VAT_AMT"))), g.Sum(Function(r) CDec(r("TOT_LOC_AMT"))))
            Next
            Return Ok(list, summary)
        End Function

        ''' <summary>"Group No Create": the invoices of the ticked rows get one new group number (ReturnCode); a ticked row's
        ''' item name (FARE_GRP_GB), where chosen, goes onto its invoice's lines of that currency.</summary>
        Public Function Save(ByVal status As String, ByVal request As DataSet) As DataSet
            Dim rows As List(Of DataRow) = Ticked(request)
            Return GroupNoCreate(rows, "AR", "INVOICE does not exist.", True, False, True, "Operation completed successfully.",
                                 Sub()
                                     For Each r As DataRow In rows.Where(Function(x) Txt(x("FARE_GRP_GB")) <> "")
                                         For Each f As DataRow In Lines(r("INV_NO")).Where(Function(x) Txt(x("CURR_CD")) = Txt(r("CURR_CD")))
                                             f("FARE_GRP_GB") = Txt(r("FARE_GRP_GB"))
                                         Next
                                     Next
                                 End Sub)
        End Function

        ''' <summary>"Group No Delete": the invoices of the ticked rows leave their group.</summary>
        Public Function Delete(ByVal status As String, ByVal request As DataSet) As DataSet
            Dim invs As List(Of DataRow) = Ticked(request).Select(Function(r) Document("AR", r("INV_NO"))).Distinct().ToList()
            If invs.Count = 0 Then Return Fail("Please select at least one fare!")
            If invs.Any(Function(i) i Is Nothing OrElse Txt(i("INV_GRP_NO")) = "") Then Return Fail("Group invoice does not exist.")
            If invs.Any(Function(i) Txt(i("SLIP_NO")) <> "" OrElse Txt(i("TAX_BILL_NO")) <> "") Then Return Fail("Slip-no or Tax-no exist. Process canceled!")
            Return ClearGroupNo(invs)
        End Function

        ''' <summary>Stores the tax remark on every invoice of the group.</summary>
        Public Function UpdateRemark(ByVal invGrpNo As String, ByVal taxRmk As String) As DataSet
            Dim invs As List(Of DataRow) = Data.Tables("INVOICE").Rows.Cast(Of DataRow)().Where(Function(r) Txt(invGrpNo) <> "" AndAlso Txt(r("INV_GRP_NO")) = Txt(invGrpNo)).ToList()
            If invs.Count = 0 Then Return Fail("Group invoice does not exist.")
            For Each inv As DataRow In invs
                inv("TAX_RMK") = NullIfEmpty(Txt(taxRmk).Replace(vbCrLf, vbLf))
            Next
            DataStore.Save()
            Return Ok()
        End Function

        ''' <summary>The ticked rows of the request's grid (the screen sends them Added or Modified, the others Unchanged).</summary>
        Private Function Ticked(ByVal request As DataSet) As List(Of DataRow)
            Dim grid As DataTable = request.Tables("WG_AIR")
            If grid Is Nothing OrElse Not grid.Columns.Contains("CHK") Then Return New List(Of DataRow)
            Return grid.Rows.Cast(Of DataRow)().Where(Function(r) (r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Modified) AndAlso
                                                          Txt(r("CHK")) = "True").ToList()
        End Function

        Private Function ListRows(ByVal request As DataSet) As DataTable
            Dim a As Func(Of String, String) = Function(name) Arg(request, name)
            Dim oth As String() = Enumerable.Range(1, 5).Select(Function(i) a("OTH" & i).ToUpperInvariant()).ToArray()
            Dim t As DataTable = NewTable("Data.WG_AIR", "CUST_CD,FCUST_GRP_CD,CUST_NM,ETD_ETA,MNGT_NO,INV_NO,PL_CONFIRM,PL_CONFIRM_NM,INV_GRP_NO," &
                "FARE_GRP_GB,FARE_GRP_GB_NM,SR_NO,MBL_NO,CI_NO,PORT_CD,CURR_CD,SLIP_NO,TAX_BILL_NO,TAX_RMK",
                "EXRT,PKG,UNIT_PRC,FRT_AMT,FRT_LOC_AMT,OTH1_AMT,OTH2_AMT,OTH3_AMT,OTH4_AMT,OTH5_AMT,OTH_AMT,VAT_AMT,TOT_AMT,TOT_LOC_AMT")
            t.Columns.Add("SEQ", GetType(Integer))
            Dim seq As Integer = 0
            For Each inv As DataRow In OfficeDocuments("AR", SessionOffice())
                Dim import As Boolean = Txt(inv("EX_IM_TYPE")) = "I"
                If Not (Match(inv("REQ_SVC"), a("REQ_SVC")) AndAlso Match(inv("EX_IM_TYPE"), a("EX_IM_TYPE")) AndAlso
                        InRange(inv("INV_YMD"), a("FR_YMD"), a("TO_YMD")) AndAlso Match(inv("PRE_SLIP_YYMM"), a("PRE_SLIP_YYMM")) AndAlso
                        StlInv01L.CustomerFits(inv, a("CUST_TYPE"), a("CUST_CD")) AndAlso
                        (Match(inv("POL_CD"), a("PORT_CD")) OrElse Match(inv("POD_CD"), a("PORT_CD"))) AndAlso
                        InRange(inv("TAX_YMD"), a("FR_TAX_YMD"), a("TO_TAX_YMD")) AndAlso NumberFits(inv("SLIP_NO"), a("SLIP_YN")) AndAlso
                        NumberFits(inv("TAX_BILL_NO"), a("TAX_YN")) AndAlso Match(inv("INV_GRP_NO"), a("INV_GRP_NO")) AndAlso
                        Match(inv("SEA_SVC_TYPE"), a("SVC_TYPE")) AndAlso Match(inv("INS_USR"), a("INS_USR")) AndAlso
                        Match(inv("DEPT_CD"), a("DEPT_CD"))) Then Continue For
                seq += 1
                Dim first As Boolean = True
                For Each cur In Lines(inv("INV_NO")).GroupBy(Function(f) Txt(f("CURR_CD")))
                    Dim row As DataRow = t.NewRow()
                    If first Then row("SEQ") = seq
                    first = False
                    For Each name As String In "CUST_CD,INV_NO,PL_CONFIRM,SR_NO,MBL_NO,CI_NO".Split(","c)
                        row(name) = Txt(inv(name))
                    Next
                    row("FCUST_GRP_CD") = CodeValue("Customer", inv("CUST_CD"), "GRP_CD")
                    row("CUST_NM") = CodeName("Customer", inv("CUST_CD"))
                    row("ETD_ETA") = Txt(inv(If(import, "ETA", "ETD")))
                    row("PORT_CD") = Txt(inv(If(import, "POL_CD", "POD_CD")))
                    row("MNGT_NO") = Txt(ManagementNo(inv))
                    row("PL_CONFIRM_NM") = YesNo(inv("PL_CONFIRM"))
                    row("INV_GRP_NO") = NullIfEmpty(Txt(inv("INV_GRP_NO")))
                    row("SLIP_NO") = NullIfEmpty(Txt(inv("SLIP_NO")))
                    row("TAX_BILL_NO") = NullIfEmpty(Txt(inv("TAX_BILL_NO")))
                    row("TAX_RMK") = Txt(inv("TAX_RMK"))
                    row("CURR_CD") = cur.Key
                    Dim groups As String() = cur.Select(Function(f) Txt(f("FARE_GRP_GB"))).Distinct().ToArray()
                    row("FARE_GRP_GB") = If(groups.Length = 1, groups(0), "")
                    row("FARE_GRP_GB_NM") = CodeName("FareGroup", row("FARE_GRP_GB"))
                    Dim main As DataRow = If(cur.FirstOrDefault(Function(f) Freight.Contains(Txt(f("FARE_CD")))), cur.First())
                    row("EXRT") = main("EXRT") : row("PKG") = main("PKG") : row("UNIT_PRC") = main("UNIT_PRC")
                    For Each f As DataRow In cur
                        Dim code As String = Txt(f("FARE_CD")).ToUpperInvariant()
                        Dim amt As Decimal = Nz(f("FARE_AMT")), loc As Decimal = Nz(f("FARE_LOC_AMT")), vat As Decimal = Nz(f("FARE_VAT_AMT"))
                        If Freight.Contains(code) Then
                            row("FRT_AMT") += amt : row("FRT_LOC_AMT") += loc
                        ElseIf code <> "" AndAlso Array.IndexOf(oth, code) >= 0 Then
                            row("OTH" & (Array.IndexOf(oth, code) + 1) & "_AMT") += amt
                        Else
                            row("OTH_AMT") += amt
                        End If
                        row("VAT_AMT") += vat : row("TOT_AMT") += amt : row("TOT_LOC_AMT") += loc + vat
                    Next
                    t.Rows.Add(row)
                Next
            Next
            Return t
        End Function

    End Class

End Namespace
