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
            For Each doc As DataRow In StlDcn01L.Notes(StlDcn01L.SessionOffice())
                Dim debit As Decimal = StlDcn01L.Side(doc, "FARE_AMT", True), credit As Decimal = StlDcn01L.Side(doc, "FARE_AMT", False)
                Dim paid As Decimal = Data.Tables("RECEIPT").Rows.Cast(Of DataRow)().Where(Function(r) Txt(r("INV_NO")) = Txt(doc("INV_NO"))).Sum(Function(r) Nz(r("RCV_AMT")))
                Dim balance As Decimal = debit - credit - If(debit >= credit, paid, -paid)
                If Not (InRange(doc("INV_YMD"), Arg(request, "FR_YMD"), Arg(request, "TO_YMD")) AndAlso Match(doc("PRE_SLIP_YYMM"), Arg(request, "PRE_SLIP_YYMM")) _
                    AndAlso Match(doc("REQ_SVC"), Arg(request, "REQ_SVC")) AndAlso Match(doc("EX_IM_TYPE"), Arg(request, "EX_IM_TYPE")) _
                    AndAlso (slipYn = "" OrElse (Txt(doc("SLIP_NO")) <> "") = (slipYn = "Y")) AndAlso (Arg(request, "UNSTLE_TYPE") <> "Y" OrElse balance <> 0) _
                    AndAlso (drCr = "" OrElse (debit >= credit) = (drCr = "DR")) AndAlso Match(doc("CUST_CD"), Arg(request, "CUST_CD")) _
                    AndAlso Match(doc("INV_GRP_NO"), Arg(request, "INV_GRP_NO")) AndAlso Match(doc("INS_USR"), Arg(request, "INS_USR")) _
                    AndAlso Match(doc("DEPT_CD"), Arg(request, "DEPT_CD"))) Then Continue For
                Dim row As DataRow = wg1.Rows.Add()
                StlDcn01L.Fill(doc, row)
                row("SEQ") = wg1.Rows.Count.ToString()
                row("PL_CONFIRM_NM") = If(Txt(doc("PL_CONFIRM")) = "Y", "YES", "NO")
                row("PORT_CD") = Txt(doc("POD_CD")) : row("POL") = Txt(doc("POL_CD")) : row("POD") = Txt(doc("POD_CD"))
                row("SVC_TYPE") = Txt(doc("REQ_SVC"))
                row("PIC_NM") = CodeName("CustomerPic", doc("CUST_PIC_CD"))
                row("CNTR") = String.Join(",", Data.Tables("CONTAINER").Rows.Cast(Of DataRow)().Where(Function(c) Txt(c("MBL_NO")) = Txt(doc("MBL_NO")) AndAlso Txt(c("HBL_NO")) = Txt(doc("HBL_NO"))).Select(Function(c) Txt(c("CNTR_NO"))))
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
            Dim docs As New List(Of DataRow)
            For Each row As DataRow In request.Tables("WG1").Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso Txt(r("CHK_ALL")) = "True")
                Dim doc As DataRow = StlDcn01L.Note(row("INV_NO"))
                If doc Is Nothing Then Return Fail("D/C note " & Txt(row("INV_NO")) & " does not exist.")
                If Not docs.Contains(doc) Then docs.Add(doc)
            Next
            If docs.Count = 0 Then Return Fail("Please select at least one fare!")
            If docs.Any(Function(d) Txt(d("SLIP_NO")) <> "") Then Return Fail("Slip no or Tax no exist. Process canceled!")
            If docs.Select(Function(d) Txt(d("CUST_CD"))).Distinct().Count() > 1 Then Return Fail("Customer exists more than one. Processing canceled!")
            If docs.Any(Function(d) Txt(d("PL_CONFIRM")) <> "Y") Then Return Fail("PL-Confirm 'NO' base cannot generate the Group Invoice.")
            If docs.Any(Function(d) Txt(d("INV_GRP_NO")) <> "") Then Return Fail("Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked.")
            Dim groupNo As String = NewNumber(Data.Tables("INVOICE"), "INV_GRP_NO", "GR" & Today.ToString("yyMM"))
            For Each doc As DataRow In docs
                doc("INV_GRP_NO") = groupNo
            Next
            DataStore.Save()
            Return Reply("SUCCESS", "", groupNo)
        End Function

        ''' <summary>Group No Delete: WG1 holds the ticked rows (INV_NO, INV_GRP_NO); their notes lose the group number.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Dim docs As New List(Of DataRow)
            For Each row As DataRow In request.Tables("WG1").Rows
                Dim doc As DataRow = StlDcn01L.Note(row("INV_NO"))
                If doc Is Nothing Then Return Fail("D/C note " & Txt(row("INV_NO")) & " does not exist.")
                If Txt(doc("INV_GRP_NO")) = "" Then Return Fail("Group invoice does not exist.")
                If Txt(doc("SLIP_NO")) <> "" Then Return Fail("Slip no or Tax no exist. Process canceled!")
                docs.Add(doc)
            Next
            If docs.Count = 0 Then Return Fail("Please select at least one fare!")
            For Each doc As DataRow In docs
                doc("INV_GRP_NO") = DBNull.Value
            Next
            DataStore.Save()
            Return Reply("SUCCESS", "Operation completed successfully.", "")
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
