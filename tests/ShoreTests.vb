' Checks the shore station screen and the fault location form against the node server. Each test
' calls handlers by name in the order a user would, then checks what the node recorded and the
' program's Variables, then waits for the screen to show the polled value. Changed supply settings
' are put back before the test ends.
Imports Project1

''' <summary>The shore station's controls and fault location's Stop.</summary>
<Collection("Program")>
Public Class ShoreTests
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    Private Shared ReadOnly Property Screen() As PMACSshore
        Get
            Return PMACSshore.DefInstance
        End Get
    End Property

    <Fact>
    Public Sub OnOffConfirmSwitchesTheSupply()
        ' The Finally turns the supply back on even if an assertion fails, and the checks after it
        ' confirm the restore.
        Try
            UI.Handle(Screen, "TurnShoreOnOff_Click")
            UI.Run(Sub() Screen.ShoreTurnOff.Checked = True)
            UI.Handle(Screen, "ShoreOnOffConfirm_Click")
            Assert.Equal(0, Program.Server.Node.SPSState)
            ' The off command leaves activeFlag cleared.
            Assert.False(Variables.activeFlag)
            UI.WaitFor(Function() Screen.ShoreStatus.Text = "Shore Power Supply is OFF")
        Finally
            UI.Handle(Screen, "TurnShoreOnOff_Click")
            UI.Run(Sub() Screen.ShoreTurnOn.Checked = True)
            UI.Handle(Screen, "ShoreOnOffConfirm_Click")
        End Try
        Assert.Equal(1, Program.Server.Node.SPSState)
        UI.WaitFor(Function() Screen.ShoreStatus.Text = "Shore Power Supply is ON")
    End Sub

    <Fact>
    Public Sub LimitsAndTimeConstantReachTheSupply()
        UI.Handle(Screen, "SetShoreLimits_Click")
        UI.Run(Sub()
                   Screen.ShoreVLimit.Text = "-5200"
                   Screen.ShoreILimit.Text = "4"
               End Sub)
        UI.Handle(Screen, "ShoreSetLimitConfirm_Click")
        ' The voltage reaches the node unchanged, while the current limit typed as 4 arrives as
        ' 4000, a factor of 1000.
        Assert.Equal({-5200, 4000}, {Program.Server.Node.SPSVoltage, Program.Server.Node.SPSCurrentLimit})
        Assert.Equal(-5200.0, Variables.Shore.ShoreVoltageLimit)
        ' Confirming hides the limit frame again.
        Assert.False(UI.Run(Function() Screen.Frame2.Visible))
        UI.WaitFor(Function() Screen.ShoreV.Text = "-5200.0 V")
        UI.Handle(Screen, "SetShoreTC_Click")
        UI.Run(Sub() Screen.ShoreTC.Text = "75")
        UI.Handle(Screen, "SetShoreTCConfirm_Click")
        Assert.Equal(75, Program.Server.Node.SPSTc)
        Assert.False(Variables.activeFlag)
        UI.WaitFor(Function() Screen.ShoreTimeConstant.Text = "75 Volts/Second")
        ' Puts back the voltage that the limit test set to -5200.
        Program.Server.Node.SPSVoltage = -5000
    End Sub

    <Fact>
    Public Sub FaultLocationTurnsTheSupplyOnAndStopLetsTheLoadsRefresh()
        Dim location As PMACSfaultlocation = PMACSfaultlocation.DefInstance
        ' The supply is turned off first, and the wait makes sure the program has seen it before
        ' FLRun runs.
        Program.Server.Node.SPSState = 0
        UI.WaitFor(Function() Variables.Shore.ShoreState = 0)
        ' Every box is answered Yes; the last one holds the outcome.
        Dim boxes As List(Of String) = UI.Answering(DialogResult.Yes, Sub() UI.Handle(location, "FLRun_Click"))
        Assert.Equal("Shore Power Supply is now ON.", boxes.Last())
        Assert.Equal(1, Program.Server.Node.SPSState)
        ' Running fault location pauses the load-data thread; Stop must clear the flag, and the
        ' renamed load reaching the screen afterwards shows that polling resumed.
        Assert.True(Variables.wantPauseLoadDataThread)
        UI.Handle(location, "FLStop_Click")
        Assert.False(Variables.wantPauseLoadDataThread)
        Program.Server.Node.FindLoad("/1/external/8/v48").Name = "Seismometer"
        ' external/8 lands in the zero-based slot LoadID48(7).
        UI.WaitFor(Function() PMACSextload.DefInstance.LoadID48(7).Text = "Seismometer")
        Program.Server.Node.SPSState = 0
        UI.WaitFor(Function() Variables.Shore.ShoreState = 0)
        ' With the server stopped, FLRun must report it busy and leave the load thread unpaused;
        ' the Finally restarts the server.
        Program.Server.Stop()
        Try
            boxes = UI.Answering(DialogResult.Yes, Sub() UI.Handle(location, "FLRun_Click"))
            Assert.Equal("Server is Busy at this moment. Try running Fault Location at another time.", boxes.Last())
            Assert.False(Variables.wantPauseLoadDataThread)
        Finally
            Program.StartServer()
        End Try
    End Sub
End Class
