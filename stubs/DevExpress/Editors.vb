' Stand-in for the DevExpress editor library (DevExpress.XtraEditors, .Utils, .Data, .LookAndFeel; not served by any registry):
' only what the screens use. Repository items carry designer settings only.

Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A real check box; Properties.Caption is its text. CheckedChanged/CheckState come from CheckBox.
    Public Class CheckEdit
        Inherits CheckBox
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Sub New()
            Properties = New RepositoryItemCheckEdit With {.OwnerEdit = Me}
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits List(Of RepositoryItem)
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New MaskProperties
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Friend OwnerEdit As CheckEdit
        Private _caption As String
        ''' <summary>
        ''' Both values are only stored: the box's state comes from CheckBox.Checked, while a
        ''' DevExpress check editor sets its EditValue to ValueChecked or ValueUnchecked.
        ''' </summary>
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If OwnerEdit IsNot Nothing Then OwnerEdit.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Class EditorButton
        ''' <summary>
        ''' The kind is dropped, unlike DevExpress, where this constructor sets the button's Kind.
        ''' </summary>
        Public Sub New(Optional kind As ButtonPredefines = ButtonPredefines.Ellipsis)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    Public Class RadioGroupItem
        ''' <summary>
        ''' Both arguments are dropped, unlike DevExpress, where they become the item's Value and
        ''' Description, so items built here carry neither.
        ''' </summary>
        Public Sub New(Optional value As Object = Nothing, Optional description As String = Nothing)
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits List(Of RadioGroupItem)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        Simple
        Numeric
        Regular
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String
    End Class

    Public Class AppearanceObject
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType
        Sum
        Count
        Custom
        None
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class
End Namespace
