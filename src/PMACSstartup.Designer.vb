Option Strict Off
Option Explicit On
Partial Class PMACSstartup
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuMain As System.Windows.Forms.MenuItem
	Friend WithEvents mnuShore As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuExtLoad As System.Windows.Forms.MenuItem
	Friend WithEvents mnuEvents As System.Windows.Forms.MenuItem
	Friend WithEvents mnuIntLoad As System.Windows.Forms.MenuItem
	Public MainMenu1 As System.Windows.Forms.MainMenu
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PMACSstartup))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuMain = New System.Windows.Forms.MenuItem
        Me.mnuShore = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuExtLoad = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad = New System.Windows.Forms.MenuItem
        Me.mnuEvents = New System.Windows.Forms.MenuItem
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain, Me.mnuShore, Me.MenuItem2, Me.mnuEvents})
        Me.MenuItem1.Text = "Open"
        Me.mnuMain.Index = 0
        Me.mnuMain.Text = "PMACS Main Window"
        Me.mnuShore.Index = 1
        Me.mnuShore.Text = "PMACS Shore Station"
        Me.MenuItem2.Index = 2
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExtLoad, Me.mnuIntLoad})
        Me.MenuItem2.Text = "PMACS Science Node"
        Me.mnuExtLoad.Index = 0
        Me.mnuExtLoad.Text = "PMACS External Load"
        Me.mnuIntLoad.Index = 1
        Me.mnuIntLoad.Text = "PMACS Internal Load"
        Me.mnuEvents.Index = 3
        Me.mnuEvents.Text = "PMACS Events Log"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(968, 542)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 49)
        Me.Menu = Me.MainMenu1
        Me.Name = "PMACSstartup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "PMACS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub
#End Region

End Class
