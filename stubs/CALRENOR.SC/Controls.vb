' Stand-in for the maker's UI framework (CALRENOR.SC.UI.SCControls): real WinForms controls with the framework's properties.
Imports System.Globalization
Imports CALRENOR.SC.UI

Namespace CALRENOR.SC.UI.SCControls
    ' What SCView needs from an input control: its value as text, binding, clearing to DefVal.
    Friend Interface IDataControl
        Property IsDataStateAware As Boolean
        Property RequiredFor As String
        Function GetValue() As String
        Sub SetValue(value As Object)
        Sub ClearValue()
    End Interface

    ' A toolbar button: Action and ButtonType are data only; a click runs the screen's own Click handler.
    Public Class Button
        Inherits Windows.Forms.Button
        Public Property Action As String
        Public Property ButtonType As ButtonTypes
    End Class

    Public Class Label
        Inherits Windows.Forms.Label
        Public Property LabelFor As Control
    End Class

    Public Class TextBox
        Inherits Windows.Forms.TextBox
        Implements IDataControl
        Public Property DefVal As String
        Public Property IsDataStateAware As Boolean Implements IDataControl.IsDataStateAware
        Public Property NextFocus As String
        Public Property RequiredFor As String Implements IDataControl.RequiredFor
        Public Property TextCasing As TextCasings

        Friend Overridable Function GetValue() As String Implements IDataControl.GetValue
            Return Text
        End Function
        Friend Sub SetValue(value As Object) Implements IDataControl.SetValue
            Text = CodeLookup.Str(value)
        End Sub
        Friend Sub ClearValue() Implements IDataControl.ClearValue
            Text = If(DefVal, "")
        End Sub
    End Class

    ' A number box: a number set as Text is shown with Format ("###,##0.00"); the shown text still parses with CDbl.
    Public Class NumericTextBox
        Inherits TextBox
        Private _format As String = ""
        Public Property AllowSpace As Boolean
        Public Property BindingPropertyName As String

        Public Property Format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "") : Text = Text
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim d As Double
                If _format <> "" AndAlso Double.TryParse(value, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then value = d.ToString(_format)
                MyBase.Text = value
            End Set
        End Property

        Public Property Value As Double
            Get
                Dim d As Double
                Double.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, d)
                Return d
            End Get
            Set(value As Double)
                Text = value.ToString(CultureInfo.CurrentCulture)
            End Set
        End Property

        ' Sent to the server as a plain number ("1234.5", invariant), "" when empty.
        Friend Overrides Function GetValue() As String
            Dim d As Double
            If Double.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d.ToString(CultureInfo.InvariantCulture)
            Return Text
        End Function
    End Class

    ' Text is returned per TextMaskFormat (ExcludePromptAndLiterals: "####-##" gives "202412").
    Public Class MaskedTextBox
        Inherits Windows.Forms.MaskedTextBox
        Implements IDataControl
        Public Property DefVal As Object
        Public Property IsDataStateAware As Boolean Implements IDataControl.IsDataStateAware
        Public Property NextFocus As String
        Public Property RequiredFor As String Implements IDataControl.RequiredFor
        Public Property TextCasing As TextCasings

        Friend Function GetValue() As String Implements IDataControl.GetValue
            Return Text
        End Function
        Friend Overridable Sub SetValue(value As Object) Implements IDataControl.SetValue
            Text = CodeLookup.Str(value)
        End Sub
        Friend Sub ClearValue() Implements IDataControl.ClearValue
            Text = CodeLookup.Str(DefVal)
        End Sub
    End Class

    ' A date entry box shown as yyyy-MM-dd; Text is the date as yyyyMMdd, "" when blank.
    Public Class DateBox
        Inherits MaskedTextBox
        Public Property IconVisible As Boolean

        Public Sub New()
            Mask = "0000-00-00"
            TextMaskFormat = MaskFormat.ExcludePromptAndLiterals
        End Sub

        Friend Overrides Sub SetValue(value As Object)
            Text = If(TypeOf value Is Date, CDate(value).ToString("yyyyMMdd"), New String(CodeLookup.Str(value).Where(AddressOf Char.IsDigit).ToArray()))
        End Sub
    End Class

    ' A drop-down list of CODE/NAME items: from ItemTextList/ItemValueList, or from the code service by CodeType
    ' (filtered by DataParams); an empty first item where NullText is set. Items are loaded when the screen loads.
    Public Class ComboBox
        Inherits Windows.Forms.ComboBox
        Implements IDataControl
        Private _textList As String = "", _valueList As String = "", _loaded As Boolean
        Public Property CodeType As String = ""
        Public Property ColumnWidths As String
        Public Property ComboItemLoadingMode As ComboBoxItemLoadingModes
        Public Property DataParams As String = ""
        Public Property DefVal As String
        Public Property IsDataStateAware As Boolean Implements IDataControl.IsDataStateAware
        Public Property ItemDelimiter As String = ","
        Public Property KeepIntegrity As Boolean
        Public Property NextFocus As String
        Public Property NullText As String
        Public Property RequiredFor As String Implements IDataControl.RequiredFor
        Public Property SearchKeys As String
        Public Property TextCasing As TextCasings

        ' Reassigning a list after loading rebuilds the items.
        Public Property ItemTextList As String
            Get
                Return _textList
            End Get
            Set(value As String)
                _textList = If(value, "")
                If _loaded Then LoadItems()
            End Set
        End Property
        Public Property ItemValueList As String
            Get
                Return _valueList
            End Get
            Set(value As String)
                _valueList = If(value, "")
                If _loaded Then LoadItems()
            End Set
        End Property

        Public Sub LoadItems()
            _loaded = True
            Dim items As New DataTable("Items")
            items.Columns.Add("CODE") : items.Columns.Add("NAME")
            If Not String.IsNullOrEmpty(NullText) Then items.Rows.Add("", "")
            If Not String.IsNullOrEmpty(CodeType) Then
                Try
                    For Each r As DataRow In CodeLookup.GetCodes(CodeType, CodeLookup.ParseParams(DataParams, FindForm())).Rows
                        items.Rows.Add(r("CODE").ToString(), r("NAME").ToString())
                    Next
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf _textList <> "" OrElse _valueList <> "" Then
                Dim d = If(String.IsNullOrEmpty(ItemDelimiter), ",", ItemDelimiter)
                Dim texts = _textList.Split({d}, StringSplitOptions.None), values = _valueList.Split({d}, StringSplitOptions.None)
                For i = 0 To Math.Max(texts.Length, values.Length) - 1
                    items.Rows.Add(If(i < values.Length, values(i), ""), If(i < texts.Length, texts(i), ""))
                Next
            End If
            If String.IsNullOrEmpty(DisplayMember) Then DisplayMember = "NAME"
            If String.IsNullOrEmpty(ValueMember) Then ValueMember = "CODE"
            DataSource = items
            SelectedIndex = If(items.Rows.Count > 0, 0, -1)
        End Sub

        ' Setting Text selects the item with that code, else the item with that name.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim items = TryCast(DataSource, DataTable)
                If items IsNot Nothing AndAlso value IsNot Nothing Then
                    If items.Rows.Cast(Of DataRow).Any(Function(r) r("CODE").ToString() = value) Then
                        SelectedValue = value : Return
                    End If
                    Dim byName = items.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) r("NAME").ToString() = value)
                    If byName IsNot Nothing Then SelectedValue = byName("CODE") : Return
                End If
                MyBase.Text = value
            End Set
        End Property

        Friend Function GetValue() As String Implements IDataControl.GetValue
            Return CodeLookup.Str(SelectedValue)
        End Function
        Friend Sub SetValue(value As Object) Implements IDataControl.SetValue
            Dim v = CodeLookup.Str(value)
            If DataSource Is Nothing Then Return
            SelectedValue = v
            If SelectedIndex < 0 AndAlso v = "" AndAlso Items.Count > 0 Then SelectedIndex = 0
        End Sub
        Friend Sub ClearValue() Implements IDataControl.ClearValue
            If DataSource Is Nothing Then Return
            If Not String.IsNullOrEmpty(DefVal) Then SelectedValue = DefVal Else SelectedIndex = If(Items.Count > 0, 0, -1)
        End Sub
    End Class

    ' A check box (CheckEdit-like: Properties.Caption, CheckState, CheckStateChanged); its value is "Y" / "N".
    Public Class CheckBox
        Inherits DevExpress.XtraEditors.CheckEdit
        Implements IDataControl
        Public Property BindingPropertyName As String
        Public Property DefVal As Boolean
        Public Property IsDataStateAware As Boolean Implements IDataControl.IsDataStateAware
        Public Property NextFocus As String
        Public Property RequiredFor As String Implements IDataControl.RequiredFor
        Public Property YesNo As String

        Friend Function GetValue() As String Implements IDataControl.GetValue
            Return If(Checked, "Y", "N")
        End Function
        Friend Sub SetValue(value As Object) Implements IDataControl.SetValue
            Dim v = CodeLookup.Str(value).ToUpperInvariant()
            Checked = v = "Y" OrElse v = "TRUE" OrElse v = "1"
        End Sub
        Friend Sub ClearValue() Implements IDataControl.ClearValue
            Checked = DefVal
        End Sub

        ' Set through CheckState, so that CheckStateChanged is raised under Mono too (its Checked raises only CheckedChanged).
        Public Shadows Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
    End Class

    ' Registers UI texts for translation; here the designer texts stay as they are.
    Public Class Localizer
        Inherits Component
        Implements ISupportInitialize
        Public Property ResourceManager As Object
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub SetWordID(target As Object, wordId As String)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
