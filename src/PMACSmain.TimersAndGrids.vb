' Ground-fault readings, the clock display, one-time status messages, data-grid loading and
' trimming, and window placement for the main form are handled here. A SOAP-side caller feeds
' CopyNewSoapGroundFaultValuesAndUpdateGUIdisplay, which takes a spin lock on
' lockCriticalCodeCount, reads the shared bus counter and current, releases the lock, and only
' then updates the ground-fault window. TimerUpdateTime_Tick writes the time string into
' SystemUTCTime, which the ground-fault routine and every event message later read as their
' timestamp. TimerUpdateEvents_Tick turns the Got*Data and controller status flags into messages,
' grid loads and a topology refresh. GridSizeConfirm_Click sets the row limits that
' TimerUpdateTime_Tick checks.
Imports VB = Microsoft.VisualBasic

Partial Friend Class PMACSmain
    Inherits System.Windows.Forms.Form
    '
    ' Routine to handle new data when it arrives over C# SOAP client
    '

    Public Sub CopyNewSoapGroundFaultValuesAndUpdateGUIdisplay(Optional ByVal testing As Boolean = False)

        ' Stores one new reading in the slot for the bus named by globalLastGFbusSoapRotateCounter
        ' (1 to 4) and sets that bus's Ready flag. Once all four Ready flags are set, it compares
        ' each stored current with its setpoint and reports the first bus over its limit. Only the
        ' two shared globals are read inside the lock. All form updates happen after the lock is
        ' released, so the producer is never blocked by UI work.
        Dim tempValue As Integer
        Dim tempBus As String
        Dim displayText As String
        Dim localTempFormattedTime As String
        Dim temp As Integer
        Dim TimerOutputGF As Double

        ' The time string is captured at entry, so any alarm line added below carries the time the
        ' call began, even if the timer tick rewrites SystemUTCTime meanwhile.
        localTempFormattedTime = SystemUTCTime
        ' Check to see if critical code is already locked.
        TimerOutputGF = VB.Timer
        ' CompareExchange sets the counter to 1 only when it is 0 and returns the old value, so
        ' the loop spins while another thread holds the lock and exits holding it.
        Do While Threading.Interlocked.CompareExchange(lockCriticalCodeCount, 1, 0) <> 0
            ' Adding 86400 before Mod keeps the elapsed time right across midnight. For example, a
            ' start of 86395 and a current value of 5 give (5 - 86395 + 86400) Mod 86400 = 10
            ' seconds.
            If (VB.Timer - TimerOutputGF + 86400) Mod 86400 > 30 Then
                displayText = "Error in Sub CopyNewSoapGroundFaultValuesAndUpdateGUIdisplay()." & vbCrLf & vbCrLf
                displayText = displayText & "Should never occur." & vbCrLf
                displayText = displayText & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
                temp = MsgBox(displayText, , "Error Just BEFORE Critical Code Section For Thread Synchronization")
                ' Setting the counter to 9999 makes the next call take the 9999 branch below, so
                ' it reads no bus data.
                globalLastGFbusSoapRotateCounter = 9999
                ' Leaving here skips the Decrement because this call never acquired the lock.
                Exit Sub
            End If
        Loop
        ' The Critical Code was locked by the CompareExchange above, before any variables are read

        ' See Which Ground Fault Sensor That Just Got New Data.
        If globalLastGFbusSoapRotateCounter >= 1 And globalLastGFbusSoapRotateCounter <= 4 Then
            ' Counter values map to buses as follows: 1 is the 375V bus, 2 is 375 Com, 3 is 48V
            ' and 4 is 48 Com. These match the labels shown on the ground-fault form below.
            If globalLastGFbusSoapRotateCounter = 1 Then
                tempBus = "v400"
            ElseIf globalLastGFbusSoapRotateCounter = 2 Then
                tempBus = "v400r"
            ElseIf globalLastGFbusSoapRotateCounter = 3 Then
                tempBus = "v48"
            ElseIf globalLastGFbusSoapRotateCounter = 4 Then
                tempBus = "v48r"
            End If
            ' The current is read under the same lock as the counter, so the reading and its bus
            ' always belong to the same SOAP update.
            tempValue = globalGFCurrent
            ' In test mode the bus name is replaced with "test", so the reading goes to the
            ' test-setpoint comparison and no bus slot or Ready flag changes.
            If testing Then
                tempBus = "test"
            End If
        ElseIf globalLastGFbusSoapRotateCounter = 9999 Then
            ' The jump goes straight to the unlock, so tempBus and tempValue keep their defaults.
            ' No branch below stores a reading, but the four-bus evaluation still runs on the
            ' stored values.
            GoTo SkipFirstCriticalCode
        End If

' Both the bus path and the 9999 path arrive here, so the lock taken above is matched by exactly
' one decrement.
SkipFirstCriticalCode:
        ' Unlock the Critical Code For Thread Synchronization
        Threading.Interlocked.Decrement(lockCriticalCodeCount)
        displayText = "Ground Fault Detected"

        ' While wantPauseGfCheckThread is set, new readings are dropped, but the four-bus
        ' evaluation below still runs on the last stored currents.
        If Not wantPauseGfCheckThread Then
            If tempBus = "v400" Then
                GFCurrent400V = tempValue
                GF400VReady = True
            ElseIf tempBus = "v400r" Then
                GFCurrent400VR = tempValue
                GF400VRReady = True
            ElseIf tempBus = "v48" Then
                GFCurrent48V = tempValue
                GF48VReady = True
            ElseIf tempBus = "v48r" Then
                GFCurrent48VR = tempValue
                GF48VRReady = True
            ElseIf tempBus = "test" Then
                ' The test passes only when the reading is strictly above GFTestSetpoint. If all
                ' four Ready flags are already set, the evaluation below runs next and rewrites
                ' the GFDetect label.
                If tempValue > Science.GFTestSetpoint Then
                    PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Lime
                    PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detection Passed"
                Else
                    PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                    PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detection Failed"
                End If
            End If
        End If

        ' Specify Conditions for "Ground Fault Detected" on each of the four busses
        If (GF400VReady And GF400VRReady And GF48VReady And GF48VRReady) Then
            ' The checks run in a fixed order: 375V, 375 Com, 48V, 48 Com. Only the first bus over
            ' its setpoint is reported and logged, even if several are over. A bus whose current
            ' equals its setpoint is not flagged.
            If (GFCurrent400V > Science.GF400HighSetpoint) Then
                GF400V = True
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detected on 375V Bus"
                Science.FaultedBus = "375V"
                Science.FaultCurrent = GFCurrent400V
                ' The alarm record uses the entry-time string together with Bustsecs and
                ' Bustusecs, and Science carries the bus name and fault current just set.
                AddAlarmLineToDataGrid(localTempFormattedTime, Bustsecs, Bustusecs, Science, 6)
            ElseIf (GFCurrent400VR > Science.GF400LowSetpoint) Then
                GF400VR = True
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detected on 375 Com Bus"
                Science.FaultedBus = "375 Com"
                Science.FaultCurrent = GFCurrent400VR
                AddAlarmLineToDataGrid(localTempFormattedTime, Bustsecs, Bustusecs, Science, 6)
            ElseIf (GFCurrent48V > Science.GF48HighSetpoint) Then
                GF48V = True
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detected on 48V Bus"
                Science.FaultedBus = "48V"
                Science.FaultCurrent = GFCurrent48V
                AddAlarmLineToDataGrid(localTempFormattedTime, Bustsecs, Bustusecs, Science, 6)
            ElseIf (GFCurrent48VR > Science.GF48LowSetpoint) Then
                GF48VR = True
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detected on 48 Com Bus"
                Science.FaultedBus = "48 Com"
                Science.FaultCurrent = GFCurrent48VR
                AddAlarmLineToDataGrid(localTempFormattedTime, Bustsecs, Bustusecs, Science, 6)
            ElseIf (GFCurrent48VR > Science.GF48LowSetpoint) Or (GFCurrent48V > Science.GF48HighSetpoint) Or (GFCurrent400VR > Science.GF400LowSetpoint) Or (GFCurrent400V > Science.GF400HighSetpoint) Then
                ' All four per-bus fault flags are cleared, so no single bus is marked while the
                ' faulted bus is shown as "Unknown".
                GF400V = False
                GF400VR = False
                GF48V = False
                GF48VR = False
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detected on Unknown Bus"
                Science.FaultedBus = "Unknown"
                ' Here FaultCurrent is the reading that triggered this call, not a stored per-bus
                ' value.
                Science.FaultCurrent = tempValue
                AddAlarmLineToDataGrid(localTempFormattedTime, Bustsecs, Bustusecs, Science, 6)
            Else
                ' When no bus exceeds its setpoint, all fault flags are cleared. FaultCurrent
                ' takes the latest reading, which is 0 when the 9999 path was taken.
                GF400V = False
                GF400VR = False
                GF48V = False
                GF48VR = False
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Lime
                PMACSgroundfault.DefInstance.GFDetect.Text = "No Ground Fault Detected"
                Science.FaultedBus = "N/A"
                Science.FaultCurrent = tempValue
            End If
        Else
            ' Yellow "Testing" stays up until each of the four buses has delivered at least one
            ' reading.
            PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Yellow
            PMACSgroundfault.DefInstance.GFDetect.Text = "... Testing ..."
        End If 'All Four Busses Returned Data
    End Sub

    ''' <summary>
    ''' Builds a display string of date and time, then pushes it to every window's DateTime label
    ''' and into SystemUTCTime. It then clears any data grid that is close to its row limit.
    ''' </summary>
    Private Sub TimerUpdateTime_Tick(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles TimerUpdateTime.Tick
        Dim CurrentDate As Date
        Dim extractedDate As String
        Dim connector As String
        Dim seconds As String
        Dim formattedsec As String
        Dim time As String

        ' Look at the current date and create the UTC Values
        extractedDate = Now
        connector = DateValue(extractedDate)
        CurrentDate = connector
        ' The date part is reformatted with dots, for example as four-digit year.month.day.
        connector = Format(CurrentDate, "yyyy.MM.dd")

        ' Extract the seconds value from the current time
        extractedDate = TimeValue(extractedDate)
        seconds = Second(extractedDate)
        ' The "0#" format pads seconds to two digits, so 7 seconds becomes "07".
        formattedsec = Format(CDbl(seconds), "0#")

        ' Format hours and minutes from the current time
        time = FormatDateTime(extractedDate, DateFormat.ShortTime)

        ' Show Dates on Forms
        Dim TempTime As String
        ' The result is the dotted date, three spaces, then hours and minutes followed by ":" and
        ' the seconds.
        TempTime = connector & "   " & time & ":" & formattedsec

        PMACSextload.DefInstance.DateTime.Text = TempTime
        PMACSintload.DefInstance.DateTime.Text = TempTime
        PMACS48Vintload.DefInstance.DateTime.Text = TempTime
        PMACS12Vintload.DefInstance.DateTime.Text = TempTime
        PMACS5Vintload.DefInstance.DateTime.Text = TempTime
        PMACSengsensor.DefInstance.DateTime.Text = TempTime
        DefInstance.DateTime.Text = TempTime
        PMACSmvconverter.DefInstance.DateTime.Text = TempTime
        PMACSshore.DefInstance.DateTime.Text = TempTime
        PMACSgroundfault.DefInstance.DateTime.Text = TempTime
        PMACSfaultlocation.DefInstance.DateTime.Text = TempTime
        PMACStopology.DefInstance.DateTime.Text = TempTime
        PMACSalarm.DefInstance.DateTime.Text = TempTime

        ' Write updated UTC times into shared variables too
        SystemUTCTime = TempTime

        ' Delete rows on data grids when passed allowed maximum number
        Dim GridMax1 As Integer
        Dim GridMax2 As Integer
        Dim GridMax3 As Integer

        ' Adding 8 (10 for the state-estimation grid) clears a grid before it reaches its limit.
        ' With ShoreMaxRowNumber at 100, a current row of 93 gives 101, which is above 100, so the
        ' shore grid is cleared.
        GridMax1 = DataGrid1.marsDataGridCurrentRow + 8
        GridMax2 = DataGrid2.marsDataGridCurrentRow + 8
        GridMax3 = StateEstimationDataGrid.marsDataGridCurrentRow + 10

        If GridMax1 > ShoreMaxRowNumber Then
            Call ClearShoreDataGrid()
        End If

        If GridMax2 > ScienceMaxRowNumber Then
            Call ClearScienceDataGrid()
        End If

        If GridMax3 > SEMaxRowNumber Then
            Call ClearSEDataGrid()
        End If
    End Sub
    '
    ' Routine to periodically send new event messages to the screen
    '
    Private Sub TimerUpdateEvents_Tick(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles TimerUpdateEvents.Tick
        ' Each message is shown only while its FirstEventFlag is True and then sets the flag to
        ' False, so a problem that persists across ticks is reported once rather than on every
        ' tick.
        Dim errorstring As String

        ' Create a report if NPC Web service call fails
        If globalNPCStatus = False Then
            If FirstEventFlagNPC = True Then
                errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                errorstring = errorstring & "Error in getting Node Power Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
                errorstring = errorstring & "NPC status is unknown." & vbCrLf
                errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                errorstring = errorstring & "1. Server could be offline." & vbCrLf
                errorstring = errorstring & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
                ShowMessage(errorstring)
                FirstEventFlagNPC = False
            End If
        ElseIf NPCState = 0 Then
            If FirstEventFlagNPCState = True Then
                errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                errorstring = errorstring & "The Node Power Controller is currently offline." & vbCrLf & vbCrLf
                errorstring = errorstring & "Unable to receive data from Science Node." & vbCrLf
                errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                ShowMessage(errorstring)
                FirstEventFlagNPCState = False
            End If
        Else
            ' These per-source checks run only when the NPC status call succeeded and its state is
            ' not 0, so a controller that is down is not also reported as five separate missing
            ' sources.
            If GotExtLoadData = False Then
                If FirstEventFlagExtLoad = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive External Load Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagExtLoad = False
                End If
            End If

            If GotIntLoadData = False Then
                If FirstEventFlagIntLoad = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive Internal Load Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagIntLoad = False
                End If
            End If

            If GotBusData = False Then
                If FirstEventFlagBus = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive Low Voltage Bus Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagBus = False
                End If
            End If

            If GotSensorData = False Then
                If FirstEventFlagSensor = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive Engineering Sensor Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagSensor = False
                End If
            End If

            If GotMVData = False Then
                If FirstEventFlagMV = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive MV Converter Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagMV = False
                End If
            End If
        End If

        ' Ground-fault data is checked outside the NPC branch, so its message can appear whatever
        ' the NPC status is.
        If GotGFData = False Then
            If FirstEventFlagGF = True Then
                errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                errorstring = errorstring & "Unable to receive Ground Fault Data" & vbCrLf & vbCrLf
                errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                errorstring = errorstring & "1. Node Power Controller power cycling." & vbCrLf
                errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                ShowMessage(errorstring)
                FirstEventFlagGF = False
            End If
        End If

        ' The power supply controller follows the same three levels as the NPC block above, with
        ' shore data as its only per-source check.
        If globalPSCStatus = False Then
            If FirstEventFlagPSC = True Then
                errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                errorstring = errorstring & "Error in getting Power Supply Controller status over network in Function LoadDataVersionWithCriticalCodeProtected()." & vbCrLf & vbCrLf
                errorstring = errorstring & "NPC status is unknown." & vbCrLf
                errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                errorstring = errorstring & "1. Server could be offline." & vbCrLf
                errorstring = errorstring & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
                ShowMessage(errorstring)
                FirstEventFlagPSC = False
            End If
        ElseIf PSCState = 0 Then
            If FirstEventFlagPSCState = True Then
                errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                errorstring = errorstring & "The Power Supply Controller is currently offline." & vbCrLf & vbCrLf
                errorstring = errorstring & "Unable to receive data from Science Node." & vbCrLf
                errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                errorstring = errorstring & "1. Power Supply Controller power cycling." & vbCrLf
                errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                ShowMessage(errorstring)
                FirstEventFlagPSCState = False
            End If
        Else
            If GotShoreData = False Then
                If FirstEventFlagShore = True Then
                    errorstring = "On " & SystemUTCTime & " (UTC)" & vbCrLf
                    errorstring = errorstring & "Unable to receive Shore Power Supply Data" & vbCrLf & vbCrLf
                    errorstring = errorstring & "Possible reasons include the following:" & vbCrLf
                    errorstring = errorstring & "1. Shore Power Controller power cycling." & vbCrLf
                    errorstring = errorstring & "2. Possible failure in Data Communications Subsystem." & vbCrLf & vbCrLf
                    ShowMessage(errorstring)
                    FirstEventFlagShore = False
                End If
            End If
        End If

        ' Write new data to the data grids
        If GotBusData = True And GotMVData = True Then
            ' The science and SE grids are stamped with MVConverterUTCTime, while the shore grid
            ' uses the display time string.
            LoadScienceGrid(MVConverterUTCTime)
        End If

        If GotShoreData = True Then
            LoadShoreGrid(SystemUTCTime)
        End If

        If GotBusData = True And GotMVData = True And GotShoreData = True Then
            LoadSEGrid(MVConverterUTCTime)
        End If

        ' Update the topology every time new data arrives
        Dim GotSomeData As Boolean
        ' GotSomeData covers only the five NPC data sources. Shore and ground-fault data do not
        ' count toward it.
        If GotExtLoadData Or GotIntLoadData Or GotBusData Or GotSensorData Or GotMVData Then
            GotSomeData = True
        Else
            GotSomeData = False
        End If
        TopologyID(globalNPCStatus, NPCState, GotShoreData, GotSomeData, GotExtLoadData, GotIntLoadData, GotBusData, GotSensorData, GotMVData)
    End Sub

    '
    ' Routine to handle opening new windows and keeping track of whether or not a second screen is present
    '
    Private Sub mnuTI_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuTI.Click
        ' GetUpperBound(0) is the screen count minus one, so 0 means a single monitor.
        Dim ArrayOfScreens As Screen()
        Dim size As Integer
        ArrayOfScreens = Screen.AllScreens
        size = ArrayOfScreens.GetUpperBound(0)

        If size = 0 Then
            PMACStopology.DefInstance.Show()
        Else
            ' With a second screen, the window is detached from its MDI parent so it can be
            ' positioned freely. Left = 1281 places it just past a 1280-pixel-wide first screen,
            ' sized 1280 by 1023.
            PMACStopology.DefInstance.MdiParent = Nothing
            PMACStopology.DefInstance.Show()
            PMACStopology.DefInstance.Top = 1
            PMACStopology.DefInstance.Width = 1280
            PMACStopology.DefInstance.Height = 1023
            PMACStopology.DefInstance.WindowState = FormWindowState.Normal
            PMACStopology.DefInstance.Left = 1281
        End If
    End Sub

    Private Sub GridSizeConfirm_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles GridSizeConfirm.Click
        Dim shoreTemp As Integer
        Dim scienceTemp As Integer
        Dim seTemp As Integer
        Dim ErrorString As String
        Dim errorMessage As String

        ' Range checking happens after conversion, because IsNumeric accepts values such as "1e9"
        ' or "12.7" that still need converting and bounding.
        If _
            IsNumeric(ShoreGridMax.Text) And IsNumeric(ScienceGridMax.Text) And _
            IsNumeric(SEGridMax.Text) = True _
        Then
            Try
                ' CDbl then CInt rounds a decimal entry to a whole number, for example "99.6"
                ' becomes 100. Values outside the Integer range throw and are caught below.
                shoreTemp = CInt(CDbl(ShoreGridMax.Text))
                scienceTemp = CInt(CDbl(ScienceGridMax.Text))
                seTemp = CInt(CDbl(SEGridMax.Text))
            Catch excpt As Exception
                ' After an exception, any temp that was not converted stays at 0. The range check
                ' below then rejects the entry, so a second message follows this one.
                errorMessage = "Invalid maximum number of rows" & vbCrLf & vbCrLf
                errorMessage = errorMessage & "Exact text of exception error information is as follows:" & vbCrLf
                errorMessage = errorMessage & excpt.ToString & vbCrLf
                ShowMessage(errorMessage)
            End Try

            ' All three limits must fall between 1 and 86399 inclusive before any are stored. If
            ' one is rejected, none of the three limits changes.
            If _
                shoreTemp > 0 And shoreTemp < 86400 And scienceTemp > 0 And _
            scienceTemp < 86400 And seTemp > 0 And seTemp < 86400 Then
                ShoreMaxRowNumber = shoreTemp
                ScienceMaxRowNumber = scienceTemp
                SEMaxRowNumber = seTemp
                ' The entry panel is hidden only when the new limits are accepted, so the user can
                ' correct invalid input in place.
                SetGridSize.Visible = False
            Else
                ErrorString = "Inappropriate Row Number!" & vbCrLf
                ErrorString &= "Please enter a maximum row number between 0 and 86400."
                MsgBox(ErrorString, MsgBoxStyle.Exclamation, "Invalid Number of Rows")
            End If
        Else
            MsgBox("Please enter an appropriate maximum number of rows!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    Private Sub MaxGridCancel_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MaxGridCancel.Click
        ' Hiding the panel leaves the current row limits unchanged.
        SetGridSize.Visible = False
    End Sub

    Private Sub mnuOpenEvents_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles mnuOpenEvents.Click
        ' Uses the same two-screen placement as the topology window: detach from the MDI parent
        ' and move just past a 1280-pixel first screen.
        Dim ArrayOfScreens As Screen()
        Dim size As Integer
        ArrayOfScreens = Screen.AllScreens
        size = ArrayOfScreens.GetUpperBound(0)

        If size = 0 Then
            PMACSalarm.DefInstance.Show()
        Else
            PMACSalarm.DefInstance.MdiParent = Nothing
            PMACSalarm.DefInstance.Show()
            PMACSalarm.DefInstance.Top = 1
            PMACSalarm.DefInstance.Width = 1280
            PMACSalarm.DefInstance.Height = 1023
            PMACSalarm.DefInstance.WindowState = FormWindowState.Normal
            PMACSalarm.DefInstance.Left = 1281
        End If
    End Sub

    Private Sub ButtonClearScienceData_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ButtonClearScienceData.Click
        ' Manual clearing uses the same routine that TimerUpdateTime_Tick calls when a grid nears
        ' its row limit.
        ClearScienceDataGrid()
    End Sub

    Private Sub ButtonClearShoreData_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ButtonClearShoreData.Click
        ClearShoreDataGrid()
    End Sub


    Private Sub ButtonClearSEData_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles ButtonClearSEData.Click
        ClearSEDataGrid()
    End Sub

    Private Sub PMACSmain_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancelling the close keeps the single DefInstance alive for reuse, and the form is
        ' hidden instead.
        DefInstance.Visible = False ' Hides form   instead of closing
        eventArgs.Cancel = True ' Prevents closing
    End Sub
End Class
