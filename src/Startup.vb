''' <summary>
''' The program's start: the login, then on OK the PMACS window, whose Load opens the main window.
''' </summary>
Module Startup
    Sub Main()
        If New PMACSlogin().ShowDialog() = DialogResult.OK Then Application.Run(PMACSstartup.DefInstance)
    End Sub
End Module
