' Stand-in for the business server's D/C note management (CALRENOR.Biz.StlDcn31M): notes of a B/L, their freight lines, save, delete, print.
Namespace CALRENOR.Biz

    ''' <summary>
    ''' D/C note management. A note is an INVOICE row of KIND "DC"; its lines are the FARE rows carrying its INV_NO. Save
    ''' keeps on the note exactly the ticked ones (the others are freed). Sell lines are debit (DR_*), buy lines credit (CR_*).
    ''' </summary>
    Public Class StlDcn31M

        Private Const HeaderColumns As String = "INV_NO,CUST_CD,CUST_NM,CUST_PIC_CD,CUST_PIC_NM,INV_YMD,PRE_SLIP_YYMM,PTN_INV_NO,SLIP_NO,MBL_NO,HBL_NO,SR_NO,REQ_SVC,CURR_CD,ADD_YN,DEPT_CD,DEPT_NM,PL_CONFIRM,PL_CONFIRM_NM,RMK,BANK_INFO,TAX_RMK,IFLAG"
        Private Const LineColumns As String = "DISP_BL_NO,MNGT_NO,ORGN_HBL_NO,PERF_YMD,INV_SEQ,FARE_SEQ,FARE_CD,FARE_NM,PKG_UNIT,CURR_CD,FARE_RMK,EX_IM_TYPE,ISDTRS_YN,MBL_HBL_TYPE,SELL_BUY_TYPE,REQ_SVC,SR_NO"
        Private Const LineNumbers As String = "PKG,UNIT_PRC,EXRT,DR_AMT,DR_LOC_AMT,CR_AMT,CR_LOC_AMT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT,USD_EXRT,FARE_USD_AMT"

#Region "Server methods"
        ''' <summary>{service, MBL, S/R, HBL, note no}: Data.WG1, the session office's notes matching every filled value; AMOUNT = debit - credit.</summary>
        Public Function Search(ByVal svc As String, ByVal mblNo As String, ByVal srNo As String, ByVal hblNo As String, ByVal invNo As String) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "INV_NO,CUST_CD,CUST_NM,CURR_CD,MBL_NO,HBL_NO,REQ_SVC,SR_NO", "AMOUNT")
            Return Ok(ManagementList(wg1, "DC", svc, mblNo, srNo, hblNo, invNo, Function(doc) StlDcn01L.Net(doc, "FARE_AMT")))
        End Function

        ''' <summary>The screen (request "Data" INV_NO): header "Data" and the note's lines Data.WG2.</summary>
        Public Function Search_Detail(ByVal request As DataSet) As DataSet
            Dim doc As DataRow = Document("DC", Arg(request, "INV_NO"))
            If doc Is Nothing Then Return Fail("D/C note " & Arg(request, "INV_NO") & " does not exist.")
            Dim header As DataTable = NewTable("Data", HeaderColumns)
            Dim head As DataRow = header.Rows.Add()
            Fill(doc, head)
            head("CUST_PIC_NM") = CodeName("CustomerPic", doc("CUST_PIC_CD"))
            head("DEPT_NM") = CodeName("Organization", doc("DEPT_CD"))
            head("PL_CONFIRM_NM") = YesNo(doc("PL_CONFIRM"))
            Dim wg2 As DataTable = NewTable("Data.WG2", LineColumns, LineNumbers)
            For Each line As DataRow In Lines(doc("INV_NO"))
                Dim row As DataRow = LineRow(wg2, line, doc)
                row("DISP_BL_NO") = row("MNGT_NO")
                Dim side As String = If(Txt(line("SELL_BUY_TYPE")) = "S", "DR", "CR")
                row(side & "_AMT") = Nz(line("FARE_AMT")) : row(side & "_LOC_AMT") = Nz(line("FARE_LOC_AMT"))
            Next
            Return Ok(header, wg2)
        End Function

        ''' <summary>{flag, request}: refuses a note that has a slip or is PL-confirmed, and lines not on it.</summary>
        Public Function SaveChk(ByVal flag As String, ByVal request As DataSet) As DataSet
            Dim doc As DataRow = Document("DC", Arg(request, "INV_NO"))
            If doc Is Nothing Then Return Fail("D/C note " & Arg(request, "INV_NO") & " does not exist.")
            If Txt(doc("SLIP_NO")) <> "" Then Return Fail("Slip No is already exist! (" & Txt(doc("SLIP_NO")) & ")")
            If Txt(doc("PL_CONFIRM")) = "Y" Then Return Fail("PL-Confirm 'YES' can not be saved.")
            Dim own As List(Of DataRow) = Lines(doc("INV_NO"))
            For Each row As DataRow In request.Tables("WG2").Rows
                If Not own.Contains(FareLine(row("FARE_SEQ"))) Then Return Fail("Freight " & Txt(row("FARE_SEQ")) & " is not on D/C note " & Txt(doc("INV_NO")) & ".")
            Next
            Return Ok()
        End Function

        ''' <summary>{flag, request}: writes the header fields and makes the ticked lines (request WG2) exactly the note's lines.</summary>
        Public Function Save(ByVal flag As String, ByVal request As DataSet) As DataSet
            Dim check As DataSet = SaveChk(flag, request)
            If Not Succeeded(check) Then Return check
            Dim ticked As List(Of DataRow) = request.Tables("WG2").Rows.Cast(Of DataRow)().Select(Function(r) FareLine(r("FARE_SEQ"))).ToList()
            If ticked.Count = 0 Then Return Fail("Check the Freight!")
            Dim doc As DataRow = Document("DC", Arg(request, "INV_NO"))
            For Each name As String In {"INV_YMD", "PRE_SLIP_YYMM", "PTN_INV_NO", "CUST_PIC_CD", "ADD_YN", "DEPT_CD", "RMK", "BANK_INFO", "TAX_RMK"}
                doc(name) = NullIfEmpty(Arg(request, name))
            Next
            Return SaveLines(doc, ticked)
        End Function

        ''' <summary>Deletes the note (request "Data" INV_NO) and frees its lines; refuses one with a slip or PL-confirmed.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Return DeleteDocument("DC", Arg(request, "INV_NO"), "D/C note {0} does not exist.")
        End Function

        ''' <summary>{note no}: Data.HEAD (the note with its B/L data and totals) and Data.DETAIL (its lines), which the layout lists.</summary>
        Public Function Print(ByVal invNo As String) As DataSet
            Dim doc As DataRow = Document("DC", invNo)
            If doc Is Nothing Then Return Fail("D/C note " & Txt(invNo) & " does not exist.")
            Dim head As DataTable = NewTable("Data.HEAD", "INV_NO,INV_YMD,CUST_CD,CUST_NM,CUST_PIC_NM,PTN_INV_NO,REQ_SVC,MBL_NO,HBL_NO,SR_NO,POL_CD,POD_CD,ETD,ETA,SHPR,CNEE,VSL,VOY,CURR_CD,BANK_INFO,RMK",
                                            "CHB_WGT,MSRMT,DR_AMT,CR_AMT,BAL_AMT")
            Dim h As DataRow = head.Rows.Add()
            Fill(doc, h)
            h("CUST_PIC_NM") = CodeName("CustomerPic", doc("CUST_PIC_CD"))
            h("DR_AMT") = StlDcn01L.Side(doc, "FARE_AMT", True) : h("CR_AMT") = StlDcn01L.Side(doc, "FARE_AMT", False) : h("BAL_AMT") = StlDcn01L.Net(doc, "FARE_AMT")
            Dim detail As DataTable = NewTable("Data.DETAIL", "FARE_CD,FARE_NM,CURR_CD,SELL_BUY_TYPE,FARE_RMK", "PKG,UNIT_PRC,EXRT,DR_AMT,CR_AMT,FARE_LOC_AMT")
            For Each line As DataRow In Lines(invNo)
                Dim row As DataRow = detail.Rows.Add()
                Fill(line, row)
                row(If(Txt(line("SELL_BUY_TYPE")) = "S", "DR_AMT", "CR_AMT")) = Nz(line("FARE_AMT"))
            Next
            Return Ok(head, detail)
        End Function
#End Region

    End Class

End Namespace
