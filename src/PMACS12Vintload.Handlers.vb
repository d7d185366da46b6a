' Runs a settings form for seven internal 12 V loads, indexed 0 to 6. Each load has a label, a
' status control, a switch label and a hidden configuration panel. Clicking a load or its label
' shows only that load's panel and sets activeFlag, and Close hides the panel again and clears the
' flag. Send and the switch labels pass the load's path and requested state to Initialization.
' DefInstance keeps one shared form and builds a new one when none exists or the last one was
' disposed.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents LoadID12Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Switch12 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public Shared Property DefInstance() As PMACS12Vintload
		Get
			' A disposed form is replaced rather than reused, and m_InitializingDefInstance is
			' true only while the constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACS12Vintload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	Private Sub PMACS12Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim n As Short
		
		' Login type 2 gets a read-only view, with all seven loads, their labels, their switches
		' and the Defaults menu disabled.
		If LoginType = 2 Then
			For n = 0 To 6
				LabelIntLoad12(n).Enabled = False
				IntLoad12(n).Enabled = False
				Switch12(n).Enabled = False
			Next n
			mnuDefault.Enabled = False
		End If
		
		' ConE turns lime if either MV converter reports status 1, and red otherwise.
		If (MVConverters(0).ConverterStatus = 1) Or (MVConverters(1).ConverterStatus = 1) Then
			ConE.ForeColor = System.Drawing.Color.Lime
		Else
			ConE.ForeColor = System.Drawing.Color.Red
		End If
		
	End Sub
	
	Private Sub IntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12.DoubleClick, IntLoad12.Click
		Dim Index As Short = IntLoad12.GetIndex(eventSender)
		Dim n As Short
		
		activeFlag = True
		' Hiding every panel first leaves at most one configuration panel open at a time.
		For n = 0 To 6
			IntLoad12Config(n).Visible = False
		Next n
		IntLoad12Config(Index).Visible = True
		LoadID12Int(Index).Focus()
	End Sub
	
	Private Sub LabelIntLoad12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad12.DoubleClick, LabelIntLoad12.Click
		Dim Index As Short = LabelIntLoad12.GetIndex(eventSender)
		Dim n As Short
		
		activeFlag = True
		For n = 0 To 6
			IntLoad12Config(n).Visible = False
		Next n
		IntLoad12Config(Index).Visible = True
		LoadID12Int(Index).Focus()
	End Sub
	
    Private Sub IntLoad12Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Close.Click
        Dim Index As Short = IntLoad12Close.GetIndex(eventSender)
       
        IntLoad12Config(Index).Visible = False
        activeFlag = False
       
    End Sub

    ' 12 V loads are /1/internal/(index+3). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad12Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad12Send.Click
        Dim Index As Short = IntLoad12Send.GetIndex(eventSender)
        ' Index 2 gives the path /1/internal/5, and Val turns non-numeric limit text into 0.
        Initialization.SetLoadState("/1/internal/" & (Index + 3), IIf(IntLoad12SwitchClose(Index).Checked, 1, 0), LoadID12Int(Index).Text, Val(Int12ILimit(Index).Text))
        ' Calling the Close handler hides the panel and clears activeFlag once the values are
        ' sent.
        IntLoad12Close_Click(IntLoad12Close(Index), eventArgs)
    End Sub

    Private Sub Switch12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Switch12.Click, Switch12.DoubleClick
        Dim Index As Short = Switch12.GetIndex(eventSender)
        ' The switch toggles the load, asking for state 0 when Load12S is true and 1 otherwise.
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 3), IIf(IntLoads12(Index).Load12S, 0, 1))
    End Sub

    Private Sub mnuDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefault.Click
        Initialization.DefaultData(4)
    End Sub
	
End Class
