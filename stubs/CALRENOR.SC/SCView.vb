' Stand-in for the maker's UI framework (CALRENOR.SC.UI): SCView, the base form of every screen.
Imports CALRENOR.SC.UI.SCControls

Namespace CALRENOR.SC.UI
    ' A screen. At load: combos get their items and grids an empty table (before the screen's Load handler), then the
    ' DefVal of every control still empty is applied (after it, as the screens set DefVal in Load).
    Public Class SCView
        Inherits Form

        Public Property DataState As DataStates

        Public Sub New()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            For Each c In AllControls(Me)
                If TypeOf c Is SCControls.ComboBox Then DirectCast(c, SCControls.ComboBox).LoadItems()
                Dim g = TryCast(c, WebGrid)
                If g IsNot Nothing AndAlso g.DataSource Is Nothing Then g.DataSource = g.EmptyTable()
            Next
            MyBase.OnLoad(e)
            For Each c In AllControls(Me)
                Dim d = TryCast(c, IDataControl)
                If d IsNot Nothing AndAlso (d.GetValue() = "" OrElse (TypeOf c Is SCControls.CheckBox AndAlso d.GetValue() = "N")) Then d.ClearValue()
            Next
        End Sub

        ' The screen for the server: table "Data" (one row, a String column per input control, named as the control) and
        ' a copy of each grid's DataTable named as the grid (row states and client-added columns kept).
        Public Function ConvertToDataset() As DataSet
            Dim ds As New DataSet
            Dim data = ds.Tables.Add("Data")
            Dim inputs = AllControls(Me).Where(Function(c) TypeOf c Is IDataControl AndAlso c.Name <> "").ToList()
            For Each c In inputs
                If Not data.Columns.Contains(c.Name) Then data.Columns.Add(c.Name, GetType(String))
            Next
            Dim row = data.NewRow()
            For Each c In inputs
                row(c.Name) = DirectCast(c, IDataControl).GetValue()
            Next
            data.Rows.Add(row)
            For Each g In AllControls(Me).OfType(Of WebGrid)()
                Dim t = TryCast(g.DataSource, DataTable)
                Dim copy = If(t IsNot Nothing, t.Copy(), g.EmptyTable())
                copy.TableName = g.Name
                ds.Tables.Add(copy)
            Next
            Return ds
        End Function

        ' Binds the reply: table "<prefix>.<GRID>" becomes that grid's DataSource; row 0 of table "<prefix>" fills the
        ' input controls named as its columns. Other tables are ignored.
        Public Sub BindToDataset(ds As DataSet, prefix As String)
            If ds Is Nothing Then Return
            For Each t As DataTable In ds.Tables
                If t.TableName = prefix Then
                    If t.Rows.Count = 0 Then Continue For
                    For Each col As DataColumn In t.Columns
                        Dim d = TryCast(CodeLookup.FindControl(Me, col.ColumnName), IDataControl)
                        If d IsNot Nothing Then d.SetValue(t.Rows(0)(col))
                    Next
                ElseIf t.TableName.StartsWith(prefix & ".") Then
                    Dim g = TryCast(CodeLookup.FindControl(Me, t.TableName.Substring(prefix.Length + 1)), WebGrid)
                    If g IsNot Nothing Then
                        t.AcceptChanges()
                        g.DataSource = t
                    End If
                End If
            Next
        End Sub

        ' Clears every data-state-aware input (to its DefVal) and empties every data-state-aware grid.
        Public Sub ClearView()
            For Each c In AllControls(Me)
                If IsDataStateAware(c) Then ClearControl(c)
            Next
        End Sub

        ' Control, Detail, Range1: clears every data-state-aware control except the listed ones (a list of grids only,
        ' as StlDcn02P's failed search passes, clears those grids). DataMemberAttribute: clears the listed controls.
        Public Sub ClearView(range As AppliedRangeTypes, ParamArray controls() As Control)
            Dim listed = If(controls, New Control() {})
            If range = AppliedRangeTypes.DataMemberAttribute OrElse listed.All(Function(c) TypeOf c Is WebGrid) Then
                For Each c In listed
                    ClearControl(c)
                Next
            Else
                For Each c In AllControls(Me)
                    If IsDataStateAware(c) AndAlso Not listed.Contains(c) Then ClearControl(c)
                Next
            End If
        End Sub

        ' True when every listed control has a value; otherwise "<name> is required." for the first empty one, focused.
        Public Function ValidateRequiredData(controls() As Control) As Boolean
            For Each c In controls
                If CodeLookup.ControlValue(c) = "" Then
                    MsgBox(c.Name & " is required.")
                    FocusControl(c)
                    Return False
                End If
            Next
            Return True
        End Function

        ' False (after a message) when a control whose RequiredFor names the action ("Save", "Delete", "Print") is empty.
        Public Function ValidateActionDataLogic(action As ActionTypes) As Boolean
            Return ValidateRequiredData(AllControls(Me).Where(
                Function(c) TypeOf c Is IDataControl AndAlso If(CType(c, IDataControl).RequiredFor, "").Split({","c, ";"c, "|"c, " "c}, StringSplitOptions.RemoveEmptyEntries).
                    Any(Function(a) a.Equals(action.ToString(), StringComparison.OrdinalIgnoreCase))).ToArray())
        End Function

        ' Every control of the form, depth first; input controls and grids are not entered.
        Friend Shared Function AllControls(root As Control) As IEnumerable(Of Control)
            Dim result As New List(Of Control)
            For Each c As Control In root.Controls
                result.Add(c)
                If Not (TypeOf c Is IDataControl OrElse TypeOf c Is WebGrid) Then result.AddRange(AllControls(c))
            Next
            Return result
        End Function

        Private Shared Function IsDataStateAware(c As Control) As Boolean
            Dim d = TryCast(c, IDataControl)
            If d IsNot Nothing Then Return d.IsDataStateAware
            Dim g = TryCast(c, WebGrid)
            Return g IsNot Nothing AndAlso g.IsDataStateAware
        End Function

        Private Shared Sub ClearControl(c As Control)
            Dim d = TryCast(c, IDataControl)
            If d IsNot Nothing Then d.ClearValue()
            Dim g = TryCast(c, WebGrid)
            If g IsNot Nothing AndAlso TypeOf g.DataSource Is DataTable Then DirectCast(g.DataSource, DataTable).Rows.Clear()
        End Sub

        Private Shared Sub FocusControl(c As Control)
            If TypeOf c Is CodeBox Then DirectCast(c, CodeBox).Focus() Else c.Focus()
        End Sub
    End Class
End Namespace
