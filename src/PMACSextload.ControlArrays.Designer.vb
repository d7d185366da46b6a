Option Strict Off
Option Explicit On

Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Ext400VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Ext48VDeadfaceConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Ext48VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents ExtLoad400VDeadface As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents ExtLoad400VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents ExtLoad48VDeadface As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents ExtLoad48VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents I_limit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents I_limit1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LabelLoad As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_Renamed As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents LoadClose As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents LoadConfig As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents LoadDeadfaceClose_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadDeadfaceClose_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadDeadfaceOpen_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadDeadfaceOpen_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadDeadface_400 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents LoadDeadface_48 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents LoadHigh As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadID400 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents LoadID48 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents LoadIDLabel400 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadIDLabel48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadILimit400 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents LoadILimit48 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents LoadLow As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadMedium As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadPrior As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadPriority As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents LoadSend As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents LoadSwitchClose_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadSwitchClose_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadSwitchOpen_400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadSwitchOpen_48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LoadSwitch_400 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents LoadSwitch_48 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Load_400 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_400Deadface As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_400I As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Load_400Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_48Deadface As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Load_48I As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Load_48Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents SwitchClose400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents SwitchClose48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents SwitchOpen400 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents SwitchOpen48 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents mnuOpen As System.Windows.Forms.MenuItem
	Public WithEvents mnuDefault As System.Windows.Forms.MenuItem
	Friend WithEvents Line8 As VBTrain.GraphicalObjects.Shape
	Friend WithEvents mnuAlarm As System.Windows.Forms.MenuItem
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents ShoreCurrMV As System.Windows.Forms.TextBox
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents ShoreVoltMV As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Ext400VBusPower As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
#End Region
End Class
