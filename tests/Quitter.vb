''' <summary>
''' Run as a child process by the quit test (tests.exe): opens the widget and chooses
''' option > quitter le widgets.
''' </summary>
Module Quitter
    Sub Main()
        Ui.Widget.Show()
        Ui.Widget.QuitterToolStripMenuItem.PerformClick()
        ' Reached only when quitting did not end the program.
        Environment.Exit(3)
    End Sub
End Module
