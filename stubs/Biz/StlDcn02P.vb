' Stand-in for the business server's partner statement (CALRENOR.Biz.StlDcn02P): D/C notes with receipts and group numbers.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' Partner statement of the session office's D/C notes, in the note currency: Data.WG1 one row per note, Data.WG2 per
    ''' partner, Data.WG3 per currency. DEBIT / CREDIT = the note's sell / buy lines, RNPAY_AMT = the money received
    ''' (debit note) or paid (credit note) against it, BALANCE = DEBIT - CREDIT with RNPAY_AMT taken off its size.
    ''' Save gives the ticked notes one new group number, Delete clears it.
    ''' </summary>
    Public Class StlDcn02P

        Private Const Amounts As String = "DEBIT,CREDIT,RNPAY_AMT,BALANCE"

#Region "Server methods"
        Public Function Search(ByVal request As DataSet) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "SEQ,CUST_CD,CUST_NM,INV_YMD,INV_GRP_NO,INV_NO,PL_CONFIRM,PL_CONFIRM_NM,CI_NO,SR_NO,MBL_NO,HBL_NO,PORT_CD,CURR_CD,SLIP_NO,PTN_INV_NO,SVC_TYPE,MBL_HBL_TYPE,SHPR,CNEE,NOTI,CNTR,PIC_NM,POL,POD,TAX_RMK", Amounts)
            Dim wg2 As DataTable = NewTable("Data.WG2", "SEQ,CUST_CD,CUST_NM", Amounts)
            Dim wg3 As DataTable = NewTable("Data.WG3", "SEQ,CURR_CD", Amounts)
            Dim slipYn As String = Arg(request, "SLIP_YN"), drCr As String = Arg(request, "DR_CR")
            For Each doc As DataRow In OfficeDocuments("DC", SessionOffice())
                Dim debit As Decimal = StlDcn01L.Side(doc, "FARE_AMT", True), credit As Decimal = StlDcn01L.Side(doc, "FARE_AMT", False)
                Dim paid As Decimal = Received(doc("INV_NO"), "")(0)
                Dim balance As Decimal = debit - credit - If(debit >= credit, paid, -paid)
                If Not (InRange(doc("INV_YMD"), Arg(request, "FR_YMD"), Arg(request, "TO_YMD")) AndAlso Match(doc("PRE_SLIP_YYMM"), Arg(request, "PRE_SLIP_YYMM")) _
                    AndAlso Match(doc("REQ_SVC"), Arg(request, "REQ_SVC")) AndAlso Match(doc("EX_IM_TYPE"), Arg(request, "EX_IM_TYPE")) _
                    AndAlso NumberFits(doc("SLIP_NO"), slipYn) AndAlso (Arg(request, "UNSTLE_TYPE") <> "Y" OrElse balance <> 0) _
                    AndAlso (drCr = "" OrElse (debit >= credit) = (drCr = "DR")) AndAlso Match(doc("CUST_CD"), Arg(request, "CUST_CD")) _
                    AndAlso Match(doc("INV_GRP_NO"), Arg(request, "INV_GRP_NO")) AndAlso Match(doc("INS_USR"), Arg(request, "INS_USR")) _
                    AndAlso Match(doc("DEPT_CD"), Arg(request, "DEPT_CD"))) Then Continue For
                Dim row As DataRow = wg1.Rows.Add()
                Fill(doc, row)
                row("SEQ") = wg1.Rows.Count.ToString()
                row("PL_CONFIRM_NM") = YesNo(doc("PL_CONFIRM"))
                row("PORT_CD") = Txt(doc("POD_CD")) : row("POL") = Txt(doc("POL_CD")) : row("POD") = Txt(doc("POD_CD"))
                row("SVC_TYPE") = Txt(doc("REQ_SVC"))
                row("PIC_NM") = CodeName("CustomerPic", doc("CUST_PIC_CD"))
                row("CNTR") = String.Join(",", Containers(doc).Select(Function(c) Txt(c("CNTR_NO"))))
                row("DEBIT") = debit : row("CREDIT") = credit : row("RNPAY_AMT") = paid : row("BALANCE") = balance
                AddTo(wg2, "CUST_CD", row, "CUST_NM")
                AddTo(wg3, "CURR_CD", row)
            Next
            Return Ok(wg1, wg2, wg3)
        End Function

        ''' <summary>The same rows as Search (the layout lists WG1 in Detail, WG2 in Summary).</summary>
        Public Function Print(ByVal request As DataSet) As DataSet
            Return Search(request)
        End Function

        ''' <summary>Group No Create {"", request}: the ticked notes (CHK_ALL) get one new group number, the reply's ReturnCode.</summary>
        Public Function Save(ByVal flag As String, ByVal request As DataSet) As DataSet
            Return GroupNoCreate(TickedRows(request), "DC", "D/C note {0} does not exist.", False, True, True, "")
        End Function

        ''' <summary>Group No Delete: WG1 holds the ticked rows (INV_NO, INV_GRP_NO); their notes lose the group number.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Return GroupNoDelete(request.Tables("WG1").Rows, "DC", "D/C note {0} does not exist.")
        End Function
#End Region

        ''' <summary>Adds the row's amounts to the summary row of its key (made on first use, with the extra column copied).</summary>
        Private Shared Sub AddTo(ByVal summary As DataTable, ByVal key As String, ByVal row As DataRow, Optional ByVal extra As String = Nothing)
            Dim sum As DataRow = summary.Rows.Cast(Of DataRow)().FirstOrDefault(Function(s) Txt(s(key)) = Txt(row(key)))
            If sum Is Nothing Then
                sum = summary.Rows.Add()
                sum("SEQ") = summary.Rows.Count.ToString() : sum(key) = row(key)
                If extra IsNot Nothing Then sum(extra) = row(extra)
            End If
            For Each column As String In Amounts.Split(","c)
                sum(column) = Nz(sum(column)) + Nz(row(column))
            Next
        End Sub

    End Class

End Namespace
