' Stand-in for the business server's payment management (CALRENOR.Biz.StlPay31M): payments of a B/L, their freight lines, save, delete, print.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' Payment management. A payment is an INVOICE row of KIND "AP"; its lines are the buy FARE rows carrying its INV_NO.
    ''' Buy lines of a B/L on no payment yet show as a payment-to-be (INV_NO "") per provider; saving one creates the payment.
    ''' </summary>
    Public Class StlPay31M

        Private Const HeaderColumns As String = "INV_NO,SR_NO,MBL_NO,HBL_NO,REQ_SVC,CUST_CD,CUST_NM,INV_YMD,PAY_CURR,ADD_YN,PAYFOR_CD,PAYFOR_NM,REQ_YMD,PRE_SLIP_YYMM,PL_CONFIRM,PL_CONFIRM_NM,PTN_INV_NO,DEPT_CD,DEPT_NM,SLIP_NO,RMK,TAX_RMK"
        Private Const LineColumns As String = "MNGT_NO,ORGN_HBL_NO,PERF_YMD,INV_SEQ,FARE_SEQ,FARE_CD,FARE_NM,PKG_UNIT,CURR_CD,EX_IM_TYPE,ISDTRS_YN,MBL_HBL_TYPE,FROM_CUST_CD,FROM_CUST_NM,FARE_RMK,REQ_SVC,SR_NO"
        Private Const LineNumbers As String = "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT,USD_EXRT,FARE_USD_AMT"

#Region "Server methods"
        ''' <summary>{service, MBL, S/R, HBL, payment no}: Data.WG1, the session office's payments matching them, then (searched by B/L) the B/L's unpaid buy lines per provider.</summary>
        Public Function Search(ByVal svc As String, ByVal mblNo As String, ByVal srNo As String, ByVal hblNo As String, ByVal invNo As String) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "INV_NO,CUST_CD,CUST_NM,MBL_NO,HBL_NO,REQ_SVC,SR_NO", "AMOUNT")
            ManagementList(wg1, "AP", svc, mblNo, srNo, hblNo, invNo, Function(doc) Lines(doc("INV_NO")).Sum(Function(l) Nz(l("FARE_LOC_AMT")) + Nz(l("FARE_VAT_AMT"))))
            If Txt(srNo) = "" AndAlso Txt(invNo) = "" AndAlso (Txt(mblNo) <> "" OrElse Txt(hblNo) <> "") Then
                For Each group In FreeLines(svc, mblNo, hblNo, "").GroupBy(Function(l) Txt(l("MBL_NO")) & "|" & Txt(l("HBL_NO")) & "|" & Txt(l("CUST_CD")))
                    Dim first As DataRow = group.First()
                    Dim bl As DataRow = BlDocument(first("REQ_SVC"), first("MBL_NO"), first("HBL_NO"))
                    wg1.Rows.Add("", Txt(first("CUST_CD")), CodeName("Customer", first("CUST_CD")), Txt(first("MBL_NO")), Txt(first("HBL_NO")), Txt(first("REQ_SVC")),
                                 If(bl Is Nothing, "", Txt(bl("SR_NO"))), group.Sum(Function(l) Nz(l("FARE_LOC_AMT")) + Nz(l("FARE_VAT_AMT"))))
                Next
            End If
            Return Ok(wg1)
        End Function

        ''' <summary>{MBL, S/R, HBL, service, payment no, provider}: header "Data" and lines Data.WG2 of the payment, or of the payment-to-be (INV_NO "").</summary>
        Public Function Search_Detail(ByVal mblNo As String, ByVal srNo As String, ByVal hblNo As String, ByVal svc As String, ByVal invNo As String, ByVal custCd As String) As DataSet
            Dim header As DataTable = NewTable("Data", HeaderColumns)
            Dim head As DataRow = header.Rows.Add()
            Dim lines As List(Of DataRow)
            If Txt(invNo) <> "" Then
                Dim doc As DataRow = Document("AP", invNo)
                If doc Is Nothing Then Return Fail("Payment " & Txt(invNo) & " does not exist.")
                Fill(doc, head)
                lines = DataStore.Lines(invNo)
            Else
                lines = FreeLines(svc, mblNo, hblNo, custCd)
                For Each col As DataColumn In header.Columns
                    head(col) = ""
                Next
                head("MBL_NO") = Txt(mblNo) : head("HBL_NO") = Txt(hblNo) : head("SR_NO") = Txt(srNo) : head("REQ_SVC") = Txt(svc)
                head("CUST_CD") = Txt(custCd) : head("CUST_NM") = CodeName("Customer", custCd)
                head("INV_YMD") = Today.ToString("yyyyMMdd") : head("PRE_SLIP_YYMM") = Today.ToString("yyyyMM") : head("ADD_YN") = "N" : head("PL_CONFIRM") = "N"
                head("PAY_CURR") = If(lines.All(Function(l) Txt(l("CURR_CD")) = CodeValue("Office", SessionOffice(), "CURR_CD")), "L", "F")
            End If
            head("PAYFOR_NM") = CodeName("Customer", head("PAYFOR_CD"))
            head("DEPT_NM") = CodeName("Organization", head("DEPT_CD"))
            head("PL_CONFIRM_NM") = YesNo(head("PL_CONFIRM"))
            Dim wg2 As DataTable = NewTable("Data.WG2", LineColumns, LineNumbers)
            For Each line As DataRow In lines
                Dim row As DataRow = LineRow(wg2, line, BlDocument(line("REQ_SVC"), line("MBL_NO"), line("HBL_NO")))
                row("FROM_CUST_CD") = Txt(line("CUST_CD")) : row("FROM_CUST_NM") = CodeName("Customer", line("CUST_CD"))
            Next
            Return Ok(header, wg2)
        End Function

        ''' <summary>{flag, request}: refuses a payment that has a slip, and lines that are on another document.</summary>
        Public Function SaveChk(ByVal flag As String, ByVal request As DataSet) As DataSet
            Dim invNo As String = Arg(request, "INV_NO")
            If invNo <> "" Then
                Dim doc As DataRow = Document("AP", invNo)
                If doc Is Nothing Then Return Fail("Payment " & invNo & " does not exist.")
                If Txt(doc("SLIP_NO")) <> "" Then Return Fail("Slip No is already exist! (" & Txt(doc("SLIP_NO")) & ")")
            End If
            For Each row As DataRow In request.Tables("WG2").Rows
                Dim line As DataRow = FareLine(row("FARE_SEQ"))
                If line Is Nothing OrElse Txt(line("KIND")) <> "AP" Then Return Fail("Freight " & Txt(row("FARE_SEQ")) & " does not exist.")
                If Txt(line("INV_NO")) <> "" AndAlso Txt(line("INV_NO")) <> invNo Then Return Fail("Freight " & Txt(line("FARE_NM")) & " is on payment " & Txt(line("INV_NO")) & ".")
            Next
            Return Ok()
        End Function

        ''' <summary>{flag, request}: writes the header and makes the ticked lines (request WG2) exactly the payment's lines; a new payment where INV_NO is "".</summary>
        Public Function Save(ByVal flag As String, ByVal request As DataSet) As DataSet
            Dim check As DataSet = SaveChk(flag, request)
            If Not Succeeded(check) Then Return check
            Dim ticked As List(Of DataRow) = request.Tables("WG2").Rows.Cast(Of DataRow)().Select(Function(r) FareLine(r("FARE_SEQ"))).ToList()
            If ticked.Count = 0 Then Return Fail("Check the Freight!")
            Dim invNo As String = Arg(request, "INV_NO")
            Dim doc As DataRow = Document("AP", invNo)
            If doc Is Nothing Then doc = NewPayment(ticked(0))
            For Each name As String In {"INV_YMD", "PAY_CURR", "ADD_YN", "PAYFOR_CD", "REQ_YMD", "PRE_SLIP_YYMM", "PTN_INV_NO", "DEPT_CD", "RMK"}
                doc(name) = NullIfEmpty(Arg(request, name))
            Next
            Dim currencies As List(Of String) = ticked.Select(Function(l) Txt(l("CURR_CD"))).Distinct().ToList()
            doc("CURR_CD") = If(currencies.Count = 1, currencies(0), CodeValue("Office", doc("OFFICE_CD"), "CURR_CD"))
            doc("EXRT") = If(currencies.Count = 1, Nz(ticked(0)("EXRT")), 1D)
            Return SaveLines(doc, ticked)
        End Function

        ''' <summary>Deletes the payment (request "Data" INV_NO) and frees its lines; refuses one with a slip or PL-confirmed.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Return DeleteDocument("AP", Arg(request, "INV_NO"), "Payment {0} does not exist.")
        End Function

        ''' <summary>{payment no, provider}: Data.HEAD (payment and B/L: VSL, VOY, CHB_WGT, MSRMT ...) and Data.DETAIL (its lines), which the layout lists.</summary>
        Public Function Print(ByVal invNo As String, ByVal custCd As String) As DataSet
            Dim doc As DataRow = Document("AP", invNo)
            If doc Is Nothing OrElse Not Match(doc("CUST_CD"), custCd) Then Return Fail("Payment " & Txt(invNo) & " does not exist.")
            Dim head As DataTable = NewTable("Data.HEAD", "INV_NO,INV_YMD,CUST_CD,CUST_NM,PAYFOR_CD,PAYFOR_NM,PTN_INV_NO,REQ_SVC,MBL_NO,HBL_NO,SR_NO,POL_CD,POD_CD,ETD,ETA,SHPR,CNEE,VSL,VOY,CURR_CD,RMK", "CHB_WGT,MSRMT")
            Fill(doc, head.Rows.Add())
            head.Rows(0)("PAYFOR_NM") = CodeName("Customer", doc("PAYFOR_CD"))
            Dim detail As DataTable = NewTable("Data.DETAIL", "FARE_CD,FARE_NM,CURR_CD,FARE_RMK", "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT")
            For Each line As DataRow In Lines(invNo)
                Fill(line, detail.Rows.Add())
            Next
            Return Ok(head, detail)
        End Function
#End Region

#Region "Helpers"
        ''' <summary>Buy lines of payments (KIND AP) on no payment yet, of the B/L and provider given ("" = any).</summary>
        Private Shared Function FreeLines(ByVal svc As String, ByVal mblNo As String, ByVal hblNo As String, ByVal custCd As String) As List(Of DataRow)
            Return Data.Tables("FARE").Rows.Cast(Of DataRow)().Where(Function(l) Txt(l("KIND")) = "AP" AndAlso Txt(l("INV_NO")) = "" AndAlso Match(l("REQ_SVC"), svc) _
                AndAlso Match(l("MBL_NO"), mblNo) AndAlso Match(l("HBL_NO"), hblNo) AndAlso Match(l("CUST_CD"), custCd)).OrderBy(Function(l) l("FARE_SEQ")).ToList()
        End Function

        ''' <summary>A document of the B/L (same service, MBL and HBL), for the B/L's own data; Nothing if none.</summary>
        Private Shared Function BlDocument(ByVal svc As Object, ByVal mblNo As Object, ByVal hblNo As Object) As DataRow
            Return Data.Tables("INVOICE").Rows.Cast(Of DataRow)().FirstOrDefault(Function(d) Txt(d("REQ_SVC")) = Txt(svc) AndAlso Txt(d("MBL_NO")) = Txt(mblNo) AndAlso Txt(d("HBL_NO")) = Txt(hblNo))
        End Function

        ''' <summary>A new payment (number PYyyMMnnn) for the first line's provider, with the B/L data of the first line's B/L.</summary>
        Private Shared Function NewPayment(ByVal firstLine As DataRow) As DataRow
            Dim doc As DataRow = Data.Tables("INVOICE").NewRow()
            Dim bl As DataRow = BlDocument(firstLine("REQ_SVC"), firstLine("MBL_NO"), firstLine("HBL_NO"))
            If bl IsNot Nothing Then
                For Each name As String In {"SYS", "SEA_SVC_TYPE", "EX_IM_TYPE", "ORGN_HBL_NO", "SR_NO", "PERF_YMD", "ETD", "ETA", "POL_CD", "POD_CD", "OP_CD", "SHPR", "CNEE", "NOTI", "VSL", "VOY", "CHB_WGT", "MSRMT"}
                    doc(name) = bl(name)
                Next
            End If
            doc("KIND") = "AP"
            doc("INV_NO") = NewNumber(Data.Tables("INVOICE"), "INV_NO", "PY" & Today.ToString("yyMM"))
            doc("OFFICE_CD") = SessionOffice()
            doc("REQ_SVC") = Txt(firstLine("REQ_SVC")) : doc("MBL_NO") = firstLine("MBL_NO") : doc("HBL_NO") = firstLine("HBL_NO")
            doc("MBL_HBL_TYPE") = If(Txt(firstLine("HBL_NO")) = "", "M", "H")
            doc("CUST_CD") = firstLine("CUST_CD")
            doc("PL_CONFIRM") = "N"
            doc("INS_USR") = System.Configuration.ConfigurationManager.AppSettings("UserId")
            Data.Tables("INVOICE").Rows.Add(doc)
            Return doc
        End Function
#End Region

    End Class

End Namespace
