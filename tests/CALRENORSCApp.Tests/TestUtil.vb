Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as a user does (the main window, signed in) on a fresh copy of the server's data file,
''' and answers the modal windows a job opens: message boxes, the save-file dialog and the report preview.
''' </summary>
Public Class ProgramRun
    Implements IDisposable

    Public ReadOnly Main As MainForm
    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Every report previewed (the XtraReport the preview showed).</summary>
    Public ReadOnly Previews As New List(Of DevExpress.XtraReports.UI.XtraReport)
    ''' <summary>Answers for the next message boxes (Yes when none is left).</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>File name typed into the next save-file dialog.</summary>
    Public SaveAs As String
    Private ReadOnly _timer As New Timer With {.Interval = 100}

    Public Sub New()
        Dim copy As String = Path.Combine(Path.GetTempPath(), "BizData-" & Guid.NewGuid().ToString("N") & ".xml")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BizData.xml"), copy)
        CALRENOR.Biz.DataStore.FilePath = copy
        Main = New MainForm()
        Main.Show()
        AddHandler _timer.Tick, AddressOf AnswerModals
        _timer.Start()
        Pump()
    End Sub

    ''' <summary>Opens a screen through the main window's NavigateTo, as the menu does.</summary>
    Public Function Open(Of T As Form)() As T
        Dim view As T = Main.NavigateTo(GetType(T).Name, CALRENOR.SC.UI.NavigatedWindowModes.Normal, True)
        Pump()
        Return view
    End Function

    ''' <summary>Lets the posted server replies and window messages run.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    Private Sub AnswerModals(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                form.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
            ElseIf form.Name = "ReportPreview" Then
                Previews.Add(CType(form.Tag, DevExpress.XtraReports.UI.XtraReport))
                form.Close()
            ElseIf form.GetType().Name = "DialogForm" Then
                Dim controls As List(Of Control) = AllControls(form)
                controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = SaveAs
                controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Clicks (or double-clicks) the cell of the grid's row in the column of that field, as the user does; row -1 clicks the empty grid.</summary>
    Public Sub ClickCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer, ByVal fieldName As String, Optional ByVal doubleClick As Boolean = False)
        If row < 0 Then
            ' Below the last row (an empty grid): the grid control itself is clicked.
            GetType(Control).GetMethod(If(doubleClick, "OnDoubleClick", "OnClick"), BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
            Pump()
            Return
        End If
        Dim cells As DataGridView = CType(grid.Controls(0), DataGridView)
        Dim column As Integer = cells.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, DevExpress.XtraGrid.Columns.GridColumn).FieldName = fieldName).Index
        Dim method As String = If(doubleClick, "OnCellDoubleClick", "OnCellClick")
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {New DataGridViewCellEventArgs(column, row)})
        Pump()
    End Sub

    ''' <summary>The control and all the controls inside it.</summary>
    Public Shared Function AllControls(ByVal root As Control) As List(Of Control)
        Dim found As New List(Of Control) From {root}
        For Each child As Control In root.Controls
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        Main.Close()
        Main.Dispose()
        File.Delete(CALRENOR.Biz.DataStore.FilePath)
    End Sub

End Class
