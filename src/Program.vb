''' <summary>
''' The start of the program.
''' </summary>
Public Module Program

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New MainForm())
    End Sub

End Module
