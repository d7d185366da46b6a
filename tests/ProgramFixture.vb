Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Project1

''' <summary>
''' Starts the node stand-in on a free loopback port, logs in as the console and starts the program
''' against it in a folder of its own, as the README's start does.
''' </summary>
Public Class ProgramFixture
    Implements IDisposable

    Public Server As NodeStandIn.NodeServer
    Public ReadOnly Port As Integer = FreePort()
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "pmacs-tests-" & Guid.NewGuid().ToString("N"))

    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Public Sub PointAt(ByVal port As Integer)
        Environment.SetEnvironmentVariable("PMACS_SERVICE_URL", "http://127.0.0.1:" & port & "/pmacs")
    End Sub

    Public Sub StartServer()
        Server = New NodeStandIn.NodeServer(Port)
        Server.Start()
    End Sub

    ''' <summary>The day folder the program writes its CSV files to.</summary>
    Public ReadOnly Property DayFolder() As String
        Get
            Return Path.Combine(Folder, CStr(Now.Year), MonthName(Now.Month, True) & Now.Day)
        End Get
    End Property

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ChDir(Folder)
        StartServer()
        PointAt(Port)
        Login("1", "<watchstander-password>")
        UI.Run(Sub() PMACSstartup.DefInstance.Show())
        ' The worker threads loop for ever; as background threads they end with the test run.
        UI.Run(Sub()
                   PMACSmain.DefInstance.threadLoadData.IsBackground = True
                   PMACSmain.DefInstance.threadGfMeasure.IsBackground = True
               End Sub)
    End Sub

    ''' <summary>Logs in through the login form; returns the texts of the boxes it showed.</summary>
    Public Shared Function Login(ByVal user As String, ByVal password As String) As List(Of String)
        Return UI.Answering(DialogResult.OK, Sub()
                                                  Dim form As New PMACSlogin
                                                  form.txtUserName.Text = user
                                                  form.txtPassword.Text = password
                                                  UI.Handle(form, "btnOK_Click")
                                              End Sub)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class
