' Stand-in for the DevExpress report engine (DevExpress.XtraReports, not served by any registry). It is a renderer stand-in:
' LoadLayout reads OUR plain layout file, e.g.
'   <XtraReportsLayoutSerializer Name="StlArap01L_01" DataMember="WG1">
'     <Parameters><Item1 Name="TITLE" /><Item2 Name="PERIOD" /></Parameters>
'   </XtraReportsLayoutSerializer>
' (DataMember = the table of the DataSet data source that the report lists; the first table if absent), and
' ReportPrintTool.ShowPreviewDialog shows a plain modal window with the parameter values and the listed rows.

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ParameterCollection
        Inherits Collection(Of Parameter)
        ' The parameter the layout defines under this name, Nothing if it defines none.
        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits Component
        Friend LayoutName, DataMember As String
        Public ReadOnly Property Parameters As New ParameterCollection
        Public Property DataSource As Object
        Public Property RequestParameters As Boolean = True

        Public Sub LoadLayout(fileName As String)
            Dim doc As New Xml.XmlDocument
            doc.Load(fileName.Replace("\"c, Path.DirectorySeparatorChar))
            LayoutName = doc.DocumentElement.GetAttribute("Name")
            DataMember = doc.DocumentElement.GetAttribute("DataMember")
            Parameters.Clear()
            For Each n As Xml.XmlElement In doc.DocumentElement.SelectNodes("Parameters/*")
                Parameters.Add(New Parameter With {.Name = n.GetAttribute("Name")})
            Next
        End Sub

        ' The table the report lists.
        Friend Function ListedTable() As DataTable
            Dim ds = TryCast(DataSource, DataSet)
            If ds Is Nothing Then Return If(TryCast(DataSource, DataTable), TryCast(DataSource, DataView)?.Table)
            If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
            Return If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
        End Function
    End Class

    Public Class ReportPrintTool
        Implements IDisposable
        Private ReadOnly _report As XtraReport
        Public Property AutoShowParametersPanel As Boolean = True
        Public Sub New(report As XtraReport)
            _report = report
        End Sub

        ' Modal window "ReportPreview" (Tag = the report): parameter values above, the listed rows below.
        Public Sub ShowPreviewDialog()
            Using f As New Form With {.Name = "ReportPreview", .Text = "Preview - " & _report.LayoutName, .Tag = _report,
                                      .Size = New Size(900, 600), .StartPosition = FormStartPosition.CenterParent}
                Dim params As New TextBox With {.Name = "Parameters", .Multiline = True, .ReadOnly = True, .Dock = DockStyle.Top, .Height = 120,
                    .ScrollBars = ScrollBars.Vertical, .Text = String.Join(vbCrLf, _report.Parameters.Select(Function(p) p.Name & " = " & Convert.ToString(p.Value)))}
                Dim rows As New DataGridView With {.Name = "Rows", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = _report.ListedTable()}
                f.Controls.Add(rows) : f.Controls.Add(params)
                f.ShowDialog()
            End Using
        End Sub

        ' The preview window is disposed when it closes, so there is nothing left to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
