' Lets a local operator start and stop fault location, and shows whether it is running.
' FLRun_Click asks for confirmation, swaps the buttons, sets wantPauseLoadDataThread, stops the
' main form's update timer and sets RunFaultLocation. If the shore state is 0, it asks a service
' to switch the supply on and undoes all of this unless the reply is "ok". FLStop_Click reverses
' the same steps, and Load rebuilds the controls from the shared flag. DefInstance keeps one
' shared form instance.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Class PMACSfaultlocation
	Inherits System.Windows.Forms.Form

	Private Sub FLRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FLRun.Click
		Dim Reply As Integer
		Dim ServerAlreadyInUse As String
        Dim state As Integer
        ' The service object is created on every click, even when no call is made.
        Dim AlohaService As New edu.bellanex.calveto.aloha.load_service

		Reply = MsgBox("To run Fault Location, PMACS will have to lower the shore voltage output below normal operating condition. Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Confirm Operation")
        ' Answering No changes nothing.
        If Reply = MsgBoxResult.Yes Then
            FLRun.Enabled = False
            FLStop.Enabled = True

            ' FLStop_Click and the failure branch below clear this flag again, so loading resumes
            ' after fault location ends.
            wantPauseLoadDataThread = True 'Stop database load events

            PMACSmain.DefInstance.TimerUpdateEvents.Enabled = False

            RunFaultLocation = True
            FaultLocationStatus.Text = "Fault Location is running"
            FaultLocationStatus.ForeColor = System.Drawing.Color.Lime
            'Turn on shore power supply if it is off before enabling fault location
            If Shore.ShoreState = 0 Then
                state = 1
                Try
                    ' A reply of "ok" keeps the run going. Any other string, or an exception
                    ' turned into "", takes the rollback branch.
                    ServerAlreadyInUse = AlohaService.setSPSState(state)
                Catch
                    ServerAlreadyInUse = ""
                End Try
                If ServerAlreadyInUse = "ok" Then
                    MsgBox("Shore Power Supply is now ON.")
                Else
                    ' Rollback restores exactly what the Yes branch changed, in the same way as
                    ' FLStop_Click.
                    RunFaultLocation = False
                    FLStop.Enabled = False
                    FLRun.Enabled = True
                    FaultLocationStatus.Text = "Fault Location is not running"
                    FaultLocationStatus.ForeColor = System.Drawing.Color.Red
                    PMACSmain.DefInstance.TimerUpdateEvents.Enabled = True
                    wantPauseLoadDataThread = False
                    MsgBox("Server is Busy at this moment. Try running Fault Location at another time.")
                End If
            End If
        End If
	End Sub

	Private Sub PMACSfaultlocation_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' A value of 1 means local. Any other LoginType value is treated as remote.
		If LoginType = 1 Then
			'Local. All features enabled. Should only be one client in LOCAL login mode
            If RunFaultLocation = True Then
                FaultLocationStatus.Text = "Fault Location is running"
                FaultLocationStatus.ForeColor = System.Drawing.Color.Lime
                FLRun.Enabled = False
                FLStop.Enabled = True
            Else
                FaultLocationStatus.Text = "Fault Location is not running"
                FaultLocationStatus.ForeColor = System.Drawing.Color.Red
                FLRun.Enabled = True
                FLStop.Enabled = False
            End If
		Else
			'Remote. All secured features disabled.
			FLRun.Enabled = False
			FLStop.Enabled = False
            ' The label colour is left as it was.
            FaultLocationStatus.Text = "Fault Location is disabled for Remote Clients"

		End If
	End Sub

	Private Sub FLStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FLStop.Click
		' If the timer is not re-enabled and the pause flag is not cleared, the main form's
		' updates stay stopped.
		RunFaultLocation = False
		FLStop.Enabled = False
		FLRun.Enabled = True
		FaultLocationStatus.Text = "Fault Location is not running"
		FaultLocationStatus.ForeColor = System.Drawing.Color.Red

		PMACSmain.DefInstance.TimerUpdateEvents.Enabled = True
		wantPauseLoadDataThread = False
	End Sub
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACSfaultlocation
	Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the default. Later instances never replace it
        ' here.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If

                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This form is an MDI child form.
        ' This code simulates the VB6 
        ' functionality of automatically
        ' loading and showing an MDI
        ' child's parent.
        Me.MDIParent = PMACSstartup.DefInstance
        ' Creating this form also shows its MDI parent.
        PMACSstartup.DefInstance.Show()
    End Sub
	Public Shared Property DefInstance() As PMACSfaultlocation
		Get
			' A disposed form is replaced, so after closing, the next access builds a fresh form
			' whose Load rereads RunFaultLocation.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' This flag makes the constructor register the new object as the default instance.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSfaultlocation()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSfaultlocation)
			' The setter replaces the stored instance without closing or disposing the old one.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
End Class
