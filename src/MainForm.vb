Imports CALRENOR.SC.UI

''' <summary>
''' The program's main MDI window: signs in, lists the settlement screens in its menu and opens them.
''' </summary>
Public Class MainForm
    Inherits Form
    Implements IMainForm

    ''' <summary>The screens of this program: class name and menu caption.</summary>
    Public Shared ReadOnly Screens As String(,) = {
        {"StlArap01L", "AR/AP List"}, {"StlArap04L", "AR/AP Balance by Account"},
        {"StlDcn01L", "D/C Note Search"}, {"StlDcn02P", "Partner Statement"}, {"StlDcn31M", "D/C Note Management"},
        {"StlInv01L", "Invoice Search"}, {"StlInv02P", "Invoice List"}, {"StlInv31M", "Invoice Management"},
        {"StlPay01L", "Payment Search"}, {"StlPay02P", "Payment List"}, {"StlPay31M", "Payment Management"}}

    Public Sub New()
        ClientSessionInfo.SignIn()
        Text = "Settlement - " & ClientSessionInfo.OfficeCode & " " & ClientSessionInfo.UserId
        IsMdiContainer = True
        Size = New Size(1280, 860)
        WindowState = FormWindowState.Maximized

        Dim menu As New MenuStrip()
        Dim settlement As New ToolStripMenuItem("&Settlement")
        For i As Integer = 0 To Screens.GetUpperBound(0)
            Dim name As String = Screens(i, 0)
            settlement.DropDownItems.Add(Screens(i, 1), Nothing, Sub() NavigateTo(name, NavigatedWindowModes.Normal, True))
        Next
        menu.Items.Add(settlement)
        menu.Items.Add(New ToolStripMenuItem("&Window") With {.Name = "WindowMenu"})
        menu.MdiWindowListItem = CType(menu.Items(1), ToolStripMenuItem)
        MainMenuStrip = menu
        Controls.Add(menu)
    End Sub

    ''' <summary>
    ''' Opens the screen of this program whose class has the given name, shows it and returns it; Nothing for a screen
    ''' that is not part of this program. Normal brings an open MDI child of that screen forward, AllowOpenNewWindow
    ''' opens a new MDI child, and Popup opens a new window of its own each time, owned by the main window but not one
    ''' of its MDI children (so a later Normal navigation never lands in it).
    ''' </summary>
    Public Function NavigateTo(ByVal name As String, ByVal mode As NavigatedWindowModes, ByVal flag As Boolean) As Object Implements IMainForm.NavigateTo
        Dim screenType As Type = Nothing
        For i As Integer = 0 To Screens.GetUpperBound(0)
            If Screens(i, 0) = name Then screenType = GetType(MainForm).Assembly.GetType("CALRENOR.SC.App." & name)
        Next
        If screenType Is Nothing Then Return Nothing

        If mode = NavigatedWindowModes.Normal Then
            For Each child As Form In MdiChildren
                If child.GetType() Is screenType Then
                    child.Activate()
                    Return child
                End If
            Next
        End If

        Dim view As Form = CType(Activator.CreateInstance(screenType), Form)
        If mode = NavigatedWindowModes.Popup Then view.Owner = Me Else view.MdiParent = Me
        view.Show()
        view.Activate()
        Return view
    End Function

End Class
