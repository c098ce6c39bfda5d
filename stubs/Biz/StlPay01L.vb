' Stand-in for the business server's payment search (CALRENOR.Biz.StlPay01L).
Namespace CALRENOR.Biz

    ''' <summary>
    ''' Payment search: the office's payments (INVOICE KIND "AP") by billing date and the other criteria of the screen.
    ''' </summary>
    Public Class StlPay01L

#Region "Server methods"
        ''' <summary>{OfficeCode, request}: Data.WG1, one row per payment; FARE_LOC_AMT = the local amount of its lines.</summary>
        Public Function Search(ByVal officeCode As String, ByVal request As DataSet) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "SEQ,INV_NO,CUST_CD,CUST_NM,MBL_NO,SR_NO,HBL_NO,ORGN_HBL_NO,ETD,ETA,POL_CD,POD_CD,OFFICE_CD,SLIP_NO,TAX_BILL_NO,PTN_INV_NO,SVC_TYPE,MBL_HBL_TYPE", "FARE_LOC_AMT")
            Return SearchList(wg1, "AP", officeCode, request, "ORGN_HBL_NO", Sub(doc, row) row("FARE_LOC_AMT") = Lines(doc("INV_NO")).Sum(Function(l) Nz(l("FARE_LOC_AMT"))))
        End Function
#End Region

    End Class

End Namespace
