' Shows a message window inside the application's MDI parent and resets shared message state when
' the user dismisses it. A shared default instance lets other code reach one live copy through
' DefInstance, which recreates it after disposal. Closing through OK, Escape or Enter, or any
' other path sets MessageCount to zero and sets the first-event flags back to True. The checkbox
' copies its state into MessageBottom.
Imports Microsoft.Win32.Registry

Partial Friend Class MyMsgBoxForm
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As MyMsgBoxForm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As MyMsgBoxForm
		Get
			' Creates a new instance when none exists or the previous one was disposed;
			' m_InitializingDefInstance tells the constructor that this object is becoming the
			' default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New MyMsgBoxForm()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As MyMsgBoxForm)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first instance claims the default slot, either because DefInstance is building
		' it or because this form type declares the entry point; reflection errors are ignored.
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
		' Each construction makes the form an MDI child of PMACSstartup's default instance and
		' shows that parent.
		Me.MdiParent = PMACSstartup.DefInstance
		PMACSstartup.DefInstance.Show()
	End Sub
#End Region

    Private Sub CommandOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOk.Click
        MyMsgBoxForm.DefInstance.Close()
        ' When the form is open, Close also raises Closing, whose handler repeats these resets and
        ' also resets the PSC flags.
        MessageCount = 0
        FirstEventFlagNPC = True
        FirstEventFlagNPCState = True
        FirstEventFlagExtLoad = True
        FirstEventFlagIntLoad = True
        FirstEventFlagBus = True
        FirstEventFlagSensor = True
        FirstEventFlagMV = True
        FirstEventFlagShore = True
        FirstEventFlagGF400 = True
        FirstEventFlagGF48 = True
        FirstEventFlagGF400Com = True
        FirstEventFlagGF48Com = True
        FirstEventFlagGFUnknown = True
        FirstEventFlagGF = True
    End Sub

    Private Sub CommandOk_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CommandOk.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Codes 27 and 13 are Escape and Enter; only they close the form, but the flag resets
        ' below run for every key pressed on the button.
        If KeyAscii = 27 Or KeyAscii = 13 Then
            MyMsgBoxForm.DefInstance.Close()
            MessageCount = 0
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        FirstEventFlagNPC = True
        FirstEventFlagNPCState = True
        FirstEventFlagExtLoad = True
        FirstEventFlagIntLoad = True
        FirstEventFlagBus = True
        FirstEventFlagSensor = True
        FirstEventFlagMV = True
        FirstEventFlagShore = True
        FirstEventFlagGF400 = True
        FirstEventFlagGF48 = True
        FirstEventFlagGF400Com = True
        FirstEventFlagGF48Com = True
        FirstEventFlagGFUnknown = True
        FirstEventFlagGF = True
    End Sub

    Private Sub CheckBoxAutoBottom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoBottom.CheckedChanged
        If CheckBoxAutoBottom.Checked = True Then
            MessageBottom = True
        Else : MessageBottom = False
        End If
    End Sub


    Private Sub MyMsgBoxForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Runs for every close path, including the window's close box, so state is reset even when
        ' OK is not used.
        MessageCount = 0
        FirstEventFlagNPC = True
        FirstEventFlagNPCState = True
        FirstEventFlagPSC = True
        FirstEventFlagPSCState = True
        FirstEventFlagExtLoad = True
        FirstEventFlagIntLoad = True
        FirstEventFlagBus = True
        FirstEventFlagSensor = True
        FirstEventFlagMV = True
        FirstEventFlagShore = True
        FirstEventFlagGF400 = True
        FirstEventFlagGF48 = True
        FirstEventFlagGF400Com = True
        FirstEventFlagGF48Com = True
        FirstEventFlagGFUnknown = True
        FirstEventFlagGF = True
    End Sub
End Class
