Partial Class PMACSextload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._LoadIDLabel400_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_5, CType(5, Short))
		Me._LoadIDLabel400_5.Location = New System.Drawing.Point(24, 48)
		Me._LoadIDLabel400_5.Name = "_LoadIDLabel400_5"
		Me._LoadIDLabel400_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_5.Size = New System.Drawing.Size(200, 25)
		Me._LoadIDLabel400_5.TabIndex = 417
		Me._LoadIDLabel400_5.Text = "400V Load Desciption/ID"
		Me._LoadIDLabel48_5.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel48_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_5.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_5, CType(5, Short))
		Me._LoadIDLabel48_5.Location = New System.Drawing.Point(24, 88)
		Me._LoadIDLabel48_5.Name = "_LoadIDLabel48_5"
		Me._LoadIDLabel48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_5.Size = New System.Drawing.Size(216, 25)
		Me._LoadIDLabel48_5.TabIndex = 416
		Me._LoadIDLabel48_5.Text = "48V Load Description/ID"
		Me._LoadConfig_4.BackColor = System.Drawing.Color.FromARGB(255, 255, 192)
		Me._LoadConfig_4.Controls.Add(_LoadILimit48_4)
		Me._LoadConfig_4.Controls.Add(_LoadILimit400_4)
		Me._LoadConfig_4.Controls.Add(_LoadSwitch_400_4)
		Me._LoadConfig_4.Controls.Add(_LoadSwitch_48_4)
		Me._LoadConfig_4.Controls.Add(_LoadPriority_4)
		Me._LoadConfig_4.Controls.Add(_LoadSend_4)
		Me._LoadConfig_4.Controls.Add(_LoadClose_4)
		Me._LoadConfig_4.Controls.Add(_LoadID400_4)
		Me._LoadConfig_4.Controls.Add(_LoadDeadface_400_4)
		Me._LoadConfig_4.Controls.Add(_LoadDeadface_48_4)
		Me._LoadConfig_4.Controls.Add(_LoadID48_4)
		Me._LoadConfig_4.Controls.Add(_A1_4)
		Me._LoadConfig_4.Controls.Add(_I_limit1_4)
		Me._LoadConfig_4.Controls.Add(_I_limit_4)
		Me._LoadConfig_4.Controls.Add(_Load_48_4)
		Me._LoadConfig_4.Controls.Add(_Load_400_4)
		Me._LoadConfig_4.Controls.Add(_A11_4)
		Me._LoadConfig_4.Controls.Add(_LoadPrior_4)
		Me._LoadConfig_4.Controls.Add(_LoadIDLabel400_4)
		Me._LoadConfig_4.Controls.Add(_LoadIDLabel48_4)
		Me._LoadConfig_4.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_4, CType(4, Short))
		Me._LoadConfig_4.Location = New System.Drawing.Point(16, 592)
		Me._LoadConfig_4.Name = "_LoadConfig_4"
		Me._LoadConfig_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_4.Size = New System.Drawing.Size(672, 368)
		Me._LoadConfig_4.TabIndex = 361
		Me._LoadConfig_4.TabStop = False
		Me._LoadConfig_4.Text = "External Load 5 Configuration"
		Me._LoadConfig_4.Visible = False
		Me._LoadILimit48_4.AcceptsReturn = True
		Me._LoadILimit48_4.AutoSize = False
		Me._LoadILimit48_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_4, CType(4, Short))
		Me._LoadILimit48_4.Location = New System.Drawing.Point(176, 200)
		Me._LoadILimit48_4.MaxLength = 0
		Me._LoadILimit48_4.Name = "_LoadILimit48_4"
		Me._LoadILimit48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_4.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_4.TabIndex = 376
		Me._LoadILimit48_4.Text = ""
		Me._LoadILimit48_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadILimit400_4.AcceptsReturn = True
		Me._LoadILimit400_4.AutoSize = False
		Me._LoadILimit400_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_4, CType(4, Short))
		Me._LoadILimit400_4.Location = New System.Drawing.Point(176, 136)
		Me._LoadILimit400_4.MaxLength = 0
		Me._LoadILimit400_4.Name = "_LoadILimit400_4"
		Me._LoadILimit400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_4.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit400_4.TabIndex = 371
		Me._LoadILimit400_4.Text = ""
		Me._LoadILimit400_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadSwitch_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitch_400_4.Controls.Add(_LoadSwitchClose_400_4)
		Me._LoadSwitch_400_4.Controls.Add(_LoadSwitchOpen_400_4)
		Me._LoadSwitch_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_4, CType(4, Short))
		Me._LoadSwitch_400_4.Location = New System.Drawing.Point(272, 120)
		Me._LoadSwitch_400_4.Name = "_LoadSwitch_400_4"
		Me._LoadSwitch_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_4.Size = New System.Drawing.Size(192, 56)
		Me._LoadSwitch_400_4.TabIndex = 379
		Me._LoadSwitch_400_4.TabStop = False
		Me._LoadSwitchClose_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchClose_400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_4, CType(4, Short))
		Me._LoadSwitchClose_400_4.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_4.Name = "_LoadSwitchClose_400_4"
		Me._LoadSwitchClose_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_4.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_4.TabIndex = 372
		Me._LoadSwitchClose_400_4.Text = "Switch Close"
		Me._LoadSwitchOpen_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchOpen_400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_4, CType(4, Short))
		Me._LoadSwitchOpen_400_4.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_400_4.Name = "_LoadSwitchOpen_400_4"
		Me._LoadSwitchOpen_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_4.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_400_4.TabIndex = 373
		Me._LoadSwitchOpen_400_4.Text = "Switch Open"
		Me._LoadSwitch_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitch_48_4.Controls.Add(_LoadSwitchClose_48_4)
		Me._LoadSwitch_48_4.Controls.Add(_LoadSwitchOpen_48_4)
		Me._LoadSwitch_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_4, CType(4, Short))
		Me._LoadSwitch_48_4.Location = New System.Drawing.Point(272, 184)
		Me._LoadSwitch_48_4.Name = "_LoadSwitch_48_4"
		Me._LoadSwitch_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_48_4.Size = New System.Drawing.Size(192, 56)
		Me._LoadSwitch_48_4.TabIndex = 376
		Me._LoadSwitch_48_4.TabStop = False
		Me._LoadSwitchClose_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchClose_48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_48.SetIndex(_LoadSwitchClose_48_4, CType(4, Short))
		Me._LoadSwitchClose_48_4.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_48_4.Name = "_LoadSwitchClose_48_4"
		Me._LoadSwitchClose_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_48_4.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_48_4.TabIndex = 377
		Me._LoadSwitchClose_48_4.Text = "Switch Close"
		Me._LoadSwitchOpen_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchOpen_48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_48.SetIndex(_LoadSwitchOpen_48_4, CType(4, Short))
		Me._LoadSwitchOpen_48_4.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_48_4.Name = "_LoadSwitchOpen_48_4"
		Me._LoadSwitchOpen_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_48_4.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_48_4.TabIndex = 378
		Me._LoadSwitchOpen_48_4.Text = "Switch Open"
		Me._LoadPriority_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadPriority_4.Controls.Add(_LoadHigh_4)
		Me._LoadPriority_4.Controls.Add(_LoadMedium_4)
		Me._LoadPriority_4.Controls.Add(_LoadLow_4)
		Me._LoadPriority_4.Controls.Add(RadioButton3)
		Me._LoadPriority_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPriority_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadPriority.SetIndex(_LoadPriority_4, CType(4, Short))
		Me._LoadPriority_4.Location = New System.Drawing.Point(192, 248)
		Me._LoadPriority_4.Name = "_LoadPriority_4"
		Me._LoadPriority_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPriority_4.Size = New System.Drawing.Size(377, 49)
		Me._LoadPriority_4.TabIndex = 372
		Me._LoadPriority_4.TabStop = False
		Me._LoadHigh_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadHigh_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadHigh_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadHigh_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadHigh.SetIndex(_LoadHigh_4, CType(4, Short))
		Me._LoadHigh_4.Location = New System.Drawing.Point(16, 16)
		Me._LoadHigh_4.Name = "_LoadHigh_4"
		Me._LoadHigh_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadHigh_4.Size = New System.Drawing.Size(57, 25)
		Me._LoadHigh_4.TabIndex = 800
		Me._LoadHigh_4.Text = "High"
		Me._LoadMedium_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadMedium_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadMedium_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadMedium_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadMedium.SetIndex(_LoadMedium_4, CType(4, Short))
		Me._LoadMedium_4.Location = New System.Drawing.Point(128, 16)
		Me._LoadMedium_4.Name = "_LoadMedium_4"
		Me._LoadMedium_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadMedium_4.Size = New System.Drawing.Size(89, 25)
		Me._LoadMedium_4.TabIndex = 800
		Me._LoadMedium_4.Text = "Medium"
		Me._LoadLow_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadLow_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadLow_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadLow_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadLow.SetIndex(_LoadLow_4, CType(4, Short))
		Me._LoadLow_4.Location = New System.Drawing.Point(256, 16)
		Me._LoadLow_4.Name = "_LoadLow_4"
		Me._LoadLow_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadLow_4.Size = New System.Drawing.Size(65, 25)
		Me._LoadLow_4.TabIndex = 800
		Me._LoadLow_4.Text = "Low"
		RadioButton3.BackColor = System.Drawing.Color.FromARGB(192, 255, 255)
		RadioButton3.Cursor = System.Windows.Forms.Cursors.Default
		RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
		RadioButton3.Location = New System.Drawing.Point(16, 16)
		RadioButton3.Name = "RadioButton3"
		RadioButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
		RadioButton3.Size = New System.Drawing.Size(57, 25)
		RadioButton3.TabIndex = 800
		RadioButton3.Text = "High"
		Me._LoadSend_4.BackColor = System.Drawing.SystemColors.Control
		Me._LoadSend_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSend_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSend_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSend.SetIndex(_LoadSend_4, CType(4, Short))
		Me._LoadSend_4.Location = New System.Drawing.Point(168, 320)
		Me._LoadSend_4.Name = "_LoadSend_4"
		Me._LoadSend_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSend_4.Size = New System.Drawing.Size(97, 33)
		Me._LoadSend_4.TabIndex = 381
		Me._LoadSend_4.Text = "Send"
		Me._LoadClose_4.BackColor = System.Drawing.SystemColors.Control
		Me._LoadClose_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadClose_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadClose_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadClose.SetIndex(_LoadClose_4, CType(4, Short))
		Me._LoadClose_4.Location = New System.Drawing.Point(416, 320)
		Me._LoadClose_4.Name = "_LoadClose_4"
		Me._LoadClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadClose_4.Size = New System.Drawing.Size(105, 33)
		Me._LoadClose_4.TabIndex = 382
		Me._LoadClose_4.Text = "Cancel"
		Me._LoadID400_4.AcceptsReturn = True
		Me._LoadID400_4.AutoSize = False
		Me._LoadID400_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID400_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID400_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID400.SetIndex(_LoadID400_4, CType(4, Short))
		Me._LoadID400_4.Location = New System.Drawing.Point(232, 48)
		Me._LoadID400_4.MaxLength = 0
		Me._LoadID400_4.Name = "_LoadID400_4"
		Me._LoadID400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID400_4.Size = New System.Drawing.Size(289, 25)
		Me._LoadID400_4.TabIndex = 369
		Me._LoadID400_4.Text = "Text1"
		Me._LoadID400_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadDeadface_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadface_400_4.Controls.Add(_LoadDeadfaceOpen_400_4)
		Me._LoadDeadface_400_4.Controls.Add(_LoadDeadfaceClose_400_4)
		Me._LoadDeadface_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_400_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_400.SetIndex(_LoadDeadface_400_4, CType(4, Short))
		Me._LoadDeadface_400_4.Location = New System.Drawing.Point(472, 120)
		Me._LoadDeadface_400_4.Name = "_LoadDeadface_400_4"
		Me._LoadDeadface_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_400_4.Size = New System.Drawing.Size(192, 56)
		Me._LoadDeadface_400_4.TabIndex = 366
		Me._LoadDeadface_400_4.TabStop = False
		Me._LoadDeadfaceOpen_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadfaceOpen_400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_400.SetIndex(_LoadDeadfaceOpen_400_4, CType(4, Short))
		Me._LoadDeadfaceOpen_400_4.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_400_4.Name = "_LoadDeadfaceOpen_400_4"
		Me._LoadDeadfaceOpen_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_400_4.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceOpen_400_4.TabIndex = 375
		Me._LoadDeadfaceOpen_400_4.Text = "Deadface Open"
		Me._LoadDeadfaceClose_400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadfaceClose_400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_400_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_400.SetIndex(_LoadDeadfaceClose_400_4, CType(4, Short))
		Me._LoadDeadfaceClose_400_4.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_400_4.Name = "_LoadDeadfaceClose_400_4"
		Me._LoadDeadfaceClose_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_400_4.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_400_4.TabIndex = 374
		Me._LoadDeadfaceClose_400_4.Text = "Deadface Close"
		Me._LoadDeadface_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadface_48_4.Controls.Add(_LoadDeadfaceOpen_48_4)
		Me._LoadDeadface_48_4.Controls.Add(_LoadDeadfaceClose_48_4)
		Me._LoadDeadface_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadface_48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadDeadface_48.SetIndex(_LoadDeadface_48_4, CType(4, Short))
		Me._LoadDeadface_48_4.Location = New System.Drawing.Point(472, 184)
		Me._LoadDeadface_48_4.Name = "_LoadDeadface_48_4"
		Me._LoadDeadface_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadface_48_4.Size = New System.Drawing.Size(192, 56)
		Me._LoadDeadface_48_4.TabIndex = 363
		Me._LoadDeadface_48_4.TabStop = False
		Me._LoadDeadfaceOpen_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadfaceOpen_48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceOpen_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceOpen_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceOpen_48.SetIndex(_LoadDeadfaceOpen_48_4, CType(4, Short))
		Me._LoadDeadfaceOpen_48_4.Location = New System.Drawing.Point(104, 16)
		Me._LoadDeadfaceOpen_48_4.Name = "_LoadDeadfaceOpen_48_4"
		Me._LoadDeadfaceOpen_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceOpen_48_4.Size = New System.Drawing.Size(88, 32)
		Me._LoadDeadfaceOpen_48_4.TabIndex = 380
		Me._LoadDeadfaceOpen_48_4.Text = "Deadface Open"
		Me._LoadDeadfaceClose_48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadDeadfaceClose_48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadDeadfaceClose_48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadDeadfaceClose_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadDeadfaceClose_48.SetIndex(_LoadDeadfaceClose_48_4, CType(4, Short))
		Me._LoadDeadfaceClose_48_4.Location = New System.Drawing.Point(16, 16)
		Me._LoadDeadfaceClose_48_4.Name = "_LoadDeadfaceClose_48_4"
		Me._LoadDeadfaceClose_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadDeadfaceClose_48_4.Size = New System.Drawing.Size(80, 32)
		Me._LoadDeadfaceClose_48_4.TabIndex = 379
		Me._LoadDeadfaceClose_48_4.Text = "Deadface Close"
		Me._LoadID48_4.AcceptsReturn = True
		Me._LoadID48_4.AutoSize = False
		Me._LoadID48_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48.SetIndex(_LoadID48_4, CType(4, Short))
		Me._LoadID48_4.Location = New System.Drawing.Point(232, 88)
		Me._LoadID48_4.MaxLength = 0
		Me._LoadID48_4.Name = "_LoadID48_4"
		Me._LoadID48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48_4.Size = New System.Drawing.Size(289, 25)
		Me._LoadID48_4.TabIndex = 370
		Me._LoadID48_4.Text = "Text1"
		Me._LoadID48_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._A1_4.BackColor = System.Drawing.Color.Transparent
		Me._A1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._A1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A1.SetIndex(_A1_4, CType(4, Short))
		Me._A1_4.Location = New System.Drawing.Point(256, 140)
		Me._A1_4.Name = "_A1_4"
		Me._A1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A1_4.Size = New System.Drawing.Size(25, 24)
		Me._A1_4.TabIndex = 392
		Me._A1_4.Text = "A"
		Me._I_limit1_4.BackColor = System.Drawing.Color.Transparent
		Me._I_limit1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit1_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit1.SetIndex(_I_limit1_4, CType(4, Short))
		Me._I_limit1_4.Location = New System.Drawing.Point(72, 204)
		Me._I_limit1_4.Name = "_I_limit1_4"
		Me._I_limit1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit1_4.Size = New System.Drawing.Size(96, 25)
		Me._I_limit1_4.TabIndex = 391
		Me._I_limit1_4.Text = "Current limit"
		Me._I_limit_4.BackColor = System.Drawing.Color.Transparent
		Me._I_limit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I_limit_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I_limit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I_limit.SetIndex(_I_limit_4, CType(4, Short))
		Me._I_limit_4.Location = New System.Drawing.Point(72, 140)
		Me._I_limit_4.Name = "_I_limit_4"
		Me._I_limit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I_limit_4.Size = New System.Drawing.Size(96, 25)
		Me._I_limit_4.TabIndex = 390
		Me._I_limit_4.Text = "Current limit"
		Me._Load_48_4.BackColor = System.Drawing.Color.Transparent
		Me._Load_48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_48_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_48.SetIndex(_Load_48_4, CType(4, Short))
		Me._Load_48_4.Location = New System.Drawing.Point(24, 204)
		Me._Load_48_4.Name = "_Load_48_4"
		Me._Load_48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_48_4.Size = New System.Drawing.Size(48, 33)
		Me._Load_48_4.TabIndex = 389
		Me._Load_48_4.Text = "48V"
		Me._Load_400_4.BackColor = System.Drawing.Color.Transparent
		Me._Load_400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Load_400_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Load_400.SetIndex(_Load_400_4, CType(4, Short))
		Me._Load_400_4.Location = New System.Drawing.Point(24, 140)
		Me._Load_400_4.Name = "_Load_400_4"
		Me._Load_400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_400_4.Size = New System.Drawing.Size(56, 25)
		Me._Load_400_4.TabIndex = 388
		Me._Load_400_4.Text = "400V"
		Me._A11_4.BackColor = System.Drawing.Color.Transparent
		Me._A11_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._A11_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._A11_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.A11.SetIndex(_A11_4, CType(4, Short))
		Me._A11_4.Location = New System.Drawing.Point(256, 204)
		Me._A11_4.Name = "_A11_4"
		Me._A11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._A11_4.Size = New System.Drawing.Size(25, 24)
		Me._A11_4.TabIndex = 387
		Me._A11_4.Text = "A"
		Me._LoadPrior_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadPrior_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadPrior_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadPrior_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadPrior.SetIndex(_LoadPrior_4, CType(4, Short))
		Me._LoadPrior_4.Location = New System.Drawing.Point(104, 264)
		Me._LoadPrior_4.Name = "_LoadPrior_4"
		Me._LoadPrior_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadPrior_4.Size = New System.Drawing.Size(88, 25)
		Me._LoadPrior_4.TabIndex = 386
		Me._LoadPrior_4.Text = "Priority"
		Me._LoadIDLabel400_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel400_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel400_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel400_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel400.SetIndex(_LoadIDLabel400_4, CType(4, Short))
		Me._LoadIDLabel400_4.Location = New System.Drawing.Point(24, 48)
		Me._LoadIDLabel400_4.Name = "_LoadIDLabel400_4"
		Me._LoadIDLabel400_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel400_4.Size = New System.Drawing.Size(200, 25)
		Me._LoadIDLabel400_4.TabIndex = 385
		Me._LoadIDLabel400_4.Text = "400V Load Desciption/ID"
		Me._LoadIDLabel48_4.BackColor = System.Drawing.Color.Transparent
		Me._LoadIDLabel48_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadIDLabel48_4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadIDLabel48_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadIDLabel48.SetIndex(_LoadIDLabel48_4, CType(4, Short))
		Me._LoadIDLabel48_4.Location = New System.Drawing.Point(24, 88)
		Me._LoadIDLabel48_4.Name = "_LoadIDLabel48_4"
		Me._LoadIDLabel48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadIDLabel48_4.Size = New System.Drawing.Size(200, 25)
		Me._LoadIDLabel48_4.TabIndex = 384
		Me._LoadIDLabel48_4.Text = "48V Load Description/ID"
		Me._LoadConfig_3.BackColor = System.Drawing.Color.FromARGB(255, 192, 192)
		Me._LoadConfig_3.Controls.Add(_LoadILimit48_3)
		Me._LoadConfig_3.Controls.Add(_LoadILimit400_3)
		Me._LoadConfig_3.Controls.Add(_LoadSwitch_400_3)
		Me._LoadConfig_3.Controls.Add(_LoadSwitch_48_3)
		Me._LoadConfig_3.Controls.Add(_LoadPriority_3)
		Me._LoadConfig_3.Controls.Add(_LoadSend_3)
		Me._LoadConfig_3.Controls.Add(_LoadClose_3)
		Me._LoadConfig_3.Controls.Add(_LoadID400_3)
		Me._LoadConfig_3.Controls.Add(_LoadDeadface_400_3)
		Me._LoadConfig_3.Controls.Add(_LoadDeadface_48_3)
		Me._LoadConfig_3.Controls.Add(_LoadID48_3)
		Me._LoadConfig_3.Controls.Add(_A1_3)
		Me._LoadConfig_3.Controls.Add(_I_limit1_3)
		Me._LoadConfig_3.Controls.Add(_I_limit_3)
		Me._LoadConfig_3.Controls.Add(_Load_48_3)
		Me._LoadConfig_3.Controls.Add(_Load_400_3)
		Me._LoadConfig_3.Controls.Add(_A11_3)
		Me._LoadConfig_3.Controls.Add(_LoadPrior_3)
		Me._LoadConfig_3.Controls.Add(_LoadIDLabel400_3)
		Me._LoadConfig_3.Controls.Add(_LoadIDLabel48_3)
		Me._LoadConfig_3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadConfig_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadConfig.SetIndex(_LoadConfig_3, CType(3, Short))
		Me._LoadConfig_3.Location = New System.Drawing.Point(16, 592)
		Me._LoadConfig_3.Name = "_LoadConfig_3"
		Me._LoadConfig_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadConfig_3.Size = New System.Drawing.Size(672, 368)
		Me._LoadConfig_3.TabIndex = 329
		Me._LoadConfig_3.TabStop = False
		Me._LoadConfig_3.Text = "External Load 4 Configuration"
		Me._LoadConfig_3.Visible = False
		Me._LoadILimit48_3.AcceptsReturn = True
		Me._LoadILimit48_3.AutoSize = False
		Me._LoadILimit48_3.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit48_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit48_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit48.SetIndex(_LoadILimit48_3, CType(3, Short))
		Me._LoadILimit48_3.Location = New System.Drawing.Point(176, 200)
		Me._LoadILimit48_3.MaxLength = 0
		Me._LoadILimit48_3.Name = "_LoadILimit48_3"
		Me._LoadILimit48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit48_3.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit48_3.TabIndex = 344
		Me._LoadILimit48_3.Text = ""
		Me._LoadILimit48_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadILimit400_3.AcceptsReturn = True
		Me._LoadILimit400_3.AutoSize = False
		Me._LoadILimit400_3.BackColor = System.Drawing.SystemColors.Window
		Me._LoadILimit400_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadILimit400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadILimit400_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadILimit400.SetIndex(_LoadILimit400_3, CType(3, Short))
		Me._LoadILimit400_3.Location = New System.Drawing.Point(176, 136)
		Me._LoadILimit400_3.MaxLength = 0
		Me._LoadILimit400_3.Name = "_LoadILimit400_3"
		Me._LoadILimit400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadILimit400_3.Size = New System.Drawing.Size(73, 25)
		Me._LoadILimit400_3.TabIndex = 339
		Me._LoadILimit400_3.Text = ""
		Me._LoadILimit400_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadSwitch_400_3.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitch_400_3.Controls.Add(_LoadSwitchClose_400_3)
		Me._LoadSwitch_400_3.Controls.Add(_LoadSwitchOpen_400_3)
		Me._LoadSwitch_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_400_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_400.SetIndex(_LoadSwitch_400_3, CType(3, Short))
		Me._LoadSwitch_400_3.Location = New System.Drawing.Point(272, 120)
		Me._LoadSwitch_400_3.Name = "_LoadSwitch_400_3"
		Me._LoadSwitch_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitch_400_3.Size = New System.Drawing.Size(192, 56)
		Me._LoadSwitch_400_3.TabIndex = 347
		Me._LoadSwitch_400_3.TabStop = False
		Me._LoadSwitchClose_400_3.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchClose_400_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchClose_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchClose_400_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchClose_400.SetIndex(_LoadSwitchClose_400_3, CType(3, Short))
		Me._LoadSwitchClose_400_3.Location = New System.Drawing.Point(16, 16)
		Me._LoadSwitchClose_400_3.Name = "_LoadSwitchClose_400_3"
		Me._LoadSwitchClose_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchClose_400_3.Size = New System.Drawing.Size(64, 32)
		Me._LoadSwitchClose_400_3.TabIndex = 340
		Me._LoadSwitchClose_400_3.Text = "Switch Close"
		Me._LoadSwitchOpen_400_3.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitchOpen_400_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._LoadSwitchOpen_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitchOpen_400_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LoadSwitchOpen_400.SetIndex(_LoadSwitchOpen_400_3, CType(3, Short))
		Me._LoadSwitchOpen_400_3.Location = New System.Drawing.Point(96, 16)
		Me._LoadSwitchOpen_400_3.Name = "_LoadSwitchOpen_400_3"
		Me._LoadSwitchOpen_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadSwitchOpen_400_3.Size = New System.Drawing.Size(65, 32)
		Me._LoadSwitchOpen_400_3.TabIndex = 341
		Me._LoadSwitchOpen_400_3.Text = "Switch Open"
		Me._LoadSwitch_48_3.BackColor = System.Drawing.Color.Transparent
		Me._LoadSwitch_48_3.Controls.Add(_LoadSwitchClose_48_3)
		Me._LoadSwitch_48_3.Controls.Add(_LoadSwitchOpen_48_3)
		Me._LoadSwitch_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadSwitch_48_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadSwitch_48.SetIndex(_LoadSwitch_48_3, CType(3, Short))
		Me._LoadSwitch_48_3.Location = New System.Drawing.Point(272, 184)
		Me._LoadSwitch_48_3.Name = "_LoadSwitch_48_3"
		Me._LoadSwitch_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
