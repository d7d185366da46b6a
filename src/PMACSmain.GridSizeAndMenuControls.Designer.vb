Partial Class PMACSmain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Friend WithEvents SEGridMax As System.Windows.Forms.TextBox
    Friend WithEvents GridSizeConfirm As System.Windows.Forms.Button
    Friend WithEvents MaxGridCancel As System.Windows.Forms.Button
    Friend WithEvents SetGridSize As System.Windows.Forms.Panel
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTI As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFL As System.Windows.Forms.MenuItem
    Friend WithEvents mnu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpenEvents As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClearEvents As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonClearScienceData As System.Windows.Forms.Button
    Friend WithEvents ButtonClearShoreData As System.Windows.Forms.Button
    Friend WithEvents ButtonClearSEData As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

#End Region
End Class
