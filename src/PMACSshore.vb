' Shows and changes the shore power supply. On load the form shows whether the supply is on, from
' Variables.Shore.ShoreState, and hides the management controls unless Variables.LoginType is 1.
' Each of three buttons opens its own frame (Frame1 on/off, Frame2 limits, Frame3 time constant)
' and sets Variables.activeFlag; the matching Cancel hides that frame and clears the flag. Each
' Confirm creates a new service client, sends the entered value, then calls its Cancel handler so
' closing always follows the same path. A shared default instance gives the rest of the program
' one form to reach.
Option Strict Off
Option Explicit On
Imports System
Friend Class PMACSshore
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared default form, created on demand by DefInstance and rebuilt after it is disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As PMACSshore
    ''' <summary>
    ''' True only while the DefInstance getter runs the constructor, so New knows to take the
    ''' default slot.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only an instance made while the slot is empty can become the default; later instances
        ' leave it alone.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If reading the entry point throws, the exception is ignored and this instance is
                ' simply not made the default.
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
        ' Building this form also shows the startup form's default instance.
        PMACSstartup.DefInstance.Show()
        AddHandler ShoreSetLimitConfirm.Click, AddressOf ShoreSetLimitConfirm_Click
        AddHandler ShoreOnOffConfirm.Click, AddressOf ShoreOnOffConfirm_Click
        AddHandler SetShoreTCConfirm.Click, AddressOf SetShoreTCConfirm_Click
    End Sub

    Public Shared Property DefInstance() As PMACSshore
        Get
            ' A closed and disposed form is replaced by a fresh one on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSshore()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACSshore)
            m_vb6FormDefInstance = Value
        End Set
    End Property

#Region "Code from PMACSshore Form TimShoreTimer Control"
    Private Sub PMACSshore_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Any state other than 1 is shown as OFF.
        If Variables.Shore.ShoreState = 1 Then
            ShoreStatus.ForeColor = System.Drawing.Color.YellowGreen
            ShoreStatus.Text = "Shore Power Supply is ON"
        Else
            ShoreStatus.ForeColor = System.Drawing.Color.Red
            ShoreStatus.Text = "Shore Power Supply is OFF"
        End If

        ' For any login type other than 1, the management group is hidden and disabled and two
        ' labels are shown in its place.
        If Variables.LoginType <> 1 Then
            ShoreSupplyManagement.Visible = False
            ShoreSupplyManagement.Enabled = False
            Label13.Visible = True
            Label14.Visible = True
        End If

    End Sub
#End Region

#Region "Shore Power Supply Ramping Voltage Controls"
    Private Sub TurnShoreOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnShoreOnOff.Click
        ' The flag stays true while a frame is open; only the Cancel handlers clear it.
        Variables.activeFlag = True
        ' If Shore Power Supply is on then default the ON/OFF radio button to On
        If Variables.Shore.ShoreState = 1 Then
            ShoreTurnOn.Checked = True
        Else
            ShoreTurnOff.Checked = True
        End If
        Frame1.Visible = True
        Frame1.Enabled = True
    End Sub
    Private Sub SetShoreTC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetShoreTC.Click
        Variables.activeFlag = True
        Frame3.Visible = True
        Frame3.Enabled = True
    End Sub
    Private Sub SetShoreLimits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetShoreLimits.Click
        Variables.activeFlag = True
        Frame2.Visible = True
        Frame2.Enabled = True
    End Sub
    Private Sub ShoreOnOffCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShoreOnOffCancel.Click
        Frame1.Visible = False
        Frame1.Enabled = False
        Variables.activeFlag = False
    End Sub

    Private Sub ShoreSetLimitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShoreSetLimitCancel.Click
        Frame2.Visible = False
        Frame2.Enabled = False
        Variables.activeFlag = False
    End Sub

    Private Sub SetShoreTCCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetShoreTCCancel.Click
        Frame3.Visible = False
        Frame3.Enabled = False
        Variables.activeFlag = False
    End Sub

    ' Joined to their buttons by AddHandler in New.
    Private Sub ShoreOnOffConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim AlohaService As New edu.bellanex.calveto.aloha.load_service
        ' Starts at 0 (off) and becomes 1 only when On is checked.
        Dim state As Integer = 0
        If ShoreTurnOn.Checked Then state = 1
        ' The stored state changes only when the service replies exactly "ok"; on any other reply
        ' the old state is kept, but the frame still closes.
        If AlohaService.setSPSState(state) = "ok" Then Variables.Shore.ShoreState = state
        ' Reusing the Cancel handler hides the frame and clears activeFlag.
        ShoreOnOffCancel_Click(sender, e)
    End Sub

    ' Limits are kept in V and A as the screen shows them, and sent in the units getSPS reports:
    ' voltage in V, current in mA.
    Private Sub ShoreSetLimitConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim AlohaService As New edu.bellanex.calveto.aloha.load_service
        ' Val reads the leading number in the text, so text with no number gives 0; the stored
        ' limits change before the service is called.
        Variables.Shore.ShoreVoltageLimit = Val(ShoreVLimit.Text)
        Variables.Shore.ShoreCurrentLimit = Val(ShoreILimit.Text)
        ' CInt rounds to the nearest whole number, so 12.6 V is sent as 13.
        AlohaService.setSPSVoltage(CInt(Variables.Shore.ShoreVoltageLimit))
        ' Amps become milliamps, for example 1.5 A is sent as 1500.
        AlohaService.setSPSCurrent(CInt(Variables.Shore.ShoreCurrentLimit * 1000))
        ShoreSetLimitCancel_Click(sender, e)
    End Sub

    Private Sub SetShoreTCConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim AlohaService As New edu.bellanex.calveto.aloha.load_service
        ' Val then CInt, with halves rounded to even: "2.5" is sent as 2.
        AlohaService.setSPSTc(CInt(Val(ShoreTC.Text)))
        SetShoreTCCancel_Click(sender, e)
    End Sub
#End Region

End Class
