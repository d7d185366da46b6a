Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Every field here is WithEvents, so any Handles clause on it follows the control the field
	''' holds; assigning a different control moves those handlers to it, and setting the field to
	''' Nothing detaches them. Each field stays Nothing until a control is assigned, and using it
	''' before then throws a NullReferenceException.
	''' </summary>
	Public WithEvents _I48_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_6 As System.Windows.Forms.GroupBox
	Public WithEvents _LabelIntLoad48_6 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48_6 As System.Windows.Forms.Panel
	Public WithEvents _Load_48IntI_6 As System.Windows.Forms.TextBox
	''' <summary>
	''' The fields are Public, so other code can reach, replace or clear these controls directly.
	''' Renaming one breaks every outside reference to it and every Handles clause that names it.
	''' </summary>
	Public WithEvents _IntLoad48SwitchOpen_5 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_5 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_5 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_5 As System.Windows.Forms.Button
	Public WithEvents _Int48ILimit_5 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID48Int_5 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48ILimit_5 As System.Windows.Forms.Label
	Public WithEvents _I48_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_5 As System.Windows.Forms.GroupBox
	Public WithEvents _IntLoad48SwitchOpen_4 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_4 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_4 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_4 As System.Windows.Forms.Button
	Public WithEvents _Int48ILimit_4 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID48Int_4 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48ILimit_4 As System.Windows.Forms.Label
	Public WithEvents _I48_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_4 As System.Windows.Forms.GroupBox
	Public WithEvents _IntLoad48SwitchOpen_3 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_3 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_3 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_3 As System.Windows.Forms.Button
	Public WithEvents _Int48ILimit_3 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID48Int_3 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48ILimit_3 As System.Windows.Forms.Label
	Public WithEvents _I48_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_3 As System.Windows.Forms.GroupBox
	Public WithEvents _IntLoad48SwitchOpen_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48SwitchClose_1 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad48Send_1 As System.Windows.Forms.Button
	Public WithEvents _IntLoad48Close_1 As System.Windows.Forms.Button
	Public WithEvents _Int48ILimit_1 As System.Windows.Forms.TextBox
	Public WithEvents _LoadID48Int_1 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad48ILimit_1 As System.Windows.Forms.Label
	Public WithEvents _I48_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _IntLoad48Config_1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' The 12 V controls use the same field types as the 48 V ones: text boxes for the ID and
	''' limit, buttons for send and close, and radio buttons for the switch options.
	''' </summary>
	Public WithEvents _LoadID12Int_5 As System.Windows.Forms.TextBox
	Public WithEvents _Int12ILimit_5 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad12Close_5 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12Send_5 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12SwitchClose_5 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad12SwitchOpen_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _I12_5 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12ILimit_5 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Config_5 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID12Int_4 As System.Windows.Forms.TextBox
	Public WithEvents _Int12ILimit_4 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad12Close_4 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12Send_4 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12SwitchClose_4 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad12SwitchOpen_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _I12_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12ILimit_4 As System.Windows.Forms.Label
	Public WithEvents _IntLoad12Config_4 As System.Windows.Forms.GroupBox
	Public WithEvents _LoadID12Int_3 As System.Windows.Forms.TextBox
	Public WithEvents _Int12ILimit_3 As System.Windows.Forms.TextBox
	Public WithEvents _IntLoad12Close_3 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12Send_3 As System.Windows.Forms.Button
	Public WithEvents _IntLoad12SwitchClose_3 As System.Windows.Forms.RadioButton
	Public WithEvents _IntLoad12SwitchOpen_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
End Class
