Imports System.Configuration

''' <summary>
''' Shared helpers of the screens: where the report layouts are, and the reply reshaped for a report.
''' </summary>
Public Module Common

    ''' <summary>
    ''' Folder of the report layouts (setting ReportPath, relative to the program's folder), ending in a separator.
    ''' </summary>
    Public ReadOnly Property ReportPath As String
        Get
            Dim path As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Setting("ReportPath", "Reports"))
            Return path.TrimEnd(System.IO.Path.DirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        End Get
    End Property

    ''' <summary>
    ''' The server's reply without its KEY_VALUE_PAIRS status table, its data tables named without the "Data." prefix.
    ''' </summary>
    Public Function AdaptDataSourceForReport(ByVal ds As DataSet) As Object
        Dim source As New DataSet(ds.DataSetName)
        For Each table As DataTable In ds.Tables
            If table.TableName = "KEY_VALUE_PAIRS" Then Continue For
            Dim copy As DataTable = table.Copy()
            If copy.TableName.StartsWith("Data.") Then copy.TableName = copy.TableName.Substring(5)
            source.Tables.Add(copy)
        Next
        Return source
    End Function

    ''' <summary>
    ''' A setting of the program (appSettings in CALRENORSCApp.exe.config), or the default when it is not set.
    ''' </summary>
    Friend Function Setting(ByVal name As String, ByVal defaultValue As String) As String
        Dim value As String = ConfigurationManager.AppSettings(name)
        Return If(value Is Nothing, defaultValue, value)
    End Function

End Module
