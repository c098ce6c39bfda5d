' Stand-in for the business server's StlInv31M (invoice management: header, lines, remarks, print).
Namespace CALRENOR.Biz

    ''' <summary>One invoice of the signed-in office: its header and its lines; a save keeps on the invoice exactly the lines the user ticked.</summary>
    Public Class StlInv31M

        ''' <summary>{service, MBL, S/R, HBL, invoice no} (parts of numbers match) -> Data.WG1; AMOUNT = local total with VAT.</summary>
        Public Function Search(ByVal svc As String, ByVal mbl As String, ByVal sr As String, ByVal hbl As String, ByVal invNo As String) As DataSet
            Dim wg1 As DataTable = NewTable("Data.WG1", "INV_NO,CUST_CD,CUST_NM,MBL_NO,HBL_NO,REQ_SVC,SR_NO", "AMOUNT")
            For Each inv As DataRow In OfficeDocuments("AR", SessionOffice())
                If Not (Match(inv("REQ_SVC"), svc) AndAlso Match(inv("MBL_NO"), mbl, True) AndAlso Match(inv("SR_NO"), sr, True) AndAlso
                        (Match(inv("HBL_NO"), hbl, True) OrElse Match(inv("ORGN_HBL_NO"), hbl, True)) AndAlso Match(inv("INV_NO"), invNo, True)) Then Continue For
                wg1.Rows.Add(Txt(inv("INV_NO")), Txt(inv("CUST_CD")), CodeName("Customer", inv("CUST_CD")), Txt(inv("MBL_NO")), Txt(inv("HBL_NO")),
                             Txt(inv("REQ_SVC")), Txt(inv("SR_NO")), Lines(inv("INV_NO")).Sum(Function(f) Nz(f("FARE_LOC_AMT")) + Nz(f("FARE_VAT_AMT"))))
            Next
            Return Ok(wg1)
        End Function

        ''' <summary>The invoice's header ("Data", a column per header control) and lines ("Data.WG2").</summary>
        Public Function Search_Detail(ByVal mbl As String, ByVal sr As String, ByVal hbl As String, ByVal svc As String, ByVal invNo As String, ByVal custCd As String) As DataSet
            Dim inv As DataRow = Document("AR", invNo)
            If inv Is Nothing Then Return Fail("INVOICE does not exist.")
            Dim head As DataTable = NewTable("Data", "INV_NO,OFFICE_CD,PL_CONFIRM,PL_CONFIRM_NM,TAX_NO,SR_NO,MBL_NO,HBL_NO,REQ_SVC,CUST_CD,CUST_NM,CUST_PIC_CD," &
                "CUST_PIC_NM,CUST_EMAIL,INV_YMD,PRE_SLIP_YYMM,ADD_YN,DEPT_CD,DEPT_NM,SLIP_NO,BANK_INFO,TAX_RMK,RMK,BILG_TYPE,BILG_RSN_CD,OPT_ITEM3,OPT_ITEM4,OPT_ITEM5,CI_NO")
            Dim h As DataRow = head.NewRow()
            CopyFields(inv, h)
            h("PL_CONFIRM_NM") = YesNo(inv("PL_CONFIRM"))
            h("TAX_NO") = inv("TAX_BILL_NO")
            h("CUST_NM") = CodeName("Customer", inv("CUST_CD"))
            h("CUST_PIC_NM") = CodeName("CustomerPic", inv("CUST_PIC_CD"))
            h("CUST_EMAIL") = CodeValue("CustomerPic", inv("CUST_PIC_CD"), "EMAIL")
            h("DEPT_NM") = CodeName("Organization", inv("DEPT_CD"))
            h("OPT_ITEM5") = CodeName("Iata", inv("OPT_ITEM4"))
            head.Rows.Add(h)
            Dim wg2 As DataTable = NewTable("Data.WG2", "INV_NO,MNGT_NO,FARE_GRP_GB,FARE_GRP_GB_NM,FARE_CD,FARE_NM,CURR_CD,REQ_SVC,TAX_BILL_NO,SR_NO,FARE_RMK," &
                "ORGN_HBL_NO,PERF_YMD,EX_IM_TYPE,MBL_HBL_TYPE", "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT")
            wg2.Columns.Add("FARE_SEQ", GetType(Integer))
            For Each f As DataRow In Lines(inv("INV_NO"))
                Dim row As DataRow = wg2.NewRow()
                CopyFields(inv, row)
                CopyFields(f, row)
                row("MNGT_NO") = ManagementNo(inv)
                row("FARE_GRP_GB_NM") = CodeName("FareGroup", f("FARE_GRP_GB"))
                row("CURR_CD") = Txt(f("CURR_CD"))
                wg2.Rows.Add(row)
            Next
            Return Ok(head, wg2)
        End Function

        ''' <summary>Before the save prompt: an invoice with a slip or tax number cannot change.</summary>
        Public Function SaveChk(ByVal saveType As String, ByVal request As DataSet) As DataSet
            Dim inv As DataRow = Document("AR", Arg(request, "INV_NO"))
            If inv Is Nothing Then Return Fail("INVOICE does not exist.")
            If Txt(inv("SLIP_NO")) <> "" Then Return Fail("Slip No is already exits!")
            If Txt(inv("TAX_BILL_NO")) <> "" Then Return Fail("Tax No is already exits!")
            Return Ok()
        End Function

        ''' <summary>Stores the header; the invoice keeps exactly the ticked lines of the request (table WG2), with their item
        ''' names. State "Q"/"U" (and "I") all update the invoice shown.</summary>
        Public Function Save(ByVal state As String, ByVal request As DataSet) As DataSet
            Dim check As DataSet = SaveChk(state, request)
            If Not Succeeded(check) Then Return check
            Dim inv As DataRow = Document("AR", Arg(request, "INV_NO"))
            Dim picked As New Dictionary(Of DataRow, String)
            For Each r As DataRow In request.Tables("WG2").Rows
                If r.RowState = DataRowState.Deleted OrElse (r.Table.Columns.Contains("CHK") AndAlso Txt(r("CHK")) <> "True") Then Continue For
                Dim f As DataRow = FareLine(r("FARE_SEQ"))
                If f Is Nothing OrElse Txt(f("INV_NO")) <> Txt(inv("INV_NO")) Then Return Fail("Check the Freight!")
                picked(f) = Txt(r("FARE_GRP_GB"))
            Next
            If picked.Count = 0 Then Return Fail("Check the Freight!")
            For Each p In picked
                p.Key("FARE_GRP_GB") = NullIfEmpty(p.Value)
            Next
            For Each name As String In "CUST_PIC_CD,INV_YMD,PRE_SLIP_YYMM,ADD_YN,DEPT_CD,BANK_INFO,TAX_RMK,RMK,BILG_TYPE,BILG_RSN_CD,OPT_ITEM3,OPT_ITEM4,CI_NO".Split(","c)
                inv(name) = NullIfEmpty(Arg(request, name).Replace(vbCrLf, vbLf))
            Next
            Return SaveLines(inv, picked.Keys.ToList())
        End Function

        ''' <summary>Deletes the invoice (request "Data" INV_NO); its lines go back to no document.</summary>
        Public Function Delete(ByVal request As DataSet) As DataSet
            Dim inv As DataRow = Document("AR", Arg(request, "INV_NO"))
            If inv Is Nothing Then Return Fail("Please Select!")
            If Txt(inv("PL_CONFIRM")) = "Y" Then Return Fail("PL-Confirm 'YES' can not be deleted.")
            If Txt(inv("SLIP_NO")) <> "" OrElse Txt(inv("TAX_BILL_NO")) <> "" Then Return Fail("Slip No is already exist!")
            Return RemoveDocument(inv)
        End Function

        ''' <summary>Stores the customer PIC, bank info, tax remark and remark (the PIC's name comes from its code).</summary>
        Public Function UpdateRemark(ByVal invNo As String, ByVal picCd As String, ByVal picNm As String, ByVal bankInfo As String, ByVal taxRmk As String, ByVal rmk As String) As DataSet
            Dim inv As DataRow = Document("AR", invNo)
            If inv Is Nothing Then Return Fail("INVOICE does not exist.")
            inv("CUST_PIC_CD") = NullIfEmpty(picCd)
            inv("BANK_INFO") = NullIfEmpty(Txt(bankInfo).Replace(vbCrLf, vbLf))
            inv("TAX_RMK") = NullIfEmpty(Txt(taxRmk).Replace(vbCrLf, vbLf))
            inv("RMK") = NullIfEmpty(Txt(rmk).Replace(vbCrLf, vbLf))
            DataStore.Save()
            Return Ok()
        End Function

        ''' <summary>The invoice print: header ("Data"), its lines ("Data.FARE") and, for SEA, the B/L's containers ("Data.CONTAINER").</summary>
        Public Function Print(ByVal invNo As String, ByVal custCd As String) As DataSet
            Dim inv As DataRow = Document("AR", invNo)
            If inv Is Nothing Then Return Fail("INVOICE does not exist.")
            Dim head As DataTable = NewTable("Data", "INV_NO,INV_YMD,CUST_CD,CUST_NM,MBL_NO,HBL_NO,SHPR,CNEE,NOTI,VSL,VOY,POL_CD,POL_NM,POD_CD,POD_NM,ETD,ETA," &
                                             "BANK_INFO,TAX_RMK,RMK", "CHB_WGT,MSRMT")
            Dim h As DataRow = head.NewRow()
            CopyFields(inv, h)
            h("CUST_NM") = CodeName("Customer", inv("CUST_CD"))
            h("POL_NM") = CodeName("Port", inv("POL_CD"))
            h("POD_NM") = CodeName("Port", inv("POD_CD"))
            head.Rows.Add(h)
            Dim fare As DataTable = NewTable("Data.FARE", "FARE_CD,FARE_NM,CURR_CD", "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT")
            For Each f As DataRow In Lines(inv("INV_NO"))
                CopyFields(f, fare.Rows.Add())
            Next
            If Txt(inv("REQ_SVC")) <> "SEA" Then Return Ok(head, fare)
            Dim cntr As DataTable = NewTable("Data.CONTAINER", "CNTR_NO,CNTR_TYPE")
            For Each c As DataRow In Containers(inv)
                cntr.Rows.Add(Txt(c("CNTR_NO")), Txt(c("CNTR_TYPE")))
            Next
            Return Ok(head, fare, cntr)
        End Function

    End Class

End Namespace
