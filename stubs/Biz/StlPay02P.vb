' Stand-in for the business server's payment list (CALRENOR.Biz.StlPay02P): list by payment date or account month, group numbers.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' Payment list of the session's office: Data.WG1 one row per payment (freight / other / WFG / VAT split of its lines),
    ''' Data.WG2 the same per provider. Save gives the ticked payments one new group number, Delete clears it.
    ''' </summary>
    Public Class StlPay02P

#Region "Server methods"
        Public Function Search(ByVal request As DataSet) As DataSet
            Dim office As String = SessionOffice()
            Dim localCurr As String = CodeValue("Office", office, "CURR_CD")
            Dim wg1 As DataTable = NewTable("Data.WG1", "SEQ,ETD_ETA,SR_NO,MBL_NO,MNGT_NO,MH_TYPE,REQ_SVC,INV_NO,PL_CONFIRM,PL_CONFIRM_NM,ORG_CI_NO,CI_NO,CUST_CD,CUST_NM,PORT_CD,CNTR_TYPE,INV_GRP_NO,SLIP_NO,INS_USER",
                                            "PKG,UNIT_PRC,FRT_LOC_AMT,OTH_AMT,WFG_AMT,VAT_AMT,TOT_LOC_AMT,TOT_AMT")
            Dim wg2 As DataTable = NewTable("Data.WG2", "SEQ,CUST_CD,CUST_NM", "FRT_LOC_AMT,OTH_AMT,VAT_AMT,TOT_LOC_AMT")
            Dim mngtNo As String = Arg(request, "MNGT_NO"), slipYn As String = Arg(request, "SLIP_YN")
            For Each doc As DataRow In OfficeDocuments("AP", office)
                If Not (InRange(doc("INV_YMD"), Arg(request, "FR_YMD"), Arg(request, "TO_YMD")) AndAlso Match(doc("PRE_SLIP_YYMM"), Arg(request, "PRE_SLIP_YYMM")) _
                    AndAlso Match(doc("REQ_SVC"), Arg(request, "REQ_SVC")) AndAlso Match(doc("EX_IM_TYPE"), Arg(request, "EX_IM_TYPE")) _
                    AndAlso Match(doc("MBL_HBL_TYPE"), Arg(request, "MBL_HBL_TYPE")) AndAlso Match(doc("CUST_CD"), Arg(request, "CUST_CD")) _
                    AndAlso Match(doc("CUST_TYPE"), Arg(request, "CUST_TYPE")) AndAlso Match(doc("INS_USR"), Arg(request, "INS_USR")) _
                    AndAlso Match(doc("OP_CD"), Arg(request, "OP_CD")) AndAlso Match(doc("DEPT_CD"), Arg(request, "DEPT_CD")) _
                    AndAlso (Match(doc("MBL_NO"), mngtNo, True) OrElse Match(doc("HBL_NO"), mngtNo, True)) AndAlso Match(doc("INV_GRP_NO"), Arg(request, "INV_GRP_NO")) _
                    AndAlso Match(doc("SLIP_NO"), Arg(request, "SLIP_NO"), True) AndAlso Match(doc("INV_NO"), Arg(request, "INV_NO"), True) _
                    AndAlso NumberFits(doc("SLIP_NO"), slipYn)) Then Continue For
                Dim row As DataRow = wg1.Rows.Add()
                Fill(doc, row)
                Dim house As Boolean = Txt(doc("MBL_HBL_TYPE")) = "H", import As Boolean = Txt(doc("EX_IM_TYPE")) = "I"
                row("SEQ") = wg1.Rows.Count.ToString()
                row("MH_TYPE") = Txt(doc("MBL_HBL_TYPE"))
                row("MNGT_NO") = Txt(doc(If(house, "HBL_NO", "MBL_NO")))
                row("ETD_ETA") = Txt(doc(If(import, "ETA", "ETD")))
                row("PORT_CD") = Txt(doc(If(import, "POL_CD", "POD_CD")))
                row("PL_CONFIRM_NM") = YesNo(doc("PL_CONFIRM"))
                row("INS_USER") = Txt(doc("INS_USR"))
                row("CNTR_TYPE") = String.Join(",", Data.Tables("CONTAINER").Rows.Cast(Of DataRow)() _
                    .Where(Function(c) If(house, Txt(c("HBL_NO")) = Txt(doc("HBL_NO")), Txt(c("MBL_NO")) = Txt(doc("MBL_NO")))).Select(Function(c) Txt(c("CNTR_TYPE"))).Distinct())
                Dim lines As List(Of DataRow) = DataStore.Lines(doc("INV_NO"))
                Dim freight As DataRow = If(lines.FirstOrDefault(AddressOf IsFreight), lines.FirstOrDefault())
                If freight IsNot Nothing Then row("PKG") = Nz(freight("PKG")) : row("UNIT_PRC") = Nz(freight("UNIT_PRC"))
                For Each line As DataRow In lines
                    Dim column As String = If(IsFreight(line), "FRT_LOC_AMT", If(Txt(line("FARE_CD")) = "WFG", "WFG_AMT", "OTH_AMT"))
                    row(column) = Nz(row(column)) + Nz(line("FARE_LOC_AMT"))
                    row("VAT_AMT") = Nz(row("VAT_AMT")) + Nz(line("FARE_VAT_AMT"))
                    If Txt(line("CURR_CD")) <> localCurr Then row("TOT_AMT") = Nz(row("TOT_AMT")) + Nz(line("FARE_AMT"))
                Next
                row("TOT_LOC_AMT") = Nz(row("FRT_LOC_AMT")) + Nz(row("OTH_AMT")) + Nz(row("WFG_AMT")) + Nz(row("VAT_AMT"))
                Dim sum As DataRow = wg2.Rows.Cast(Of DataRow)().FirstOrDefault(Function(s) Txt(s("CUST_CD")) = Txt(doc("CUST_CD")))
                If sum Is Nothing Then sum = wg2.Rows.Add((wg2.Rows.Count + 1).ToString(), row("CUST_CD"), row("CUST_NM"))
                For Each column As String In {"FRT_LOC_AMT", "OTH_AMT", "VAT_AMT", "TOT_LOC_AMT"}
                    sum(column) = Nz(sum(column)) + Nz(row(column)) + If(column = "OTH_AMT", Nz(row("WFG_AMT")), 0D)
                Next
            Next
            Return Ok(wg1, wg2)
        End Function

        ''' <summary>The same rows as Search (the layout lists WG1 in Detail, WG2 in Summary).</summary>
        Public Function Print(ByVal request As DataSet) As DataSet
            Return Search(request)
        End Function

        ''' <summary>Group No Create: the ticked payments (CHK_ALL) get one new group number, the reply's ReturnCode.</summary>
        Public Function Save(ByVal request As DataSet) As DataSet
            Return GroupNoCreate(TickedRows(request), "AP", "Payment {0} does not exist.", False, False, False, "")
        End Function

        ''' <summary>Group No Delete: WG1 holds the ticked rows (INV_NO, INV_GRP_NO); their payments lose the group number.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Return GroupNoDelete(request.Tables("WG1").Rows, "AP", "Payment {0} does not exist.")
        End Function
#End Region

        ''' <summary>Freight lines (ocean / air freight); the rest is other charges (WFG: wharfage).</summary>
        Private Shared Function IsFreight(ByVal line As DataRow) As Boolean
            Return {"OFT", "AFT"}.Contains(Txt(line("FARE_CD")))
        End Function

    End Class

End Namespace
