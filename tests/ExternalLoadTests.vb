Imports Project1

''' <summary>The External Loads screen switches and sets the node's external loads.</summary>
<Collection("Program")>
Public Class ExternalLoadTests
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    Private Function Load(ByVal id As String) As NodeStandIn.Load
        Return Program.Server.Node.FindLoad(id)
    End Function

    Private Shared ReadOnly Property Screen() As PMACSextload
        Get
            Return PMACSextload.DefInstance
        End Get
    End Property

    <Fact>
    Public Sub SwitchTileAsksThenSwitchesTheLoadOn()
        ' State 0 leaves load 3's 400 V side connected and switched off. The test expects tile
        ' index 2 and Loads(2) to stand for load 3, one below the number in the id.
        Program.Server.Node.SetLoad("/1/external/3/v400", 0, 0, Nothing)
        UI.WaitFor(Function() Variables.Loads(2).LoadState400 = 0)
        ' Answering No must leave the node untouched, and exactly one prompt, naming the load's
        ' id, must have been shown.
        Dim asked As List(Of String) = UI.Answering(DialogResult.No, Sub() UI.Handle(Screen, "Load_400Switch_DoubleClick", Screen.Load_400Switch(2)))
        Assert.Contains("/1/external/3/v400", asked.Single())
        Assert.Equal(0, Load("/1/external/3/v400").Switch)
        UI.Answering(DialogResult.Yes, Sub() UI.Handle(Screen, "Load_400Switch_DoubleClick", Screen.Load_400Switch(2)))
        Assert.Equal(1, Load("/1/external/3/v400").Switch)
        ' The node changes at once, but the radio button and LoadState400 follow only after the
        ' screen's next refresh, so they are awaited rather than asserted.
        UI.WaitFor(Function() Screen.LoadSwitchClose_400(2).Checked AndAlso Variables.Loads(2).LoadState400 = 1)
    End Sub

    <Fact>
    Public Sub DeadfaceTileConnectsAndDisconnects()
        Program.Server.Node.SetLoad("/1/external/4/v48", -1, 0, Nothing)
        UI.WaitFor(Function() Variables.Loads(3).LoadState48 = -1)
        UI.Answering(DialogResult.Yes, Sub() UI.Handle(Screen, "Load_48Deadface_DoubleClick", Screen.Load_48Deadface(3)))
        Assert.Equal(1, Load("/1/external/4/v48").Deadface)
        Assert.Equal(0, Load("/1/external/4/v48").Switch)
        UI.WaitFor(Function() Variables.Loads(3).LoadState48 = 0)
        UI.Answering(DialogResult.Yes, Sub() UI.Handle(Screen, "Load_48Deadface_DoubleClick", Screen.Load_48Deadface(3)))
        Assert.Equal(0, Load("/1/external/4/v48").Deadface)
    End Sub

    <Fact>
    Public Sub SendSetsNameLimitAndStateOfBothSides()
        UI.Handle(Screen, "LabelLoad_DoubleClick", Screen.LabelLoad(5))
        Assert.True(Variables.activeFlag)
        UI.Run(Sub()
                   Screen.LoadID400(5).Text = "Hydrophone"
                   Screen.LoadILimit400(5).Text = "1.5"
                   Screen.LoadDeadfaceClose_400(5).Checked = True
                   Screen.LoadSwitchClose_400(5).Checked = True
                   Screen.LoadID48(5).Text = "Camera"
                   Screen.LoadILimit48(5).Text = "0.75"
                   Screen.LoadDeadfaceOpen_48(5).Checked = True
               End Sub)
        UI.Handle(Screen, "LoadSend_Click", Screen.LoadSend(5))
        Dim side400 As NodeStandIn.Load = Load("/1/external/6/v400")
        Dim side48 As NodeStandIn.Load = Load("/1/external/6/v48")
        ' Limits are typed in amps and reach the node in mA: 1.5 gives 1500, and 0.75 on the 48 V
        ' side gives 750.
        Assert.Equal({"Hydrophone", "1500", "1", "1"}, {side400.Name, CStr(side400.CurrentLimit), CStr(side400.Deadface), CStr(side400.Switch)})
        Assert.Equal({"Camera", "750", "0"}, {side48.Name, CStr(side48.CurrentLimit), CStr(side48.Deadface)})
        Assert.False(Variables.activeFlag)
        Assert.False(UI.Run(Function() Screen.LoadConfig(5).Visible))
        ' The label joins the 400 V name and the 48 V name with a line break once the screen has
        ' reread the loads.
        UI.WaitFor(Function() Screen.LabelLoad(5).Text = "Hydrophone" & vbCrLf & "Camera" AndAlso Screen.LoadILimit400(5).Text = "1.5")
    End Sub

    <Fact>
    Public Sub DisconnectAllSwitchesEveryLoadOffAndKeepsDeadfacesOpen()
        Program.Server.Node.SetLoad("/1/external/1/v400", 1, 0, Nothing)
        Program.Server.Node.SetLoad("/1/external/2/v48", -1, 0, Nothing)
        UI.WaitFor(Function() Variables.Loads(0).LoadState400 = 1 AndAlso Variables.Loads(1).LoadState48 = -1)
        ' Every external load's switch must go to 0 while each deadface keeps its state: closed on
        ' load 1's 400 V side and open on load 2's 48 V side.
        UI.Handle(Screen, "mnuDefault_Click")
        Assert.All(Program.Server.Node.External, Sub(l) Assert.Equal(0, l.Switch))
        Assert.Equal(1, Load("/1/external/1/v400").Deadface)
        Assert.Equal(0, Load("/1/external/2/v48").Deadface)
        UI.WaitFor(Function() Variables.Loads(0).LoadState400 = 0)
    End Sub

    <Fact>
    Public Sub ClickOnTheScreenClosesTheBoxAndLetsRefreshGoOn()
        UI.Handle(Screen, "Load_Renamed_DoubleClick", Screen.Load_Renamed(1))
        Assert.True(Variables.activeFlag)
        ' A click on the form itself must close the open box and clear activeFlag.
        UI.Handle(Screen, "PMACSextload_Click")
        Assert.False(Variables.activeFlag)
        Assert.False(UI.Run(Function() Screen.LoadConfig(1).Visible))
    End Sub
End Class
