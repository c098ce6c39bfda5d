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
            Dim house As String = Arg(request, "HBL_NO")
            For Each doc As DataRow In Notes(officeCode)
                If Not (InRange(doc("INV_YMD"), Arg(request, "DATE_FROM"), Arg(request, "DATE_TO")) AndAlso Match(doc("CUST_CD"), Arg(request, "CUST_CD")) _
                    AndAlso Match(doc("REQ_SVC"), Arg(request, "SVC_TYPE")) AndAlso Match(doc("MBL_NO"), Arg(request, "MBL_NO"), True) _
                    AndAlso (Match(doc("HBL_NO"), house, True) OrElse Match(doc("ORGN_HBL_NO"), house, True)) _
                    AndAlso Match(doc("INV_NO"), Arg(request, "INV_NO"), True) AndAlso Match(doc("PTN_INV_NO"), Arg(request, "PTN_INV_NO"), True) _
                    AndAlso Match(doc("POL_CD"), Arg(request, "POL_CD")) AndAlso Match(doc("POD_CD"), Arg(request, "POD_CD")) _
                    AndAlso Match(doc("INS_USR"), Arg(request, "INS_USR")) AndAlso Match(doc("PRE_SLIP_YYMM"), Arg(request, "PRE_SLIP_YYMM"))) Then Continue For
                Dim row As DataRow = wg1.Rows.Add()
                Fill(doc, row)
                row("SEQ") = wg1.Rows.Count.ToString()
                row("SVC_TYPE") = Txt(doc("REQ_SVC"))
                row("FARE_AMT") = Net(doc, "FARE_AMT")
                row("FARE_LOC_AMT") = Net(doc, "FARE_LOC_AMT")
            Next
            Return Ok(wg1)
        End Function
#End Region

#Region "Shared by the D/C note screens"
        ''' <summary>The D/C notes of an office (every office for ""), by billing date and number.</summary>
        Friend Shared Function Notes(ByVal officeCode As String) As List(Of DataRow)
            Return Data.Tables("INVOICE").Rows.Cast(Of DataRow)().Where(Function(r) Txt(r("KIND")) = "DC" AndAlso Match(r("OFFICE_CD"), officeCode)) _
                .OrderBy(Function(r) Txt(r("INV_YMD"))).ThenBy(Function(r) Txt(r("INV_NO"))).ToList()
        End Function

        ''' <summary>The D/C note of that number, Nothing if there is none.</summary>
        Friend Shared Function Note(ByVal invNo As Object) As DataRow
            Dim doc As DataRow = Data.Tables("INVOICE").Rows.Find(Txt(invNo))
            Return If(doc IsNot Nothing AndAlso Txt(doc("KIND")) = "DC", doc, Nothing)
        End Function

        ''' <summary>The freight lines on a document, by FARE_SEQ.</summary>
        Friend Shared Function Lines(ByVal invNo As Object) As List(Of DataRow)
            Dim key As String = Txt(invNo)
            Return Data.Tables("FARE").Rows.Cast(Of DataRow)().Where(Function(r) key <> "" AndAlso Txt(r("INV_NO")) = key).OrderBy(Function(r) r("FARE_SEQ")).ToList()
        End Function

        ''' <summary>Sum of a column over the note's debit (sell = True) or credit lines.</summary>
        Friend Shared Function Side(ByVal doc As DataRow, ByVal column As String, ByVal sell As Boolean) As Decimal
            Return Lines(doc("INV_NO")).Where(Function(l) (Txt(l("SELL_BUY_TYPE")) = "S") = sell).Sum(Function(l) Nz(l(column)))
        End Function

        ''' <summary>Debit minus credit of a column (positive: the partner owes us, a debit note).</summary>
        Friend Shared Function Net(ByVal doc As DataRow, ByVal column As String) As Decimal
            Return Side(doc, column, True) - Side(doc, column, False)
        End Function

        ''' <summary>The office of the signed-in session (the server's session stand-in: the program's OfficeCode setting).</summary>
        Friend Shared Function SessionOffice() As String
            Return If(System.Configuration.ConfigurationManager.AppSettings("OfficeCode"), "")
        End Function

        ''' <summary>CopyFields, then "" for every empty String column but SLIP_NO, TAX_BILL_NO and INV_GRP_NO (DBNull where none), CUST_NM from the code.</summary>
        Friend Shared Sub Fill(ByVal source As DataRow, ByVal target As DataRow)
            CopyFields(source, target)
            For Each col As DataColumn In target.Table.Columns
                If col.DataType Is GetType(String) AndAlso IsDBNull(target(col)) AndAlso Not {"SLIP_NO", "TAX_BILL_NO", "INV_GRP_NO"}.Contains(col.ColumnName) Then target(col) = ""
            Next
            If target.Table.Columns.Contains("CUST_NM") AndAlso source.Table.Columns.Contains("CUST_CD") Then target("CUST_NM") = CodeName("Customer", source("CUST_CD"))
        End Sub
#End Region

    End Class

End Namespace
