''' <summary>The start: the main window opens the screens of the program by name.</summary>
Public Class MainFormTests

    <Fact>
    Public Sub NavigateTo_OpensScreensOfTheProgramOnly()
        Using run As New ProgramRun()
            ' NavigateTo hands back the opened view as Object, so the test casts it to check that
            ' it is a visible StlInv31M hosted as an MDI child of the main window.
            Dim view As Object = run.Main.NavigateTo("StlInv31M", CALRENOR.SC.UI.NavigatedWindowModes.Normal, True)
            Assert.IsType(Of StlInv31M)(view)
            Assert.True(CType(view, Form).Visible)
            Assert.Same(run.Main, CType(view, Form).MdiParent)
            ' A second request for the same name returns the same instance, so an open screen is
            ' brought back rather than opened twice.
            Assert.Same(view, run.Main.NavigateTo("StlInv31M", CALRENOR.SC.UI.NavigatedWindowModes.Normal, True))
            ' A name that is not one of the program's screens gives Nothing instead of a window.
            Assert.Null(run.Main.NavigateTo("OvsSlp01M", CALRENOR.SC.UI.NavigatedWindowModes.Normal, True))
            Assert.Null(run.Main.NavigateTo("", CALRENOR.SC.UI.NavigatedWindowModes.Normal, True))
        End Using
    End Sub

    <Fact>
    Public Sub Menu_OpensEveryScreen()
        Using run As New ProgramRun()
            Dim settlement As ToolStripMenuItem = CType(run.Main.MainMenuStrip.Items(0), ToolStripMenuItem)
            ' Screens is a two-dimensional table whose column 0 holds each screen's class name,
            ' and item i of the first menu must open the screen in row i.
            For i As Integer = 0 To MainForm.Screens.GetUpperBound(0)
                settlement.DropDownItems(i).PerformClick()
                run.Pump(100)
                Assert.Equal(MainForm.Screens(i, 0), run.Main.ActiveMdiChild.GetType().Name)
            Next
            ' Eleven children at the end means every click left its own window open, one per row
            ' of Screens.
            Assert.Equal(11, run.Main.MdiChildren.Length)
            Assert.Empty(run.Messages)
        End Using
    End Sub

End Class
