' Handles events for a form that shows eight external loads, each with a 400 side and a 48 side
' that both carry a switch tile and a deadface tile. Clicking a load's name or tile opens that
' load's configuration panel, hides the other seven, and sets the shared Variables.activeFlag;
' Close, Send and a click on the form background clear the flag again. Every state change goes
' through Initialization, keyed by a path of the form "/1/external/<n>/v400" or "/v48", where n is
' the one-based load number. Menu and label clicks open other forms through their DefInstance.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class PMACSextload
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Builds a new form on first use and again after the last one was disposed, so callers always
	''' get a live instance. m_InitializingDefInstance stays True only while the constructor runs.
	''' </summary>
	Public Shared Property DefInstance() As PMACSextload
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSextload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSextload)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

	Private Sub PMACSextload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Click
		Dim a As Short
		
		' Clicking the form background hides all eight configuration panels and, as their Cancel
		' does, clears activeFlag.
		For a = 0 To 7
			LoadConfig(a).Visible = False
		Next a
		Variables.activeFlag = False
		
	End Sub
	
	Private Sub PMACSextload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim temp As Short
		' With LoginType 2, the name, tile and label controls of all eight loads are disabled, as
		' is the defaults menu, so none of the handlers below can be reached from them.
		If Variables.LoginType = 2 Then
			For temp = 0 To 7
				LabelLoad(temp).Enabled = False
				Load_Renamed(temp).Enabled = False
				Load_400Switch(temp).Enabled = False
				Load_400Deadface(temp).Enabled = False
				Load_48Switch(temp).Enabled = False
				Load_48Deadface(temp).Enabled = False
			Next temp
mnuDefault.Enabled = False
		End If
' The ConC caption turns lime when either of the first two MV converters reports status 1, and red
' otherwise.
If (Variables.MVConverters(0).ConverterStatus = 1) Or (Variables.MVConverters(1).ConverterStatus = 1) Then
    ConC.ForeColor = System.Drawing.Color.Lime
Else
    ConC.ForeColor = System.Drawing.Color.Red
End If
	End Sub
	
	Private Sub Load_Renamed_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_Renamed.Click, Load_Renamed.DoubleClick
' Index is the position of the clicked element in the control array. For example, the third load
' gives Index 2, which opens LoadConfig(2).
Dim Index As Integer = Load_Renamed.GetIndex(eventSender)
		Dim a As Short
		Variables.activeFlag = True
		
		For a = 0 To 7
			LoadConfig(a).Visible = False
		Next a
		
		' Because all eight panels were hidden first, at most one configuration panel is visible
		' at a time. Focus lands on the 400-side name box.
		LoadConfig(Index).Visible = True
		LoadID400(Index).Focus()
	End Sub
	
	Private Sub LabelLoad_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelLoad.Click, LabelLoad.DoubleClick
Dim Index As Integer = LabelLoad.GetIndex(eventSender)
		Dim b As Short
		Variables.activeFlag = True
		For b = 0 To 7
			LoadConfig(b).Visible = False
		Next b
		LoadConfig(Index).Visible = True
		LoadID400(Index).Focus()
	End Sub
	
	Private Sub LoadClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadClose.Click
Dim Index As Integer = LoadClose.GetIndex(eventSender)
		LoadConfig(Index).Visible = False
		Variables.activeFlag = False
	End Sub

	''' <summary>
	''' Sends both sides of the load from its configuration box: name, current limit (A on screen,
	''' mA on the wire) and the state its radios choose, deadface open -1, switch closed 1, else 0.
	''' </summary>
	Private Sub LoadSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadSend.Click
		Dim Index As Integer = LoadSend.GetIndex(eventSender)
		' The path uses Index + 1, so Index 0 sends to "/1/external/1/v400". Val reads the leading
		' number of the limit text and gives 0 when the text has none.
		Initialization.SetLoadState("/1/external/" & (Index + 1) & "/v400", ChosenState(LoadDeadfaceOpen_400(Index).Checked, LoadSwitchClose_400(Index).Checked), LoadID400(Index).Text, Val(LoadILimit400(Index).Text))
		Initialization.SetLoadState("/1/external/" & (Index + 1) & "/v48", ChosenState(LoadDeadfaceOpen_48(Index).Checked, LoadSwitchClose_48(Index).Checked), LoadID48(Index).Text, Val(LoadILimit48(Index).Text))
		' Calling the Close handler reuses its hide-and-clear-flag steps, so a send always ends
		' with the panel closed and activeFlag False.
		LoadClose_Click(LoadClose(Index), eventArgs)
	End Sub

	Private Function ChosenState(ByVal DeadfaceOpen As Boolean, ByVal SwitchClosed As Boolean) As Integer
		' Deadface is tested first, so when both radios are checked the deadface state -1 wins.
		If DeadfaceOpen Then Return -1
		If SwitchClosed Then Return 1
		Return 0
	End Function

	' A switch tile moves its side between 1 and 0, a deadface tile between -1 and 0.
	Private Sub Load_400Switch_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_400Switch.Click, Load_400Switch.DoubleClick
		Dim Index As Integer = Load_400Switch.GetIndex(eventSender)
		' Toggles the 400 side: a current state of 1 sends 0, and any other state (0 or -1) sends
		' 1. For example, clicking while the deadface is open moves the state from -1 to 1. Unlike
		' Send, this path goes through ConfirmAndSetLoadState.
		Initialization.ConfirmAndSetLoadState("/1/external/" & (Index + 1) & "/v400", IIf(Variables.Loads(Index).LoadState400 = 1, 0, 1))
	End Sub

	Private Sub Load_48Switch_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_48Switch.Click, Load_48Switch.DoubleClick
		Dim Index As Integer = Load_48Switch.GetIndex(eventSender)
		' Applies the same 1/0 toggle to the 48 side, based on LoadState48.
		Initialization.ConfirmAndSetLoadState("/1/external/" & (Index + 1) & "/v48", IIf(Variables.Loads(Index).LoadState48 = 1, 0, 1))
	End Sub

	Private Sub Load_400Deadface_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_400Deadface.Click, Load_400Deadface.DoubleClick
		Dim Index As Integer = Load_400Deadface.GetIndex(eventSender)
		' A state of -1 sends 0, and any other state sends -1. A closed switch (1) therefore goes
		' straight to the deadface state.
		Initialization.ConfirmAndSetLoadState("/1/external/" & (Index + 1) & "/v400", IIf(Variables.Loads(Index).LoadState400 = -1, 0, -1))
	End Sub

	Private Sub Load_48Deadface_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_48Deadface.Click, Load_48Deadface.DoubleClick
		Dim Index As Integer = Load_48Deadface.GetIndex(eventSender)
		' Applies the same -1/0 toggle to the 48 side.
		Initialization.ConfirmAndSetLoadState("/1/external/" & (Index + 1) & "/v48", IIf(Variables.Loads(Index).LoadState48 = -1, 0, -1))
	End Sub

	Private Sub mnuDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefault.Click
		' This item is disabled under LoginType 2 by the Load handler.
		Initialization.DefaultData(1)
	End Sub
	
	Private Sub MVConverterA_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		PMACSmvconverter.DefInstance.Show()
		
	End Sub
	
	Private Sub MVConverterB_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		PMACSmvconverter.DefInstance.Show()
	End Sub
    Private Sub mnuAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlarm.Click
        ' GetUpperBound(0) is the screen count minus one, so 0 means a single monitor and the
        ' alarm form is shown where it would normally appear. With more monitors, the form is
        ' detached from any MDI parent, shown, and then set to 1280 by 1023 at Left 1281, Top 1.
        ' WindowState is set to Normal so that these bounds take effect.
        Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
        Dim LastScreen As Integer = screens.GetUpperBound(0)
        If LastScreen = 0 Then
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

    ''' <summary>
    ''' The Shape2 click, the MVConverterA click and the menu item all share this handler, and it
    ''' uses the same screen-count placement as the alarm form.
    ''' </summary>
    Private Sub mnuMVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shape2.Click, MVConverterA.Click, mnuMVA.Click
        Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
        Dim LastScreen As Integer = screens.GetUpperBound(0)
        If LastScreen = 0 Then
            PMACSmvconverter.DefInstance.Show()
        Else
            PMACSmvconverter.DefInstance.MdiParent = Nothing
            PMACSmvconverter.DefInstance.Show()
            PMACSmvconverter.DefInstance.Top = 1
            PMACSmvconverter.DefInstance.Width = 1280
            PMACSmvconverter.DefInstance.Height = 1023
            PMACSmvconverter.DefInstance.WindowState = FormWindowState.Normal
            PMACSmvconverter.DefInstance.Left = 1281
        End If
    End Sub

    ''' <summary>
    ''' Both ILC labels and the internal-load menu open the same form, with the same placement rule.
    ''' </summary>
    Private Sub ILC_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ILC_Label1.Click, ILC_Label.Click, mnuIntLoad.Click
        Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
        Dim LastScreen As Integer = screens.GetUpperBound(0)
        If LastScreen = 0 Then
            PMACSintload.DefInstance.Show()
        Else
            PMACSintload.DefInstance.MdiParent = Nothing
            PMACSintload.DefInstance.Show()
            PMACSintload.DefInstance.Top = 1
            PMACSintload.DefInstance.Width = 1280
            PMACSintload.DefInstance.Height = 1023
            PMACSintload.DefInstance.WindowState = FormWindowState.Normal
            PMACSintload.DefInstance.Left = 1281
        End If
    End Sub

    Private Sub ShoreStation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShoreStation.Click
        Dim screens() As System.Windows.Forms.Screen = System.Windows.Forms.Screen.AllScreens
        Dim LastScreen As Integer = screens.GetUpperBound(0)
        If LastScreen = 0 Then
            PMACSshore.DefInstance.Show()
        Else
            ' Unlike the other forms, the shore form is given a height of 900 and its Top is left
            ' unchanged.
            PMACSshore.DefInstance.MdiParent = Nothing
            PMACSshore.DefInstance.Show()
            PMACSshore.DefInstance.Width = 1280
            PMACSshore.DefInstance.Height = 900
            PMACSshore.DefInstance.WindowState = FormWindowState.Normal
            PMACSshore.DefInstance.Left = 1281
        End If
    End Sub
End Class
