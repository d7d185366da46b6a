' Declares part of a Windows Forms form class, holding its tooltip, main menu, and a class-wide
' instance field with a Boolean flag.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu
	''' <summary>
	''' Shared, so one value serves every instance of the form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As PMACSextload
	Private Shared m_InitializingDefInstance As Boolean
#End Region 
End Class
