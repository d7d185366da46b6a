Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Friend Class PMACS48Vintload
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here is WithEvents, so each Handles clause binds to whichever control the field
    ''' holds at the time. Assigning a different control moves those handlers onto it and detaches
    ''' them from the old one. Renaming a field breaks every Handles clause that names it.
    ''' </summary>
    Public WithEvents _LabelIntLoad48_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_5 As System.Windows.Forms.Panel
    Public WithEvents _LabelIntLoad48_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_4 As System.Windows.Forms.Panel
    Public WithEvents _LabelIntLoad48_3 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_3 As System.Windows.Forms.Panel
    Public WithEvents _LabelIntLoad48_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_2 As System.Windows.Forms.Panel
    Public WithEvents _LabelIntLoad48_1 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_1 As System.Windows.Forms.Panel
    Public WithEvents _LabelIntLoad48_0 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48_0 As System.Windows.Forms.Panel
    Public WithEvents _Load_48IntI_5 As System.Windows.Forms.TextBox
    Public WithEvents _Load_48IntI_4 As System.Windows.Forms.TextBox
    Public WithEvents _Load_48IntI_3 As System.Windows.Forms.TextBox
    Public WithEvents _Load_48IntI_2 As System.Windows.Forms.TextBox
    Public WithEvents _Load_48IntI_1 As System.Windows.Forms.TextBox
    Public WithEvents _Load_48IntI_0 As System.Windows.Forms.TextBox
    Public WithEvents I_48Int As System.Windows.Forms.TextBox
    Public WithEvents V_48Int As System.Windows.Forms.TextBox
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents IntConverterA As System.Windows.Forms.Panel
    Public WithEvents _IntLoad48Switch_6 As System.Windows.Forms.Label
    Public WithEvents Line26 As System.Windows.Forms.Label
    Public WithEvents Line25 As System.Windows.Forms.Label
    Public WithEvents Line24 As System.Windows.Forms.Label
    Public WithEvents _Switch48_6 As System.Windows.Forms.Label
    Public WithEvents Line23 As System.Windows.Forms.Label
    Public WithEvents ConD As System.Windows.Forms.Label
    Public WithEvents _Switch48_5 As System.Windows.Forms.Label
    Public WithEvents _Switch48_4 As System.Windows.Forms.Label
    Public WithEvents _Switch48_3 As System.Windows.Forms.Label
    Public WithEvents _Switch48_2 As System.Windows.Forms.Label
    Public WithEvents _Switch48_1 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_5 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_4 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_3 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_2 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_1 As System.Windows.Forms.Label
    Public WithEvents _Switch48_0 As System.Windows.Forms.Label
    Public WithEvents _IntLoad48Switch_0 As System.Windows.Forms.Label
    Public WithEvents Line22 As System.Windows.Forms.Label
    Public WithEvents Line21 As System.Windows.Forms.Label
    Public WithEvents Line20 As System.Windows.Forms.Label
    Public WithEvents Line19 As System.Windows.Forms.Label
    Public WithEvents Line18 As System.Windows.Forms.Label
    Public WithEvents Line17 As System.Windows.Forms.Label
    Public WithEvents Line16 As System.Windows.Forms.Label
    Public WithEvents Line15 As System.Windows.Forms.Label
    Public WithEvents Line14 As System.Windows.Forms.Label
    Public WithEvents Line12 As System.Windows.Forms.Label
    Public WithEvents Line11 As System.Windows.Forms.Label
    Public WithEvents Line10 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
    Public WithEvents Line8 As System.Windows.Forms.Label
    Public WithEvents Line7 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The VB6 compatibility arrays raise one event for all of their member controls. A handler
    ''' tells them apart by passing the sender to the array's GetIndex, so a control's index in its
    ''' array, not its field name, decides which load an action applies to.
    ''' </summary>
    Public WithEvents I48 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Int48ILimit As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Int48V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' The confirm, send and close buttons are each one array. A single Click handler per array
    ''' serves every load, and the sender's index selects the load.
    ''' </summary>
    Public WithEvents Int48VSwitchConfirm As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents IntLoad48 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
    Public WithEvents IntLoad48Close As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents IntLoad48Config As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents IntLoad48ILimit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents IntLoad48Send As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents IntLoad48Switch As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Open and close are separate radio-button arrays. A switch choice for one load is read as the
    ''' pair at the same index in both arrays.
    ''' </summary>
    Public WithEvents IntLoad48SwitchClose As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents IntLoad48SwitchOpen As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents IntLoad48V As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents IntLoad48VSwitch As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
End Class
