' Stand-in for the DevExpress grid library (DevExpress.XtraGrid, not served by any registry): only what the screens use.
' GridControl shows its MainView's bound DataTable in a WinForms DataGridView; row handle i = row i of the table's DefaultView.

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        ''' <summary>
        ''' ReadOnly makes every cell uneditable apart from check cells toggled through ToggleCheck,
        ''' whereas a DevExpress view with Editable set lets the user edit cells in place.
        ''' </summary>
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .AutoGenerateColumns = False, .MultiSelect = False, .RowHeadersWidth = 24}
        Friend ReadOnly Footer As New Label With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft}
        Private _dataSource As Object, _mainView As BaseView
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection

        Public Sub New()
            Controls.Add(Grid) : Controls.Add(Footer)
            ' Only clicks on a cell or header reach Click, and a single click on empty grid space
            ' raises nothing, while a DevExpress GridControl raises Click for any click on it.
            AddHandler Grid.CellClick, Sub(s, e) ForwardClick(e, False)
            AddHandler Grid.CellDoubleClick, Sub(s, e) ForwardClick(e, True)
            ' A double-click off the cells (e.g. on an empty grid) is still the view's DoubleClick.
            AddHandler Grid.MouseDoubleClick, Sub(s, e) If Grid.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.None Then OnDoubleClick(EventArgs.Empty)
        End Sub

        ' Setting a DataTable rebinds the main view.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _mainView IsNot Nothing Then _mainView.Bind(Me)
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.Bind(Me)
            End Set
        End Property

        ' A click on a cell focuses it in the view, then raises Click/DoubleClick on this control and on the view.
        Private Sub ForwardClick(e As DataGridViewCellEventArgs, dbl As Boolean)
            Dim v = TryCast(_mainView, GridView)
            If v IsNot Nothing AndAlso e.RowIndex >= 0 Then v.FocusedRowHandle = e.RowIndex
            If v IsNot Nothing AndAlso e.ColumnIndex >= 0 Then v.FocusedColumn = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If v IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso Not dbl Then v.ToggleCheck()
            If dbl Then OnDoubleClick(EventArgs.Empty) Else OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If _mainView IsNot Nothing Then _mainView.RaiseClick(e, False)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If _mainView IsNot Nothing Then _mainView.RaiseClick(e, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ViewRepositoryCollection
        Inherits List(Of BaseView)
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New(summaryType As SummaryItemType, Optional fieldName As String = Nothing, Optional displayFormat As String = Nothing)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component
        Friend View As GridView
        Private _fieldName, _caption As String, _visible As Boolean, _visibleIndex As Integer = -1, _width As Integer = 75
        Public Property Name As String
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        ''' <summary>
        ''' AppearanceCell and AppearanceHeader are stored but never applied, and only RowCellStyle
        ''' colours reach the cells, unlike DevExpress, which draws with these when their Use flags
        ''' are set.
        ''' </summary>
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value : Changed()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Changed()
            End Set
        End Property
        ' As in the real grid: a non-negative index shows the column at that place (outside BeginInit/EndInit the
        ' columns at or after it move one place on); -1 hides it.
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If View IsNot Nothing AndAlso Not View.Initializing AndAlso value >= 0 Then
                    For Each c In View.Columns
                        If c IsNot Me AndAlso c._visibleIndex >= value Then c._visibleIndex += 1
                    Next
                End If
                _visibleIndex = value : _visible = value >= 0 : Changed()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.Rebuild()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub
        ' The column bound to this field, Nothing if none.
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
            End Get
        End Property
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns : Add(c) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view : _view.Rebuild()
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Friend Initializing As Boolean
        Public Property Name As String
        Public Property GridControl As DevExpress.XtraGrid.GridControl
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        ' Raised after a new DataTable is bound (the companion framework adds its check column to the table here).
        Public Event DataSourceChanged As EventHandler

        Friend Overridable Sub Bind(grid As DevExpress.XtraGrid.GridControl)
        End Sub
        Friend Sub RaiseClick(e As EventArgs, dbl As Boolean)
            If dbl Then RaiseEvent DoubleClick(Me, e) Else RaiseEvent Click(Me, e)
        End Sub
        Protected Sub OnDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As New AppearanceObject
        Friend Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue
        End Sub
    End Class

    Partial Public Class GridView
        Inherits BaseView
        Private Const InvalidRowHandle As Integer = Integer.MinValue
        Private _grid As DevExpress.XtraGrid.GridControl, _focusedRow As Integer
        Friend Table As DataTable
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New ColumnViewOptionsBehavior
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public Property FocusedColumn As GridColumn
        Public Event RowCellStyle As RowCellStyleEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(Table Is Nothing, 0, Table.DefaultView.Count)
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                If RowCount = 0 Then Return InvalidRowHandle
                Return If(_focusedRow >= 0 AndAlso _focusedRow < RowCount, _focusedRow, 0)
            End Get
            Set(value As Integer)
                ' Only the index is stored: the DataGridView's current cell and highlight stay
                ' put, while setting this in DevExpress moves the focused row on screen.
                _focusedRow = value
            End Set
        End Property

        ' The bound DataRow itself (Nothing for an invalid handle).
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return Table.DefaultView(rowHandle).Row
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse fieldName Is Nothing OrElse Not r.Table.Columns.Contains(fieldName) Then Return Nothing
            Return r(fieldName)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim r = GetDataRow(rowHandle)
            If r IsNot Nothing AndAlso fieldName IsNot Nothing AndAlso r.Table.Columns.Contains(fieldName) Then r(fieldName) = If(value, DBNull.Value)
        End Sub
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        ' A click on a check cell of an editable column ticks or unticks it, as the in-place check editor does.
        Friend Sub ToggleCheck()
            Dim c = FocusedColumn
            If c Is Nothing OrElse Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly OrElse Not c.OptionsColumn.AllowEdit OrElse
               c.OptionsColumn.ReadOnly OrElse Not TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit OrElse RowCount = 0 Then Return
            Dim v = GetRowCellValue(FocusedRowHandle, c.FieldName)
            ' Always writes a Boolean and ignores the editor's ValueChecked and ValueUnchecked,
            ' which the DevExpress check editor writes instead.
            SetRowCellValue(FocusedRowHandle, c.FieldName, Not (TypeOf v Is Boolean AndAlso CBool(v)))
        End Sub

        Friend Overrides Sub Bind(grid As DevExpress.XtraGrid.GridControl)
            If _grid IsNot grid Then
                _grid = grid
                AddHandler grid.Grid.CellFormatting, AddressOf CellFormatting
                AddHandler grid.Grid.CurrentCellChanged, AddressOf CurrentCellChanged
            End If
            ' Only a DataTable is bound, and a DataView, BindingSource or list leaves the view
            ' with no table and no rows, whereas DevExpress accepts those too.
            Dim t = TryCast(grid.DataSource, DataTable)
            If t IsNot Table Then
                If Table IsNot Nothing Then
                    RemoveHandler Table.DefaultView.ListChanged, AddressOf DataChanged
                    RemoveHandler Table.Columns.CollectionChanged, AddressOf TableColumnsChanged
                End If
                Table = t
                If t IsNot Nothing Then
                    AddHandler t.DefaultView.ListChanged, AddressOf DataChanged
                    AddHandler t.Columns.CollectionChanged, AddressOf TableColumnsChanged
                End If
            End If
            _focusedRow = 0
            If t IsNot Nothing Then OnDataSourceChanged()
            Rebuild()
        End Sub

        Private Function Active() As Boolean
            Return _grid IsNot Nothing AndAlso _grid.MainView Is Me
        End Function

        Friend Function HasField(c As GridColumn) As Boolean
            Return Table IsNot Nothing AndAlso Not String.IsNullOrEmpty(c.FieldName) AndAlso Table.Columns.Contains(c.FieldName)
        End Function

        ' Visible columns bound to a field of the table, in display order.
        Friend Overridable Function DisplayColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso HasField(c)).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
        End Function

        ' Column header text: the caption, or the owning band's caption where column headers are hidden.
        Friend Function HeaderText(c As GridColumn) As String
            Dim band = TryCast(c, BandedGridColumn)?.OwnerBand
            ' Band headers are never drawn here, so a band caption shows only in place of hidden
            ' column headers, while DevExpress draws a band header row when ShowBands is set.
            If band IsNot Nothing AndAlso Not OptionsView.ShowColumnHeaders Then Return band.Caption
            Return If(c.Caption, c.FieldName)
        End Function

        ' Recreates the DataGridView columns from the view's columns.
        Friend Sub Rebuild()
            If Not Active() Then Return
            Dim g = _grid.Grid
            g.Columns.Clear()
            ' Only columns already in Columns are shown, so a view with none stays blank, whereas
            ' DevExpress creates a column per field when it binds a view that has no columns.
            If Table IsNot Nothing Then
                For Each c In DisplayColumns()
                    ' ColumnEdit is ignored: Boolean fields get a check box and all others plain
                    ' text, unlike DevExpress, which draws cells with the column's editor.
                    Dim col As DataGridViewColumn = If(Table.Columns(c.FieldName).DataType Is GetType(Boolean), New DataGridViewCheckBoxColumn(), New DataGridViewTextBoxColumn())
                    col.DataPropertyName = c.FieldName : col.Name = c.FieldName : col.HeaderText = HeaderText(c)
                    col.Width = Math.Max(c.Width, 5) : col.Tag = c
                    If c.DisplayFormat.FormatType <> FormatType.None Then col.DefaultCellStyle.Format = c.DisplayFormat.FormatString
                    g.Columns.Add(col)
                Next
            End If
            If g.DataSource IsNot Table Then g.DataSource = Table
            UpdateFooter()
        End Sub

        ' Footer strip: sums of the shown columns that have a Sum summary item (where OptionsView.ShowFooter).
        Private Sub UpdateFooter()
            If Not Active() Then Return
            Dim parts As New List(Of String)
            If Table IsNot Nothing AndAlso OptionsView.ShowFooter Then
                For Each c In DisplayColumns()
                    ' Only Sum items reach the single footer label and Count or Custom items show
                    ' nothing, whereas DevExpress shows summaries in footer cells under each
                    ' column.
                    For Each s In c.Summary.Where(Function(x) x.SummaryType = SummaryItemType.Sum)
                        Dim f = If(s.FieldName, c.FieldName)
                        If Not Table.Columns.Contains(f) Then Continue For
                        Dim sum = Table.DefaultView.Cast(Of DataRowView).Sum(Function(r) If(IsDBNull(r(f)), 0D, Convert.ToDecimal(r(f))))
                        Dim text As String
                        Try
                            text = String.Format(If(s.DisplayFormat, "{0:n2}").Replace("{0 ", "{0:"), sum)
                        Catch ex As FormatException
                            text = sum.ToString("n2")
                        End Try
                        parts.Add(HeaderText(c) & ": " & text)
                    Next
                Next
            End If
            _grid.Footer.Text = String.Join("    ", parts)
            _grid.Footer.Visible = parts.Count > 0
        End Sub

        Private Sub DataChanged(sender As Object, e As ListChangedEventArgs)
            UpdateFooter()
        End Sub
        Private Sub TableColumnsChanged(sender As Object, e As CollectionChangeEventArgs)
            Rebuild()
        End Sub

        Private Sub CurrentCellChanged(sender As Object, e As EventArgs)
            Dim cc = _grid.Grid.CurrentCell
            If Not Active() OrElse cc Is Nothing Then Return
            _focusedRow = cc.RowIndex
            FocusedColumn = TryCast(_grid.Grid.Columns(cc.ColumnIndex).Tag, GridColumn)
        End Sub

        ' RowCellStyle is raised while a cell is formatted; its colours go to the cell.
        Private Sub CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If Not Active() OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = TryCast(_grid.Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Dim a As New RowCellStyleEventArgs(e.RowIndex, c, GetRowCellValue(e.RowIndex, c.FieldName))
            RaiseEvent RowCellStyle(Me, a)
            If Not a.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.Appearance.ForeColor
            If Not a.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = a.Appearance.BackColor
        End Sub
    End Class

    Public Class GridOptionsView
        ''' <summary>
        ''' Widths always come from each column's Width, so this flag has no effect, while in
        ''' DevExpress it stretches the columns to fill the view.
        ''' </summary>
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowBands As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class ColumnViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property ExpandAllDetails As Boolean
        Public Property PrintHeader As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property BandPanel As New AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridView
        Inherits GridView
        Public ReadOnly Property Bands As New GridBandCollection

        ' Columns in band order (a band's own columns, then its child bands).
        Friend Overrides Function DisplayColumns() As List(Of GridColumn)
            Dim l As New List(Of GridColumn)
            For Each b In Bands : AddBand(b, l) : Next
            Return l
        End Function
        Private Sub AddBand(b As GridBand, l As List(Of GridColumn))
            If Not b.Visible Then Return
            ' Columns keep the order they were added to the band, and VisibleIndex does not
            ' reorder them as it does within a band in DevExpress.
            l.AddRange(b.Columns.Where(Function(c) c.Visible AndAlso HasField(c)))
            For Each ch In b.Children : AddBand(ch, l) : Next
        End Sub
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
        Friend OwnerBand As GridBand
    End Class

    Public Class GridBand
        Inherits Component
        Public Property Name As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property Visible As Boolean = True
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property Children As New GridBandCollection
        Public ReadOnly Property Columns As BandedGridColumnCollection
        Public Sub New()
            Columns = New BandedGridColumnCollection(Me)
        End Sub
    End Class

    Public Class GridBandCollection
        Inherits List(Of GridBand)
    End Class

    Public Class BandedGridColumnCollection
        Inherits Collection(Of BandedGridColumn)
        Private ReadOnly _band As GridBand
        Friend Sub New(band As GridBand)
            _band = band
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            MyBase.InsertItem(index, item)
            item.OwnerBand = _band
        End Sub
    End Class

    Public Class OptionsBand
        Public Property AllowSize As Boolean = True
    End Class
End Namespace
