' Declares the controls of a Windows Forms window (labels, a group box, menu items and a tooltip),
' each kept in a field, plus two Shared fields that all instances of the form hold in common.
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive the controls' events,
    ''' and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents mnuDefault As System.Windows.Forms.MenuItem
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mnuDisconnect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisconnect12V As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDisconnect48V As System.Windows.Forms.MenuItem
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Public, unlike the other fields, so code outside the class can reach the tooltip directly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Shared, so a single value of each of these two fields serves the whole class rather than
	''' each form object.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACSintload
	Private Shared m_InitializingDefInstance As Boolean

End Class
