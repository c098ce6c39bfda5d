' Stand-in for the business server's code service (every "CALRENOR.CodeService.X" CodeType of the screens' combos and code boxes).
Namespace CALRENOR.Biz

    ''' <summary>
    ''' Code lists from the CODE table. A list is the rows whose CODE_TYPE is the X of "CALRENOR.CodeService.X"
    ''' (OfficeUser lists the offices). The parameters are the DataParams / ValidateKeys keys with their values:
    ''' a key with an empty value, or the value ALL, filters nothing; a key this service does not know is ignored.
    '''   Type -> TYPE, SeaAir -> SEA_AIR, Country -> COUNTRY_CD, Office / OfficeCode -> OFFICE_CD: a row whose column is
    '''   empty fits every value (account codes of all offices, ports of both kinds, ports of any country).
    '''   Code, CustomerCode, CustomerPic, PortCode, SlipAcctCode, IataCode, UserCode, OrganizationCode -> the CODE itself,
    '''   except CustomerCode on the CustomerPic list, which names the PICs' customer (CUST_CD).
    ''' </summary>
    Public Class CodeService

        ''' <summary>Columns CODE, NAME and the CODE table's other columns (not CODE_TYPE), in the file's order.</summary>
        Public Function GetCodes(ByVal codeType As String, ByVal params As Dictionary(Of String, String)) As DataTable
            Dim kind As String = ShortType(codeType)
            If kind = "OfficeUser" Then kind = "Office"
            Dim source As DataTable = Data.Tables("CODE")
            Dim result As DataTable = source.Clone()
            result.PrimaryKey = Nothing
            result.Columns.Remove("CODE_TYPE")
            For Each row As DataRow In source.Rows
                If Txt(row("CODE_TYPE")) <> kind OrElse Not Fits(row, kind, params) Then Continue For
                Dim copy As DataRow = result.NewRow()
                CopyFields(row, copy)
                result.Rows.Add(copy)
            Next
            Return result
        End Function

        Private Function Fits(ByVal row As DataRow, ByVal kind As String, ByVal params As Dictionary(Of String, String)) As Boolean
            If params Is Nothing Then Return True
            For Each param As KeyValuePair(Of String, String) In params
                Dim value As String = Txt(param.Value)
                Dim column As String = FilterColumn(kind, param.Key)
                If column Is Nothing OrElse value = "" OrElse value.ToUpperInvariant() = "ALL" Then Continue For
                Dim rowValue As String = Txt(row(column))
                If rowValue = "" AndAlso column <> "CODE" Then Continue For
                If Not String.Equals(rowValue, value, StringComparison.OrdinalIgnoreCase) Then Return False
            Next
            Return True
        End Function

        Private Function FilterColumn(ByVal kind As String, ByVal key As String) As String
            Select Case Txt(key).ToUpperInvariant()
                Case "TYPE" : Return "TYPE"
                Case "SEAAIR" : Return "SEA_AIR"
                Case "COUNTRY" : Return "COUNTRY_CD"
                Case "OFFICE", "OFFICECODE" : Return "OFFICE_CD"
                Case "CUSTOMERCODE" : Return If(kind = "CustomerPic", "CUST_CD", "CODE")
                Case "CODE", "CUSTOMERPIC", "PORTCODE", "SLIPACCTCODE", "IATACODE", "USERCODE", "ORGANIZATIONCODE" : Return "CODE"
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>"CALRENOR.CodeService.Customer" -> "Customer" (a short name stays as it is).</summary>
        Friend Shared Function ShortType(ByVal codeType As String) As String
            Dim text As String = Txt(codeType)
            Return text.Substring(text.LastIndexOf("."c) + 1)
        End Function

    End Class

End Namespace
