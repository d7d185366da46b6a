Imports VB = Microsoft.VisualBasic
Imports VBTrain.GraphicalObjects

Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ext48VBusPower As System.Windows.Forms.Label
    Public WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GotExtLoadDataDisplay As Label
    Friend WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label19 As Label
    Public WithEvents Label15 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label24 As Label
    Public WithEvents Label26 As Label
    Public WithEvents Label27 As Label
    Public WithEvents Label28 As Label
    Public WithEvents Label29 As Label
    Public WithEvents Label30 As Label
    Friend WithEvents mnuMVA As MenuItem
    Public WithEvents RadioButton3 As RadioButton
    Public WithEvents Label31 As Label
    Public WithEvents Label32 As Label
    Public WithEvents Label33 As Label
    Public WithEvents Label34 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label36 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label41 As Label
    Public WithEvents Panel3 As Panel
    Friend WithEvents Label42 As Label
    Public WithEvents Label43 As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label45 As Label
    Friend WithEvents ILC_Label1 As Label
    Friend WithEvents ShoreStation As Shape
    Public WithEvents Label46 As Label
    Public WithEvents Label47 As Label
    Public WithEvents Label48 As Label
    Public WithEvents ILC_Label As Button
    Friend WithEvents mnuIntLoad As MenuItem
End Class
