' Stand-in for the business server's ActBal01L (account balance module), of which StlArap01L uses SetSearchDate only.
Namespace CALRENOR.Biz

    Public Class ActBal01L

        ''' <summary>
        ''' Takes the end date of a summary print (StlArap01L sends {S_INV_YMD_TO.Text}). The reply's KEY_VALUE_PAIRS,
        ''' which the caller passes on to StlArap01L.Print as table "DATE", carries the date as ReturnCode and SEARCH_DATE.
        ''' </summary>
        Public Function SetSearchDate(ByVal searchDate As String) As DataSet
            Dim ds As DataSet = Reply("SUCCESS", "", Txt(searchDate))
            ds.Tables("KEY_VALUE_PAIRS").Columns.Add("SEARCH_DATE")
            ds.Tables("KEY_VALUE_PAIRS").Rows(0)("SEARCH_DATE") = Txt(searchDate)
            Return ds
        End Function

    End Class

End Namespace
