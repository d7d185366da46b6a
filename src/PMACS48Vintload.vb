' Keeps a shared default instance of this form for VB6-style access. The constructor stores the
' first instance as that default, then builds its controls and shows the PMACSstartup default
' instance. Dispose releases the designer's component container before the base form cleans up.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first instance can become the default; any later instance leaves the stored one
		' unchanged.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the reflection check is swallowed, such as EntryPoint being
				' Nothing when the assembly has no entry point, so the instance just isn't made
				' the default.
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
		' Runs after InitializeComponent, so creating this form also shows the startup form.
		PMACSstartup.DefInstance.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The container is disposed only on an explicit Dispose call, but the base cleanup runs in
		' both cases.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Int48VBusPower As System.Windows.Forms.Label
	Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents GotIntLoadDataDisplay As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu
#End Region 
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As PMACS48Vintload
	Private Shared m_InitializingDefInstance As Boolean
#End Region 
End Class
