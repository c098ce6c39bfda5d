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
    '''   NewNumber(table, column, prefix, Optional digits = 3) As String
    '''                                   prefix + (highest number after prefix in that column + 1), zero-padded; e.g.
    '''                                   NewNumber(Data.Tables("INVOICE"), "INV_GRP_NO", "GR" &amp; Today.ToString("yyMM")).
    '''
    ''' Tables: columns in DefineSchema below (S = String, N = Decimal, I = Integer; a number left out of the file reads
    ''' as 0, a String left out as DBNull). A family adds its columns on its own marked line there. Keys (Rows.Find):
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
        ''' <summary>The typed tables. Each family adds its own columns on its marked line.</summary>
        Private Sub DefineSchema(ByVal ds As DataSet)
            Columns(ds, "INVOICE", "S", "KIND,INV_NO,OFFICE_CD,SYS,REQ_SVC,SEA_SVC_TYPE,EX_IM_TYPE,MBL_HBL_TYPE,MBL_NO,HBL_NO,ORGN_HBL_NO,SR_NO")
            Columns(ds, "INVOICE", "S", "CUST_CD,CUST_PIC_CD,INV_YMD,PERF_YMD,PRE_SLIP_YYMM,ETD,ETA,POL_CD,POD_CD,CURR_CD")
            Columns(ds, "INVOICE", "S", "SLIP_NO,SLIP_YMD,TAX_BILL_NO,TAX_YMD,INV_GRP_NO,TAX_RMK,PL_CONFIRM,SALES_CD,OP_CD,INS_USR,DEPT_CD")
            Columns(ds, "INVOICE", "S", "PTN_INV_NO,ADD_YN,RMK,BANK_INFO,SHPR,CNEE,NOTI,VSL,VOY,CI_NO")
            Columns(ds, "INVOICE", "N", "EXRT,CHB_WGT,MSRMT")
            Columns(ds, "INVOICE", "S", "")                                     ' StlArap family
            Columns(ds, "INVOICE", "S", "")                                     ' StlDcn family
            Columns(ds, "INVOICE", "S", "BILG_TYPE,BILG_RSN_CD,OPT_ITEM3,OPT_ITEM4") ' StlInv family
            Columns(ds, "INVOICE", "S", "PAYFOR_CD,REQ_YMD,PAY_CURR,CUST_TYPE") ' StlPay family
            Key(ds, "INVOICE", "INV_NO")

            Columns(ds, "FARE", "I", "FARE_SEQ")
            Columns(ds, "FARE", "S", "INV_NO,KIND,REQ_SVC,MBL_NO,HBL_NO,CUST_CD,SELL_BUY_TYPE,FARE_CD,FARE_NM,CURR_CD,FARE_GRP_GB,FARE_RMK")
            Columns(ds, "FARE", "N", "PKG,UNIT_PRC,EXRT,FARE_AMT,FARE_LOC_AMT,FARE_VAT_AMT")
            Columns(ds, "FARE", "S", "")                                        ' family additions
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
            Columns(ds, "CODE", "S", "CURR_CD,CUSTOMS_CD,USE_VAT,VAT_RATE")    ' offices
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
            Dim row As DataRow = Data.Tables("CODE").Rows.Find(New Object() {CodeService.ShortType(codeType), Txt(code)})
            Return If(row Is Nothing, "", Txt(row("NAME")))
        End Function

        Public Function NewNumber(ByVal table As DataTable, ByVal column As String, ByVal prefix As String, Optional ByVal digits As Integer = 3) As String
            Dim last As Integer = 0
            For Each row As DataRow In table.Rows
                Dim value As String = If(row.RowState = DataRowState.Deleted, "", Txt(row(column)))
                Dim n As Integer
                If value.StartsWith(prefix) AndAlso Integer.TryParse(value.Substring(prefix.Length), n) Then last = Math.Max(last, n)
            Next
            Return prefix & (last + 1).ToString(New String("0"c, digits))
        End Function
#End Region

    End Module

End Namespace
