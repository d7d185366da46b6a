Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Threading.Thread
Imports System.Data.OleDb

Partial Friend Class PMACS48Vintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' These VB6 compatibility arrays group same-kind controls by index, so one handler per event
	''' can serve every element and identify the sender through GetIndex.
	''' </summary>
	Public WithEvents LabelIntLoad48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents LoadID48Int As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Load_48IntI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Switch48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' Windows Forms radio buttons exclude only siblings sharing a parent, so which close and open
	''' buttons toggle each other depends on their containers.
	''' </summary>
	Public WithEvents SwitchClose48Int As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents SwitchOpen48Int As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents V48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Inside this class, DateTime names this label, so the System.DateTime type needs qualifying
    ''' here.
    ''' </summary>
    Public WithEvents DateTime As System.Windows.Forms.Label
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
#End Region
End Class
