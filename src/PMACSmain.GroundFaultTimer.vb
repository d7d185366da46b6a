Option Strict On

Imports System.Math
Imports Microsoft.VisualBasic.Compatibility


Partial Friend Class PMACSmain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick redraws the switch graphics if flagged, waits on the shared counter, then either
    ''' passes new readings to the display or asks the worker for one check.
    ''' </summary>
    Private Sub TimerGroundFault_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerGroundFault.Tick
        'added 6/2/7 for new independent gui  thread check for new ground fault values
        If globalWantUpdateGfTestSwitchGraphics = True And wantPauseGfCheckThread = False Then
            Call updateGroundFaultSwitchGraphics()
            globalWantUpdateGfTestSwitchGraphics = False

        End If

        Dim hadPollSuccess As Integer
        Dim deltaTimeFastPollLock As System.Double
        Dim patientFastPollLockStartTime1 As Double = Microsoft.VisualBasic.Timer


        ' Busy-waits on the GUI thread until no other code holds the shared counter; Timer counts
        ' seconds, so 30 means 30 seconds.
        While System.Threading.Interlocked.CompareExchange(lockCriticalCodeCount, 1, 0) <> 0
            deltaTimeFastPollLock = (Microsoft.VisualBasic.Timer - patientFastPollLockStartTime1 + 86400) Mod 86400
            If deltaTimeFastPollLock > 30 Then
                'this section of code is a hack. We know sometimes the graphics update loop gets in.
                '2/11/8  Right now, cure is to put in a message and just have the program reset/exit

                '******************post initial alarm message*************
                Dim MessageAreYouSureGraphics As String = "Error in Sub TimerGroundFault_Tick(()." + vbCrLf + vbCrLf
                MessageAreYouSureGraphics = MessageAreYouSureGraphics + "Should never occur." + vbCrLf
                MessageAreYouSureGraphics = MessageAreYouSureGraphics + "Critical thread safe code has been locked for more than 30 seconds." + vbCrLf


                Dim responseAreYouSure1 As Integer
                responseAreYouSure1 = CInt(MsgBox(MessageAreYouSureGraphics, MsgBoxStyle.OkOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization"))

                globalLastGFbusSoapRotateCounter = 9999

                ' Leaves without touching the counter, so this tick does no handoff; the next tick
                ' retries.
                Exit Sub
            End If
        End While
        'start of thread-safe code section. Only manipulate global variables in thread-safe section
        Dim globalHadGroundFaultReceivedSoapValuesTemp As Boolean = GroundFaultChildThreadHasGotNewValues
        If GroundFaultChildThreadHasGotNewValues = True Then
            hadPollSuccess = 1 'to display graphics on front page
            GroundFaultChildThreadHasGotNewValues = False
            ' The redraw happens at the top of the next tick, so the graphics lag the readings by
            ' one tick.
            globalWantUpdateGfTestSwitchGraphics = True
        End If
        ' A check is requested from the worker only on ticks that brought no new values.
        If globalHadGroundFaultReceivedSoapValuesTemp = False Then
            If wantToInvokeSoapGroundFaultCheckMethod = True Then
                wantToInvokeSoapGroundFaultCheckMethod = False
                wantGFchildThreadToInvokeSoapMethod = True
                GroundFaultChildThreadHasGotNewValues = False
                globalHadGroundFaultReceivedSoapValuesTemp = False
            End If
        End If
        ' Must pair with the CompareExchange above; no exit path may run between them.
        System.Threading.Interlocked.Decrement(lockCriticalCodeCount)
        'end of critical code section

        If globalHadGroundFaultReceivedSoapValuesTemp = True Then
            ' Runs outside the counted section.
            CopyNewSoapGroundFaultValuesAndUpdateGUIdisplay(False)
        Else
            'Do not  want to call try method over and over again. only call once and just let it ride.
            If globalHaveCalledGroundFaultTimerTickOnce = False Then
                patientFastPollLockStartTime1 = Microsoft.VisualBasic.Timer

                While System.Threading.Interlocked.CompareExchange(lockCriticalCodeCount, 1, 0) <> 0
                    deltaTimeFastPollLock = (Microsoft.VisualBasic.Timer - patientFastPollLockStartTime1 + 86400) Mod 86400
                    If deltaTimeFastPollLock > 30 Then
                        'this section of code is a hack. We know sometimes the graphics update loop gets in.
                        '2/11/8  Right now, cure is to put in a message and just have the program reset/exit

                        '******************post initial alarm message*************
                        Dim MessageAreYouSureGraphics As String = "Error in Sub TimerGroundFault_Tick(()." + vbCrLf + vbCrLf
                        MessageAreYouSureGraphics = MessageAreYouSureGraphics + "Should never occur." + vbCrLf
                        MessageAreYouSureGraphics = MessageAreYouSureGraphics + "Critical thread safe code has been locked for more than 30 seconds." + vbCrLf


                        Dim responseAreYouSure1 As Integer
                        responseAreYouSure1 = CInt(MsgBox(MessageAreYouSureGraphics, MsgBoxStyle.OkOnly, "Error Just BEFORE Critical Code Section For Thread Synchronization"))

                        globalLastGFbusSoapRotateCounter = 9999

                        Exit Sub
                    End If
                End While

                globalHaveCalledGroundFaultTimerTickOnce = True
                ' A later tick turns this into the worker request inside its counted section.
                wantToInvokeSoapGroundFaultCheckMethod = True
                GroundFaultChildThreadHasGotNewValues = False
                System.Threading.Interlocked.Decrement(lockCriticalCodeCount)
            Else
            End If
        End If

    End Sub


End Class
