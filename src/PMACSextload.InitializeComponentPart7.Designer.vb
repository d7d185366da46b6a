Option Strict Off
Option Explicit On
Partial Class PMACSextload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_1, CType(1, Short))
        Me._LoadIDLabel400_1.Location = New System.Drawing.Point(24, 48)
        Me._LoadIDLabel400_1.Name = "_LoadIDLabel400_1"
        Me._LoadIDLabel400_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel400_1.Size = New System.Drawing.Size(200, 25)
        Me._LoadIDLabel400_1.TabIndex = 289
        Me._LoadIDLabel400_1.Text = "400V Load Desciption/ID"
        Me._LoadIDLabel48_1.BackColor = System.Drawing.Color.FromARGB(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadIDLabel48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel48_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_1, CType(1, Short))
        Me._LoadIDLabel48_1.Location = New System.Drawing.Point(24, 88)
        Me._LoadIDLabel48_1.Name = "_LoadIDLabel48_1"
        Me._LoadIDLabel48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel48_1.Size = New System.Drawing.Size(216, 25)
        Me._LoadIDLabel48_1.TabIndex = 288
        Me._LoadIDLabel48_1.Text = "48V Load Description/ID"
        Me._LoadConfig_0.BackColor = System.Drawing.Color.FromARGB(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._LoadConfig_0.Controls.Add(_LoadID48_0)
        Me._LoadConfig_0.Controls.Add(_LoadDeadface_48_0)
        Me._LoadConfig_0.Controls.Add(_LoadDeadface_400_0)
        Me._LoadConfig_0.Controls.Add(_LoadID400_0)
        Me._LoadConfig_0.Controls.Add(_LoadClose_0)
        Me._LoadConfig_0.Controls.Add(_LoadSend_0)
        Me._LoadConfig_0.Controls.Add(_LoadPriority_0)
        Me._LoadConfig_0.Controls.Add(_LoadSwitch_48_0)
        Me._LoadConfig_0.Controls.Add(_LoadSwitch_400_0)
        Me._LoadConfig_0.Controls.Add(_LoadILimit400_0)
        Me._LoadConfig_0.Controls.Add(_LoadILimit48_0)
        Me._LoadConfig_0.Controls.Add(_LoadIDLabel48_0)
        Me._LoadConfig_0.Controls.Add(_LoadIDLabel400_0)
        Me._LoadConfig_0.Controls.Add(_LoadPrior_0)
        Me._LoadConfig_0.Controls.Add(_A11_0)
        Me._LoadConfig_0.Controls.Add(_Load_400_0)
        Me._LoadConfig_0.Controls.Add(_Load_48_0)
        Me._LoadConfig_0.Controls.Add(_I_limit_0)
        Me._LoadConfig_0.Controls.Add(_I_limit1_0)
        Me._LoadConfig_0.Controls.Add(_A1_0)
        Me._LoadConfig_0.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadConfig_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadConfig.SetIndex(_LoadConfig_0, CType(0, Short))
        Me._LoadConfig_0.Location = New System.Drawing.Point(16, 592)
        Me._LoadConfig_0.Name = "_LoadConfig_0"
        Me._LoadConfig_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadConfig_0.Size = New System.Drawing.Size(672, 368)
        Me._LoadConfig_0.TabIndex = 39
        Me._LoadConfig_0.TabStop = False
        Me._LoadConfig_0.Text = "External Load 1 Configuration"
        Me._LoadConfig_0.Visible = False
        Me._LoadID48_0.AcceptsReturn = True
        Me._LoadID48_0.AutoSize = False
        Me._LoadID48_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48.SetIndex(_LoadID48_0, CType(0, Short))
        Me._LoadID48_0.Location = New System.Drawing.Point(232, 88)
        Me._LoadID48_0.MaxLength = 0
        Me._LoadID48_0.Name = "_LoadID48_0"
        Me._LoadID48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48_0.Size = New System.Drawing.Size(289, 25)
        Me._LoadID48_0.TabIndex = 193
        Me._LoadID48_0.Text = "Text1"
        Me._LoadID48_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadDeadface_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadface_48_0.Controls.Add(_LoadDeadfaceClose_48_0)
        Me._LoadDeadface_48_0.Controls.Add(_LoadDeadfaceOpen_48_0)
        Me._LoadDeadface_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_48_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_0, CType(0, Short))
        Me._LoadDeadface_48_0.Location = New System.Drawing.Point(472, 184)
        Me._LoadDeadface_48_0.Name = "_LoadDeadface_48_0"
        Me._LoadDeadface_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_48_0.Size = New System.Drawing.Size(192, 56)
        Me._LoadDeadface_48_0.TabIndex = 259
        Me._LoadDeadface_48_0.TabStop = False
        Me._LoadDeadfaceClose_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceClose_48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_0, CType(0, Short))
        Me._LoadDeadfaceClose_48_0.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_48_0.Name = "_LoadDeadfaceClose_48_0"
        Me._LoadDeadfaceClose_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_48_0.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceClose_48_0.TabIndex = 202
        Me._LoadDeadfaceClose_48_0.Text = "Deadface Close"
        Me._LoadDeadfaceOpen_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceOpen_48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_0, CType(0, Short))
        Me._LoadDeadfaceOpen_48_0.Location = New System.Drawing.Point(104, 16)
        Me._LoadDeadfaceOpen_48_0.Name = "_LoadDeadfaceOpen_48_0"
        Me._LoadDeadfaceOpen_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_48_0.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceOpen_48_0.TabIndex = 203
        Me._LoadDeadfaceOpen_48_0.Text = "Deadface Open"
        Me._LoadDeadface_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadface_400_0.Controls.Add(_LoadDeadfaceClose_400_0)
        Me._LoadDeadface_400_0.Controls.Add(_LoadDeadfaceOpen_400_0)
        Me._LoadDeadface_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_400_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_0, CType(0, Short))
        Me._LoadDeadface_400_0.Location = New System.Drawing.Point(472, 120)
        Me._LoadDeadface_400_0.Name = "_LoadDeadface_400_0"
        Me._LoadDeadface_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_400_0.Size = New System.Drawing.Size(192, 56)
        Me._LoadDeadface_400_0.TabIndex = 257
        Me._LoadDeadface_400_0.TabStop = False
        Me._LoadDeadfaceClose_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceClose_400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_0, CType(0, Short))
        Me._LoadDeadfaceClose_400_0.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_400_0.Name = "_LoadDeadfaceClose_400_0"
        Me._LoadDeadfaceClose_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_400_0.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceClose_400_0.TabIndex = 197
        Me._LoadDeadfaceClose_400_0.Text = "Deadface Close"
        Me._LoadDeadfaceOpen_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceOpen_400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_0, CType(0, Short))
        Me._LoadDeadfaceOpen_400_0.Location = New System.Drawing.Point(104, 16)
        Me._LoadDeadfaceOpen_400_0.Name = "_LoadDeadfaceOpen_400_0"
        Me._LoadDeadfaceOpen_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_400_0.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceOpen_400_0.TabIndex = 198
        Me._LoadDeadfaceOpen_400_0.Text = "Deadface Open"
        Me._LoadID400_0.AcceptsReturn = True
        Me._LoadID400_0.AutoSize = False
        Me._LoadID400_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID400_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID400_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID400_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID400.SetIndex(_LoadID400_0, CType(0, Short))
        Me._LoadID400_0.Location = New System.Drawing.Point(232, 48)
        Me._LoadID400_0.MaxLength = 0
        Me._LoadID400_0.Name = "_LoadID400_0"
        Me._LoadID400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID400_0.Size = New System.Drawing.Size(289, 25)
        Me._LoadID400_0.TabIndex = 192
        Me._LoadID400_0.Text = "Text1"
        Me._LoadID400_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadClose_0.BackColor = System.Drawing.SystemColors.Control
        Me._LoadClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadClose_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadClose.SetIndex(_LoadClose_0, CType(0, Short))
        Me._LoadClose_0.Location = New System.Drawing.Point(416, 320)
        Me._LoadClose_0.Name = "_LoadClose_0"
        Me._LoadClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadClose_0.Size = New System.Drawing.Size(105, 33)
        Me._LoadClose_0.TabIndex = 205
        Me._LoadClose_0.Text = "Cancel"
        Me._LoadSend_0.BackColor = System.Drawing.SystemColors.Control
        Me._LoadSend_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSend_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSend_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSend.SetIndex(_LoadSend_0, CType(0, Short))
        Me._LoadSend_0.Location = New System.Drawing.Point(168, 320)
        Me._LoadSend_0.Name = "_LoadSend_0"
        Me._LoadSend_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSend_0.Size = New System.Drawing.Size(97, 33)
        Me._LoadSend_0.TabIndex = 204
        Me._LoadSend_0.Text = "Send"
        Me._LoadPriority_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadPriority_0.Controls.Add(_LoadLow_0)
        Me._LoadPriority_0.Controls.Add(_LoadMedium_0)
        Me._LoadPriority_0.Controls.Add(_LoadHigh_0)
        Me._LoadPriority_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPriority_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadPriority.SetIndex(_LoadPriority_0, CType(0, Short))
        Me._LoadPriority_0.Location = New System.Drawing.Point(192, 248)
        Me._LoadPriority_0.Name = "_LoadPriority_0"
        Me._LoadPriority_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPriority_0.Size = New System.Drawing.Size(377, 49)
        Me._LoadPriority_0.TabIndex = 53
        Me._LoadPriority_0.TabStop = False
        Me._LoadLow_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadLow_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadLow_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadLow_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLow.SetIndex(_LoadLow_0, CType(0, Short))
        Me._LoadLow_0.Location = New System.Drawing.Point(256, 16)
        Me._LoadLow_0.Name = "_LoadLow_0"
        Me._LoadLow_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadLow_0.Size = New System.Drawing.Size(65, 25)
        Me._LoadLow_0.TabIndex = 802
        Me._LoadLow_0.Text = "Low"
        Me._LoadMedium_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadMedium_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadMedium_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadMedium_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadMedium.SetIndex(_LoadMedium_0, CType(0, Short))
        Me._LoadMedium_0.Location = New System.Drawing.Point(128, 16)
        Me._LoadMedium_0.Name = "_LoadMedium_0"
        Me._LoadMedium_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadMedium_0.Size = New System.Drawing.Size(89, 25)
        Me._LoadMedium_0.TabIndex = 801
        Me._LoadMedium_0.Text = "Medium"
        Me._LoadHigh_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadHigh_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadHigh_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadHigh_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadHigh.SetIndex(_LoadHigh_0, CType(0, Short))
        Me._LoadHigh_0.Location = New System.Drawing.Point(16, 16)
        Me._LoadHigh_0.Name = "_LoadHigh_0"
        Me._LoadHigh_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadHigh_0.Size = New System.Drawing.Size(57, 25)
        Me._LoadHigh_0.TabIndex = 800
        Me._LoadHigh_0.Text = "High"
        Me._LoadSwitch_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitch_48_0.Controls.Add(_LoadSwitchOpen_48_0)
        Me._LoadSwitch_48_0.Controls.Add(_LoadSwitchClose_48_0)
        Me._LoadSwitch_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_48_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_0, CType(0, Short))
        Me._LoadSwitch_48_0.Location = New System.Drawing.Point(272, 184)
        Me._LoadSwitch_48_0.Name = "_LoadSwitch_48_0"
        Me._LoadSwitch_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_48_0.Size = New System.Drawing.Size(192, 56)
        Me._LoadSwitch_48_0.TabIndex = 50
        Me._LoadSwitch_48_0.TabStop = False
        Me._LoadSwitchOpen_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchOpen_48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_0, CType(0, Short))
        Me._LoadSwitchOpen_48_0.Location = New System.Drawing.Point(104, 16)
        Me._LoadSwitchOpen_48_0.Name = "_LoadSwitchOpen_48_0"
        Me._LoadSwitchOpen_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_48_0.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchOpen_48_0.TabIndex = 201
        Me._LoadSwitchOpen_48_0.Text = "Switch Open"
        Me._LoadSwitchClose_48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchClose_48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_0, CType(0, Short))
        Me._LoadSwitchClose_48_0.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_48_0.Name = "_LoadSwitchClose_48_0"
        Me._LoadSwitchClose_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_48_0.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_48_0.TabIndex = 200
        Me._LoadSwitchClose_48_0.Text = "Switch Close"
        Me._LoadSwitch_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitch_400_0.Controls.Add(_LoadSwitchOpen_400_0)
        Me._LoadSwitch_400_0.Controls.Add(_LoadSwitchClose_400_0)
        Me._LoadSwitch_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_400_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_0, CType(0, Short))
        Me._LoadSwitch_400_0.Location = New System.Drawing.Point(272, 120)
        Me._LoadSwitch_400_0.Name = "_LoadSwitch_400_0"
        Me._LoadSwitch_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_400_0.Size = New System.Drawing.Size(192, 56)
        Me._LoadSwitch_400_0.TabIndex = 48
        Me._LoadSwitch_400_0.TabStop = False
        Me._LoadSwitchOpen_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchOpen_400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_0, CType(0, Short))
        Me._LoadSwitchOpen_400_0.Location = New System.Drawing.Point(104, 16)
        Me._LoadSwitchOpen_400_0.Name = "_LoadSwitchOpen_400_0"
        Me._LoadSwitchOpen_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_400_0.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_400_0.TabIndex = 196
        Me._LoadSwitchOpen_400_0.Text = "Switch Open"
        Me._LoadSwitchClose_400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchClose_400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_0, CType(0, Short))
        Me._LoadSwitchClose_400_0.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_400_0.Name = "_LoadSwitchClose_400_0"
        Me._LoadSwitchClose_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_400_0.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_400_0.TabIndex = 195
        Me._LoadSwitchClose_400_0.Text = "Switch Close"
        Me._LoadILimit400_0.AcceptsReturn = True
        Me._LoadILimit400_0.AutoSize = False
        Me._LoadILimit400_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit400_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit400_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit400_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit400.SetIndex(_LoadILimit400_0, CType(0, Short))
        Me._LoadILimit400_0.Location = New System.Drawing.Point(176, 136)
        Me._LoadILimit400_0.MaxLength = 0
        Me._LoadILimit400_0.Name = "_LoadILimit400_0"
        Me._LoadILimit400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit400_0.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit400_0.TabIndex = 194
        Me._LoadILimit400_0.Text = ""
        Me._LoadILimit400_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadILimit48_0.AcceptsReturn = True
        Me._LoadILimit48_0.AutoSize = False
        Me._LoadILimit48_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit48_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit48_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit48.SetIndex(_LoadILimit48_0, CType(0, Short))
        Me._LoadILimit48_0.Location = New System.Drawing.Point(176, 200)
        Me._LoadILimit48_0.MaxLength = 0
        Me._LoadILimit48_0.Name = "_LoadILimit48_0"
        Me._LoadILimit48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit48_0.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit48_0.TabIndex = 199
        Me._LoadILimit48_0.Text = ""
        Me._LoadILimit48_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadIDLabel48_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadIDLabel48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel48_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_0, CType(0, Short))
        Me._LoadIDLabel48_0.Location = New System.Drawing.Point(24, 88)
        Me._LoadIDLabel48_0.Name = "_LoadIDLabel48_0"
        Me._LoadIDLabel48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel48_0.Size = New System.Drawing.Size(192, 25)
        Me._LoadIDLabel48_0.TabIndex = 263
        Me._LoadIDLabel48_0.Text = "48V Load Description/ID"
        Me._LoadIDLabel400_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadIDLabel400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel400_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_0, CType(0, Short))
        Me._LoadIDLabel400_0.Location = New System.Drawing.Point(24, 48)
        Me._LoadIDLabel400_0.Name = "_LoadIDLabel400_0"
        Me._LoadIDLabel400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel400_0.Size = New System.Drawing.Size(200, 25)
        Me._LoadIDLabel400_0.TabIndex = 191
        Me._LoadIDLabel400_0.Text = "400V Load Desciption/ID"
        Me._LoadPrior_0.BackColor = System.Drawing.Color.Transparent
        Me._LoadPrior_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadPrior_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPrior_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadPrior.SetIndex(_LoadPrior_0, CType(0, Short))
        Me._LoadPrior_0.Location = New System.Drawing.Point(104, 264)
        Me._LoadPrior_0.Name = "_LoadPrior_0"
        Me._LoadPrior_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPrior_0.Size = New System.Drawing.Size(88, 25)
        Me._LoadPrior_0.TabIndex = 52
        Me._LoadPrior_0.Text = "Priority"
        Me._A11_0.BackColor = System.Drawing.Color.Transparent
        Me._A11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._A11_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A11_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A11.SetIndex(_A11_0, CType(0, Short))
        Me._A11_0.Location = New System.Drawing.Point(256, 204)
        Me._A11_0.Name = "_A11_0"
        Me._A11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A11_0.Size = New System.Drawing.Size(25, 25)
        Me._A11_0.TabIndex = 47
        Me._A11_0.Text = "A"
        Me._Load_400_0.BackColor = System.Drawing.Color.Transparent
        Me._Load_400_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_400_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_400_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_400.SetIndex(_Load_400_0, CType(0, Short))
        Me._Load_400_0.Location = New System.Drawing.Point(24, 140)
        Me._Load_400_0.Name = "_Load_400_0"
        Me._Load_400_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_400_0.Size = New System.Drawing.Size(48, 25)
        Me._Load_400_0.TabIndex = 46
        Me._Load_400_0.Text = "400V"
        Me._Load_48_0.BackColor = System.Drawing.Color.Transparent
        Me._Load_48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_48_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_48.SetIndex(_Load_48_0, CType(0, Short))
        Me._Load_48_0.Location = New System.Drawing.Point(24, 204)
        Me._Load_48_0.Name = "_Load_48_0"
        Me._Load_48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48_0.Size = New System.Drawing.Size(40, 33)
        Me._Load_48_0.TabIndex = 45
        Me._Load_48_0.Text = "48V"
        Me._I_limit_0.BackColor = System.Drawing.Color.Transparent
        Me._I_limit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit.SetIndex(_I_limit_0, CType(0, Short))
        Me._I_limit_0.Location = New System.Drawing.Point(72, 140)
        Me._I_limit_0.Name = "_I_limit_0"
        Me._I_limit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit_0.Size = New System.Drawing.Size(96, 25)
        Me._I_limit_0.TabIndex = 44
        Me._I_limit_0.Text = "Current limit"
        Me._I_limit1_0.BackColor = System.Drawing.Color.Transparent
        Me._I_limit1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit1_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit1.SetIndex(_I_limit1_0, CType(0, Short))
        Me._I_limit1_0.Location = New System.Drawing.Point(72, 204)
        Me._I_limit1_0.Name = "_I_limit1_0"
        Me._I_limit1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit1_0.Size = New System.Drawing.Size(96, 25)
        Me._I_limit1_0.TabIndex = 43
        Me._I_limit1_0.Text = "Current limit"
        Me._A1_0.BackColor = System.Drawing.Color.Transparent
        Me._A1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._A1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A1.SetIndex(_A1_0, CType(0, Short))
        Me._A1_0.Location = New System.Drawing.Point(256, 140)
        Me._A1_0.Name = "_A1_0"
        Me._A1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A1_0.Size = New System.Drawing.Size(25, 25)
        Me._A1_0.TabIndex = 42
        Me._A1_0.Text = "A"
        Me.GFLow400.AcceptsReturn = True
        Me.GFLow400.AutoSize = False
        Me.GFLow400.BackColor = System.Drawing.Color.Black
        Me.GFLow400.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GFLow400.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFLow400.ForeColor = System.Drawing.Color.FromARGB(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GFLow400.Location = New System.Drawing.Point(608, 128)
        Me.GFLow400.MaxLength = 0
        Me.GFLow400.Name = "GFLow400"
        Me.GFLow400.ReadOnly = True
        Me.GFLow400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GFLow400.Size = New System.Drawing.Size(80, 24)
        Me.GFLow400.TabIndex = 62
        Me.GFLow400.TabStop = False
        Me.GFLow400.Text = "N/A"
        Me.GFLow400.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GFHigh400.AcceptsReturn = True
        Me.GFHigh400.AutoSize = False
        Me.GFHigh400.BackColor = System.Drawing.Color.Black
        Me.GFHigh400.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GFHigh400.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFHigh400.ForeColor = System.Drawing.Color.FromARGB(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GFHigh400.Location = New System.Drawing.Point(608, 72)
        Me.GFHigh400.MaxLength = 0
        Me.GFHigh400.Name = "GFHigh400"
        Me.GFHigh400.ReadOnly = True
        Me.GFHigh400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GFHigh400.Size = New System.Drawing.Size(80, 24)
        Me.GFHigh400.TabIndex = 61
        Me.GFHigh400.TabStop = False
        Me.GFHigh400.Text = "N/A"
        Me.GFHigh400.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GFLow48.AcceptsReturn = True
        Me.GFLow48.AutoSize = False
        Me.GFLow48.BackColor = System.Drawing.Color.Black
        Me.GFLow48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GFLow48.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFLow48.ForeColor = System.Drawing.SystemColors.Control
        Me.GFLow48.Location = New System.Drawing.Point(608, 440)
        Me.GFLow48.MaxLength = 0
        Me.GFLow48.Name = "GFLow48"
        Me.GFLow48.ReadOnly = True
        Me.GFLow48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GFLow48.Size = New System.Drawing.Size(80, 24)
        Me.GFLow48.TabIndex = 60
        Me.GFLow48.TabStop = False
        Me.GFLow48.Text = "N/A"
        Me.GFLow48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GFHigh48.AcceptsReturn = True
        Me.GFHigh48.AutoSize = False
        Me.GFHigh48.BackColor = System.Drawing.Color.Black
        Me.GFHigh48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GFHigh48.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GFHigh48.ForeColor = System.Drawing.SystemColors.Control
        Me.GFHigh48.Location = New System.Drawing.Point(608, 384)
        Me.GFHigh48.MaxLength = 0
        Me.GFHigh48.Name = "GFHigh48"
        Me.GFHigh48.ReadOnly = True
        Me.GFHigh48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GFHigh48.Size = New System.Drawing.Size(80, 24)
        Me.GFHigh48.TabIndex = 59
        Me.GFHigh48.TabStop = False
        Me.GFHigh48.Text = "N/A"
        Me.GFHigh48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48I_7.AcceptsReturn = True
        Me._Load_48I_7.AutoSize = False
        Me._Load_48I_7.BackColor = System.Drawing.Color.Black
        Me._Load_48I_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48I_7.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48I_7.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48I.SetIndex(_Load_48I_7, CType(7, Short))
        Me._Load_48I_7.Location = New System.Drawing.Point(768, 734)
        Me._Load_48I_7.MaxLength = 0
        Me._Load_48I_7.Name = "_Load_48I_7"
        Me._Load_48I_7.ReadOnly = True
        Me._Load_48I_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48I_7.Size = New System.Drawing.Size(72, 24)
        Me._Load_48I_7.TabIndex = 33
        Me._Load_48I_7.TabStop = False
        Me._Load_48I_7.Text = "N/A"
        Me._Load_48I_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48I_6.AcceptsReturn = True
        Me._Load_48I_6.AutoSize = False
        Me._Load_48I_6.BackColor = System.Drawing.Color.Black
        Me._Load_48I_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48I_6.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48I_6.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48I.SetIndex(_Load_48I_6, CType(6, Short))
        Me._Load_48I_6.Location = New System.Drawing.Point(768, 646)
        Me._Load_48I_6.MaxLength = 0
        Me._Load_48I_6.Name = "_Load_48I_6"
        Me._Load_48I_6.ReadOnly = True
        Me._Load_48I_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48I_6.Size = New System.Drawing.Size(72, 24)
        Me._Load_48I_6.TabIndex = 32
        Me._Load_48I_6.TabStop = False
        Me._Load_48I_6.Text = "N/A"
        Me._Load_48I_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48I_5.AcceptsReturn = True
        Me._Load_48I_5.AutoSize = False
        Me._Load_48I_5.BackColor = System.Drawing.Color.Black
        Me._Load_48I_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48I_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48I_5.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48I.SetIndex(_Load_48I_5, CType(5, Short))
        Me._Load_48I_5.Location = New System.Drawing.Point(768, 557)
        Me._Load_48I_5.MaxLength = 0
        Me._Load_48I_5.Name = "_Load_48I_5"
        Me._Load_48I_5.ReadOnly = True
        Me._Load_48I_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48I_5.Size = New System.Drawing.Size(72, 24)
        Me._Load_48I_5.TabIndex = 31
        Me._Load_48I_5.TabStop = False
        Me._Load_48I_5.Text = "N/A"
        Me._Load_48I_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48I_4.AcceptsReturn = True
        Me._Load_48I_4.AutoSize = False
        Me._Load_48I_4.BackColor = System.Drawing.Color.Black
        Me._Load_48I_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48I_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48I_4.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48I.SetIndex(_Load_48I_4, CType(4, Short))
        Me._Load_48I_4.Location = New System.Drawing.Point(768, 469)
        Me._Load_48I_4.MaxLength = 0
        Me._Load_48I_4.Name = "_Load_48I_4"
        Me._Load_48I_4.ReadOnly = True
        Me._Load_48I_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48I_4.Size = New System.Drawing.Size(72, 24)
        Me._Load_48I_4.TabIndex = 30
        Me._Load_48I_4.TabStop = False
        Me._Load_48I_4.Text = "N/A"
        Me._Load_48I_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48I_3.AcceptsReturn = True
        Me._Load_48I_3.AutoSize = False
        Me._Load_48I_3.BackColor = System.Drawing.Color.Black
        Me._Load_48I_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48I_3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48I_3.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48I.SetIndex(_Load_48I_3, CType(3, Short))
        Me._Load_48I_3.Location = New System.Drawing.Point(768, 381)
        Me._Load_48I_3.MaxLength = 0
        Me._Load_48I_3.Name = "_Load_48I_3"
    End Sub
#End Region
End Class
