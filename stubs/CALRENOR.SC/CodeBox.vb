' Stand-in for the maker's UI framework (CALRENOR.SC.UI.SCControls): the code box and its lookups in the code service.
Imports CALRENOR.SC.UI

Namespace CALRENOR.SC.UI.SCControls
    Friend Module CodeLookup
        ' The code list of a CodeType ("CALRENOR.CodeService.Customer" ...): columns CODE, NAME and more.
        Friend Function GetCodes(codeType As String, params As Dictionary(Of String, String)) As DataTable
            Return New CALRENOR.Biz.CodeService().GetCodes(codeType, params)
        End Function

        ' "Key:'literal',Key:@CONTROL,Key:literal" -> Key = value; @CONTROL is that control's current value on the form.
        Friend Function ParseParams(spec As String, form As Control) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each part In If(spec, "").Split(","c)
                Dim i = part.IndexOf(":"c)
                If i <= 0 Then Continue For
                Dim key = part.Substring(0, i).Trim(), raw = part.Substring(i + 1).Trim()
                If raw.StartsWith("@") Then
                    raw = ControlValue(FindControl(form, raw.Substring(1)))
                ElseIf raw.Length >= 2 AndAlso raw.StartsWith("'") AndAlso raw.EndsWith("'") Then
                    raw = raw.Substring(1, raw.Length - 2)
                End If
                result(key) = raw
            Next
            Return result
        End Function

        Friend Function FindControl(form As Control, name As String) As Control
            If form Is Nothing OrElse String.IsNullOrEmpty(name) Then Return Nothing
            Return form.Controls.Find(name, True).FirstOrDefault()
        End Function

        Friend Function ControlValue(c As Control) As String
            If c Is Nothing Then Return ""
            Dim d = TryCast(c, IDataControl)
            Return If(d IsNot Nothing, d.GetValue(), c.Text)
        End Function

        Friend Function Str(value As Object) As String
            Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
        End Function

        Friend Sub SetControlValue(c As Control, value As Object)
            Dim d = TryCast(c, IDataControl)
            If d IsNot Nothing Then
                d.SetValue(value)
            ElseIf c IsNot Nothing Then
                c.Text = CodeLookup.Str(value)
            End If
        End Sub
    End Module

    ' A code entry box with a search icon. Text is the code. Leaving the box after typing checks the code against
    ' the code service (ValidateCode); the icon opens a list of the codes (ShowSearchPopup). A known code fills the
    ' DisplayParams controls ("Code:@X_CD,Name:@X_NM,EMAIL:@X_MAIL": Code -> CODE, Name -> NAME, other keys -> that column).
    Public Class CodeBox
        Inherits UserControl
        Implements IDataControl
        Private ReadOnly _box As New Windows.Forms.TextBox With {.Dock = DockStyle.Fill}
        Private ReadOnly _icon As New Windows.Forms.Label With {.Dock = DockStyle.Right, .Width = 20, .Text = "...", .Cursor = Cursors.Hand,
            .TextAlign = ContentAlignment.MiddleCenter, .BorderStyle = BorderStyle.FixedSingle}
        Public Property AutoSuggestion As Boolean
        Public Property CodeType As String = ""
        Public Property DataParams As String = ""
        Public Property DefVal As String
        Public Property DisplayParams As String = ""
        Public Property EditPopup As String
        Public Property IsDataStateAware As Boolean Implements IDataControl.IsDataStateAware
        Public Property KeepIntegrity As Boolean
        Public Property NextFocus As String
        Public Property RequiredFor As String Implements IDataControl.RequiredFor
        Public Property SearchPopup As String
        Public Property SuppressValidateCode As Boolean
        Public Property TextCasing As TextCasings
        Public Property ValidateKeys As String = ""

        Public Sub New()
            Controls.Add(_box) : Controls.Add(_icon)
            AddHandler _box.Validating, Sub(s, e) If _box.Modified Then ValidateCode()
            AddHandler _box.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler _icon.Click, Sub(s, e) ShowSearchPopup()
        End Sub

        Public Overrides Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                _box.Text = value
            End Set
        End Property

        Public Property IconVisible As Boolean
            Get
                Return _icon.Visible
            End Get
            Set(value As Boolean)
                _icon.Visible = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return _box.MaxLength
            End Get
            Set(value As Integer)
                _box.MaxLength = value
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            Return _box.Focus()
        End Function

        ' Checks the code in the box; an unknown code is refused with a message and cleared. Returns True when valid or empty.
        Public Function ValidateCode() As Boolean
            _box.Modified = False
            Dim code = Text.Trim()
            If code = "" Then FillDisplay(Nothing) : Return True
            If SuppressValidateCode OrElse String.IsNullOrEmpty(CodeType) Then Return True
            Dim p = CodeLookup.ParseParams(DataParams, FindForm())
            For Each kv In CodeLookup.ParseParams(ValidateKeys, FindForm())
                p(kv.Key) = kv.Value
            Next
            Dim codes As DataTable
            Try
                codes = CodeLookup.GetCodes(CodeType, p)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
            Dim row = codes.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) String.Equals(r("CODE").ToString(), code, StringComparison.OrdinalIgnoreCase))
            If row Is Nothing Then
                MsgBox("Invalid code: " & code)
                Text = ""
                FillDisplay(Nothing)
                Return False
            End If
            FillDisplay(row)
            Return True
        End Function

        ' A plain modal list of the codes (filtered by DataParams); picking one sets the code and its DisplayParams boxes.
        Public Sub ShowSearchPopup()
            Dim codes As DataTable
            Try
                codes = CodeLookup.GetCodes(CodeType, CodeLookup.ParseParams(DataParams, FindForm()))
            Catch ex As Exception
                MsgBox(ex.Message)
                Return
            End Try
            Using f As New Form With {.Text = "Search", .Size = New Size(480, 360), .StartPosition = FormStartPosition.CenterParent,
                                     .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False}
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .RowHeadersVisible = False,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, .DataSource = codes}
                Dim ok As New Windows.Forms.Button With {.Text = "OK", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
                f.Controls.Add(grid) : f.Controls.Add(ok)
                f.AcceptButton = ok
                AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then f.DialogResult = DialogResult.OK
                If f.ShowDialog(FindForm()) = DialogResult.OK AndAlso grid.CurrentRow IsNot Nothing Then
                    Dim row = CType(grid.CurrentRow.DataBoundItem, DataRowView).Row
                    Text = row("CODE").ToString()
                    FillDisplay(row)
                End If
            End Using
        End Sub

        ' Puts the code's columns into the DisplayParams controls; with no row, clears the other ones.
        Private Sub FillDisplay(row As DataRow)
            For Each part In DisplayParams.Split(","c)
                Dim i = part.IndexOf(":@")
                If i <= 0 Then Continue For
                Dim key = part.Substring(0, i).Trim()
                Dim target = CodeLookup.FindControl(FindForm(), part.Substring(i + 2).Trim())
                If target Is Nothing OrElse (target Is Me AndAlso row Is Nothing) Then Continue For
                Dim col = If(key.Equals("Code", StringComparison.OrdinalIgnoreCase), "CODE", If(key.Equals("Name", StringComparison.OrdinalIgnoreCase), "NAME", key))
                CodeLookup.SetControlValue(target, If(row IsNot Nothing AndAlso row.Table.Columns.Contains(col), row(col), ""))
            Next
        End Sub

        Friend Function GetValue() As String Implements IDataControl.GetValue
            Return Text
        End Function
        Friend Sub SetValue(value As Object) Implements IDataControl.SetValue
            Text = CodeLookup.Str(value)
        End Sub
        Friend Sub ClearValue() Implements IDataControl.ClearValue
            Text = If(DefVal, "")
        End Sub
    End Class
End Namespace
