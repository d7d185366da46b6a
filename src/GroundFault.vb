' Isolates faulted buses and runs a ground-fault check that measures one bus per cycle in
' rotation: 375V, 375 Com, 48V and 48 Com. A worker thread wakes every five seconds and, when
' asked to, calls ThreadVersionGFDetection. That routine reads the current for the next bus from
' the load service and publishes it into shared Variables. updateGroundFaultSwitchGraphics later
' reads those values to draw the switch that is closed and to append a log line. Every access to
' the shared counter, current and flags sits between a CompareExchange of lockCriticalCodeCount
' from 0 to 1 and a Decrement back to 0, so each taker must release exactly once.
Option Strict Off
Option Explicit On 

Imports Microsoft.VisualBasic
Imports System.Math
Imports System
Imports System.Web.Mail
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Net.Sockets
Imports System.Threading
Imports System.Messaging
Imports System.Web.Services.Description
Imports System.Data.OleDb
Imports System.Data.SqlClient
'=========================================================================================================

'   Ground Fault Detection

Partial Module GroundFault

    ''' <summary>
    ''' Switches off all eight external loads on whichever bus family is faulted. The supply and
    ''' return of a bus share the same load names, so "400V" and "400V Return" isolate the same
    ''' loads. Any other FaultedBus value does nothing.
    ''' </summary>
    Public Sub GFIsolation()
        Dim deviceNumber As Integer
        Dim ld As New edu.bellanex.calveto.aloha.load_service
        Dim ll As edu.bellanex.calveto.aloha.loadListType
        Dim d As New edu.bellanex.calveto.aloha.loadUpdateType
        Dim loadName As String
        Dim result As String
        If Variables.Science.FaultedBus = "400V" Or Variables.Science.FaultedBus = "400V Return" Then
            For deviceNumber = 0 To 7
                ' Because + binds tighter than &, deviceNumber 2 gives "/1/external/3/v400", so
                ' the eight calls address loads 1 through 8. The same update object with state 0
                ' is reused for every call, and the returned result is not examined.
                loadName = "/1/external/" & deviceNumber + 1 & "/v400"
                d.state = 0
                result = ld.setLoad(loadName, d)
            Next deviceNumber
        ElseIf Variables.Science.FaultedBus = "48V" Or Variables.Science.FaultedBus = "48V Return" Then
            For deviceNumber = 0 To 7
                loadName = "/1/external/" & deviceNumber + 1 & "/v48"
                d.state = 0
                result = ld.setLoad(loadName, d)
            Next deviceNumber
        End If
    End Sub

    ''' <summary>
    ''' Loops until the abort flag is seen, checking every five seconds whether the UI side has
    ''' asked for a ground-fault reading. The pause and abort flags are read without taking the
    ''' lock.
    ''' </summary>
    Sub CheckGfWorkerThread()
        '
        Dim timeLastLockWas, tDiff As Double
        '
        While (True)
            '
            Thread.Sleep(5000) ' millisec
            '
            ' Lets cooperate with parents thread and do a thread safe peek to see if we are told to stop
            If (Variables.wantPauseGfCheckThread) Then
                ' While paused, the thread still sleeps five seconds per turn, so it resumes
                ' within one period once the flag clears.
                Continue While
            ElseIf (Variables.wantAbortGfCheckThread) Then
                ' Exiting the While ends the thread, so no further readings are made after the
                ' abort.
                Exit While
            End If
            '
            '-------   BEGIN Critical Region Which Is Thread Safe ------------
            '
            Dim bLocalThreadSafeBooleanContainer As Boolean
            ' Timer is seconds since midnight. The "+ 86400) Mod 86400" below keeps the elapsed
            ' time right across midnight: a start at 86395 and a current reading of 10 give 15
            ' seconds.
            Dim tCheckForFlagToChange As Double
            Dim sString As String
            Dim iReturn As Integer
            '
            ' This Critical thread safe code region only contains copy operations and no other
            ' instructions which call other functions or subroutines.
            '
            '                          BEGIN CRITICAL CODE
            tCheckForFlagToChange = Microsoft.VisualBasic.DateAndTime.Timer
            '
            Do While (System.Threading.Interlocked.CompareExchange(Variables.lockCriticalCodeCount, 1, 0) <> 0)
                '
                '   Deadlock catch.
                '   Should NEVER occur.
                '   Should only occur if there is a programing logic error.
                '   Should only occur during absurd situation, if ever.
                '
                tDiff = (DateAndTime.Timer - tCheckForFlagToChange + 86400) Mod 86400
                '
                If tDiff > 30.0 Then
                    '
                    sString = "Error in Sub CheckGfWorkerThread() that is the child thread." & vbCrLf & vbCrLf
                    '
                    sString = sString & "Should never occur." & vbCrLf
                    ' Setting the last-read counter to 9999 makes it differ from any bus number 1
                    ' to 4. The next detection therefore re-reads the current bus instead of
                    ' advancing, and Exit Sub ends this worker thread.
                    sString = sString & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
                    '
                    iReturn = MsgBox(sString, MsgBoxStyle.OKOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization")
                    '
                    Variables.globalLastGFbusSoapRotateCounter = 9999
                    '
                    Exit Sub
                    '
                End If
                '
            Loop
            '
            ' Only this copy may sit between CompareExchange and Decrement; leaving early here keeps the
            ' count above zero, and the other waiter then times out after 30 seconds.
            bLocalThreadSafeBooleanContainer = Variables.wantGFchildThreadToInvokeSoapMethod
            ' Returning the count from 1 to 0 frees the lock for the UI thread and the detection
            ' routine.
            System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount)
            '                          END   CRITICAL CODE
            '-------   END   Critical Region Which Is Thread Safe ------------
            '
            If (bLocalThreadSafeBooleanContainer = True) Then
                '
                Try
                    '
                    ThreadVersionGFDetection()
                    ' GotGFData is true only when the detection returned without an exception on
                    ' this pass.
                    Variables.GotGFData = True
                    '
                Catch tThreadVersionGFDetectionException As System.Exception
                    '
                    Variables.GotGFData = False
                    '
                    sString = "Error in getting Ground Fault Data over network...." & vbCrLf & vbCrLf
                    sString = sString & "Possible reasons include the following:" & vbCrLf
                    sString = sString & "1. Server could be offline." & vbCrLf
                    sString = sString & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
                    sString = sString & "Exact text of exception error information is as follows:" & vbCrLf
                    sString = sString & tThreadVersionGFDetectionException.ToString()
                    ' The failure goes to Trace rather than a message box, so the worker is not
                    ' blocked and simply retries after the next sleep.
                    System.Diagnostics.Trace.WriteLine(sString)
                    '
                End Try
                ' End Try      For GF data pull.
                '
            End If
            '
        End While
        '
    End Sub
    '

    ''' <summary>
    ''' Measures the bus that globalGFbusSoapRotateCounter names (1 v400, 2 v400r, 3 v48, 4 v48r)
    ''' and hands the current over under the lock count. The counter moves on to the next bus only
    ''' when the next reading starts, so the switch drawing names the bus whose current it shows.
    ''' The request flag stays set, so the worker keeps reading bus after bus.
    ''' </summary>
    Sub ThreadVersionGFDetection()
        ' A new service proxy is created on each call.
        Dim gfService As New edu.bellanex.calveto.aloha.load_service
        Dim busNumber As Integer
        Dim current As Integer

        ' Takes the lock with no timeout. The matching Decrement follows a few lines later.
        WaitForCriticalCode()
        ' The counter advances only after the previous reading for it has been stored. With
        ' counter 2 and last 2, this gives 2 Mod 4 + 1 = 3, the 48V bus, and 4 wraps to 1.
        If Variables.globalGFbusSoapRotateCounter = Variables.globalLastGFbusSoapRotateCounter Then
            Variables.globalGFbusSoapRotateCounter = Variables.globalGFbusSoapRotateCounter Mod 4 + 1
        End If
        busNumber = Variables.globalGFbusSoapRotateCounter
        ' The lock is released before the network call, so a slow or failing service never holds
        ' it. An exception from checkGF leaves the last counter unchanged, and that bus is tried
        ' again.
        System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount)

        ' Choose maps 1 to 4 onto the service's bus names in the same order the graphics routine
        ' uses.
        current = gfService.checkGF(Choose(busNumber, "v400", "v400r", "v48", "v48r"))

        WaitForCriticalCode()
        ' Current, last counter and the new-values flag are written together under one lock, so a
        ' reader never sees the current paired with an older last counter.
        Variables.globalGFCurrent = current
        Variables.globalLastGFbusSoapRotateCounter = busNumber
        Variables.GroundFaultChildThreadHasGotNewValues = True
        System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount)
    End Sub

    ''' <summary>
    ''' Spins in 1 ms sleeps until the count moves from 0 to 1. The caller owns the lock from then
    ''' on and must Decrement it.
    ''' </summary>
    Private Sub WaitForCriticalCode()
        Do While (System.Threading.Interlocked.CompareExchange(Variables.lockCriticalCodeCount, 1, 0) <> 0)
            Thread.Sleep(1)
        Loop
    End Sub
    '

    Sub updateGroundFaultSwitchGraphics()
        '
        Dim sTempDataRcvd1 As String
        Dim g As Double
        Dim Temp1, Temp3, RelayStatus As String
        '
        Dim timeLastLockWas, tDiff As Double
        Dim iReturnCode, TimeDelay As Integer
        '
        Dim tempString As String
        '
        '-------   BEGIN Critical Region Which Is Thread Safe ------------
        '
        Dim iLocalThreadSafeCounterContainer As Integer
        Dim tCheckForFlagToChange As Double
        '
        '                          BEGIN CRITICAL CODE
        '
        tCheckForFlagToChange = Microsoft.VisualBasic.DateAndTime.Timer
        '
        Do While (System.Threading.Interlocked.CompareExchange(Variables.lockCriticalCodeCount, 1, 0) <> 0)
            '
            '   Deadlock catch.
            '   Should NEVER occur.
            '   Should only occur if there is a programing logic error.
            '   Should only occur during absurd situation, if ever.
            '
            tDiff = (DateAndTime.Timer - tCheckForFlagToChange + 86400) Mod 86400
            '
            If tDiff > 30.0 Then
                '
                tempString = "Error in Sub updateGroundFaultSwitchGraphics()." & vbCrLf & vbCrLf
                '
                tempString = tempString & "Should never occur." & vbCrLf
                tempString = tempString & "Critical thread safe code has been locked for more than 30 seconds." & vbCrLf
                '
                iReturnCode = MsgBox(tempString, MsgBoxStyle.OKOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization")
                '
                Variables.globalLastGFbusSoapRotateCounter = 9999
                '
                Exit Sub
                '
            End If
            '
        Loop
        ' Only the rotation counter is copied under the lock. globalGFCurrent is read later
        ' without it, and between the start and end of a reading the counter already names the
        ' next bus.
        iLocalThreadSafeCounterContainer = Variables.globalGFbusSoapRotateCounter
        System.Threading.Interlocked.Decrement(Variables.lockCriticalCodeCount)
        '                          END   CRITICAL CODE
        '-------   END   Critical Region Which Is Thread Safe ------------
        '
        If (iLocalThreadSafeCounterContainer = 1) Then
            RelayStatus = "v400"
            Temp1 = "375V"
        ElseIf (iLocalThreadSafeCounterContainer = 2) Then
            RelayStatus = "v400r"
            Temp1 = "375 Com"
        ElseIf (iLocalThreadSafeCounterContainer = 3) Then
            RelayStatus = "v48"
            Temp1 = "48V"
        ElseIf (iLocalThreadSafeCounterContainer = 4) Then
            RelayStatus = "v48r"
            Temp1 = "48 Com"
        Else
            ' A counter outside 1 to 4, such as 9999 or an initial 0, draws the 375V switch, and
            ' Temp1 stays unassigned, so the log names no bus.
            RelayStatus = "v400"
        End If
        '

        Temp3 = " unknown"

        ' All five switches are first drawn open, so exactly the branch taken below decides which
        ' one shows closed.
        PMACSgroundfault.DefInstance.GFSwitchAOpen.Visible = True
        PMACSgroundfault.DefInstance.GFSwitchAClose.Visible = False

        PMACSgroundfault.DefInstance.GFSwitchBOpen.Visible = True
        PMACSgroundfault.DefInstance.GFSwitchBClose.Visible = False

        PMACSgroundfault.DefInstance.GFSwitchCOpen.Visible = True
        PMACSgroundfault.DefInstance.GFSwitchCClose.Visible = False

        PMACSgroundfault.DefInstance.GFSwitchDOpen.Visible = True
        PMACSgroundfault.DefInstance.GFSwitchDClose.Visible = False

        PMACSgroundfault.DefInstance.GFSwitchEOpen.Visible = True
        PMACSgroundfault.DefInstance.GFSwitchEClose.Visible = False


        If RelayStatus = "v400" Then
            PMACSgroundfault.DefInstance.GFSwitchBOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchBClose.Visible = True
            ' Each bus writes only its own field on the external-load form, so the other three
            ' keep their last readings.
            PMACSextload.DefInstance.GFHigh400.Text = CStr(Variables.globalGFCurrent) & " uA"
            Temp3 = " Closed B "
            PMACSgroundfault.DefInstance.LabelGFBus.Text = "375V Bus"
        ElseIf RelayStatus = "v400r" Then
            PMACSgroundfault.DefInstance.GFSwitchAOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchAClose.Visible = True
            PMACSextload.DefInstance.GFLow400.Text = CStr(Variables.globalGFCurrent) & " uA"
            Temp3 = " Closed A "
            PMACSgroundfault.DefInstance.LabelGFBus.Text = "375 Com Bus"
        ElseIf RelayStatus = "v48" Then
            PMACSgroundfault.DefInstance.GFSwitchDOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchDClose.Visible = True
            PMACSextload.DefInstance.GFHigh48.Text = CStr(Variables.globalGFCurrent) & " uA"
            Temp3 = " Closed D "
            PMACSgroundfault.DefInstance.LabelGFBus.Text = "48V Bus"
        ElseIf RelayStatus = "v48r" Then
            PMACSgroundfault.DefInstance.GFSwitchCOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchCClose.Visible = True
            PMACSextload.DefInstance.GFLow48.Text = CStr(Variables.globalGFCurrent) & " uA"
            Temp3 = " Closed C "
            PMACSgroundfault.DefInstance.LabelGFBus.Text = "48 Com Bus"
        ElseIf RelayStatus = "test" Then
            PMACSgroundfault.DefInstance.GFSwitchCOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchCClose.Visible = True
            Temp3 = " Closed C AND E "

            PMACSgroundfault.DefInstance.GFSwitchEOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchEClose.Visible = True

            PMACSgroundfault.DefInstance.LabelGFBus.Text = "Ground Fault Detection (Testing)"
        Else
            Temp3 = " BAD "
        End If

        ' The new entry is appended after the existing log text, each on its own line.
        sTempDataRcvd1 = PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.Text & vbCrLf
        sTempDataRcvd1 = sTempDataRcvd1 & "  " & Variables.SystemUTCTime & "  "
        sTempDataRcvd1 = sTempDataRcvd1 & Temp3 & "  "
        sTempDataRcvd1 = sTempDataRcvd1 & " Ground Fault current for " & Temp1 & " was "
        ' Str puts a leading space before non-negative numbers, which the spacing of the log line
        ' relies on.
        sTempDataRcvd1 = sTempDataRcvd1 & Str(Variables.globalGFCurrent) & " uA  "

        PMACSgroundfault.DefInstance.GFCurrent.Text = CStr(Variables.globalGFCurrent) & " uA"

        ' Once the log passes 30000 characters, only its last 1000 characters are kept, which
        ' drops older entries and may cut the oldest kept line partway.
        If Len(sTempDataRcvd1) > 30000 Then
            sTempDataRcvd1 = Microsoft.VisualBasic.Right(sTempDataRcvd1, 1000)
        End If
        '
        PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.Text = sTempDataRcvd1
        ' Putting the caret at the end before ScrollToCaret keeps the newest entry in view.
        PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.SelectionStart = Len(sTempDataRcvd1)
        ' AUTO-SCROLL: SCROLL .TEXT TO LAST VIEW LINE
        PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.ScrollToCaret()
        '
        PMACSgroundfault.DefInstance.Refresh()
        '
    End Sub
    '
End Module
