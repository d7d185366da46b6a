Imports System
Imports System.IO
Imports System.Runtime.Remoting
Imports System.Timers
Imports System.Drawing.Color
Imports Microsoft.VisualBasic
Imports System.Messaging

Partial Friend Class PMACSmain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpContext = New System.Windows.Forms.GroupBox
        Me.HelpClose = New System.Windows.Forms.Button
        Me.HelpContent = New System.Windows.Forms.Label
        Me.OpenSciNode = New System.Windows.Forms.GroupBox
        Me.IntLoad = New System.Windows.Forms.RadioButton
        Me.EngSensor = New System.Windows.Forms.RadioButton
        Me.close_Renamed = New System.Windows.Forms.Button
        Me.confirm = New System.Windows.Forms.Button
        Me.IntLoad5 = New System.Windows.Forms.RadioButton
        Me.IntLoad12 = New System.Windows.Forms.RadioButton
        Me.IntLoad48 = New System.Windows.Forms.RadioButton
        Me.ExtLoad = New System.Windows.Forms.RadioButton
        Me.ShoreStation = New VBTrain.GraphicalObjects.Shape
        Me.SciNode = New System.Windows.Forms.Panel
        Me.LabelScience = New System.Windows.Forms.Label
        Me.LabelShore = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnu1 = New System.Windows.Forms.MenuItem
        Me.mnuOpenShore = New System.Windows.Forms.MenuItem
        Me.mnuShoreHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuExtLoad = New System.Windows.Forms.MenuItem
        Me.mnuMVA = New System.Windows.Forms.MenuItem
        Me.mnuIntload = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad48 = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad12 = New System.Windows.Forms.MenuItem
        Me.mnuIntLoad5 = New System.Windows.Forms.MenuItem
        Me.mnuEngSensor = New System.Windows.Forms.MenuItem
        Me.mnuGF = New System.Windows.Forms.MenuItem
        Me.mnuSciHelp = New System.Windows.Forms.MenuItem
        Me.mnu = New System.Windows.Forms.MenuItem
        Me.mnuOpenEvents = New System.Windows.Forms.MenuItem
        Me.mnuClearEvents = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuTI = New System.Windows.Forms.MenuItem
        Me.mnuFL = New System.Windows.Forms.MenuItem
        Me.mnuDisconnect = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectExtLoad = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectIntLoad = New System.Windows.Forms.MenuItem
        Me.mnuDisconnectHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuClearShore = New System.Windows.Forms.MenuItem
        Me.mnuClearScience = New System.Windows.Forms.MenuItem
        Me.mnuClearSE = New System.Windows.Forms.MenuItem
        Me.mnuCleanGird = New System.Windows.Forms.MenuItem
        Me.mnuDataHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuTopic = New System.Windows.Forms.MenuItem
        Me.mnuWhat = New System.Windows.Forms.MenuItem
        Me.mnuAboutMars = New System.Windows.Forms.MenuItem
        Me.mnuAboutPMACS = New System.Windows.Forms.MenuItem
        Me.DataGridDumHeaderFirstLine = New System.Windows.Forms.DataGrid
        Me.CheckBoxAutoBottom = New System.Windows.Forms.CheckBox
        Me.DataGridDumHeaderFirstLine2 = New System.Windows.Forms.DataGrid
        Me.CheckBoxAutoBottom1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SSVdisplay = New System.Windows.Forms.Label
        Me.SSIdisplay = New System.Windows.Forms.Label
        Me.SNIdisplay = New System.Windows.Forms.Label
        Me.SNVdisplay = New System.Windows.Forms.Label
        Me.MenuHelp = New System.Windows.Forms.GroupBox
        Me.MenuHelpClose = New System.Windows.Forms.Button
        Me.MenuHelpContent = New System.Windows.Forms.Label
        Me.DataGrid1 = New marsDataGrid.marsScrollDataGrid
        Me.DataGrid2 = New marsDataGrid.marsScrollDataGrid
        Me.DataGridDumHeaderFirstLine3 = New System.Windows.Forms.DataGrid
        Me.StateEstimationDataGrid = New marsDataGrid.marsScrollDataGrid
        Me.Label5 = New System.Windows.Forms.Label
        Me.SSPdisplay = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SNPdisplay = New System.Windows.Forms.Label
        Me.DateTime = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBoxAutoBottom2 = New System.Windows.Forms.CheckBox
        Me.TimerLoadData = New System.Windows.Forms.Timer(Me.components)
        Me.TimerGroundFault = New System.Windows.Forms.Timer(Me.components)
        Me.TimerUpdateTime = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Login = New System.Windows.Forms.Label
        Me.TimerUpdateEvents = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SetGridSize = New System.Windows.Forms.Panel
        Me.MaxGridCancel = New System.Windows.Forms.Button
        Me.GridSizeConfirm = New System.Windows.Forms.Button
        Me.SEGridMax = New System.Windows.Forms.TextBox
        Me.ScienceGridMax = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ShoreGridMax = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonClearScienceData = New System.Windows.Forms.Button
        Me.ButtonClearShoreData = New System.Windows.Forms.Button
        Me.ButtonClearSEData = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.HelpContext.SuspendLayout()
        Me.OpenSciNode.SuspendLayout()
        CType(Me.DataGridDumHeaderFirstLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDumHeaderFirstLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuHelp.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridDumHeaderFirstLine3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateEstimationDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SetGridSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpContext
        '
        Me.HelpContext.BackColor = System.Drawing.SystemColors.Control
        Me.HelpContext.Controls.Add(Me.HelpClose)
        Me.HelpContext.Controls.Add(Me.HelpContent)
        Me.HelpContext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpContext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpContext.Location = New System.Drawing.Point(752, 56)
        Me.HelpContext.Name = "HelpContext"
        Me.HelpContext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpContext.Size = New System.Drawing.Size(512, 193)
        Me.HelpContext.TabIndex = 17
        Me.HelpContext.TabStop = False
        Me.HelpContext.Text = "Help Context"
        Me.HelpContext.Visible = False
        '
        'HelpClose
        '
        Me.HelpClose.BackColor = System.Drawing.SystemColors.Control
        Me.HelpClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpClose.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpClose.Location = New System.Drawing.Point(200, 160)
        Me.HelpClose.Name = "HelpClose"
        Me.HelpClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpClose.Size = New System.Drawing.Size(105, 25)
        Me.HelpClose.TabIndex = 19
        Me.HelpClose.Text = "Close"
        '
        'HelpContent
        '
        Me.HelpContent.BackColor = System.Drawing.Color.Black
        Me.HelpContent.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpContent.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpContent.ForeColor = System.Drawing.Color.Yellow
        Me.HelpContent.Location = New System.Drawing.Point(16, 24)
        Me.HelpContent.Name = "HelpContent"
        Me.HelpContent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpContent.Size = New System.Drawing.Size(473, 129)
        Me.HelpContent.TabIndex = 18
        '
        'OpenSciNode
        '
        Me.OpenSciNode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpenSciNode.Controls.Add(Me.IntLoad)
        Me.OpenSciNode.Controls.Add(Me.EngSensor)
        Me.OpenSciNode.Controls.Add(Me.close_Renamed)
        Me.OpenSciNode.Controls.Add(Me.confirm)
        Me.OpenSciNode.Controls.Add(Me.IntLoad5)
        Me.OpenSciNode.Controls.Add(Me.IntLoad12)
        Me.OpenSciNode.Controls.Add(Me.IntLoad48)
        Me.OpenSciNode.Controls.Add(Me.ExtLoad)
        Me.OpenSciNode.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenSciNode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpenSciNode.Location = New System.Drawing.Point(656, 56)
        Me.OpenSciNode.Name = "OpenSciNode"
        Me.OpenSciNode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpenSciNode.Size = New System.Drawing.Size(512, 304)
        Me.OpenSciNode.TabIndex = 7
        Me.OpenSciNode.TabStop = False
        Me.OpenSciNode.Text = "Choose the Load or Engineering Sensor display to open"
        Me.OpenSciNode.Visible = False
        '
        'IntLoad
        '
        Me.IntLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad.Location = New System.Drawing.Point(152, 72)
        Me.IntLoad.Name = "IntLoad"
        Me.IntLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad.Size = New System.Drawing.Size(224, 24)
        Me.IntLoad.TabIndex = 15
        Me.IntLoad.TabStop = True
        Me.IntLoad.Text = "All Internal Load"
        '
        'EngSensor
        '
        Me.EngSensor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EngSensor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EngSensor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EngSensor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EngSensor.Location = New System.Drawing.Point(152, 232)
        Me.EngSensor.Name = "EngSensor"
        Me.EngSensor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EngSensor.Size = New System.Drawing.Size(232, 24)
        Me.EngSensor.TabIndex = 14
        Me.EngSensor.TabStop = True
        Me.EngSensor.Text = "Engineering Sensor"
        '
        'close_Renamed
        '
        Me.close_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.close_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.close_Renamed.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.close_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.close_Renamed.Location = New System.Drawing.Point(328, 264)
        Me.close_Renamed.Name = "close_Renamed"
        Me.close_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.close_Renamed.Size = New System.Drawing.Size(81, 33)
        Me.close_Renamed.TabIndex = 13
        Me.close_Renamed.Text = "Close"
        '
        'confirm
        '
        Me.confirm.BackColor = System.Drawing.SystemColors.Control
        Me.confirm.Cursor = System.Windows.Forms.Cursors.Default
        Me.confirm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.confirm.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.confirm.Location = New System.Drawing.Point(104, 264)
        Me.confirm.Name = "confirm"
        Me.confirm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.confirm.Size = New System.Drawing.Size(81, 33)
        Me.confirm.TabIndex = 12
        Me.confirm.Text = "Confirm"
        '
        'IntLoad5
        '
        Me.IntLoad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad5.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5.Location = New System.Drawing.Point(152, 192)
        Me.IntLoad5.Name = "IntLoad5"
        Me.IntLoad5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad5.Size = New System.Drawing.Size(240, 24)
        Me.IntLoad5.TabIndex = 11
        Me.IntLoad5.TabStop = True
        Me.IntLoad5.Text = "5V Internal Load"
        '
        'IntLoad12
        '
        Me.IntLoad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad12.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.Location = New System.Drawing.Point(152, 152)
        Me.IntLoad12.Name = "IntLoad12"
        Me.IntLoad12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad12.Size = New System.Drawing.Size(256, 24)
        Me.IntLoad12.TabIndex = 10
        Me.IntLoad12.TabStop = True
        Me.IntLoad12.Text = "12V Internal Load"
        '
        'IntLoad48
        '
        Me.IntLoad48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IntLoad48.Cursor = System.Windows.Forms.Cursors.Default
        Me.IntLoad48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntLoad48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.Location = New System.Drawing.Point(152, 112)
        Me.IntLoad48.Name = "IntLoad48"
        Me.IntLoad48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IntLoad48.Size = New System.Drawing.Size(240, 24)
        Me.IntLoad48.TabIndex = 9
        Me.IntLoad48.TabStop = True
        Me.IntLoad48.Text = "48V Internal Load"
        '
        'ExtLoad
        '
        Me.ExtLoad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExtLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExtLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExtLoad.Location = New System.Drawing.Point(152, 32)
        Me.ExtLoad.Name = "ExtLoad"
        Me.ExtLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExtLoad.Size = New System.Drawing.Size(280, 24)
        Me.ExtLoad.TabIndex = 8
        Me.ExtLoad.TabStop = True
        Me.ExtLoad.Text = "400V and 48V External load"
        '
        'ShoreStation
        '
        Me.ShoreStation.BackColor = System.Drawing.Color.Transparent
        Me.ShoreStation.BorderColor1 = System.Drawing.Color.White
        Me.ShoreStation.BorderColor2 = System.Drawing.Color.Black
        Me.ShoreStation.BorderWidth = 2.0!
        Me.ShoreStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShoreStation.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.Filled = True
        Me.ShoreStation.Location = New System.Drawing.Point(455, 58)
        Me.ShoreStation.Name = "ShoreStation"
        Me.ShoreStation.Size = New System.Drawing.Size(64, 64)
        Me.ShoreStation.TabIndex = 0
        Me.ShoreStation.TabStop = False
        '
        'SciNode
        '
        Me.SciNode.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SciNode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SciNode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SciNode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SciNode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SciNode.Location = New System.Drawing.Point(106, 192)
        Me.SciNode.Name = "SciNode"
        Me.SciNode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SciNode.Size = New System.Drawing.Size(80, 40)
        Me.SciNode.TabIndex = 0
        Me.SciNode.TabStop = True
        '
        'LabelScience
        '
        Me.LabelScience.BackColor = System.Drawing.Color.Transparent
        Me.LabelScience.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelScience.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScience.ForeColor = System.Drawing.Color.Yellow
        Me.LabelScience.Location = New System.Drawing.Point(6, 187)
        Me.LabelScience.Name = "LabelScience"
        Me.LabelScience.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelScience.Size = New System.Drawing.Size(96, 48)
        Me.LabelScience.TabIndex = 16
        Me.LabelScience.Text = "Science Node"
        Me.LabelScience.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelShore
        '
        Me.LabelShore.BackColor = System.Drawing.Color.Transparent
        Me.LabelShore.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelShore.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShore.ForeColor = System.Drawing.Color.Yellow
        Me.LabelShore.Location = New System.Drawing.Point(401, 30)
        Me.LabelShore.Name = "LabelShore"
        Me.LabelShore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelShore.Size = New System.Drawing.Size(176, 24)
        Me.LabelShore.TabIndex = 15
        Me.LabelShore.Text = "Shore Station"
        Me.LabelShore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.DodgerBlue
        Me.Line2.Location = New System.Drawing.Point(144, 88)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(3, 104)
        Me.Line2.TabIndex = 19
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Line1.Location = New System.Drawing.Point(144, 88)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(312, 3)
        Me.Line1.TabIndex = 20
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnu1, Me.MenuItem4, Me.mnu, Me.MenuItem2, Me.mnuDisconnect, Me.MenuItem1, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'mnu1
        '
        Me.mnu1.Index = 1
        Me.mnu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenShore, Me.mnuShoreHelp})
        Me.mnu1.Text = "Shore Station"
        '
        'mnuOpenShore
        '
        Me.mnuOpenShore.Index = 0
        Me.mnuOpenShore.Text = "Shore Power Supply"
        '
        'mnuShoreHelp
        '
        Me.mnuShoreHelp.Index = 1
        Me.mnuShoreHelp.Text = "Help"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExtLoad, Me.mnuMVA, Me.mnuIntload, Me.mnuIntLoad48, Me.mnuIntLoad12, Me.mnuIntLoad5, Me.mnuEngSensor, Me.mnuGF, Me.mnuSciHelp})
        Me.MenuItem4.Text = "Science Node"
        '
        'mnuExtLoad
        '
        Me.mnuExtLoad.Index = 0
        Me.mnuExtLoad.Text = "External Loads"
        '
        'mnuMVA
        '
        Me.mnuMVA.Index = 1
        Me.mnuMVA.Text = "MV Converters"
        '
        'mnuIntload
        '
        Me.mnuIntload.Index = 2
        Me.mnuIntload.Text = "All Internal Loads"
        '
        'mnuIntLoad48
        '
        Me.mnuIntLoad48.Index = 3
        Me.mnuIntLoad48.Text = "48V Internal Loads"
        '
        'mnuIntLoad12
        '
        Me.mnuIntLoad12.Index = 4
        Me.mnuIntLoad12.Text = "12V Internal Loads"
        '
        'mnuIntLoad5
        '
        Me.mnuIntLoad5.Index = 5
        Me.mnuIntLoad5.Text = "5V Internal Loads"
        '
        'mnuEngSensor
        '
        Me.mnuEngSensor.Index = 6
        Me.mnuEngSensor.Text = "Engineering Sensor Display"
        '
        'mnuGF
        '
        Me.mnuGF.Index = 7
        Me.mnuGF.Text = "Ground Fault Monitoring"
        '
        'mnuSciHelp
        '
        Me.mnuSciHelp.Index = 8
        Me.mnuSciHelp.Text = "Help"
        '
        'mnu
        '
        Me.mnu.Index = 3
        Me.mnu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpenEvents, Me.mnuClearEvents})
        Me.mnu.Text = "Events Log"
        '
        'mnuOpenEvents
        '
        Me.mnuOpenEvents.Index = 0
        Me.mnuOpenEvents.Text = "Open Events Log"
        '
        'mnuClearEvents
        '
        Me.mnuClearEvents.Index = 1
        Me.mnuClearEvents.Text = "Clear Events Log"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTI, Me.mnuFL})
        Me.MenuItem2.Text = "Energy Management System"
        '
        'mnuTI
        '
        Me.mnuTI.Index = 0
        Me.mnuTI.Text = "Topology Identification"
        '
        'mnuFL
        '
        Me.mnuFL.Index = 1
        Me.mnuFL.Text = "Fault Location"
        '
        'mnuDisconnect
        '
        Me.mnuDisconnect.Index = 5
        Me.mnuDisconnect.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDisconnectExtLoad, Me.mnuDisconnectIntLoad, Me.mnuDisconnectHelp})
        Me.mnuDisconnect.Text = "Restore all loads"
        '
        'mnuDisconnectExtLoad
        '
        Me.mnuDisconnectExtLoad.Index = 0
        Me.mnuDisconnectExtLoad.Text = "Disconnect all External Loads"
        '
        'mnuDisconnectIntLoad
        '
        Me.mnuDisconnectIntLoad.Index = 1
        Me.mnuDisconnectIntLoad.Text = "Restore all Internal Loads to Default"
        '
        'mnuDisconnectHelp
        '
        Me.mnuDisconnectHelp.Index = 2
        Me.mnuDisconnectHelp.Text = "Help"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 6
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClearShore, Me.mnuClearScience, Me.mnuClearSE, Me.mnuCleanGird, Me.mnuDataHelp})
        Me.MenuItem1.Text = "Data Tables"
        '
        'mnuClearShore
        '
        Me.mnuClearShore.Index = 0
        Me.mnuClearShore.Text = "Clear Shore Station Data Table"
        '
        'mnuClearScience
        '
        Me.mnuClearScience.Index = 1
        Me.mnuClearScience.Text = "Clear Science Node Data Table"
        '
        'mnuClearSE
        '
        Me.mnuClearSE.Index = 2
        Me.mnuClearSE.Text = "Clear State Estimation Data Table"
        '
        'mnuCleanGird
        '
        Me.mnuCleanGird.Index = 3
        Me.mnuCleanGird.Text = "Set Maximum # of Rows for Data Tables"
        '
        'mnuDataHelp
        '
        Me.mnuDataHelp.Index = 4
        Me.mnuDataHelp.Text = "Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 7
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTopic, Me.mnuWhat, Me.mnuAboutMars, Me.mnuAboutPMACS})
        Me.mnuHelp.Text = "Help"
        '
        'mnuTopic
        '
        Me.mnuTopic.Index = 0
        Me.mnuTopic.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.mnuTopic.Text = "Topic"
        '
        'mnuWhat
        '
        Me.mnuWhat.Index = 1
        Me.mnuWhat.Shortcut = System.Windows.Forms.Shortcut.CtrlW
        Me.mnuWhat.Text = "What's this?"
        '
        'mnuAboutMars
        '
        Me.mnuAboutMars.Index = 2
        Me.mnuAboutMars.Text = "About MARS"
        '
        'mnuAboutPMACS
        '
        Me.mnuAboutPMACS.Index = 3
        Me.mnuAboutPMACS.Text = "About PMACS"
        '
        'DataGridDumHeaderFirstLine
        '
        Me.DataGridDumHeaderFirstLine.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.CaptionText = "Shore Station Data "
        Me.DataGridDumHeaderFirstLine.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine.DataMember = ""
        Me.DataGridDumHeaderFirstLine.Enabled = False
        Me.DataGridDumHeaderFirstLine.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine.Location = New System.Drawing.Point(656, 368)
        Me.DataGridDumHeaderFirstLine.Name = "DataGridDumHeaderFirstLine"
        Me.DataGridDumHeaderFirstLine.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine.Size = New System.Drawing.Size(608, 152)
        Me.DataGridDumHeaderFirstLine.TabIndex = 27
        '
        'CheckBoxAutoBottom
        '
        Me.CheckBoxAutoBottom.BackColor = System.Drawing.Color.Black
        Me.CheckBoxAutoBottom.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBoxAutoBottom.Location = New System.Drawing.Point(656, 596)
        Me.CheckBoxAutoBottom.Name = "CheckBoxAutoBottom"
        Me.CheckBoxAutoBottom.Size = New System.Drawing.Size(400, 24)
        Me.CheckBoxAutoBottom.TabIndex = 29
        Me.CheckBoxAutoBottom.Text = "Automatically Scroll to Bottom Row For Shore Data"
        '
        'DataGridDumHeaderFirstLine2
        '
        Me.DataGridDumHeaderFirstLine2.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine2.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.CaptionForeColor = System.Drawing.Color.White
        Me.DataGridDumHeaderFirstLine2.CaptionText = "Science Node Data "
        Me.DataGridDumHeaderFirstLine2.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine2.DataMember = ""
        Me.DataGridDumHeaderFirstLine2.Enabled = False
        Me.DataGridDumHeaderFirstLine2.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine2.Location = New System.Drawing.Point(16, 369)
        Me.DataGridDumHeaderFirstLine2.Name = "DataGridDumHeaderFirstLine2"
        Me.DataGridDumHeaderFirstLine2.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine2.Size = New System.Drawing.Size(608, 152)
        Me.DataGridDumHeaderFirstLine2.TabIndex = 30
        '
        'CheckBoxAutoBottom1
        '
        Me.CheckBoxAutoBottom1.BackColor = System.Drawing.Color.Black
        Me.CheckBoxAutoBottom1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom1.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBoxAutoBottom1.Location = New System.Drawing.Point(16, 596)
        Me.CheckBoxAutoBottom1.Name = "CheckBoxAutoBottom1"
        Me.CheckBoxAutoBottom1.Size = New System.Drawing.Size(416, 24)
        Me.CheckBoxAutoBottom1.TabIndex = 32
        Me.CheckBoxAutoBottom1.Text = "Automatically Scroll to Bottom Row For Science Data"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(48, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Voltage:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(48, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Current:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label3.Location = New System.Drawing.Point(48, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Current:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label4.Location = New System.Drawing.Point(49, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Voltage:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SSVdisplay
        '
        Me.SSVdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSVdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SSVdisplay.Location = New System.Drawing.Point(136, 8)
        Me.SSVdisplay.Name = "SSVdisplay"
        Me.SSVdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSVdisplay.TabIndex = 39
        Me.SSVdisplay.Text = "Voltage"
        Me.SSVdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSIdisplay
        '
        Me.SSIdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSIdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SSIdisplay.Location = New System.Drawing.Point(136, 32)
        Me.SSIdisplay.Name = "SSIdisplay"
        Me.SSIdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSIdisplay.TabIndex = 40
        Me.SSIdisplay.Text = "Current"
        Me.SSIdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SNIdisplay
        '
        Me.SNIdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNIdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SNIdisplay.Location = New System.Drawing.Point(136, 30)
        Me.SNIdisplay.Name = "SNIdisplay"
        Me.SNIdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SNIdisplay.TabIndex = 42
        Me.SNIdisplay.Text = "Current"
        Me.SNIdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SNVdisplay
        '
        Me.SNVdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNVdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SNVdisplay.Location = New System.Drawing.Point(136, 6)
        Me.SNVdisplay.Name = "SNVdisplay"
        Me.SNVdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SNVdisplay.TabIndex = 41
        Me.SNVdisplay.Text = "Voltage"
        Me.SNVdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuHelp
        '
        Me.MenuHelp.BackColor = System.Drawing.SystemColors.Control
        Me.MenuHelp.Controls.Add(Me.MenuHelpClose)
        Me.MenuHelp.Controls.Add(Me.MenuHelpContent)
        Me.MenuHelp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuHelp.Location = New System.Drawing.Point(656, 56)
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelp.Size = New System.Drawing.Size(608, 304)
        Me.MenuHelp.TabIndex = 45
        Me.MenuHelp.TabStop = False
        Me.MenuHelp.Text = "Menu Help"
        Me.MenuHelp.Visible = False
        '
        'MenuHelpClose
        '
        Me.MenuHelpClose.BackColor = System.Drawing.SystemColors.Control
        Me.MenuHelpClose.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuHelpClose.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelpClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuHelpClose.Location = New System.Drawing.Point(248, 272)
        Me.MenuHelpClose.Name = "MenuHelpClose"
        Me.MenuHelpClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelpClose.Size = New System.Drawing.Size(105, 24)
        Me.MenuHelpClose.TabIndex = 19
        Me.MenuHelpClose.Text = "Close"
        '
        'MenuHelpContent
        '
        Me.MenuHelpContent.BackColor = System.Drawing.Color.Black
        Me.MenuHelpContent.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuHelpContent.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuHelpContent.ForeColor = System.Drawing.Color.Yellow
        Me.MenuHelpContent.Location = New System.Drawing.Point(8, 24)
        Me.MenuHelpContent.Name = "MenuHelpContent"
        Me.MenuHelpContent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuHelpContent.Size = New System.Drawing.Size(592, 240)
        Me.MenuHelpContent.TabIndex = 18
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.ColumnHeadersVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(656, 433)
        Me.DataGrid1.marsDataGridCurrentRow = 0
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGrid1.RowHeadersVisible = False
        Me.DataGrid1.Size = New System.Drawing.Size(608, 155)
        Me.DataGrid1.TabIndex = 46
        '
        'DataGrid2
        '
        Me.DataGrid2.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.ColumnHeadersVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(16, 433)
        Me.DataGrid2.marsDataGridCurrentRow = 0
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.RowHeadersVisible = False
        Me.DataGrid2.Size = New System.Drawing.Size(608, 155)
        Me.DataGrid2.TabIndex = 47
        '
        'DataGridDumHeaderFirstLine3
        '
        Me.DataGridDumHeaderFirstLine3.AlternatingBackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridDumHeaderFirstLine3.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.CaptionText = "State Estimation Output"
        Me.DataGridDumHeaderFirstLine3.ColumnHeadersVisible = False
        Me.DataGridDumHeaderFirstLine3.DataMember = ""
        Me.DataGridDumHeaderFirstLine3.Enabled = False
        Me.DataGridDumHeaderFirstLine3.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.GridLineColor = System.Drawing.SystemColors.ControlLightLight
        Me.DataGridDumHeaderFirstLine3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridDumHeaderFirstLine3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridDumHeaderFirstLine3.Location = New System.Drawing.Point(16, 628)
        Me.DataGridDumHeaderFirstLine3.Name = "DataGridDumHeaderFirstLine3"
        Me.DataGridDumHeaderFirstLine3.RowHeadersVisible = False
        Me.DataGridDumHeaderFirstLine3.Size = New System.Drawing.Size(1248, 184)
        Me.DataGridDumHeaderFirstLine3.TabIndex = 49
        '
        'StateEstimationDataGrid
        '
        Me.StateEstimationDataGrid.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.StateEstimationDataGrid.CaptionVisible = False
        Me.StateEstimationDataGrid.ColumnHeadersVisible = False
        Me.StateEstimationDataGrid.DataMember = ""
        Me.StateEstimationDataGrid.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateEstimationDataGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.StateEstimationDataGrid.Location = New System.Drawing.Point(16, 724)
        Me.StateEstimationDataGrid.marsDataGridCurrentRow = 0
        Me.StateEstimationDataGrid.Name = "StateEstimationDataGrid"
        Me.StateEstimationDataGrid.ReadOnly = True
        Me.StateEstimationDataGrid.RowHeadersVisible = False
        Me.StateEstimationDataGrid.Size = New System.Drawing.Size(1248, 180)
        Me.StateEstimationDataGrid.TabIndex = 50
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label5.Location = New System.Drawing.Point(6, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Total Power:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SSPdisplay
        '
        Me.SSPdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSPdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SSPdisplay.Location = New System.Drawing.Point(136, 56)
        Me.SSPdisplay.Name = "SSPdisplay"
        Me.SSPdisplay.Size = New System.Drawing.Size(120, 24)
        Me.SSPdisplay.TabIndex = 52
        Me.SSPdisplay.Text = "Power"
        Me.SSPdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label6.Location = New System.Drawing.Point(6, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 23)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Total Power:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SNPdisplay
        '
        Me.SNPdisplay.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SNPdisplay.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SNPdisplay.Location = New System.Drawing.Point(136, 54)
        Me.SNPdisplay.Name = "SNPdisplay"
        Me.SNPdisplay.Size = New System.Drawing.Size(120, 23)
        Me.SNPdisplay.TabIndex = 54
        Me.SNPdisplay.Text = "Power"
        Me.SNPdisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(792, 8)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(464, 33)
        Me.DateTime.TabIndex = 55
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(784, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(480, 48)
        Me.Label21.TabIndex = 598
        '
        'CheckBoxAutoBottom2
        '
        Me.CheckBoxAutoBottom2.BackColor = System.Drawing.Color.Black
        Me.CheckBoxAutoBottom2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAutoBottom2.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBoxAutoBottom2.Location = New System.Drawing.Point(16, 912)
        Me.CheckBoxAutoBottom2.Name = "CheckBoxAutoBottom2"
        Me.CheckBoxAutoBottom2.Size = New System.Drawing.Size(496, 24)
        Me.CheckBoxAutoBottom2.TabIndex = 599
        Me.CheckBoxAutoBottom2.Text = "Automatically Scroll to Bottom Row For State Estimation Output"
        '
        'TimerUpdateTime
        '
        Me.TimerUpdateTime.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.SSVdisplay)
        Me.Panel1.Controls.Add(Me.SSIdisplay)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.SSPdisplay)
        Me.Panel1.Location = New System.Drawing.Point(360, 144)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(256, 88)
        Me.Panel1.TabIndex = 602
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.SNPdisplay)
        Me.Panel2.Controls.Add(Me.SNIdisplay)
        Me.Panel2.Controls.Add(Me.SNVdisplay)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(24, 256)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(256, 88)
        Me.Panel2.TabIndex = 603
        '
        'Login
        '
        Me.Login.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login.ForeColor = System.Drawing.Color.Lime
        Me.Login.Location = New System.Drawing.Point(0, 0)
        Me.Login.Name = "Login"
        Me.Login.Size = New System.Drawing.Size(408, 40)
        Me.Login.TabIndex = 604
        Me.Login.Text = "Login"
        '
        'TimerUpdateEvents
        '
        Me.TimerUpdateEvents.Interval = 1000
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Location = New System.Drawing.Point(352, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(272, 104)
        Me.Label23.TabIndex = 608
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(16, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(272, 104)
        Me.Label7.TabIndex = 609
        '
        'SetGridSize
        '
        Me.SetGridSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SetGridSize.Controls.Add(Me.MaxGridCancel)
        Me.SetGridSize.Controls.Add(Me.GridSizeConfirm)
        Me.SetGridSize.Controls.Add(Me.SEGridMax)
        Me.SetGridSize.Controls.Add(Me.ScienceGridMax)
        Me.SetGridSize.Controls.Add(Me.Label13)
        Me.SetGridSize.Controls.Add(Me.ShoreGridMax)
        Me.SetGridSize.Controls.Add(Me.Label12)
        Me.SetGridSize.Controls.Add(Me.Label11)
        Me.SetGridSize.Controls.Add(Me.Label10)
        Me.SetGridSize.Controls.Add(Me.Label9)
        Me.SetGridSize.Controls.Add(Me.Label8)
        Me.SetGridSize.Location = New System.Drawing.Point(656, 56)
        Me.SetGridSize.Name = "SetGridSize"
        Me.SetGridSize.Size = New System.Drawing.Size(608, 304)
        Me.SetGridSize.TabIndex = 612
        Me.SetGridSize.Visible = False
        '
        'MaxGridCancel
        '
        Me.MaxGridCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxGridCancel.Location = New System.Drawing.Point(360, 256)
        Me.MaxGridCancel.Name = "MaxGridCancel"
        Me.MaxGridCancel.Size = New System.Drawing.Size(112, 32)
        Me.MaxGridCancel.TabIndex = 10
        Me.MaxGridCancel.Text = "Cancel"
        '
        'GridSizeConfirm
        '
        Me.GridSizeConfirm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSizeConfirm.Location = New System.Drawing.Point(128, 256)
        Me.GridSizeConfirm.Name = "GridSizeConfirm"
        Me.GridSizeConfirm.Size = New System.Drawing.Size(112, 32)
        Me.GridSizeConfirm.TabIndex = 9
        Me.GridSizeConfirm.Text = "Confirm"
        '
        'SEGridMax
        '
        Me.SEGridMax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEGridMax.Location = New System.Drawing.Point(360, 216)
        Me.SEGridMax.Name = "SEGridMax"
        Me.SEGridMax.Size = New System.Drawing.Size(112, 26)
        Me.SEGridMax.TabIndex = 8
        Me.SEGridMax.Text = ""
        Me.SEGridMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ScienceGridMax
        '
        Me.ScienceGridMax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScienceGridMax.Location = New System.Drawing.Point(360, 176)
        Me.ScienceGridMax.Name = "ScienceGridMax"
        Me.ScienceGridMax.Size = New System.Drawing.Size(112, 26)
        Me.ScienceGridMax.TabIndex = 7
        Me.ScienceGridMax.Text = ""
        Me.ScienceGridMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(64, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(480, 64)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Please enter the maximum number of rows for each of the data tables.  The data ta" & _
            "ble will automatically be cleared after reaching the maximum."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShoreGridMax
        '
        Me.ShoreGridMax.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoreGridMax.Location = New System.Drawing.Point(360, 136)
        Me.ShoreGridMax.Name = "ShoreGridMax"
        Me.ShoreGridMax.Size = New System.Drawing.Size(112, 26)
        Me.ShoreGridMax.TabIndex = 5
        Me.ShoreGridMax.Text = ""
        Me.ShoreGridMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(52, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(288, 32)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "State Estimation Output Data Table"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(128, 176)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(208, 32)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Science Node Data Table"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(129, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 32)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Shore Station Data Table"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(72, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(464, 32)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Maximum Number of Rows for Data Tables"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(64, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(480, 48)
        Me.Label8.TabIndex = 0
        '
        'ButtonClearScienceData
        '
        Me.ButtonClearScienceData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonClearScienceData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClearScienceData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearScienceData.Location = New System.Drawing.Point(445, 597)
        Me.ButtonClearScienceData.Name = "ButtonClearScienceData"
        Me.ButtonClearScienceData.Size = New System.Drawing.Size(176, 24)
        Me.ButtonClearScienceData.TabIndex = 613
        Me.ButtonClearScienceData.Text = "Clear Science Node Table"
        '
        'ButtonClearShoreData
        '
        Me.ButtonClearShoreData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonClearShoreData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClearShoreData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearShoreData.Location = New System.Drawing.Point(1085, 597)
        Me.ButtonClearShoreData.Name = "ButtonClearShoreData"
        Me.ButtonClearShoreData.Size = New System.Drawing.Size(176, 24)
        Me.ButtonClearShoreData.TabIndex = 614
        Me.ButtonClearShoreData.Text = "Clear Shore Station Table"
        '
        'ButtonClearSEData
        '
        Me.ButtonClearSEData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonClearSEData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClearSEData.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearSEData.Location = New System.Drawing.Point(544, 912)
        Me.ButtonClearSEData.Name = "ButtonClearSEData"
        Me.ButtonClearSEData.Size = New System.Drawing.Size(200, 24)
        Me.ButtonClearSEData.TabIndex = 615
        Me.ButtonClearSEData.Text = "Clear State Estimation Table"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Location = New System.Drawing.Point(442, 593)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(182, 30)
        Me.Label14.TabIndex = 616
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Location = New System.Drawing.Point(1082, 593)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(182, 30)
        Me.Label15.TabIndex = 617
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(540, 909)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(208, 30)
        Me.Label16.TabIndex = 618
        '
        'PMACSmain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.confirm
        Me.ClientSize = New System.Drawing.Size(1272, 965)
        Me.Controls.Add(Me.SetGridSize)
        Me.Controls.Add(Me.HelpContext)
        Me.Controls.Add(Me.ButtonClearSEData)
        Me.Controls.Add(Me.ButtonClearShoreData)
        Me.Controls.Add(Me.ButtonClearScienceData)
        Me.Controls.Add(Me.Login)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.OpenSciNode)
        Me.Controls.Add(Me.CheckBoxAutoBottom2)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine)
        Me.Controls.Add(Me.CheckBoxAutoBottom1)
        Me.Controls.Add(Me.CheckBoxAutoBottom)
        Me.Controls.Add(Me.SciNode)
        Me.Controls.Add(Me.LabelShore)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.ShoreStation)
        Me.Controls.Add(Me.StateEstimationDataGrid)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.DataGridDumHeaderFirstLine2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LabelScience)
        Me.Controls.Add(Me.MenuHelp)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Location = New System.Drawing.Point(5, 24)
        Me.Menu = Me.MainMenu1
        Me.Name = "PMACSmain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS Main"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.HelpContext.ResumeLayout(False)
        Me.OpenSciNode.ResumeLayout(False)
        CType(Me.DataGridDumHeaderFirstLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDumHeaderFirstLine2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuHelp.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridDumHeaderFirstLine3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateEstimationDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SetGridSize.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
