' Stand-in for the business server's D/C note search (CALRENOR.Biz.StlDcn01L), with the D/C note helpers StlDcn02P and StlDcn31M share.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' D/C note search: the office's D/C notes (INVOICE KIND "DC") by billing date and the other criteria of the screen.
    ''' A note's sell lines (SELL_BUY_TYPE "S") are its debit, its buy lines ("B") its credit.
    ''' </summary>
    Public Class StlDcn01L

#Region "Server methods"
        ''' <summary>{OfficeCode, request}: Data.WG1, one row per note; FARE_AMT / FARE_LOC_AMT = debit - credit (note currency / local).</summary>
        Public Function Search(ByVal officeCode As String, ByVal request As DataSet) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "SEQ,INV_NO,CUST_CD,MBL_NO,SR_NO,ETD,ETA,POL_CD,POD_CD,OFFICE_CD,SLIP_NO,TAX_BILL_NO,PTN_INV_NO,SVC_TYPE,MBL_HBL_TYPE", "FARE_AMT,FARE_LOC_AMT")
            Return SearchList(wg1, "DC", officeCode, request, "HBL_NO",
                              Sub(doc, row)
                                  row("FARE_AMT") = Net(doc, "FARE_AMT")
                                  row("FARE_LOC_AMT") = Net(doc, "FARE_LOC_AMT")
                              End Sub)
        End Function
#End Region

#Region "Shared by the D/C note screens"
        ''' <summary>Sum of a column over the note's debit (sell = True) or credit lines.</summary>
        Friend Shared Function Side(ByVal doc As DataRow, ByVal column As String, ByVal sell As Boolean) As Decimal
            Return Lines(doc("INV_NO")).Where(Function(l) (Txt(l("SELL_BUY_TYPE")) = "S") = sell).Sum(Function(l) Nz(l(column)))
        End Function

        ''' <summary>Debit minus credit of a column (positive: the partner owes us, a debit note).</summary>
        Friend Shared Function Net(ByVal doc As DataRow, ByVal column As String) As Decimal
            Return Side(doc, column, True) - Side(doc, column, False)
        End Function
#End Region

    End Class

End Namespace
