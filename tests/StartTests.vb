' Checks the login rules and the program's start. Login tests use the fixture's Login against the
' program that is already running and set LoginType back to 1, the console login the fixture used.
' Start tests need a fresh start, so each runs the program in a new AppDomain, whose statics and
' default forms are its own. Inside that domain the service address points at a free port, and the
' start code copies the texts and flags to check into domain data. The test then reads them back
' and unloads the domain.
Imports Project1

<Collection("Program")>
Public Class StartTests
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    <Fact>
    Public Sub LoginRefusesEmptyNameThenEmptyPasswordThenWrongPassword()
        Try
            ' Each bad attempt shows exactly one box, and the checks go in order: an empty name
            ' first, then an empty password, then a wrong one.
            Assert.Equal({"You must enter a user name"}, ProgramFixture.Login("", "").ToArray())
            Assert.Equal({"You must enter a password"}, ProgramFixture.Login("1", "").ToArray())
            Assert.Equal({"User name/password invalid"}, ProgramFixture.Login("1", "wrong").ToArray())
            ' A refused login leaves LoginType at 0.
            Assert.Equal(0, Variables.LoginType)
        Finally
            Variables.LoginType = 1
        End Try
    End Sub

    <Fact>
    Public Sub LoginGivesRemoteAndConsoleTheirTypes()
        Try
            Assert.Empty(ProgramFixture.Login("remote", "<remote-password>"))
            ' A remote login gives type 2, and console user "1" gives type 1.
            Assert.Equal(2, Variables.LoginType)
            Assert.Empty(ProgramFixture.Login("1", "<watchstander-password>"))
            Assert.Equal(1, Variables.LoginType)
        Finally
            Variables.LoginType = 1
        End Try
    End Sub

    ''' <summary>
    ''' Logs in and starts the program afresh in an application domain of its own (the fixture's
    ''' program has already started) with nothing listening at the service address.
    ''' </summary>
    Private Function StartInOwnDomain(ByVal user As String, ByVal password As String) As AppDomain
        ' ApplicationBase is the test assembly's folder, so the new domain can load the test and
        ' program assemblies.
        Dim domain As AppDomain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {.ApplicationBase = IO.Path.GetDirectoryName(GetType(StartTests).Assembly.Location)})
        ' Values cross the domain boundary as domain data; the callback is Shared, so its delegate
        ' carries no test instance into the other domain.
        domain.SetData("folder", Program.Folder)
        domain.SetData("user", user)
        domain.SetData("password", password)
        domain.DoCallBack(AddressOf StartWithNothingListening)
        Return domain
    End Function

    Private Shared Sub StartWithNothingListening()
        Dim domain As AppDomain = AppDomain.CurrentDomain
        ' FreePort returns a port it has just released, so nothing listens at this address.
        Environment.SetEnvironmentVariable("PMACS_SERVICE_URL", "http://127.0.0.1:" & ProgramFixture.FreePort() & "/pmacs")
        ChDir(CStr(domain.GetData("folder")))
        ProgramFixture.Login(CStr(domain.GetData("user")), CStr(domain.GetData("password")))
        ' The UI module is per domain, so this starts a separate form thread, and every value is
        ' read there right after Show.
        UI.Run(Sub()
                   PMACSstartup.DefInstance.Show()
                   PMACSmain.DefInstance.threadLoadData.IsBackground = True
                   PMACSmain.DefInstance.threadGfMeasure.IsBackground = True
                   domain.SetData("messages", MyMsgBoxForm.DefInstance.Label1.Text)
                   domain.SetData("messageWindowShown", MyMsgBoxForm.DefInstance.Visible)
                   domain.SetData("login", PMACSmain.DefInstance.Login.Text)
                   ' True if either first switch is enabled, so a remote start must disable both
                   ' to give False.
                   domain.SetData("switchEnabled", PMACSextload.DefInstance.Load_400Switch(0).Enabled OrElse PMACSintload.DefInstance.Switch48(0).Enabled)
                   domain.SetData("groundFaultShown", PMACSgroundfault.DefInstance.Set400V.Visible OrElse PMACSgroundfault.DefInstance.PauseGFDetection.Visible)
                   domain.SetData("restoreEnabled", PMACSmain.DefInstance.mnuDisconnect.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithNothingListeningReportsBothControllersAndOpensMain()
        Dim domain As AppDomain = StartInOwnDomain("1", "<watchstander-password>")
        Try
            Dim shown As String = CStr(domain.GetData("messages"))
            Assert.Contains("Error in getting Node Power Controller status", shown)
            Assert.Contains("Error in getting Power Supply Controller status", shown)
            Assert.Contains("1. Server could be offline.", shown)
            Assert.True(CBool(domain.GetData("messageWindowShown")))
            Assert.Equal("Logged as Console", CStr(domain.GetData("login")))
            Assert.True(CBool(domain.GetData("switchEnabled")))
        Finally
            ' Unloading ends the second program, so it does not keep running alongside the
            ' fixture's program.
            AppDomain.Unload(domain)
        End Try
    End Sub

    <Fact>
    Public Sub RemoteStartDisablesTheControls()
        Dim domain As AppDomain = StartInOwnDomain("remote", "<remote-password>")
        Try
            Assert.Equal("Logged as Remote Client", CStr(domain.GetData("login")))
            Assert.False(CBool(domain.GetData("switchEnabled")))
            Assert.False(CBool(domain.GetData("groundFaultShown")))
            Assert.False(CBool(domain.GetData("restoreEnabled")))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub
End Class
