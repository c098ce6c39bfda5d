' Stand-in for the maker's UI framework (CALRENOR.SC.UI): the grid control, its code-box cell editor and the check-mark helper.
Imports CALRENOR.SC.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Namespace CALRENOR.SC.UI.SCControls
    ' The grid: a DevExpress GridControl; DataSource is the bound DataTable (an empty one with the view's columns from load on).
    Public Class WebGrid
        Inherits DevExpress.XtraGrid.GridControl
        Public Property AllowClientBinding As Boolean
        Public Property DeleteRowConfirmation As Boolean
        Public Property DisplayCurrentRow As Boolean
        Public Property IsDataStateAware As Boolean
        Public Property SaveLayout As Boolean
        Public Property TextCasing As TextCasings

        ' An empty table with a column per field of the main view (Boolean for check columns, else String).
        Friend Function EmptyTable() As DataTable
            Dim t As New DataTable(Name)
            Dim view = TryCast(MainView, GridView)
            If view Is Nothing Then Return t
            For Each c In view.Columns
                If String.IsNullOrEmpty(c.FieldName) OrElse t.Columns.Contains(c.FieldName) Then Continue For
                Dim check = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
                t.Columns.Add(c.FieldName, If(check IsNot Nothing AndAlso TypeOf check.ValueChecked Is Boolean, GetType(Boolean), GetType(String)))
            Next
            Return t
        End Function
    End Class

    ' Cell editor settings of a code box inside a grid (designer settings only).
    Public Class RepositoryItemCodeBoxEdit
        Inherits RepositoryItemButtonEdit
        Public Property AutoSuggestion As Boolean
        Public Property CodeType As String
        Public Property DataParams As String
        Public Property DisplayParams As String
        Public Property EditPopup As String
        Public Property KeepIntegrity As Boolean
        Public Property NextFocus As String
        Public Property SearchPopup As String
        Public Property SuppressValidateCode As Boolean
        Public Property ValidateKeys As String
    End Class
End Namespace

Namespace CALRENOR.SC.UI
    ' Adds a check column (CheckMarkColumn) to a grid view. Its FieldName names a Boolean column that is added to every
    ' DataTable bound to the view (False by default), so Get/SetRowCellValue and ConvertToDataset see it. A click on its
    ' cell toggles the tick.
    Public Class GridCheckMarksSelection
        Private ReadOnly _view As GridView
        Public ReadOnly Property CheckMarkColumn As CheckMarkGridColumn

        Public Sub New(view As GridView)
            _view = view
            CheckMarkColumn = New CheckMarkGridColumn(Me) With {.Caption = "", .ColumnEdit = New RepositoryItemCheckEdit}
            CType(CheckMarkColumn, GridColumn).FieldName = "CheckMarkSelection"
            CheckMarkColumn.OptionsColumn.AllowEdit = False ' ticked by ViewClick below, not by the grid's check editor
            view.Columns.Add(CheckMarkColumn)
            CheckMarkColumn.VisibleIndex = 0
            AddHandler view.DataSourceChanged, Sub(s, e) EnsureColumn()
            AddHandler view.Click, AddressOf ViewClick
        End Sub

        Friend Sub EnsureColumn()
            Dim t = TryCast(_view.GridControl?.DataSource, DataTable)
            Dim f = CheckMarkColumn.FieldName
            If t Is Nothing OrElse String.IsNullOrEmpty(f) OrElse t.Columns.Contains(f) Then Return
            t.Columns.Add(New DataColumn(f, GetType(Boolean)) With {.DefaultValue = False})
        End Sub

        Private Sub ViewClick(sender As Object, e As EventArgs)
            If _view.FocusedColumn IsNot CheckMarkColumn OrElse _view.RowCount = 0 Then Return
            Dim h = _view.FocusedRowHandle
            Dim v = _view.GetRowCellValue(h, CheckMarkColumn.FieldName)
            _view.SetRowCellValue(h, CheckMarkColumn.FieldName, Not (TypeOf v Is Boolean AndAlso CBool(v)))
        End Sub
    End Class

    ' The check column; setting FieldName adds that column to the table already bound.
    Public Class CheckMarkGridColumn
        Inherits GridColumn
        Private ReadOnly _owner As GridCheckMarksSelection
        Friend Sub New(owner As GridCheckMarksSelection)
            _owner = owner
        End Sub
        Public Shadows Property FieldName As String
            Get
                Return MyBase.FieldName
            End Get
            Set(value As String)
                MyBase.FieldName = value
                _owner.EnsureColumn()
            End Set
        End Property
    End Class
End Namespace
