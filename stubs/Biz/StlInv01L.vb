' Stand-in for the business server's StlInv01L (invoice search), with the invoice lookups the StlInv* classes share.
Namespace CALRENOR.Biz

    ''' <summary>Invoice search: the office's AR invoices that match every criterion the user filled.</summary>
    Public Class StlInv01L

        ''' <summary>
        ''' {office, screen request} -> Data.WG1, one row per invoice (oldest first), FARE_LOC_AMT = the sum of its lines.
        ''' S_YMD_TYPE "P" ranges DATE_FROM..DATE_TO over the performance date, else over the invoice date; S_CUST_TYPE "G"
        ''' takes CUST_CD as a customer group.
        ''' </summary>
        Public Function Search(ByVal officeCode As String, ByVal request As DataSet) As DataSet
            Dim a As Func(Of String, String) = Function(name) Arg(request, name)
            Dim wg1 As DataTable = NewTable("Data.WG1", "INV_NO,CUST_CD,CUST_NM,MBL_NO,SR_NO,HBL_NO,ORGN_HBL_NO,ST_YMD,PERF_YMD,ETD,ETA," &
                                            "POL_CD,POD_CD,OFFICE_CD,SLIP_NO,TAX_BILL_NO,SVC_TYPE,MBL_HBL_TYPE", "FARE_LOC_AMT")
            wg1.Columns.Add("SEQ", GetType(Integer))
            For Each inv As DataRow In OfficeDocuments("AR", officeCode)
                If Not (InRange(inv(If(a("S_YMD_TYPE") = "P", "PERF_YMD", "INV_YMD")), a("DATE_FROM"), a("DATE_TO")) AndAlso
                        CustomerFits(inv, a("S_CUST_TYPE"), a("CUST_CD")) AndAlso Match(inv("REQ_SVC"), a("SVC_TYPE")) AndAlso
                        Match(inv("MBL_NO"), a("MBL_NO"), True) AndAlso
                        (Match(inv("HBL_NO"), a("ORGN_HBL_NO"), True) OrElse Match(inv("ORGN_HBL_NO"), a("ORGN_HBL_NO"), True)) AndAlso
                        Match(inv("INV_NO"), a("INV_NO"), True) AndAlso Match(inv("TAX_BILL_NO"), a("TAX_NO"), True) AndAlso
                        Match(inv("POL_CD"), a("POL_CD")) AndAlso Match(inv("POD_CD"), a("POD_CD")) AndAlso
                        Match(inv("MBL_HBL_TYPE"), a("HBL_TYPE")) AndAlso Match(inv("INS_USR"), a("INS_USR")) AndAlso
                        Match(inv("PRE_SLIP_YYMM"), a("PRE_SLIP_YYMM"))) Then Continue For
                Dim row As DataRow = wg1.NewRow()
                For Each name As String In "INV_NO,CUST_CD,MBL_NO,SR_NO,HBL_NO,PERF_YMD,ETD,ETA,POL_CD,POD_CD,OFFICE_CD,MBL_HBL_TYPE".Split(","c)
                    row(name) = Txt(inv(name)) ' the screen reads these into Strings
                Next
                row("SEQ") = wg1.Rows.Count + 1
                row("CUST_NM") = CodeName("Customer", inv("CUST_CD"))
                row("ORGN_HBL_NO") = If(Txt(inv("ORGN_HBL_NO")) <> "", Txt(inv("ORGN_HBL_NO")), Txt(inv("HBL_NO")))
                row("ST_YMD") = Txt(inv("INV_YMD"))
                row("SVC_TYPE") = Txt(inv("REQ_SVC"))
                row("SLIP_NO") = NullIfEmpty(Txt(inv("SLIP_NO")))
                row("TAX_BILL_NO") = NullIfEmpty(Txt(inv("TAX_BILL_NO")))
                row("FARE_LOC_AMT") = Lines(inv("INV_NO")).Sum(Function(f) Nz(f("FARE_LOC_AMT")))
                wg1.Rows.Add(row)
            Next
            Return Ok(wg1)
        End Function

        ''' <summary>True for an empty code; type "G": the invoice's customer belongs to that group; else it is that customer.</summary>
        Friend Shared Function CustomerFits(ByVal inv As DataRow, ByVal custType As String, ByVal custCd As String) As Boolean
            If custType <> "G" Then Return Match(inv("CUST_CD"), custCd)
            Dim group As String = CodeValue("Customer", inv("CUST_CD"), "GRP_CD")
            Return Txt(custCd) = "" OrElse (group <> "" AndAlso Match(group, custCd))
        End Function

    End Class

End Namespace
