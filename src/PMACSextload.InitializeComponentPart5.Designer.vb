Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me._LoadSwitch_48_3.Size = New System.Drawing.Size(192, 56)
        Me._LoadSwitch_48_3.TabIndex = 344
        Me._LoadSwitch_48_3.TabStop = False
        Me._LoadSwitchClose_48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchClose_48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_48.SetIndex(Me._LoadSwitchClose_48_3, CType(3, Short))
        Me._LoadSwitchClose_48_3.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_48_3.Name = "_LoadSwitchClose_48_3"
        Me._LoadSwitchClose_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_48_3.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_48_3.TabIndex = 345
        Me._LoadSwitchClose_48_3.Text = "Switch Close"
        Me._LoadSwitchOpen_48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchOpen_48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_48.SetIndex(Me._LoadSwitchOpen_48_3, CType(3, Short))
        Me._LoadSwitchOpen_48_3.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_48_3.Name = "_LoadSwitchOpen_48_3"
        Me._LoadSwitchOpen_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_48_3.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_48_3.TabIndex = 346
        Me._LoadSwitchOpen_48_3.Text = "Switch Open"
        Me._LoadPriority_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadPriority_3.Controls.Add(Me._LoadHigh_3)
        Me._LoadPriority_3.Controls.Add(Me._LoadMedium_3)
        Me._LoadPriority_3.Controls.Add(Me._LoadLow_3)
        Me._LoadPriority_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPriority_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadPriority.SetIndex(Me._LoadPriority_3, CType(3, Short))
        Me._LoadPriority_3.Location = New System.Drawing.Point(192, 248)
        Me._LoadPriority_3.Name = "_LoadPriority_3"
        Me._LoadPriority_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPriority_3.Size = New System.Drawing.Size(377, 49)
        Me._LoadPriority_3.TabIndex = 340
        Me._LoadPriority_3.TabStop = False
        Me._LoadHigh_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadHigh_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadHigh_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadHigh_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadHigh.SetIndex(Me._LoadHigh_3, CType(3, Short))
        Me._LoadHigh_3.Location = New System.Drawing.Point(16, 16)
        Me._LoadHigh_3.Name = "_LoadHigh_3"
        Me._LoadHigh_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadHigh_3.Size = New System.Drawing.Size(57, 25)
        Me._LoadHigh_3.TabIndex = 800
        Me._LoadHigh_3.Text = "High"
        Me._LoadMedium_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadMedium_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadMedium_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadMedium_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadMedium.SetIndex(Me._LoadMedium_3, CType(3, Short))
        Me._LoadMedium_3.Location = New System.Drawing.Point(128, 16)
        Me._LoadMedium_3.Name = "_LoadMedium_3"
        Me._LoadMedium_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadMedium_3.Size = New System.Drawing.Size(89, 25)
        Me._LoadMedium_3.TabIndex = 801
        Me._LoadMedium_3.TabStop = True
        Me._LoadMedium_3.Text = "Medium"
        Me._LoadLow_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadLow_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadLow_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadLow_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLow.SetIndex(Me._LoadLow_3, CType(3, Short))
        Me._LoadLow_3.Location = New System.Drawing.Point(256, 16)
        Me._LoadLow_3.Name = "_LoadLow_3"
        Me._LoadLow_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadLow_3.Size = New System.Drawing.Size(65, 25)
        Me._LoadLow_3.TabIndex = 800
        Me._LoadLow_3.TabStop = True
        Me._LoadLow_3.Text = "Low"
        Me._LoadSend_3.BackColor = System.Drawing.SystemColors.Control
        Me._LoadSend_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSend_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSend_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSend.SetIndex(Me._LoadSend_3, CType(3, Short))
        Me._LoadSend_3.Location = New System.Drawing.Point(168, 320)
        Me._LoadSend_3.Name = "_LoadSend_3"
        Me._LoadSend_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSend_3.Size = New System.Drawing.Size(97, 33)
        Me._LoadSend_3.TabIndex = 349
        Me._LoadSend_3.Text = "Send"
        Me._LoadClose_3.BackColor = System.Drawing.SystemColors.Control
        Me._LoadClose_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadClose_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadClose_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadClose.SetIndex(Me._LoadClose_3, CType(3, Short))
        Me._LoadClose_3.Location = New System.Drawing.Point(416, 320)
        Me._LoadClose_3.Name = "_LoadClose_3"
        Me._LoadClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadClose_3.Size = New System.Drawing.Size(105, 33)
        Me._LoadClose_3.TabIndex = 350
        Me._LoadClose_3.Text = "Cancel"
        Me._LoadID400_3.AcceptsReturn = True
        Me._LoadID400_3.AutoSize = False
        Me._LoadID400_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID400_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID400_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID400_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID400.SetIndex(Me._LoadID400_3, CType(3, Short))
        Me._LoadID400_3.Location = New System.Drawing.Point(232, 48)
        Me._LoadID400_3.MaxLength = 0
        Me._LoadID400_3.Name = "_LoadID400_3"
        Me._LoadID400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID400_3.Size = New System.Drawing.Size(289, 25)
        Me._LoadID400_3.TabIndex = 337
        Me._LoadID400_3.Text = "Text1"
        Me._LoadID400_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadDeadface_400_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadface_400_3.Controls.Add(Me._LoadDeadfaceOpen_400_3)
        Me._LoadDeadface_400_3.Controls.Add(Me._LoadDeadfaceClose_400_3)
        Me._LoadDeadface_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_400_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_400.SetIndex(Me._LoadDeadface_400_3, CType(3, Short))
        Me._LoadDeadface_400_3.Location = New System.Drawing.Point(472, 120)
        Me._LoadDeadface_400_3.Name = "_LoadDeadface_400_3"
        Me._LoadDeadface_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_400_3.Size = New System.Drawing.Size(192, 56)
        Me._LoadDeadface_400_3.TabIndex = 334
        Me._LoadDeadface_400_3.TabStop = False
        Me._LoadDeadfaceOpen_400_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceOpen_400_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_400_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_400.SetIndex(Me._LoadDeadfaceOpen_400_3, CType(3, Short))
        Me._LoadDeadfaceOpen_400_3.Location = New System.Drawing.Point(112, 16)
        Me._LoadDeadfaceOpen_400_3.Name = "_LoadDeadfaceOpen_400_3"
        Me._LoadDeadfaceOpen_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_400_3.Size = New System.Drawing.Size(88, 32)
        Me._LoadDeadfaceOpen_400_3.TabIndex = 343
        Me._LoadDeadfaceOpen_400_3.Text = "Deadface Open"
        Me._LoadDeadfaceClose_400_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceClose_400_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_400_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_400_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_400.SetIndex(Me._LoadDeadfaceClose_400_3, CType(3, Short))
        Me._LoadDeadfaceClose_400_3.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_400_3.Name = "_LoadDeadfaceClose_400_3"
        Me._LoadDeadfaceClose_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_400_3.Size = New System.Drawing.Size(88, 32)
        Me._LoadDeadfaceClose_400_3.TabIndex = 342
        Me._LoadDeadfaceClose_400_3.Text = "Deadface Close"
        Me._LoadDeadface_48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadface_48_3.Controls.Add(Me._LoadDeadfaceOpen_48_3)
        Me._LoadDeadface_48_3.Controls.Add(Me._LoadDeadfaceClose_48_3)
        Me._LoadDeadface_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_48_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_48.SetIndex(Me._LoadDeadface_48_3, CType(3, Short))
        Me._LoadDeadface_48_3.Location = New System.Drawing.Point(472, 184)
        Me._LoadDeadface_48_3.Name = "_LoadDeadface_48_3"
        Me._LoadDeadface_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_48_3.Size = New System.Drawing.Size(192, 56)
        Me._LoadDeadface_48_3.TabIndex = 331
        Me._LoadDeadface_48_3.TabStop = False
        Me._LoadDeadfaceOpen_48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceOpen_48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_48.SetIndex(Me._LoadDeadfaceOpen_48_3, CType(3, Short))
        Me._LoadDeadfaceOpen_48_3.Location = New System.Drawing.Point(112, 16)
        Me._LoadDeadfaceOpen_48_3.Name = "_LoadDeadfaceOpen_48_3"
        Me._LoadDeadfaceOpen_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_48_3.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceOpen_48_3.TabIndex = 348
        Me._LoadDeadfaceOpen_48_3.Text = "Deadface Open"
        Me._LoadDeadfaceClose_48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceClose_48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceClose_48.SetIndex(Me._LoadDeadfaceClose_48_3, CType(3, Short))
        Me._LoadDeadfaceClose_48_3.Location = New System.Drawing.Point(16, 16)
        Me._LoadDeadfaceClose_48_3.Name = "_LoadDeadfaceClose_48_3"
        Me._LoadDeadfaceClose_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceClose_48_3.Size = New System.Drawing.Size(80, 32)
        Me._LoadDeadfaceClose_48_3.TabIndex = 347
        Me._LoadDeadfaceClose_48_3.Text = "Deadface Close"
        Me._LoadID48_3.AcceptsReturn = True
        Me._LoadID48_3.AutoSize = False
        Me._LoadID48_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48.SetIndex(Me._LoadID48_3, CType(3, Short))
        Me._LoadID48_3.Location = New System.Drawing.Point(232, 88)
        Me._LoadID48_3.MaxLength = 0
        Me._LoadID48_3.Name = "_LoadID48_3"
        Me._LoadID48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48_3.Size = New System.Drawing.Size(289, 25)
        Me._LoadID48_3.TabIndex = 338
        Me._LoadID48_3.Text = "Text1"
        Me._LoadID48_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._A1_3.BackColor = System.Drawing.Color.Transparent
        Me._A1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._A1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A1.SetIndex(Me._A1_3, CType(3, Short))
        Me._A1_3.Location = New System.Drawing.Point(256, 140)
        Me._A1_3.Name = "_A1_3"
        Me._A1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A1_3.Size = New System.Drawing.Size(25, 25)
        Me._A1_3.TabIndex = 360
        Me._A1_3.Text = "A"
        Me._I_limit1_3.BackColor = System.Drawing.Color.Transparent
        Me._I_limit1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit1_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit1.SetIndex(Me._I_limit1_3, CType(3, Short))
        Me._I_limit1_3.Location = New System.Drawing.Point(72, 204)
        Me._I_limit1_3.Name = "_I_limit1_3"
        Me._I_limit1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit1_3.Size = New System.Drawing.Size(96, 25)
        Me._I_limit1_3.TabIndex = 359
        Me._I_limit1_3.Text = "Current limit"
        Me._I_limit_3.BackColor = System.Drawing.Color.Transparent
        Me._I_limit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._I_limit_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I_limit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I_limit.SetIndex(Me._I_limit_3, CType(3, Short))
        Me._I_limit_3.Location = New System.Drawing.Point(72, 140)
        Me._I_limit_3.Name = "_I_limit_3"
        Me._I_limit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I_limit_3.Size = New System.Drawing.Size(96, 25)
        Me._I_limit_3.TabIndex = 358
        Me._I_limit_3.Text = "Current limit"
        Me._Load_48_3.BackColor = System.Drawing.Color.Transparent
        Me._Load_48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_48.SetIndex(Me._Load_48_3, CType(3, Short))
        Me._Load_48_3.Location = New System.Drawing.Point(24, 204)
        Me._Load_48_3.Name = "_Load_48_3"
        Me._Load_48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48_3.Size = New System.Drawing.Size(48, 33)
        Me._Load_48_3.TabIndex = 357
        Me._Load_48_3.Text = "48V"
        Me._Load_400_3.BackColor = System.Drawing.Color.Transparent
        Me._Load_400_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Load_400_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_400_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_400.SetIndex(Me._Load_400_3, CType(3, Short))
        Me._Load_400_3.Location = New System.Drawing.Point(24, 140)
        Me._Load_400_3.Name = "_Load_400_3"
        Me._Load_400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_400_3.Size = New System.Drawing.Size(56, 25)
        Me._Load_400_3.TabIndex = 356
        Me._Load_400_3.Text = "400V"
        Me._A11_3.BackColor = System.Drawing.Color.Transparent
        Me._A11_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._A11_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._A11_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A11.SetIndex(Me._A11_3, CType(3, Short))
        Me._A11_3.Location = New System.Drawing.Point(256, 204)
        Me._A11_3.Name = "_A11_3"
        Me._A11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._A11_3.Size = New System.Drawing.Size(25, 25)
        Me._A11_3.TabIndex = 355
        Me._A11_3.Text = "A"
        Me._LoadPrior_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadPrior_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadPrior_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPrior_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadPrior.SetIndex(Me._LoadPrior_3, CType(3, Short))
        Me._LoadPrior_3.Location = New System.Drawing.Point(104, 264)
        Me._LoadPrior_3.Name = "_LoadPrior_3"
        Me._LoadPrior_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPrior_3.Size = New System.Drawing.Size(88, 25)
        Me._LoadPrior_3.TabIndex = 354
        Me._LoadPrior_3.Text = "Priority"
        Me._LoadIDLabel400_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadIDLabel400_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel400_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel400_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel400.SetIndex(Me._LoadIDLabel400_3, CType(3, Short))
        Me._LoadIDLabel400_3.Location = New System.Drawing.Point(24, 48)
        Me._LoadIDLabel400_3.Name = "_LoadIDLabel400_3"
        Me._LoadIDLabel400_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel400_3.Size = New System.Drawing.Size(192, 25)
        Me._LoadIDLabel400_3.TabIndex = 353
        Me._LoadIDLabel400_3.Text = "400V Load Desciption/ID"
        Me._LoadIDLabel48_3.BackColor = System.Drawing.Color.Transparent
        Me._LoadIDLabel48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadIDLabel48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadIDLabel48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadIDLabel48.SetIndex(Me._LoadIDLabel48_3, CType(3, Short))
        Me._LoadIDLabel48_3.Location = New System.Drawing.Point(24, 88)
        Me._LoadIDLabel48_3.Name = "_LoadIDLabel48_3"
        Me._LoadIDLabel48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadIDLabel48_3.Size = New System.Drawing.Size(192, 25)
        Me._LoadIDLabel48_3.TabIndex = 352
        Me._LoadIDLabel48_3.Text = "48V Load Description/ID"
        Me._LoadConfig_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LoadConfig_2.Controls.Add(Me._LoadILimit48_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadILimit400_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadSwitch_400_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadSwitch_48_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadPriority_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadSend_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadClose_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadID400_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadDeadface_400_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadDeadface_48_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadID48_2)
        Me._LoadConfig_2.Controls.Add(Me._A1_2)
        Me._LoadConfig_2.Controls.Add(Me._I_limit1_2)
        Me._LoadConfig_2.Controls.Add(Me._I_limit_2)
        Me._LoadConfig_2.Controls.Add(Me._Load_48_2)
        Me._LoadConfig_2.Controls.Add(Me._Load_400_2)
        Me._LoadConfig_2.Controls.Add(Me._A11_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadPrior_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadIDLabel400_2)
        Me._LoadConfig_2.Controls.Add(Me._LoadIDLabel48_2)
        Me._LoadConfig_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadConfig_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadConfig.SetIndex(Me._LoadConfig_2, CType(2, Short))
        Me._LoadConfig_2.Location = New System.Drawing.Point(16, 592)
        Me._LoadConfig_2.Name = "_LoadConfig_2"
        Me._LoadConfig_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadConfig_2.Size = New System.Drawing.Size(672, 368)
        Me._LoadConfig_2.TabIndex = 297
        Me._LoadConfig_2.TabStop = False
        Me._LoadConfig_2.Text = "External Load 3 Configuration"
        Me._LoadConfig_2.Visible = False
        Me._LoadILimit48_2.AcceptsReturn = True
        Me._LoadILimit48_2.AutoSize = False
        Me._LoadILimit48_2.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit48_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit48_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit48.SetIndex(Me._LoadILimit48_2, CType(2, Short))
        Me._LoadILimit48_2.Location = New System.Drawing.Point(176, 200)
        Me._LoadILimit48_2.MaxLength = 0
        Me._LoadILimit48_2.Name = "_LoadILimit48_2"
        Me._LoadILimit48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit48_2.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit48_2.TabIndex = 312
        Me._LoadILimit48_2.Text = ""
        Me._LoadILimit48_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadILimit400_2.AcceptsReturn = True
        Me._LoadILimit400_2.AutoSize = False
        Me._LoadILimit400_2.BackColor = System.Drawing.SystemColors.Window
        Me._LoadILimit400_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadILimit400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadILimit400_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadILimit400.SetIndex(Me._LoadILimit400_2, CType(2, Short))
        Me._LoadILimit400_2.Location = New System.Drawing.Point(176, 136)
        Me._LoadILimit400_2.MaxLength = 0
        Me._LoadILimit400_2.Name = "_LoadILimit400_2"
        Me._LoadILimit400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadILimit400_2.Size = New System.Drawing.Size(73, 25)
        Me._LoadILimit400_2.TabIndex = 307
        Me._LoadILimit400_2.Text = ""
        Me._LoadILimit400_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadSwitch_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitch_400_2.Controls.Add(Me._LoadSwitchClose_400_2)
        Me._LoadSwitch_400_2.Controls.Add(Me._LoadSwitchOpen_400_2)
        Me._LoadSwitch_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_400_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_400.SetIndex(Me._LoadSwitch_400_2, CType(2, Short))
        Me._LoadSwitch_400_2.Location = New System.Drawing.Point(272, 120)
        Me._LoadSwitch_400_2.Name = "_LoadSwitch_400_2"
        Me._LoadSwitch_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_400_2.Size = New System.Drawing.Size(192, 56)
        Me._LoadSwitch_400_2.TabIndex = 315
        Me._LoadSwitch_400_2.TabStop = False
        Me._LoadSwitchClose_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchClose_400_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_400_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_400.SetIndex(Me._LoadSwitchClose_400_2, CType(2, Short))
        Me._LoadSwitchClose_400_2.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_400_2.Name = "_LoadSwitchClose_400_2"
        Me._LoadSwitchClose_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_400_2.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_400_2.TabIndex = 308
        Me._LoadSwitchClose_400_2.Text = "Switch Close"
        Me._LoadSwitchOpen_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchOpen_400_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_400_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_400.SetIndex(Me._LoadSwitchOpen_400_2, CType(2, Short))
        Me._LoadSwitchOpen_400_2.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_400_2.Name = "_LoadSwitchOpen_400_2"
        Me._LoadSwitchOpen_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_400_2.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_400_2.TabIndex = 309
        Me._LoadSwitchOpen_400_2.Text = "Switch Open"
        Me._LoadSwitch_48_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitch_48_2.Controls.Add(Me._LoadSwitchClose_48_2)
        Me._LoadSwitch_48_2.Controls.Add(Me._LoadSwitchOpen_48_2)
        Me._LoadSwitch_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitch_48_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadSwitch_48.SetIndex(Me._LoadSwitch_48_2, CType(2, Short))
        Me._LoadSwitch_48_2.Location = New System.Drawing.Point(272, 184)
        Me._LoadSwitch_48_2.Name = "_LoadSwitch_48_2"
        Me._LoadSwitch_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitch_48_2.Size = New System.Drawing.Size(192, 56)
        Me._LoadSwitch_48_2.TabIndex = 312
        Me._LoadSwitch_48_2.TabStop = False
        Me._LoadSwitchClose_48_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchClose_48_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchClose_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchClose_48_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchClose_48.SetIndex(Me._LoadSwitchClose_48_2, CType(2, Short))
        Me._LoadSwitchClose_48_2.Location = New System.Drawing.Point(16, 16)
        Me._LoadSwitchClose_48_2.Name = "_LoadSwitchClose_48_2"
        Me._LoadSwitchClose_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchClose_48_2.Size = New System.Drawing.Size(64, 32)
        Me._LoadSwitchClose_48_2.TabIndex = 313
        Me._LoadSwitchClose_48_2.Text = "Switch Close"
        Me._LoadSwitchOpen_48_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadSwitchOpen_48_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSwitchOpen_48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSwitchOpen_48_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSwitchOpen_48.SetIndex(Me._LoadSwitchOpen_48_2, CType(2, Short))
        Me._LoadSwitchOpen_48_2.Location = New System.Drawing.Point(96, 16)
        Me._LoadSwitchOpen_48_2.Name = "_LoadSwitchOpen_48_2"
        Me._LoadSwitchOpen_48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSwitchOpen_48_2.Size = New System.Drawing.Size(65, 32)
        Me._LoadSwitchOpen_48_2.TabIndex = 314
        Me._LoadSwitchOpen_48_2.Text = "Switch Open"
        Me._LoadPriority_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadPriority_2.Controls.Add(Me._LoadHigh_2)
        Me._LoadPriority_2.Controls.Add(Me._LoadMedium_2)
        Me._LoadPriority_2.Controls.Add(Me._LoadLow_2)
        Me._LoadPriority_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadPriority_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadPriority.SetIndex(Me._LoadPriority_2, CType(2, Short))
        Me._LoadPriority_2.Location = New System.Drawing.Point(192, 248)
        Me._LoadPriority_2.Name = "_LoadPriority_2"
        Me._LoadPriority_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadPriority_2.Size = New System.Drawing.Size(377, 49)
        Me._LoadPriority_2.TabIndex = 308
        Me._LoadPriority_2.TabStop = False
        Me._LoadHigh_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadHigh_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadHigh_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadHigh_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadHigh.SetIndex(Me._LoadHigh_2, CType(2, Short))
        Me._LoadHigh_2.Location = New System.Drawing.Point(16, 16)
        Me._LoadHigh_2.Name = "_LoadHigh_2"
        Me._LoadHigh_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadHigh_2.Size = New System.Drawing.Size(57, 25)
        Me._LoadHigh_2.TabIndex = 800
        Me._LoadHigh_2.Text = "High"
        Me._LoadMedium_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadMedium_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadMedium_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadMedium_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadMedium.SetIndex(Me._LoadMedium_2, CType(2, Short))
        Me._LoadMedium_2.Location = New System.Drawing.Point(128, 16)
        Me._LoadMedium_2.Name = "_LoadMedium_2"
        Me._LoadMedium_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadMedium_2.Size = New System.Drawing.Size(89, 25)
        Me._LoadMedium_2.TabIndex = 800
        Me._LoadMedium_2.Text = "Medium"
        Me._LoadLow_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadLow_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadLow_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadLow_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadLow.SetIndex(Me._LoadLow_2, CType(2, Short))
        Me._LoadLow_2.Location = New System.Drawing.Point(256, 16)
        Me._LoadLow_2.Name = "_LoadLow_2"
        Me._LoadLow_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadLow_2.Size = New System.Drawing.Size(65, 25)
        Me._LoadLow_2.TabIndex = 800
        Me._LoadLow_2.Text = "Low"
        Me._LoadSend_2.BackColor = System.Drawing.SystemColors.Control
        Me._LoadSend_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadSend_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadSend_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadSend.SetIndex(Me._LoadSend_2, CType(2, Short))
        Me._LoadSend_2.Location = New System.Drawing.Point(168, 320)
        Me._LoadSend_2.Name = "_LoadSend_2"
        Me._LoadSend_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadSend_2.Size = New System.Drawing.Size(97, 33)
        Me._LoadSend_2.TabIndex = 317
        Me._LoadSend_2.Text = "Send"
        Me._LoadClose_2.BackColor = System.Drawing.SystemColors.Control
        Me._LoadClose_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadClose_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadClose_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadClose.SetIndex(Me._LoadClose_2, CType(2, Short))
        Me._LoadClose_2.Location = New System.Drawing.Point(416, 320)
        Me._LoadClose_2.Name = "_LoadClose_2"
        Me._LoadClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadClose_2.Size = New System.Drawing.Size(105, 33)
        Me._LoadClose_2.TabIndex = 318
        Me._LoadClose_2.Text = "Cancel"
        Me._LoadID400_2.AcceptsReturn = True
        Me._LoadID400_2.AutoSize = False
        Me._LoadID400_2.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID400_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID400_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID400_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID400.SetIndex(Me._LoadID400_2, CType(2, Short))
        Me._LoadID400_2.Location = New System.Drawing.Point(232, 48)
        Me._LoadID400_2.MaxLength = 0
        Me._LoadID400_2.Name = "_LoadID400_2"
        Me._LoadID400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID400_2.Size = New System.Drawing.Size(289, 25)
        Me._LoadID400_2.TabIndex = 305
        Me._LoadID400_2.Text = "Text1"
        Me._LoadID400_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadDeadface_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadface_400_2.Controls.Add(Me._LoadDeadfaceOpen_400_2)
        Me._LoadDeadface_400_2.Controls.Add(Me._LoadDeadfaceClose_400_2)
        Me._LoadDeadface_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadface_400_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadDeadface_400.SetIndex(Me._LoadDeadface_400_2, CType(2, Short))
        Me._LoadDeadface_400_2.Location = New System.Drawing.Point(472, 120)
        Me._LoadDeadface_400_2.Name = "_LoadDeadface_400_2"
        Me._LoadDeadface_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadface_400_2.Size = New System.Drawing.Size(192, 56)
        Me._LoadDeadface_400_2.TabIndex = 302
        Me._LoadDeadface_400_2.TabStop = False
        Me._LoadDeadfaceOpen_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceOpen_400_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceOpen_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceOpen_400_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadDeadfaceOpen_400.SetIndex(Me._LoadDeadfaceOpen_400_2, CType(2, Short))
        Me._LoadDeadfaceOpen_400_2.Location = New System.Drawing.Point(112, 16)
        Me._LoadDeadfaceOpen_400_2.Name = "_LoadDeadfaceOpen_400_2"
        Me._LoadDeadfaceOpen_400_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadDeadfaceOpen_400_2.Size = New System.Drawing.Size(96, 32)
        Me._LoadDeadfaceOpen_400_2.TabIndex = 311
        Me._LoadDeadfaceOpen_400_2.Text = "Deadface Open"
        Me._LoadDeadfaceClose_400_2.BackColor = System.Drawing.Color.Transparent
        Me._LoadDeadfaceClose_400_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LoadDeadfaceClose_400_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadDeadfaceClose_400_2.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
