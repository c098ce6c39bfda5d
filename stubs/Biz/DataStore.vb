' Stand-in for the business server (CALRENOR.Biz): the data store every server class works on, one DataSet XML file.
Imports System.Configuration
Imports System.IO

Namespace CALRENOR.Biz

    ''' <summary>
    ''' The server's data: one DataSet read from the data file, plus the reply and request helpers all server classes use.
    ''' </summary>
    ''' <remarks>
    ''' API (a Module: inside Namespace CALRENOR.Biz every member can be called unqualified)
    '''   FilePath As String              the data file; default = the setting "BizDataFile" (appSettings; default
    '''                                   "BizData.xml"), relative paths resolved against the program's folder. Settable
    '''                                   (a test points it at its own copy); Data reloads when it changes.
    '''   Data As DataSet                 the loaded data (lazy). Tables below; columns typed; dates are yyyyMMdd Strings.
    '''   Reload()                        reads the file again (throws FileNotFoundException naming the path when missing).
    '''   Save()                          AcceptChanges and writes Data back to FilePath (rows only; the schema is this code).
    '''   Reply(status, message, returnCode, ParamArray tables()) As DataSet
    '''                                   KEY_VALUE_PAIRS (Status, StatusMessage, ReturnCode; one row) + the tables, which
    '''                                   must already carry their reply names ("Data", "Data.WG1" ...); a table that belongs
    '''                                   to another DataSet is copied.
    '''   Ok(ParamArray tables()) As DataSet            = Reply("SUCCESS", "", "", tables)
    '''   Fail(message) As DataSet                      = Reply("ERROR", message, "")
    '''   Arg(ds, name) As String         value of column name in table "Data" row 0, trimmed; "" when absent or DBNull.
    '''   Txt(value) As String            "" for Nothing/DBNull, else the trimmed text.
    '''   Nz(value) As Decimal            0 for Nothing/DBNull/"", else the number.
    '''   NullIfEmpty(text) As Object     DBNull.Value for "" (store SLIP_NO, TAX_BILL_NO, INV_GRP_NO, INV_NO this way).
    '''   Match(value, criterion, Optional partialMatch = False) As Boolean
    '''                                   True when criterion is "" or the value equals it (ignoring case; partialMatch: contains it).
    '''   InRange(ymd, fromYmd, toYmd) As Boolean
    '''                                   yyyyMMdd (or yyyyMM) test; an empty bound is no bound; an empty value fails a bound.
    '''   NewTable(name, stringColumns, Optional numberColumns = "") As DataTable
    '''                                   reply table: comma lists; String columns, and Decimal columns defaulting to 0.
    '''   CopyFields(source As DataRow, target As DataRow)
    '''                                   copies every column the two rows share by name (DBNull into a number column = 0).
    '''   CodeName(codeType, code) As String
    '''                                   NAME of a CODE row ("Customer", "User", "Port" ... or the full CALRENOR.CodeService.X).
    '''   CodeValue(codeType, code, column) As String   that column of a CODE row of a short type ("" when there is none).
    '''   YesNo(flag) As String           "YES" / "NO" for a PL-confirm flag.
    '''   NumberFits(number, wanted) As Boolean         Slip/Tax (Y/N) criterion: "Y" a number, "N" none, "" either.
    '''   NewNumber(table, column, prefix) As String
    '''                                   prefix + (highest number after prefix in that column + 1), 3 digits; e.g.
    '''                                   NewNumber(Data.Tables("INVOICE"), "INV_GRP_NO", "GR" &amp; Today.ToString("yyMM")).
    '''   Regions "Documents" (lookups: OfficeDocuments, Document, Lines, FareLine, Received, Containers, ManagementNo,
    '''   SessionOffice, Fill) and "Server steps two or three families share" (searches, saves, deletes, group numbers).
    '''
    ''' Tables: columns in DefineSchema below (S = String, N = Decimal, I = Integer; a number left out of the file reads
    ''' as 0, a String left out as DBNull). Keys (Rows.Find):
    ''' INVOICE INV_NO, FARE FARE_SEQ, SLIP SLIP_NO + SLIP_SEQ, CODE CODE_TYPE + CODE.
    '''   INVOICE    one row per settlement document. KIND: "AR" invoice (StlInv*), "AP" payment (StlPay*), "DC" D/C note
    '''              (StlDcn*). Amounts are not stored here: they are the sums of the document's FARE lines.
    '''   FARE       freight lines of a B/L (REQ_SVC + MBL_NO + HBL_NO; HBL_NO DBNull on master lines). INV_NO DBNull = on no
    '''              document yet. KIND as on INVOICE; SELL_BUY_TYPE "S" (sell: AR, D/C debit) or "B" (buy: AP, D/C credit).
    '''              FARE_AMT in the line's CURR_CD, FARE_LOC_AMT = FARE_AMT * EXRT in the office currency, FARE_VAT_AMT local.
    '''   RECEIPT    money received (AR, D/C debit) or paid (AP, D/C credit) against a document: RCV_AMT in the document's
    '''              currency, RCV_LOC_AMT local.
    '''   SLIP       accounting slip lines: receivable (DR) or payable (CR) line of each slipped document.
    '''   CONTAINER  containers of SEA B/Ls.
    '''   CODE       every code list, CODE_TYPE = the X of "CALRENOR.CodeService.X" (see CodeService for the filters).
    ''' </remarks>
    Public Module DataStore

#Region "Schema"
        ''' <summary>The typed tables.</summary>
        Private Sub DefineSchema(ByVal ds As DataSet)
            Columns(ds, "INVOICE", "S", "KIND,INV_NO,OFFICE_CD,SYS,REQ_SVC,SEA_SVC_TYPE,EX_IM_TYPE,MBL_HBL_TYPE,MBL_NO,HBL_NO,ORGN_HBL_NO,SR_NO")
            Columns(ds, "INVOICE", "S", "CUST_CD,CUST_PIC_CD,INV_YMD,PERF_YMD,PRE_SLIP_YYMM,ETD,ETA,POL_CD,POD_CD,CURR_CD")
            Columns(ds, "INVOICE", "S", "SLIP_NO,SLIP_YMD,TAX_BILL_NO,TAX_YMD,INV_GRP_NO,TAX_RMK,PL_CONFIRM,SALES_CD,OP_CD,INS_USR,DEPT_CD")
            Columns(ds, "INVOICE", "S", "PTN_INV_NO,ADD_YN,RMK,BANK_INFO,SHPR,CNEE,NOTI,VSL,VOY,CI_NO")
            Columns(ds, "INVOICE", "N", "EXRT,CHB_WGT,MSRMT")
            Columns(ds, "INVOICE", "S", "BILG_TYPE,BILG_RSN_CD,OPT_ITEM3,OPT_ITEM4") ' StlInv family
            Columns(ds, "INVOICE", "S", "PAYFOR_CD,REQ_YMD,PAY_CURR,CUST_TYPE") ' StlPay family
            Key(ds, "INVOICE", "INV_NO")

            Columns(ds, "FARE", "I", "FARE_SEQ")
            Columns(ds, "FARE", "S", "INV_NO,KIND,REQ_SVC,MBL_NO,HBL_NO,CUST_CD,SELL_BUY_TYPE,FARE_CD,FARE_NM,CURR_CD,FARE_GRP_GB,FARE_RMK")
            Columns(ds, "FARE", "N", "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT")
            Key(ds, "FARE", "FARE_SEQ")

            Columns(ds, "RECEIPT", "S", "INV_NO,RCV_YMD")
            Columns(ds, "RECEIPT", "N", "RCV_AMT,RCV_LOC_AMT")

            Columns(ds, "SLIP", "S", "SLIP_NO")
            Columns(ds, "SLIP", "I", "SLIP_SEQ")
            Columns(ds, "SLIP", "S", "SLIP_YMD,OFFICE_CD,ACCT_CD,CUST_CD,INV_NO,CURR_CD,RMK")
            Columns(ds, "SLIP", "N", "EXRT,DR_AMT,DR_LOC_AMT,CR_AMT,CR_LOC_AMT")
            Key(ds, "SLIP", "SLIP_NO,SLIP_SEQ")

            Columns(ds, "CONTAINER", "S", "MBL_NO,HBL_NO,CNTR_NO,CNTR_TYPE")

            Columns(ds, "CODE", "S", "CODE_TYPE,CODE,NAME,OFFICE_CD,COUNTRY_CD,CUST_CD,TYPE,SEA_AIR,GRP_CD,DEPT_CD,EMAIL")
            Columns(ds, "CODE", "S", "CURR_CD")    ' offices
            Key(ds, "CODE", "CODE_TYPE,CODE")
        End Sub

        Private Sub Columns(ByVal ds As DataSet, ByVal tableName As String, ByVal kind As String, ByVal names As String)
            Dim table As DataTable = If(ds.Tables(tableName), ds.Tables.Add(tableName))
            For Each name As String In names.Split(","c).Select(Function(n) n.Trim()).Where(Function(n) n <> "")
                Dim col As New DataColumn(name, If(kind = "N", GetType(Decimal), If(kind = "I", GetType(Integer), GetType(String))))
                col.ColumnMapping = MappingType.Attribute
                If kind <> "S" Then col.DefaultValue = If(kind = "N", CObj(0D), CObj(0))
                table.Columns.Add(col)
            Next
        End Sub

        Private Sub Key(ByVal ds As DataSet, ByVal tableName As String, ByVal names As String)
            ds.Tables(tableName).PrimaryKey = names.Split(","c).Select(Function(n) ds.Tables(tableName).Columns(n)).ToArray()
        End Sub
#End Region

#Region "File"
        Private _filePath As String
        Private _data As DataSet
        Private _loadedPath As String
        Private ReadOnly _lock As New Object()

        Public Property FilePath As String
            Get
                If _filePath Is Nothing Then _filePath = Resolve(If(ConfigurationManager.AppSettings("BizDataFile"), "BizData.xml"))
                Return _filePath
            End Get
            Set(ByVal value As String)
                _filePath = Resolve(value)
            End Set
        End Property

        Private Function Resolve(ByVal file As String) As String
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file))
        End Function

        Public ReadOnly Property Data As DataSet
            Get
                SyncLock _lock ' screens load code lists while a server call may run on another thread
                    If _data Is Nothing OrElse _loadedPath <> FilePath Then Reload()
                    Return _data
                End SyncLock
            End Get
        End Property

        Public Sub Reload()
            Dim file As String = FilePath
            If Not IO.File.Exists(file) Then Throw New FileNotFoundException("The data file is missing: " & file, file)
            Dim ds As New DataSet("BizData")
            DefineSchema(ds)
            ds.ReadXml(file, XmlReadMode.IgnoreSchema)
            For Each table As DataTable In ds.Tables ' a number left out of the file reads as 0
                For Each col As DataColumn In table.Columns.Cast(Of DataColumn)().Where(Function(c) c.DataType IsNot GetType(String))
                    For Each row As DataRow In table.Rows
                        If IsDBNull(row(col)) Then row(col) = col.DefaultValue
                    Next
                Next
            Next
            ds.AcceptChanges()
            _data = ds
            _loadedPath = file
        End Sub

        Public Sub Save()
            Data.AcceptChanges()
            Data.WriteXml(FilePath, XmlWriteMode.IgnoreSchema)
        End Sub
#End Region

#Region "Replies"
        Public Function Reply(ByVal status As String, ByVal message As String, ByVal returnCode As String, ByVal ParamArray tables() As DataTable) As DataSet
            Dim ds As New DataSet()
            Dim kv As DataTable = ds.Tables.Add("KEY_VALUE_PAIRS")
            kv.Columns.Add("Status") : kv.Columns.Add("StatusMessage") : kv.Columns.Add("ReturnCode")
            kv.Rows.Add(status, message, returnCode)
            For Each table As DataTable In tables
                ds.Tables.Add(If(table.DataSet Is Nothing, table, table.Copy()))
            Next
            Return ds
        End Function

        Public Function Ok(ByVal ParamArray tables() As DataTable) As DataSet
            Return Reply("SUCCESS", "", "", tables)
        End Function

        Public Function Fail(ByVal message As String) As DataSet
            Return Reply("ERROR", message, "")
        End Function

        Public Function NewTable(ByVal name As String, ByVal stringColumns As String, Optional ByVal numberColumns As String = "") As DataTable
            Dim table As New DataTable(name)
            For Each col As String In stringColumns.Split(","c).Select(Function(n) n.Trim()).Where(Function(n) n <> "")
                table.Columns.Add(col, GetType(String))
            Next
            For Each col As String In numberColumns.Split(","c).Select(Function(n) n.Trim()).Where(Function(n) n <> "")
                table.Columns.Add(col, GetType(Decimal)).DefaultValue = 0D
            Next
            Return table
        End Function

        Public Sub CopyFields(ByVal source As DataRow, ByVal target As DataRow)
            For Each col As DataColumn In target.Table.Columns
                If Not source.Table.Columns.Contains(col.ColumnName) Then Continue For
                Dim value As Object = source(col.ColumnName)
                If IsDBNull(value) AndAlso col.DataType IsNot GetType(String) Then value = 0
                target(col) = value
            Next
        End Sub
#End Region

#Region "Requests and values"
        Public Function Arg(ByVal ds As DataSet, ByVal name As String) As String
            Dim table As DataTable = If(ds Is Nothing, Nothing, ds.Tables("Data"))
            If table Is Nothing OrElse table.Rows.Count = 0 OrElse Not table.Columns.Contains(name) Then Return ""
            Return Txt(table.Rows(0)(name))
        End Function

        Public Function Txt(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString().Trim()
        End Function

        Public Function Nz(ByVal value As Object) As Decimal
            If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString().Trim() = "" Then Return 0D
            Return Convert.ToDecimal(value, Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function NullIfEmpty(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return DBNull.Value
            Return text.Trim()
        End Function

        Public Function Match(ByVal value As Object, ByVal criterion As String, Optional ByVal partialMatch As Boolean = False) As Boolean
            If criterion Is Nothing OrElse criterion.Trim() = "" Then Return True
            If partialMatch Then Return Txt(value).IndexOf(criterion.Trim(), StringComparison.OrdinalIgnoreCase) >= 0
            Return String.Equals(Txt(value), criterion.Trim(), StringComparison.OrdinalIgnoreCase)
        End Function

        Public Function InRange(ByVal ymd As Object, ByVal fromYmd As String, ByVal toYmd As String) As Boolean
            Dim value As String = Txt(ymd)
            If Txt(fromYmd) <> "" AndAlso (value = "" OrElse String.CompareOrdinal(value, fromYmd.Trim()) < 0) Then Return False
            If Txt(toYmd) <> "" AndAlso (value = "" OrElse String.CompareOrdinal(value, toYmd.Trim()) > 0) Then Return False
            Return True
        End Function

        Public Function CodeName(ByVal codeType As String, ByVal code As Object) As String
            Return CodeValue(CodeService.ShortType(codeType), code, "NAME")
        End Function

        Public Function CodeValue(ByVal codeType As String, ByVal code As Object, ByVal column As String) As String
            Dim row As DataRow = Data.Tables("CODE").Rows.Find(New Object() {codeType, Txt(code)})
            Return If(row Is Nothing, "", Txt(row(column)))
        End Function

        Public Function YesNo(ByVal flag As Object) As String
            Return If(Txt(flag) = "Y", "YES", "NO")
        End Function

        Public Function NumberFits(ByVal number As Object, ByVal wanted As String) As Boolean
            Return wanted = "" OrElse (wanted = "Y") = (Txt(number) <> "")
        End Function

        Public Function NewNumber(ByVal table As DataTable, ByVal column As String, ByVal prefix As String) As String
            Dim last As Integer = 0
            For Each row As DataRow In table.Rows
                Dim value As String = If(row.RowState = DataRowState.Deleted, "", Txt(row(column)))
                Dim n As Integer
                If value.StartsWith(prefix) AndAlso Integer.TryParse(value.Substring(prefix.Length), n) Then last = Math.Max(last, n)
            Next
            Return prefix & (last + 1).ToString("000")
        End Function
#End Region

#Region "Documents"
        ''' <summary>The documents of a KIND ("AR", "AP", "DC") of an office (every office for ""), by document date and number.</summary>
        Public Function OfficeDocuments(ByVal kind As String, ByVal officeCode As String) As List(Of DataRow)
            Return Data.Tables("INVOICE").Rows.Cast(Of DataRow)().Where(Function(r) Txt(r("KIND")) = kind AndAlso Match(r("OFFICE_CD"), officeCode)) _
                .OrderBy(Function(r) Txt(r("INV_YMD"))).ThenBy(Function(r) Txt(r("INV_NO"))).ToList()
        End Function

        ''' <summary>The document of that KIND and number, Nothing if there is none.</summary>
        Public Function Document(ByVal kind As String, ByVal invNo As Object) As DataRow
            Dim doc As DataRow = Data.Tables("INVOICE").Rows.Find(Txt(invNo))
            Return If(doc IsNot Nothing AndAlso Txt(doc("KIND")) = kind, doc, Nothing)
        End Function

        ''' <summary>The freight lines on a document, by FARE_SEQ.</summary>
        Public Function Lines(ByVal invNo As Object) As List(Of DataRow)
            Dim key As String = Txt(invNo)
            Return Data.Tables("FARE").Rows.Cast(Of DataRow)().Where(Function(r) key <> "" AndAlso Txt(r("INV_NO")) = key).OrderBy(Function(r) r("FARE_SEQ")).ToList()
        End Function

        ''' <summary>The FARE row of that FARE_SEQ, Nothing if there is none.</summary>
        Public Function FareLine(ByVal fareSeq As Object) As DataRow
            Return Data.Tables("FARE").Rows.Find(CInt(Nz(fareSeq)))
        End Function

        ''' <summary>{in the document's currency, local}: the RECEIPT rows of the document dated up to the base date ("": all).</summary>
        Public Function Received(ByVal invNo As Object, ByVal baseYmd As String) As Decimal()
            Dim rows = Data.Tables("RECEIPT").Rows.Cast(Of DataRow)().Where(Function(r) Txt(r("INV_NO")) = Txt(invNo) AndAlso InRange(r("RCV_YMD"), "", baseYmd)).ToList()
            Return {rows.Sum(Function(r) CDec(r("RCV_AMT"))), rows.Sum(Function(r) CDec(r("RCV_LOC_AMT")))}
        End Function

        ''' <summary>The containers of the document's B/L (the same MBL_NO and HBL_NO).</summary>
        Public Function Containers(ByVal doc As DataRow) As List(Of DataRow)
            Return Data.Tables("CONTAINER").Rows.Cast(Of DataRow)().Where(Function(c) Txt(c("MBL_NO")) = Txt(doc("MBL_NO")) AndAlso Txt(c("HBL_NO")) = Txt(doc("HBL_NO"))).ToList()
        End Function

        ''' <summary>The row's HBL_NO, its MBL_NO where it has none.</summary>
        Public Function ManagementNo(ByVal row As DataRow) As Object
            Return If(Txt(row("HBL_NO")) <> "", row("HBL_NO"), row("MBL_NO"))
        End Function

        ''' <summary>The office of the signed-in session (the server's session stand-in: the program's OfficeCode setting).</summary>
        Public Function SessionOffice() As String
            Return If(ConfigurationManager.AppSettings("OfficeCode"), "")
        End Function

        ''' <summary>CopyFields, then "" for every empty String column but SLIP_NO, TAX_BILL_NO and INV_GRP_NO (DBNull where none), CUST_NM from the code.</summary>
        Public Sub Fill(ByVal source As DataRow, ByVal target As DataRow)
            CopyFields(source, target)
            For Each col As DataColumn In target.Table.Columns
                If col.DataType Is GetType(String) AndAlso IsDBNull(target(col)) AndAlso Not {"SLIP_NO", "TAX_BILL_NO", "INV_GRP_NO"}.Contains(col.ColumnName) Then target(col) = ""
            Next
            If target.Table.Columns.Contains("CUST_NM") AndAlso source.Table.Columns.Contains("CUST_CD") Then target("CUST_NM") = CodeName("Customer", source("CUST_CD"))
        End Sub

#End Region

#Region "Server steps two or three families share"
        ''' <summary>The D/C note and payment searches (StlDcn01L, StlPay01L): a wg1 row (Fill, SEQ, SVC_TYPE, then amounts(doc, row))
        ''' for each document of the kind and office that fits the screen's criteria; houseArg names the house B/L criterion.</summary>
        Public Function SearchList(ByVal wg1 As DataTable, ByVal kind As String, ByVal officeCode As String, ByVal request As DataSet, ByVal houseArg As String, ByVal amounts As Action(Of DataRow, DataRow)) As DataSet
            Dim house As String = Arg(request, houseArg)
            For Each doc As DataRow In OfficeDocuments(kind, officeCode)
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
                amounts(doc, row)
            Next
            Return Ok(wg1)
        End Function

        ''' <summary>The D/C note and payment management searches (StlDcn31M, StlPay31M): a wg1 row (Fill, AMOUNT = amount(doc)) for each
        ''' of the session office's documents of the kind whose service, MBL, S/R, HBL (or original HBL) and number equal the filled values.</summary>
        Public Function ManagementList(ByVal wg1 As DataTable, ByVal kind As String, ByVal svc As String, ByVal mblNo As String, ByVal srNo As String, ByVal hblNo As String, ByVal invNo As String, ByVal amount As Func(Of DataRow, Decimal)) As DataTable
            For Each doc As DataRow In OfficeDocuments(kind, SessionOffice())
                If Not (Match(doc("REQ_SVC"), svc) AndAlso Match(doc("MBL_NO"), mblNo) AndAlso Match(doc("SR_NO"), srNo) _
                    AndAlso (Match(doc("HBL_NO"), hblNo) OrElse Match(doc("ORGN_HBL_NO"), hblNo)) AndAlso Match(doc("INV_NO"), invNo)) Then Continue For
                Dim row As DataRow = wg1.Rows.Add()
                Fill(doc, row)
                row("AMOUNT") = amount(doc)
            Next
            Return wg1
        End Function

        ''' <summary>A line row of the management details (StlDcn31M, StlPay31M) added to wg2: Fill, the B/L fields of bl (where there is
        ''' one), M/H type, MNGT_NO, INV_SEQ, ISDTRS_YN "N" and, for a USD line, USD_EXRT and FARE_USD_AMT.</summary>
        Public Function LineRow(ByVal wg2 As DataTable, ByVal line As DataRow, ByVal bl As DataRow) As DataRow
            Dim row As DataRow = wg2.Rows.Add()
            Fill(line, row)
            If bl IsNot Nothing Then
                For Each name As String In {"ORGN_HBL_NO", "PERF_YMD", "EX_IM_TYPE", "SR_NO"}
                    row(name) = Txt(bl(name))
                Next
            End If
            row("MBL_HBL_TYPE") = If(Txt(line("HBL_NO")) = "", "M", "H")
            row("MNGT_NO") = Txt(ManagementNo(line))
            row("INV_SEQ") = wg2.Rows.Count.ToString()
            row("ISDTRS_YN") = "N"
            If Txt(line("CURR_CD")) = "USD" Then row("USD_EXRT") = Nz(line("EXRT")) : row("FARE_USD_AMT") = Nz(line("FARE_AMT"))
            Return row
        End Function

        ''' <summary>True when the reply's Status is SUCCESS.</summary>
        Public Function Succeeded(ByVal reply As DataSet) As Boolean
            Return Txt(reply.Tables("KEY_VALUE_PAIRS").Rows(0)("Status")) = "SUCCESS"
        End Function

        ''' <summary>The end of a management Save (StlDcn31M, StlInv31M, StlPay31M): the ticked lines become exactly the document's lines; saves;
        ''' the reply carries the number as ReturnCode and in table SearchResult.Data.</summary>
        Public Function SaveLines(ByVal doc As DataRow, ByVal ticked As List(Of DataRow)) As DataSet
            For Each line As DataRow In Lines(doc("INV_NO")).Except(ticked)
                line("INV_NO") = DBNull.Value
            Next
            For Each line As DataRow In ticked
                line("INV_NO") = doc("INV_NO")
            Next
            Save()
            Dim result As DataTable = NewTable("SearchResult.Data", "INV_NO")
            result.Rows.Add(Txt(doc("INV_NO")))
            Return Reply("SUCCESS", "", Txt(doc("INV_NO")), result)
        End Function

        ''' <summary>Management Delete (StlDcn31M, StlPay31M): refuses a missing document (missing: the message, {0} the number), one
        ''' with a slip and a PL-confirmed one; else RemoveDocument.</summary>
        Public Function DeleteDocument(ByVal kind As String, ByVal invNo As String, ByVal missing As String) As DataSet
            Dim doc As DataRow = Document(kind, invNo)
            If doc Is Nothing Then Return Fail(String.Format(missing, invNo))
            If Txt(doc("SLIP_NO")) <> "" Then Return Fail("Slip No is already exist!")
            If Txt(doc("PL_CONFIRM")) = "Y" Then Return Fail("PL-Confirm 'YES' can not be deleted.")
            Return RemoveDocument(doc)
        End Function

        ''' <summary>Frees the document's lines, deletes it and saves.</summary>
        Public Function RemoveDocument(ByVal doc As DataRow) As DataSet
            For Each line As DataRow In Lines(doc("INV_NO"))
                line("INV_NO") = DBNull.Value
            Next
            doc.Delete()
            Save()
            Return Ok()
        End Function

        ''' <summary>The rows of the request's WG1 ticked in CHK_ALL (the D/C note and payment lists).</summary>
        Public Function TickedRows(ByVal request As DataSet) As List(Of DataRow)
            Return request.Tables("WG1").Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso Txt(r("CHK_ALL")) = "True").ToList()
        End Function

        ''' <summary>
        ''' Group No Create of the lists (StlDcn02P, StlInv02P, StlPay02P): the documents of the kind the rows name (INV_NO) get one
        ''' new group number, the reply's ReturnCode (message doneMessage), after also (the caller's own changes); saves. Refuses a
        ''' number naming none (missing: the message, {0} the number), no rows, a document with a slip (taxNo: or a tax number),
        ''' more than one customer, a PL-confirm "NO" one (onlyConfirmed: any but "Y") and (refuseGrouped) one already in a group.
        ''' </summary>
        Public Function GroupNoCreate(ByVal rows As List(Of DataRow), ByVal kind As String, ByVal missing As String, ByVal taxNo As Boolean, ByVal onlyConfirmed As Boolean,
                                      ByVal refuseGrouped As Boolean, ByVal doneMessage As String, Optional ByVal also As Action = Nothing) As DataSet
            Dim docs As New List(Of DataRow)
            For Each row As DataRow In rows
                Dim doc As DataRow = Document(kind, row("INV_NO"))
                If doc Is Nothing Then Return Fail(String.Format(missing, Txt(row("INV_NO"))))
                If Not docs.Contains(doc) Then docs.Add(doc)
            Next
            If docs.Count = 0 Then Return Fail("Please select at least one fare!")
            If docs.Any(Function(d) Txt(d("SLIP_NO")) <> "" OrElse (taxNo AndAlso Txt(d("TAX_BILL_NO")) <> "")) Then
                Return Fail(If(taxNo, "Slip-no or Tax-no exist. Process canceled!", "Slip no or Tax no exist. Process canceled!"))
            End If
            If docs.Select(Function(d) Txt(d("CUST_CD"))).Distinct().Count() > 1 Then Return Fail("Customer exists more than one. Processing canceled!")
            If docs.Any(Function(d) If(onlyConfirmed, Txt(d("PL_CONFIRM")) <> "Y", Txt(d("PL_CONFIRM")) = "N")) Then Return Fail("PL-Confirm 'NO' base cannot generate the Group Invoice.")
            If refuseGrouped AndAlso docs.Any(Function(d) Txt(d("INV_GRP_NO")) <> "") Then
                Return Fail("Group invoice data that already exists." & vbCrLf & "Please you have to delete and re-worked.")
            End If
            Dim groupNo As String = NewNumber(Data.Tables("INVOICE"), "INV_GRP_NO", "GR" & Today.ToString("yyMM"))
            For Each doc As DataRow In docs
                doc("INV_GRP_NO") = groupNo
            Next
            If also IsNot Nothing Then also()
            Save()
            Return Reply("SUCCESS", doneMessage, groupNo)
        End Function

        ''' <summary>Group No Delete of the D/C note and payment lists: the documents of the kind the rows name lose their group number.
        ''' Refuses, row by row, a number naming none (missing: the message, {0} the number), one in no group and one with a slip.</summary>
        Public Function GroupNoDelete(ByVal rows As DataRowCollection, ByVal kind As String, ByVal missing As String) As DataSet
            Dim docs As New List(Of DataRow)
            For Each row As DataRow In rows
                Dim doc As DataRow = Document(kind, row("INV_NO"))
                If doc Is Nothing Then Return Fail(String.Format(missing, Txt(row("INV_NO"))))
                If Txt(doc("INV_GRP_NO")) = "" Then Return Fail("Group invoice does not exist.")
                If Txt(doc("SLIP_NO")) <> "" Then Return Fail("Slip no or Tax no exist. Process canceled!")
                docs.Add(doc)
            Next
            If docs.Count = 0 Then Return Fail("Please select at least one fare!")
            Return ClearGroupNo(docs)
        End Function

        ''' <summary>The documents leave their group; saves.</summary>
        Public Function ClearGroupNo(ByVal docs As List(Of DataRow)) As DataSet
            For Each doc As DataRow In docs
                doc("INV_GRP_NO") = DBNull.Value
            Next
            Save()
            Return Reply("SUCCESS", "Operation completed successfully.", "")
        End Function
#End Region

    End Module

End Namespace
