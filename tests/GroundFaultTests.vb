Imports Project1

''' <summary>Ground fault monitoring reads each bus in turn from the node and judges it.</summary>
<Collection("Program")>
Public Class GroundFaultTests
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    Private Shared ReadOnly Property Screen() As PMACSgroundfault
        Get
            Return PMACSgroundfault.DefInstance
        End Get
    End Property

    <Fact>
    Public Sub MonitoringReadsEveryBusAndNamesTheFaultedOne()
        UI.WaitFor(Function() Screen.GFDetect.Text = "No Ground Fault Detected", 60)
        Dim rows As Integer = UI.Run(Function() Variables.TableAlarmData.Rows.Count)
        ' 250 uA on the 48 V bus must be named as a fault, stored in GFCurrent48V and logged as at
        ' least one new alarm row.
        Program.Server.Node.SetValue("gf/v48", "250")
        Try
            UI.WaitFor(Function() Screen.GFDetect.Text = "Ground Fault Detected on 48V Bus", 60)
            Assert.Equal(250, Variables.GFCurrent48V)
            Assert.True(UI.Run(Function() Variables.TableAlarmData.Rows.Count) > rows)
            UI.WaitFor(Function() Screen.LabelGFBus.Text = "48V Bus" AndAlso Screen.GFCurrent.Text = "250 uA", 60)
        Finally
            Program.Server.Node.SetValue("gf/v48", "8")
        End Try
        UI.WaitFor(Function() Screen.GFDetect.Text = "No Ground Fault Detected", 60)
    End Sub

    <Fact>
    Public Sub SetpointSendStoresShowsAndClosesThePanel()
        Try
            ' Each setpoint is typed into its panel and sent. The send must store it, show the
            ' high setpoint with its unit, hide the panel and clear activeFlag.
            UI.Handle(Screen, "Set48V_Click")
            UI.Run(Sub()
                       Screen.GF48HighSetpoint.Text = "300"
                       Screen.GF48LowSetPoint.Text = "120"
                   End Sub)
            UI.Handle(Screen, "GFSet48Send_Click")
            Assert.Equal({300.0, 120.0}, {Variables.Science.GF48HighSetpoint, Variables.Science.GF48LowSetpoint})
            Assert.Equal("300 uA", UI.Run(Function() Screen.GFHigh48V.Text))
            Assert.False(UI.Run(Function() Screen.GFSetpoint48.Visible))
            Assert.False(Variables.activeFlag)
            UI.Handle(Screen, "Set400V_Click")
            UI.Run(Sub() Screen.GF400LowSetPoint.Text = "90")
            UI.Handle(Screen, "GFSet400Send_Click")
            Assert.Equal(90.0, Variables.Science.GF400LowSetpoint)
        Finally
            ' Restored in Finally because Variables.Science outlives this test and is seen by the
            ' others in the collection.
            Variables.Science.GF48HighSetpoint = 100
            Variables.Science.GF48LowSetpoint = 100
            Variables.Science.GF400LowSetpoint = 100
        End Try
    End Sub

    <Fact>
    Public Sub TestingPassesAboveTheTestSetpointAndFailsBelow()
        UI.Handle(Screen, "PauseGFDetection_Click")
        Try
            UI.Answering(DialogResult.Yes, Sub() UI.Handle(Screen, "GFTesting_Click"))
            Assert.Equal("Ground Fault Detection Passed", UI.Run(Function() Screen.GFDetect.Text))
            Assert.EndsWith("Testing was  150 uA  ", UI.Run(Function() Screen.TextBoxGroundFaultStatus.Text))
            Program.Server.Node.SetValue("gf/test", "50")
            UI.Answering(DialogResult.Yes, Sub() UI.Handle(Screen, "GFTesting_Click"))
            Assert.Equal("Ground Fault Detection Failed", UI.Run(Function() Screen.GFDetect.Text))
        Finally
            Program.Server.Node.SetValue("gf/test", "150")
            UI.Handle(Screen, "GFRestart_Click")
        End Try
    End Sub
End Class
