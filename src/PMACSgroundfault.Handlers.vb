' Drives the ground fault screen of the form: it gates its controls by login type, lets the user
' pause and restart monitoring through the shared wantPauseGfCheckThread flag, and runs a one-off
' test. The test is allowed only while paused and reports its current against
' Science.GFTestSetpoint. Setpoint panels raise activeFlag while open and hand edited values to
' Initialization.GFInitialize. Pause must come before a test, and restart clears the pause once
' the test is done.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.Threading

Partial Friend Class PMACSgroundfault
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Lazily creates the shared form and creates a new one if the old one was disposed, so callers
	''' always get a usable instance.
	''' </summary>
	Public Shared Property DefInstance() As PMACSgroundfault
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is true only while the constructor runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSgroundfault()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSgroundfault)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
#Region "Ground Fault software"

    Private Sub PMACSgroundfault_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
		' When the screen opens while monitoring is paused, the restart button comes back for
		' login type 1.
		If wantPauseGfCheckThread Then ' Load Ground Fault Details Screen
			If loginType = 1 Then GFRestart.Visible = True ' restart groundfault monitoring capability for admin users if they have paused the groundfault activity
		End If

        ' This block runs after the pause check, so for login type 2 it hides the restart button
        ' even when monitoring is paused.
        If loginType = 2 Then ' Search,Track,Acquire user level has the Ground Fault Detection Component Disabled
            Set400V.Visible = False
            Set400V.Enabled = False
            Set48V.Visible = False
            Set48V.Enabled = False
            GFRestart.Visible = False
            GFRestart.Enabled = False
            PauseGFDetection.Visible = False
            PauseGFDetection.Enabled = False
            GFTesting.Visible = False
            GFTesting.Enabled = False
            Label32.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            GFDetect.Text = "Disabled!"
            GFDetect.ForeColor = Color.Red
            GFDetectStatus.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Runs the check synchronously on the UI thread, so the form does not respond until checkGF
    ''' returns.
    ''' </summary>
    Private Sub GFTesting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GFTesting.Click
        Dim strTextBox As String
        Dim Status48 As String
        Dim GFReturn As Integer
        Dim GF48Request As String
        Dim myConfirm As Integer
        Dim vCurrentGF As edu.bellanex.calveto.aloha.load_service = New edu.bellanex.calveto.aloha.load_service

        ' Only runs while paused, so the test does not overlap the monitoring thread.
        If wantPauseGfCheckThread = False Then
            MsgBox("You have to pause Ground Fault Detection before you can perform a ground fault test!", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        myConfirm = MsgBox("Perform Ground Fault Testing?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Operation")
        If myConfirm = MsgBoxResult.Yes Then
            GF48Request = "test"
            ' The switch indicators and bus label change before the call, so they already show the
            ' testing state while checkGF runs.
            PMACSgroundfault.DefInstance.GFSwitchCOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchCClose.Visible = True
            Status48 = " Closed C AND E "
            PMACSgroundfault.DefInstance.GFSwitchEOpen.Visible = False
            PMACSgroundfault.DefInstance.GFSwitchEClose.Visible = True
            PMACSgroundfault.DefInstance.LabelGFBus.Text = "Ground Fault Detection (Testing)"
            GFReturn = vCurrentGF.checkGF(GF48Request) ' GF check code

            ' ** Finish 48 Volt Switch CE process
            strTextBox = PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.Text & vbCrLf
            strTextBox = strTextBox & "  " & CStr(SystemUTCTime) & "  "
            strTextBox = strTextBox & Status48 & "  "

            strTextBox = strTextBox & " Ground Fault current for Testing was "
            ' Str puts a leading space before non-negative numbers, while the CStr below does not.
            strTextBox = strTextBox & Str(GFReturn) & " uA  "

            PMACSgroundfault.DefInstance.GFCurrent.Text = CStr(GFReturn) & " uA"
            PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.Text = strTextBox
            ' Moving the caret to the end and scrolling keeps the newest entry in view.
            PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.SelectionStart = Len(strTextBox)
            PMACSgroundfault.DefInstance.TextBoxGroundFaultStatus.ScrollToCaret()


            ' The comparison is strict. With a setpoint of 50, a return of 50 fails and 51 passes.
            If GFReturn > Science.GFTestSetpoint Then
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Lime
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detection Passed"
                ' Both outcomes leave monitoring paused, and only the restart button resumes it.
                PMACSgroundfault.DefInstance.GFRestart.Visible = True ' holding on restart button until operator comes back to restart ground fault monitoring thread
            Else
                PMACSgroundfault.DefInstance.GFDetect.ForeColor = Color.Red
                PMACSgroundfault.DefInstance.GFDetect.Text = "Ground Fault Detection Failed"
                PMACSgroundfault.DefInstance.GFRestart.Visible = True ' holding on restart button until operator comes back to restart ground fault monitoring thread
            End If

        Else
            Exit Sub
        End If


    End Sub

    Private Sub GFRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GFRestart.Click
        ' Clearing the flag resumes monitoring. Hiding the button and Label34 undoes what the
        ' pause handler showed.
        wantPauseGfCheckThread = False ' Set Flag to restart groundfault monitoring
        GFRestart.Visible = False
        Label34.Visible = False
    End Sub

    Private Sub Set400V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set400V.Click
        ' activeFlag stays true while a setpoint panel is open and is cleared by the matching
        ' close handler.
        activeFlag = True
        GFSetpoint400.Visible = True
    End Sub

    Private Sub Set48V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set48V.Click
        activeFlag = True
        GFSetpoint48.Visible = True
    End Sub

    Private Sub GFSet400Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet400Close.Click

        GFSetpoint400.Visible = False
        activeFlag = False
    End Sub

    Private Sub GFSet48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet48Close.Click
        GFSetpoint48.Visible = False
        activeFlag = False
    End Sub

    ' The setpoints are the client's own thresholds in uA: the verdict compares each bus's current
    ' with them.
    Private Sub GFSet400Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet400Send.Click
        ' Val reads only the leading number, so "120uA" gives 120 and text with no leading number
        ' gives 0.
        Science.GF400HighSetpoint = Val(GF400HighSetpoint.Text)
        Science.GF400LowSetpoint = Val(GF400LowSetPoint.Text)
        ' Both setpoints are stored before GFInitialize is called, so it receives the pair
        ' together.
        Initialization.GFInitialize(Science)
        ' Reusing the close handler hides the panel and clears activeFlag in one place.
        GFSet400Close_Click(eventSender, eventArgs)
    End Sub

    Private Sub GFSet48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet48Send.Click
        ' As with the 400 V panel, Val turns text with no leading number into 0.
        Science.GF48HighSetpoint = Val(GF48HighSetpoint.Text)
        Science.GF48LowSetpoint = Val(GF48LowSetPoint.Text)
        Initialization.GFInitialize(Science)
        GFSet48Close_Click(eventSender, eventArgs)
    End Sub

    Private Sub PauseGFDetection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseGFDetection.Click
        ' Setting the flag is what allows GFTesting_Click to go ahead.
        wantPauseGfCheckThread = True
        GFDetect.Text = "Ground Fault Detection is Paused!"
        GFDetect.ForeColor = Color.Yellow
        GFRestart.Visible = True
        Label34.Visible = True
    End Sub

#End Region

End Class
