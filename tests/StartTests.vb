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
            Assert.Equal({"You must enter a user name"}, ProgramFixture.Login("", "").ToArray())
            Assert.Equal({"You must enter a password"}, ProgramFixture.Login("1", "").ToArray())
            Assert.Equal({"User name/password invalid"}, ProgramFixture.Login("1", "wrong").ToArray())
            Assert.Equal(0, Variables.LoginType)
        Finally
            Variables.LoginType = 1
        End Try
    End Sub

    <Fact>
    Public Sub LoginGivesRemoteAndConsoleTheirTypes()
        Try
            Assert.Empty(ProgramFixture.Login("remote", "<remote-password>"))
            Assert.Equal(2, Variables.LoginType)
            Assert.Empty(ProgramFixture.Login("1", "<watchstander-password>"))
            Assert.Equal(1, Variables.LoginType)
        Finally
            Variables.LoginType = 1
        End Try
    End Sub

    ''' <summary>
    ''' A start of its own, with fresh program state, in another application domain: the
    ''' fixture's program already started against the stand-in.
    ''' </summary>
    <Fact>
    Public Sub StartWithNothingListeningReportsBothControllersAndOpensMain()
        Dim domain As AppDomain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {.ApplicationBase = IO.Path.GetDirectoryName(GetType(StartTests).Assembly.Location)})
        Try
            domain.SetData("folder", Program.Folder)
            domain.DoCallBack(AddressOf StartWithNothingListening)
            Dim shown As String = CStr(domain.GetData("messages"))
            Assert.Contains("Error in getting Node Power Controller status", shown)
            Assert.Contains("Error in getting Power Supply Controller status", shown)
            Assert.Contains("1. Server could be offline.", shown)
            Assert.True(CBool(domain.GetData("messageWindowShown")))
            Assert.Equal("Logged as Console", CStr(domain.GetData("login")))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Sub StartWithNothingListening()
        Dim domain As AppDomain = AppDomain.CurrentDomain
        Environment.SetEnvironmentVariable("PMACS_SERVICE_URL", "http://127.0.0.1:" & ProgramFixture.FreePort() & "/pmacs")
        ChDir(CStr(domain.GetData("folder")))
        ProgramFixture.Login("1", "<watchstander-password>")
        UI.Run(Sub()
                   PMACSstartup.DefInstance.Show()
                   PMACSmain.DefInstance.threadLoadData.IsBackground = True
                   PMACSmain.DefInstance.threadGfMeasure.IsBackground = True
                   domain.SetData("messages", MyMsgBoxForm.DefInstance.Label1.Text)
                   domain.SetData("messageWindowShown", MyMsgBoxForm.DefInstance.Visible)
                   domain.SetData("login", PMACSmain.DefInstance.Login.Text)
               End Sub)
    End Sub
End Class
