' Runs a form of internal loads in three banks: seven 48 V, seven 12 V and two 5 V, each with a
' clickable icon and label, a switch control and a pop-up config panel. Clicking an icon or label
' hides every config panel, opens that load's panel and sets the shared activeFlag until the panel
' is closed or sent. Send, or Enter in the panel, passes the panel's values to
' Initialization.SetLoadState under an /1/internal path. Switch clicks toggle the stored state
' through Initialization.ConfirmAndSetLoadState, and menu items reset data or open companion
' forms. On load, a LoginType of 2 disables every load control.
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	''' <summary>
	''' Creates the shared form instance only when needed and builds a new one once the old one is
	''' disposed, so the getter never hands back a disposed form; the setter lets other code replace
	''' or clear it.
	''' </summary>
	Public Shared Property DefInstance() As PMACSintload
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' Raised only around the constructor call, so it reads True exactly while the
				' default instance is being built.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSintload
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub IntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48.DoubleClick, IntLoad48.Click
		' GetIndex gives the position of the clicked icon in its control array; the same index
		' selects its panel and name box.
		Dim Index As Short = IntLoad48.GetIndex(eventSender)
		Dim i As Short
		' Stays True while a config panel is open; each Close handler clears it.
		activeFlag = True
		For i = 0 To 6
			IntLoad48Config(i).Visible = False
			IntLoad12Config(i).Visible = False
			' The 5 V bank has only two panels, so they are hidden once, on the pass where i is 2,
			' rather than on each of the seven passes.
			If i = 2 Then
				IntLoad5Config(0).Visible = False
				IntLoad5Config(1).Visible = False
			End If
		Next i
		' Only the chosen panel is left visible, so at most one panel from any bank shows at a
		' time; focus goes to its name box so typing starts there.
		IntLoad48Config(Index).Visible = True
		LoadID48Int(Index).Focus()

	End Sub

    ''' <summary>
    ''' Label counterpart of the icon handler: the label at the same index opens the same 48 V
    ''' panel.
    ''' </summary>
    Private Sub LabelIntLoad48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad48.DoubleClick, LabelIntLoad48.Click
        Dim Index As Short = Me.LabelIntLoad48.GetIndex(eventSender)
        Dim i As Short

        activeFlag = True

        For i = 0 To 6
            Me.IntLoad48Config.Item(i).Visible = False
            Me.IntLoad12Config.Item(i).Visible = False
            If i = 2 Then
                Me.IntLoad5Config.Item(0).Visible = False
                Me.IntLoad5Config.Item(1).Visible = False
            End If
        Next i
        Me.IntLoad48Config.Item(Index).Visible = True
        Me.LoadID48Int.Item(Index).Focus()

    End Sub

    ''' <summary>
    ''' Hides only this panel and clears activeFlag; Send calls it too, so sending also closes the
    ''' panel.
    ''' </summary>
    Private Sub IntLoad48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Close.Click
        Dim Index As Short = Me.IntLoad48Close.GetIndex(eventSender)
        Me.IntLoad48Config.Item(Index).Visible = False
        activeFlag = False
    End Sub

    ''' <summary>
    ''' Clears all seven 48 V and 12 V panels and both 5 V panels before showing the chosen 12 V
    ''' panel.
    ''' </summary>
    Private Sub IntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12.DoubleClick, IntLoad12.Click
        Dim Index As Short = Me.IntLoad12.GetIndex(eventSender)
        Dim i As Short
        activeFlag = True
        For i = 0 To 6
            Me.IntLoad12Config.Item(i).Visible = False
            Me.IntLoad48Config.Item(i).Visible = False
        Next i
        For i = 0 To 1
            Me.IntLoad5Config.Item(i).Visible = False
        Next i
        Me.IntLoad12Config.Item(Index).Visible = True
        Me.LoadID12Int.Item(Index).Focus()

    End Sub

    ''' <summary>
    ''' Label counterpart for the 12 V bank, opening the same panel as the icon at that index.
    ''' </summary>
    Private Sub LabelIntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad12.DoubleClick, LabelIntLoad12.Click
        Dim Index As Short = Me.LabelIntLoad12.GetIndex(eventSender)
        Dim i As Short
        activeFlag = True
        For i = 0 To 6
            Me.IntLoad12Config.Item(i).Visible = False
            Me.IntLoad48Config.Item(i).Visible = False
        Next i
        For i = 0 To 1
            Me.IntLoad5Config.Item(i).Visible = False
        Next i
        Me.IntLoad12Config.Item(Index).Visible = True
        Me.LoadID12Int.Item(Index).Focus()

    End Sub

    ''' <summary>
    ''' Hides this 12 V panel and clears activeFlag.
    ''' </summary>
    Private Sub IntLoad12Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Close.Click
        Dim Index As Short = Me.IntLoad12Close.GetIndex(eventSender)
        Me.IntLoad12Config.Item(Index).Visible = False
        activeFlag = False
    End Sub

    ''' <summary>
    ''' Clears both 5 V panels and all fourteen 48 V and 12 V panels, then shows the chosen 5 V
    ''' panel.
    ''' </summary>
    Private Sub IntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5.DoubleClick, IntLoad5.Click
        Dim Index As Short = Me.IntLoad5.GetIndex(eventSender)
        Dim i As Short
        activeFlag = True

        For i = 0 To 1
            Me.IntLoad5Config.Item(i).Visible = False
        Next i
        For i = 0 To 6
            Me.IntLoad48Config.Item(i).Visible = False
            Me.IntLoad12Config.Item(i).Visible = False
        Next i
        Me.IntLoad5Config.Item(Index).Visible = True
        Me.LoadID5Int.Item(Index).Focus()


    End Sub

    ''' <summary>
    ''' Label counterpart for the 5 V bank.
    ''' </summary>
    Private Sub LabelIntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad5.DoubleClick, LabelIntLoad5.Click
        Dim Index As Short = Me.LabelIntLoad5.GetIndex(eventSender)
        Dim i As Short
        activeFlag = True

        For i = 0 To 1
            Me.IntLoad5Config.Item(i).Visible = False
        Next i
        For i = 0 To 6
            Me.IntLoad48Config.Item(i).Visible = False
            Me.IntLoad12Config.Item(i).Visible = False
        Next i
        Me.IntLoad5Config.Item(Index).Visible = True
        Me.LoadID5Int.Item(Index).Focus()


    End Sub


    ''' <summary>
    ''' Hides this 5 V panel and clears activeFlag.
    ''' </summary>
    Private Sub IntLoad5Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5Close.Click
        Dim Index As Short = Me.IntLoad5Close.GetIndex(eventSender)
        Me.IntLoad5Config.Item(Index).Visible = False
        activeFlag = False
    End Sub

    ' 48 V loads are /1/internal/(index+10). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad48Send.Click
        Dim Index As Short = IntLoad48Send.GetIndex(eventSender)
        ' Index 0 to 6 becomes 10 to 16, so index 2 writes /1/internal/12. State is 1 when the
        ' close radio is checked, else 0. Val reads a leading number, so "2.5A" gives 2.5, and
        ' empty or non-numeric text gives 0.
        Initialization.SetLoadState("/1/internal/" & (Index + 10), IIf(IntLoad48SwitchClose(Index).Checked, 1, 0), LoadID48Int(Index).Text, Val(Int48ILimit(Index).Text))
        ' Going through the Close handler hides the panel and clears activeFlag just as a Close
        ' click would.
        IntLoad48Close_Click(IntLoad48Close(Index), eventArgs)
    End Sub

    Private Sub Switch48_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch48.Click, Switch48.DoubleClick
        Dim Index As Short = Switch48.GetIndex(eventSender)
        ' Toggles from the stored state, not the control: a Load48S of True sends 0 and False
        ' sends 1.
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 10), IIf(IntLoads48(Index).Load48S, 0, 1))
    End Sub

    ' Enter in a box's limit or name sends that box, as its Send button does.
    Private Sub Int48ILimit_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Int48ILimit.KeyPress, LoadID48Int.KeyPress
        If eventArgs.KeyChar = ChrW(13) Then
            ' The index comes from the parent config panel, so the limit box and the name box of
            ' one panel both resolve to that panel's Send button.
            Dim Index As Short = IntLoad48Config.GetIndex(CType(eventSender, Control).Parent)
            IntLoad48Send_Click(IntLoad48Send(Index), eventArgs)
        End If
    End Sub

    ' 12 V loads are /1/internal/(index+3). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad12Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Send.Click
        Dim Index As Short = IntLoad12Send.GetIndex(eventSender)
        ' Index 0 writes /1/internal/3 and index 6 writes /1/internal/9, leaving no overlap with
        ' the 48 V paths 10 to 16.
        Initialization.SetLoadState("/1/internal/" & (Index + 3), IIf(IntLoad12SwitchClose(Index).Checked, 1, 0), LoadID12Int(Index).Text, Val(Int12ILimit(Index).Text))
        IntLoad12Close_Click(IntLoad12Close(Index), eventArgs)
    End Sub

    Private Sub Switch12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch12.Click, Switch12.DoubleClick
        Dim Index As Short = Switch12.GetIndex(eventSender)
        ' Sends the opposite of the stored Load12S: True gives 0, False gives 1.
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 3), IIf(IntLoads12(Index).Load12S, 0, 1))
    End Sub

    ' Enter in a box's limit or name sends that box, as its Send button does.
    Private Sub Int12ILimit_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Int12ILimit.KeyPress, LoadID12Int.KeyPress
        If eventArgs.KeyChar = ChrW(13) Then
            ' Index taken from the parent panel, as in the 48 V Enter handler.
            Dim Index As Short = IntLoad12Config.GetIndex(CType(eventSender, Control).Parent)
            IntLoad12Send_Click(IntLoad12Send(Index), eventArgs)
        End If
    End Sub

    ' 5 V loads are /1/internal/(index+1). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad5Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5Send.Click
        Dim Index As Short = IntLoad5Send.GetIndex(eventSender)
        ' Index 0 writes /1/internal/1 and index 1 writes /1/internal/2, below the 12 V range that
        ' starts at 3.
        Initialization.SetLoadState("/1/internal/" & (Index + 1), IIf(IntLoad5SwitchClose(Index).Checked, 1, 0), LoadID5Int(Index).Text, Val(Int5ILimit(Index).Text))
        IntLoad5Close_Click(IntLoad5Close(Index), eventArgs)
    End Sub

    Private Sub Switch5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch5.Click, Switch5.DoubleClick
        Dim Index As Short = Switch5.GetIndex(eventSender)
        ' Sends the opposite of the stored Load5S.
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 1), IIf(IntLoads5(Index).Load5S, 0, 1))
    End Sub

    ' Enter in a box's limit or name sends that box, as its Send button does.
    Private Sub Int5ILimit_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Int5ILimit.KeyPress, LoadID5Int.KeyPress
        If eventArgs.KeyChar = ChrW(13) Then
            Dim Index As Short = IntLoad5Config.GetIndex(CType(eventSender, Control).Parent)
            IntLoad5Send_Click(IntLoad5Send(Index), eventArgs)
        End If
    End Sub

    Private Sub mnuDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefault.Click
        ' Each of these three menu items passes one fixed code to Initialization.DefaultData (2, 4
        ' or 5), and that code alone selects the case DefaultData runs.
        Initialization.DefaultData(2)
    End Sub

    Private Sub mnuDisconnect12V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDisconnect12V.Click
        Initialization.DefaultData(4)
    End Sub

    Private Sub mnuDisconnect48V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDisconnect48V.Click
        Initialization.DefaultData(5)
    End Sub

    Private Sub mnuIntLoad48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad48.Click

        Dim screenNum As Screen()
        screenNum = Screen.AllScreens
        Dim ubound_screenNum As Integer
        ' GetUpperBound(0) is the screen count minus one, so 0 means one monitor, and the form
        ' opens with its default placement.
        ubound_screenNum = screenNum.GetUpperBound(0)
        If ubound_screenNum = 0 Then
            PMACS48Vintload.DefInstance.Show()
        Else

            ' An MDI child is confined to its parent window, so the link is cleared before the
            ' form is moved elsewhere.
            PMACS48Vintload.DefInstance.MdiParent = Nothing
            PMACS48Vintload.DefInstance.Show()
            ' Left 1281 with a 1280 by 1023 size places the form just right of a 1280-pixel-wide
            ' area, which lands it on a second monitor to the right of a primary of that width.
            ' Normal state keeps it from staying maximized or minimized over those bounds.
            PMACS48Vintload.DefInstance.Top = 1
            PMACS48Vintload.DefInstance.Width = 1280
            PMACS48Vintload.DefInstance.Height = 1023
            PMACS48Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS48Vintload.DefInstance.Left = 1281
        End If

    End Sub

    Private Sub mnuIntLoad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad5.Click

        Dim screenNum As Screen()
        ' Same placement as the 48 V menu item, for the 5 V form.
        screenNum = Screen.AllScreens
        Dim ubound_screenNum As Integer
        ubound_screenNum = screenNum.GetUpperBound(0)
        If ubound_screenNum = 0 Then
            PMACS5Vintload.DefInstance.Show()
        Else

            PMACS5Vintload.DefInstance.MdiParent = Nothing
            PMACS5Vintload.DefInstance.Show()
            PMACS5Vintload.DefInstance.Top = 1
            PMACS5Vintload.DefInstance.Width = 1280
            PMACS5Vintload.DefInstance.Height = 1023
            PMACS5Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS5Vintload.DefInstance.Left = 1281
        End If


    End Sub

    Private Sub mnuIntLoad12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIntLoad12.Click

        ' Same placement again, for the 12 V form.
        Dim screenNum As Screen()
        screenNum = Screen.AllScreens
        Dim ubound_screenNum As Integer
        ubound_screenNum = screenNum.GetUpperBound(0)
        If ubound_screenNum = 0 Then
            PMACS12Vintload.DefInstance.Show()
        Else

            PMACS12Vintload.DefInstance.MdiParent = Nothing
            PMACS12Vintload.DefInstance.Show()
            PMACS12Vintload.DefInstance.Top = 1
            PMACS12Vintload.DefInstance.Width = 1280
            PMACS12Vintload.DefInstance.Height = 1023
            PMACS12Vintload.DefInstance.WindowState = FormWindowState.Normal
            PMACS12Vintload.DefInstance.Left = 1281
        End If

    End Sub

    Private Sub mnuAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlarm.Click

        ' Same placement again, for the alarm form.
        Dim screenNum As Screen()
        screenNum = Screen.AllScreens
        Dim ubound_screenNum As Integer
        ubound_screenNum = screenNum.GetUpperBound(0)
        If ubound_screenNum = 0 Then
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

    Private Sub PMACSintload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' PMACSlogin.PasswordValidation sets LoginType to 2 for the remote account. This disables
        ' every icon, label and switch in all three banks and the Disconnect menu, so panels
        ' cannot be opened and loads cannot be toggled.
        If LoginType = 2 Then
            For i = 0 To 6
                Me.LabelIntLoad12(i).Enabled = False
                Me.IntLoad12(i).Enabled = False
                Me.Switch12(i).Enabled = False
                Me.LabelIntLoad48(i).Enabled = False
                Me.IntLoad48(i).Enabled = False
                Me.Switch48(i).Enabled = False

            Next
            For i = 0 To 1
                Me.LabelIntLoad5(i).Enabled = False
                Me.IntLoad5(i).Enabled = False
                Me.Switch5(i).Enabled = False
            Next
            Me.mnuDisconnect.Enabled = False
        End If
    End Sub

End Class
