' Checks that the running program's screens, tables and day files follow the node server shared by
' the "Program" collection. Each test changes the node through Node or calls a form handler
' through UI, then polls with UI.WaitFor until the program's own refresh shows the result. Tests
' that change shared settings, such as row limits, supply voltage or whether the server runs, put
' them back afterwards, because every class in the collection drives the same program and server.
Imports System.IO
Imports Project1

''' <summary>The screens fill from the node stand-in through the program's own poll.</summary>
<Collection("Program")>
Public Class LiveDataTests
    ''' <summary>
    ''' Given by xUnit from the collection fixture; it holds the server, its port and the program's
    ''' working folder.
    ''' </summary>
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    ''' <summary>
    ''' Reads Program.Server on every use, so after a test restarts the server (StartServer assigns
    ''' a new NodeServer) this returns the new node, not the stopped one.
    ''' </summary>
    Private ReadOnly Property Node() As NodeStandIn.Node
        Get
            Return Program.Server.Node
        End Get
    End Property

    <Fact>
    Public Sub MainWindowShowsShoreAndScienceValues()
        Node.SPSVoltage = -4800
        UI.WaitFor(Function() PMACSmain.DefInstance.SSVdisplay.Text = "-4800.0 V")
        ' The science voltage is computed by the node, so the expected text is built with the
        ' display's own "#0.0" format, not written as a fixed value.
        Dim science As String = Format(Node.NodeVoltage(), "#0.0") & " V"
        UI.WaitFor(Function() PMACSmain.DefInstance.SNVdisplay.Text = science)
        ' Puts the supply voltage back to -5000 so later tests in the shared program start from
        ' the same setting.
        Node.SPSVoltage = -5000
    End Sub

    <Fact>
    Public Sub DataTablesGrowAndClear()
        ' More than one row in each table means at least two polls have landed before the clear.
        UI.WaitFor(Function() Variables.TableShoreData.Rows.Count > 1 AndAlso Variables.TableScienceData.Rows.Count > 1 AndAlso Variables.TableSEData.Rows.Count > 1)
        UI.Handle(PMACSmain.DefInstance, "ButtonClearShoreData_Click")
        Assert.Equal(0, UI.Run(Function() Variables.TableShoreData.Rows.Count))
        ' A new row after the clear shows that clearing empties the table without stopping the
        ' recording.
        UI.WaitFor(Function() Variables.TableShoreData.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub MaximumRowsClearsTheTables()
        ' The Finally puts all three limits back to 7200 even if an assertion fails, so other
        ' tests are not cut to two rows.
        Try
            UI.Run(Sub()
                       PMACSmain.DefInstance.ShoreGridMax.Text = "2"
                       PMACSmain.DefInstance.ScienceGridMax.Text = "2"
                       PMACSmain.DefInstance.SEGridMax.Text = "2"
                   End Sub)
            ' The table already holds more than 2 rows when the limit of 2 is confirmed, so the
            ' later check proves that rows were removed.
            UI.WaitFor(Function() Variables.TableShoreData.Rows.Count > 2)
            UI.Handle(PMACSmain.DefInstance, "GridSizeConfirm_Click")
            Assert.Equal(2, Variables.ShoreMaxRowNumber)
            ' Gives the program's poll time to act on the new limit before the row count is read.
            Threading.Thread.Sleep(3000)
            Assert.True(UI.Run(Function() Variables.TableShoreData.Rows.Count) <= 2)
        Finally
            Variables.ShoreMaxRowNumber = 7200
            Variables.ScienceMaxRowNumber = 7200
            Variables.SEMaxRowNumber = 7200
        End Try
    End Sub

    <Fact>
    Public Sub MaximumRowsOutOfRangeIsRefused()
        ' The shore value 86400 is the one out of range; Single() also asserts that exactly one
        ' box was shown.
        Dim boxes As List(Of String) = UI.Answering(DialogResult.OK, Sub()
                                                                         PMACSmain.DefInstance.ShoreGridMax.Text = "86400"
                                                                         PMACSmain.DefInstance.ScienceGridMax.Text = "10"
                                                                         PMACSmain.DefInstance.SEGridMax.Text = "10"
                                                                         UI.Handle(PMACSmain.DefInstance, "GridSizeConfirm_Click")
                                                                     End Sub)
        Assert.Contains("Inappropriate Row Number!", boxes.Single())
        ' The refused value is not stored: the limit stays at 7200.
        Assert.Equal(7200, Variables.ShoreMaxRowNumber)
    End Sub

    <Fact>
    Public Sub TopologyNamesBothEnds()
        UI.Handle(PMACSmain.DefInstance, "mnuTI_Click")
        UI.WaitFor(Function() PMACStopology.DefInstance.TopologyIDResultDisplay.Text.Contains("Current Topology: 1 Shore Station, 1 Science Node."))
        Assert.Equal("ON", UI.Run(Function() PMACStopology.DefInstance.NPCStatusDisplay.Text))
    End Sub

    <Fact>
    Public Sub LoadScreensShowTheNodesLoads()
        ' Paths map to zero-based screen slots: external/3 is LoadID400(2), internal/10 is
        ' LabelIntLoad48(0), internal/4 is LabelIntLoad12(1) and internal/2 is LabelIntLoad5(1).
        Node.FindLoad("/1/external/3/v400").Name = "CTD"
        Node.FindLoad("/1/internal/10").Name = "NE Switch West"
        Node.FindLoad("/1/internal/4").Name = "CISCO 02"
        Node.FindLoad("/1/internal/2").Name = "Camera"
        UI.WaitFor(Function() PMACSextload.DefInstance.LoadID400(2).Text = "CTD")
        ' The same name must reach both the combined internal screen and the single-voltage
        ' screen.
        UI.WaitFor(Function() PMACSintload.DefInstance.LabelIntLoad48(0).Text = "NE Switch West" AndAlso PMACS48Vintload.DefInstance.LabelIntLoad48(0).Text = "NE Switch West")
        UI.WaitFor(Function() PMACSintload.DefInstance.LabelIntLoad12(1).Text = "CISCO 02" AndAlso PMACS12Vintload.DefInstance.LabelIntLoad12(1).Text = "CISCO 02")
        UI.WaitFor(Function() PMACSintload.DefInstance.LabelIntLoad5(1).Text = "Camera" AndAlso PMACS5Vintload.DefInstance.LabelIntLoad5(1).Text = "Camera")
        Assert.Equal("375.0 V", UI.Run(Function() PMACSextload.DefInstance.V_400.Text))
    End Sub

    <Fact>
    Public Sub SensorAndConverterScreensFill()
        UI.WaitFor(Function() PMACSengsensor.DefInstance.MVT(0).Text = "15.00")
        UI.WaitFor(Function() PMACSmvconverter.DefInstance.ConverterAStatus.Text = "Converter A is ON")
    End Sub

    <Fact>
    Public Sub EventsLogAndDayFilesAreWritten()
        Assert.True(UI.Run(Function() Variables.TableAlarmData.Rows.Count) >= 2)
        ' All eight day files must exist and hold data.
        For Each name As String In {"ExtLoad.csv", "IntLoad.csv", "Bus.csv", "Sensor.csv", "MVConverter.csv", "ShorePowerSupply.csv", "Event Log.csv", "StateEstimation.csv"}
            Dim file As String = Path.Combine(Program.DayFolder, name)
            UI.WaitFor(Function() IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0)
        Next
        ' The day folder exists now, so no writer enters it again: the converter rows still go there.
        ChDir(Program.Folder)
        Dim converter As String = Path.Combine(Program.DayFolder, "MVConverter.csv")
        ' The current length is the baseline; growth past it means a later write went to the day
        ' folder even with the current directory moved.
        Dim written As Long = New FileInfo(converter).Length
        UI.WaitFor(Function() New FileInfo(converter).Length > written)
        Assert.False(IO.File.Exists(Path.Combine(Program.Folder, "MVConverter.csv")))
    End Sub

    <Fact>
    Public Sub TimesShowTheMillisecondsOfTheMicroseconds()
        ' 86461 s is one day plus 61 s, so the seconds read ":01"; 4567 µs is 4.567 ms, shown as
        ' ".004" with the fraction dropped, not rounded.
        Assert.EndsWith(":01.004", Initialization.ConvertTime(86461, 4567))
    End Sub

    <Fact>
    Public Sub ServerGoneWarnsAndServerBackBringsDataBack()
        ' Shows the screen so that its warning label can become visible.
        UI.Run(Sub() PMACSextload.DefInstance.Show())
        ' The Finally restarts the server, so later tests have one even if a wait times out.
        Program.Server.Stop()
        Try
            UI.WaitFor(Function() PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible AndAlso PMACSextload.DefInstance.GotExtLoadDataDisplay.Text = "Error! Not Receiving External Load Data!")
            UI.WaitFor(Function() MyMsgBoxForm.DefInstance.Label1.Text.Contains("Error in getting Node Power Controller status") OrElse MyMsgBoxForm.DefInstance.Label1.Text.Contains("Unable to receive"))
        Finally
            Program.StartServer()
        End Try
        ' StartServer reuses the same Port and the service address still points there, so the
        ' warning clears once polls succeed again.
        UI.WaitFor(Function() Not PMACSextload.DefInstance.GotExtLoadDataDisplay.Visible)
    End Sub
End Class
