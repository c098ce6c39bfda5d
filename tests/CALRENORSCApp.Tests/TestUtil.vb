Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid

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

    ''' <summary>Opens a screen through the main window's NavigateTo, as the menu does, and fills in the criteria given
    ''' (name, value, name, value ...): a combo box takes the value as its SelectedValue, any other control as its text.</summary>
    Public Function Open(Of T As Form)(ByVal ParamArray criteria() As String) As T
        Dim view As T = Main.NavigateTo(GetType(T).Name, CALRENOR.SC.UI.NavigatedWindowModes.Normal, True)
        Pump()
        For i As Integer = 0 To criteria.Length - 1 Step 2
            Dim control As Control = Ctl(Of Control)(view, criteria(i))
            If TypeOf control Is ComboBox Then CType(control, ComboBox).SelectedValue = criteria(i + 1) Else control.Text = criteria(i + 1)
        Next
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

    ''' <summary>Clicks (or double-clicks) the cell of the grid's row in the column of that field, as the user does;
    ''' row -1 double-clicks below the rows (on no cell, as on an empty grid).</summary>
    Public Sub ClickCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer, ByVal fieldName As String, Optional ByVal doubleClick As Boolean = False)
        Dim cells As DataGridView = CType(grid.Controls(0), DataGridView)
        If row < 0 Then
            GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {New MouseEventArgs(MouseButtons.Left, 2, 20, cells.Height \ 2, 0)})
            Pump()
            Return
        End If
        Dim column As Integer = cells.Columns.Cast(Of DataGridViewColumn)().First(Function(c) CType(c.Tag, DevExpress.XtraGrid.Columns.GridColumn).FieldName = fieldName).Index
        Dim method As String = If(doubleClick, "OnCellDoubleClick", "OnCellClick")
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cells, {New DataGridViewCellEventArgs(column, row)})
        Pump()
    End Sub

    ''' <summary>Clicks the screen's toolbar button of that name, as the user does, and lets the reply run.</summary>
    Public Sub Click(ByVal screen As Control, ByVal button As String)
        Ctl(Of CALRENOR.SC.UI.SCControls.Button)(screen, button).PerformClick()
        Pump()
    End Sub

    ''' <summary>Clicks the screen's Excel button, saves as a new temporary file of that extension (".xls" or ".xlsx") and returns
    ''' the first sheet of the workbook written (Nothing when none was); the file is deleted.</summary>
    Public Function SaveExcel(ByVal screen As Control, ByVal extension As String) As NPOI.SS.UserModel.ISheet
        SaveAs = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
        Click(screen, "btnExcel")
        If Not File.Exists(SaveAs) Then Return Nothing
        Try
            Using stream As New FileStream(SaveAs, FileMode.Open, FileAccess.Read)
                If extension = ".xlsx" Then Return New NPOI.XSSF.UserModel.XSSFWorkbook(stream).GetSheetAt(0)
                Return New NPOI.HSSF.UserModel.HSSFWorkbook(stream).GetSheetAt(0)
            End Using
        Finally
            File.Delete(SaveAs)
        End Try
    End Function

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

''' <summary>What the tests read from the screens and the server's data.</summary>
Public Module ScreenHelpers

    ''' <summary>The control of the screen with that name.</summary>
    Public Function Ctl(Of T As Control)(ByVal screen As Control, ByVal name As String) As T
        Return CType(screen.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The view (columns and rows) of the screen's grid of that name.</summary>
    Public Function View(ByVal screen As Control, ByVal grid As String) As GridView
        Return CType(Ctl(Of CALRENOR.SC.UI.SCControls.WebGrid)(screen, grid).MainView, GridView)
    End Function

    ''' <summary>The values the grid view shows in the column of that field, top to bottom, as text.</summary>
    Public Function Column(ByVal view As GridView, ByVal field As String) As String()
        Return Enumerable.Range(0, view.RowCount).Select(Function(i) Convert.ToString(view.GetRowCellValue(i, field))).ToArray()
    End Function

    ''' <summary>The texts of the screen's controls of those names, in order.</summary>
    Public Function Texts(ByVal screen As Control, ByVal ParamArray names() As String) As String()
        Return names.Select(Function(n) Ctl(Of Control)(screen, n).Text).ToArray()
    End Function

    ''' <summary>The values the screen's combo boxes of those names have selected, in order.</summary>
    Public Function SelectedValues(ByVal screen As Control, ByVal ParamArray names() As String) As String()
        Return names.Select(Function(n) CStr(Ctl(Of ComboBox)(screen, n).SelectedValue)).ToArray()
    End Function

    ''' <summary>The number the screen's control of that name shows.</summary>
    Public Function Number(ByVal screen As Control, ByVal name As String) As Double
        Return CDbl(Ctl(Of Control)(screen, name).Text)
    End Function

    ''' <summary>The text colour the grid's cell formatting gives the cell of that row and field.</summary>
    Public Function CellForeColor(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer, ByVal field As String) As Drawing.Color
        Dim cell As DataGridViewCell = CType(grid.Controls(0), DataGridView).Rows(row).Cells(field)
        Dim args() As Object = {cell.Value, row, cell.InheritedStyle.Clone(), Nothing, Nothing, DataGridViewDataErrorContexts.Formatting}
        GetType(DataGridViewCell).GetMethod("GetFormattedValue", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cell, args)
        Return CType(args(2), DataGridViewCellStyle).ForeColor
    End Function

    ''' <summary>The values of the table's rows in that field, as text.</summary>
    Public Function Rows(ByVal table As DataTable, ByVal field As String) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(field))).ToArray()
    End Function

    ''' <summary>A stored row as the data file holds it (read back from the file).</summary>
    Public Function Stored(ByVal table As String, ByVal key As Object) As DataRow
        CALRENOR.Biz.DataStore.Reload()
        Return CALRENOR.Biz.DataStore.Data.Tables(table).Rows.Find(key)
    End Function

    ''' <summary>A document screen (StlDcn31M, StlInv31M, StlPay31M) searched on service and document number, as the list screens hand it on.</summary>
    Public Function Search31M(Of T As Form)(ByVal run As ProgramRun, ByVal svc As String, ByVal invNo As String) As T
        Dim screen As T = run.Open(Of T)("S_REQ_SVC", svc, "S_INV_NO", invNo)
        run.Click(screen, "btnSearch")
        Return screen
    End Function

End Module
