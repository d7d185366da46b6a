' Event handlers for a form that controls seven internal 48 V loads, indexed 0 to 6 across
' parallel control arrays. Clicking a group's button or label hides every group panel, shows that
' group's panel and sets activeFlag. The panel's Send passes the switch radio, name box and limit
' to Initialization.SetLoadState at path /1/internal/(index+10), then closes the panel through the
' close handler. Switch buttons toggle a load through ConfirmAndSetLoadState, using the state held
' in IntLoads48.
Option Strict Off
Option Explicit On
Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form

	Public Shared Property DefInstance() As PMACS48Vintload
		Get
			' Builds a new shared form when none exists or the previous one was closed and
			' disposed. m_InitializingDefInstance stays True only while the constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACS48Vintload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACS48Vintload)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub IntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48.DoubleClick, IntLoad48.Click
		Dim Index As Short = IntLoad48.GetIndex(eventSender)
		activeFlag = True 'sets that now active.cog form is loaded
		Dim cogGroupView48vintload As Short
		
		' Hides all seven panels first, so only the clicked group's panel ends up visible.
		For cogGroupView48vintload = 0 To 6
			IntLoad48Config(cogGroupView48vintload).Visible = False
		Next 
		
		'Code to load invidual group control form
		IntLoad48Config(Index).Visible = True
		LoadID48Int(Index).Focus() 'Focus on first load in group
		
	End Sub
	
	
	Private Sub IntLoad48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Close.Click
		Dim Index As Short = IntLoad48Close.GetIndex(eventSender)
		IntLoad48Config(Index).Visible = False 'Turns off group control form
		activeFlag = False
	End Sub

    ' 48 V loads are /1/internal/(index+10). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Send.Click
        Dim Index As Short = IntLoad48Send.GetIndex(eventSender)
        ' For example, index 3 targets "/1/internal/13". The state is 1 only when the Close radio
        ' is checked. Val turns a non-numeric limit into 0.
        Initialization.SetLoadState("/1/internal/" & (Index + 10), IIf(IntLoad48SwitchClose(Index).Checked, 1, 0), LoadID48Int(Index).Text, Val(Int48ILimit(Index).Text))
        ' Calls the close handler with the same index, so the panel hides and activeFlag clears
        ' after every send.
        IntLoad48Close_Click(IntLoad48Close(Index), eventArgs)
    End Sub

    Private Sub Switch48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch48.Click, Switch48.DoubleClick
        Dim Index As Short = Switch48.GetIndex(eventSender)
        ' Requests the opposite of the stored state: a load whose Load48S is True is asked to go
        ' to 0.
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 10), IIf(IntLoads48(Index).Load48S, 0, 1))
    End Sub

    Private Sub mnuDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefault.Click
        Initialization.DefaultData(5)
    End Sub
	
	Private Sub LabelIntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad48.DoubleClick, LabelIntLoad48.Click
		Dim Index As Short = LabelIntLoad48.GetIndex(eventSender)
		activeFlag = True 'sets that now active.cog form is loaded
		Dim cogGroupView48vintload As Short
		
		' Has the same effect as the button handler, so clicking the label or the button gives the
		' same result.
		For cogGroupView48vintload = 0 To 6
			IntLoad48Config(cogGroupView48vintload).Visible = False
		Next 
		
		'Code to load invidual group control form
		IntLoad48Config(Index).Visible = True
		LoadID48Int(Index).Focus() 'Focus on first load in group
		
	End Sub
	 
	Private Sub PMACS48Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim cogGroupView48vintload As Short
		'Prevents unauthorised access.
		If LoginType = 2 Then
			' With LoginType 2, every group button, label and switch is disabled, so none of the
			' click handlers can fire.
			For cogGroupView48vintload = 0 To 6
				LabelIntLoad48(cogGroupView48vintload).Enabled = False
				IntLoad48(cogGroupView48vintload).Enabled = False
				Switch48(cogGroupView48vintload).Enabled = False
			Next 
            mnuDefault.Enabled = False
		End If
		'Changes converter status LED
		If (MVConverters(0).ConverterStatus = 1) Or (MVConverters(1).ConverterStatus = 1) Then
			ConD.ForeColor = System.Drawing.Color.Lime
		Else
			ConD.ForeColor = System.Drawing.Color.Red
		End If
		
	End Sub
End Class
