Partial Class PMACSintload
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_3, CType(3, Short))
        Me._IntLoad12Switch_3.Location = New System.Drawing.Point(216, 368)
        Me._IntLoad12Switch_3.Name = "_IntLoad12Switch_3"
        Me._IntLoad12Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_3.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_3.TabIndex = 21
        Me._IntLoad12Switch_3.Text = "Load 6  12V Switch"
        '
        '_Switch12_0
        '
        Me._Switch12_0.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_0, CType(0, Short))
        Me._Switch12_0.Location = New System.Drawing.Point(296, 248)
        Me._Switch12_0.Name = "_Switch12_0"
        Me._Switch12_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_0.TabIndex = 258
        '
        '_Switch12_1
        '
        Me._Switch12_1.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_1, CType(1, Short))
        Me._Switch12_1.Location = New System.Drawing.Point(296, 296)
        Me._Switch12_1.Name = "_Switch12_1"
        Me._Switch12_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_1.TabIndex = 259
        '
        '_Switch12_2
        '
        Me._Switch12_2.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_2, CType(2, Short))
        Me._Switch12_2.Location = New System.Drawing.Point(296, 344)
        Me._Switch12_2.Name = "_Switch12_2"
        Me._Switch12_2.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_2.TabIndex = 260
        '
        '_Switch12_3
        '
        Me._Switch12_3.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_3, CType(3, Short))
        Me._Switch12_3.Location = New System.Drawing.Point(296, 392)
        Me._Switch12_3.Name = "_Switch12_3"
        Me._Switch12_3.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_3.TabIndex = 261
        '
        '_Switch12_4
        '
        Me._Switch12_4.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_4, CType(4, Short))
        Me._Switch12_4.Location = New System.Drawing.Point(296, 440)
        Me._Switch12_4.Name = "_Switch12_4"
        Me._Switch12_4.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_4.TabIndex = 262
        '
        '_Line7_1
        '
        Me._Line7_1.BackColor = System.Drawing.Color.Red
        Me._Line7_1.ForeColor = System.Drawing.Color.Violet
        Me.Line7.SetIndex(Me._Line7_1, CType(1, Short))
        Me._Line7_1.Location = New System.Drawing.Point(216, 448)
        Me._Line7_1.Name = "_Line7_1"
        Me._Line7_1.Size = New System.Drawing.Size(80, 3)
        Me._Line7_1.TabIndex = 263
        '
        '_Line14_1
        '
        Me._Line14_1.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_1, CType(1, Short))
        Me._Line14_1.Location = New System.Drawing.Point(112, 448)
        Me._Line14_1.Name = "_Line14_1"
        Me._Line14_1.Size = New System.Drawing.Size(32, 3)
        Me._Line14_1.TabIndex = 264
        '
        '_Line20_1
        '
        Me._Line20_1.BackColor = System.Drawing.Color.Red
        Me._Line20_1.ForeColor = System.Drawing.Color.Violet
        Me.Line20.SetIndex(Me._Line20_1, CType(1, Short))
        Me._Line20_1.Location = New System.Drawing.Point(312, 448)
        Me._Line20_1.Name = "_Line20_1"
        Me._Line20_1.Size = New System.Drawing.Size(80, 3)
        Me._Line20_1.TabIndex = 265
        '
        '_Switch12_5
        '
        Me._Switch12_5.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(Me._Switch12_5, CType(5, Short))
        Me._Switch12_5.Location = New System.Drawing.Point(296, 488)
        Me._Switch12_5.Name = "_Switch12_5"
        Me._Switch12_5.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_5.TabIndex = 266
        '
        '_Line7_2
        '
        Me._Line7_2.BackColor = System.Drawing.Color.Red
        Me._Line7_2.ForeColor = System.Drawing.Color.Violet
        Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
        Me._Line7_2.Location = New System.Drawing.Point(216, 496)
        Me._Line7_2.Name = "_Line7_2"
        Me._Line7_2.Size = New System.Drawing.Size(80, 3)
        Me._Line7_2.TabIndex = 267
        '
        '_Line14_2
        '
        Me._Line14_2.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_2, CType(2, Short))
        Me._Line14_2.Location = New System.Drawing.Point(112, 496)
        Me._Line14_2.Name = "_Line14_2"
        Me._Line14_2.Size = New System.Drawing.Size(32, 3)
        Me._Line14_2.TabIndex = 268
        '
        '_Line20_2
        '
        Me._Line20_2.BackColor = System.Drawing.Color.Red
        Me._Line20_2.ForeColor = System.Drawing.Color.Violet
        Me.Line20.SetIndex(Me._Line20_2, CType(2, Short))
        Me._Line20_2.Location = New System.Drawing.Point(312, 496)
        Me._Line20_2.Name = "_Line20_2"
        Me._Line20_2.Size = New System.Drawing.Size(80, 3)
        Me._Line20_2.TabIndex = 269
        '
        '_IntLoad12Switch_4
        '
        Me._IntLoad12Switch_4.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_4.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_4, CType(4, Short))
        Me._IntLoad12Switch_4.Location = New System.Drawing.Point(216, 416)
        Me._IntLoad12Switch_4.Name = "_IntLoad12Switch_4"
        Me._IntLoad12Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_4.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_4.TabIndex = 20
        Me._IntLoad12Switch_4.Text = "Load 7  12V Switch"
        '
        '_IntLoad12Switch_5
        '
        Me._IntLoad12Switch_5.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_5.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_5, CType(5, Short))
        Me._IntLoad12Switch_5.Location = New System.Drawing.Point(216, 464)
        Me._IntLoad12Switch_5.Name = "_IntLoad12Switch_5"
        Me._IntLoad12Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_5.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_5.TabIndex = 19
        Me._IntLoad12Switch_5.Text = "Load 8  12V Switch"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(392, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 88)
        Me.Label2.TabIndex = 604
        '
        '_IntLoad48Config_3
        '
        Me._IntLoad48Config_3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48SwitchOpen_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48SwitchClose_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48Send_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48Close_3)
        Me._IntLoad48Config_3.Controls.Add(Me._Int48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(Me._LoadID48Int_3)
        Me._IntLoad48Config_3.Controls.Add(Me._IntLoad48ILimit_3)
        Me._IntLoad48Config_3.Controls.Add(Me._I48_3)
        Me._IntLoad48Config_3.Controls.Add(Me._Label1_9)
        Me._IntLoad48Config_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_3, CType(3, Short))
        Me._IntLoad48Config_3.Location = New System.Drawing.Point(720, 504)
        Me._IntLoad48Config_3.Name = "_IntLoad48Config_3"
        Me._IntLoad48Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_3.Size = New System.Drawing.Size(505, 160)
        Me._IntLoad48Config_3.TabIndex = 127
        Me._IntLoad48Config_3.TabStop = False
        Me._IntLoad48Config_3.Text = "Internal Load 13 Configuration"
        Me._IntLoad48Config_3.Visible = False
        '
        '_IntLoad48SwitchOpen_3
        '
        Me._IntLoad48SwitchOpen_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_3, CType(3, Short))
        Me._IntLoad48SwitchOpen_3.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_3.Name = "_IntLoad48SwitchOpen_3"
        Me._IntLoad48SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_3.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_3.TabIndex = 130
        Me._IntLoad48SwitchOpen_3.TabStop = True
        Me._IntLoad48SwitchOpen_3.Text = "Switch Open"
        '
        '_IntLoad48SwitchClose_3
        '
        Me._IntLoad48SwitchClose_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_3, CType(3, Short))
        Me._IntLoad48SwitchClose_3.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_3.Name = "_IntLoad48SwitchClose_3"
        Me._IntLoad48SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_3.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_3.TabIndex = 131
        Me._IntLoad48SwitchClose_3.TabStop = True
        Me._IntLoad48SwitchClose_3.Text = "Switch Close"
        '
        '_IntLoad48Send_3
        '
        Me._IntLoad48Send_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_3, CType(3, Short))
        Me._IntLoad48Send_3.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_3.Name = "_IntLoad48Send_3"
        Me._IntLoad48Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_3.TabIndex = 132
        Me._IntLoad48Send_3.Text = "Send"
        '
        '_IntLoad48Close_3
        '
        Me._IntLoad48Close_3.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_3, CType(3, Short))
        Me._IntLoad48Close_3.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_3.Name = "_IntLoad48Close_3"
        Me._IntLoad48Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_3.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_3.TabIndex = 133
        Me._IntLoad48Close_3.Text = "Cancel"
        '
        '_Int48ILimit_3
        '
        Me._Int48ILimit_3.AcceptsReturn = True
        Me._Int48ILimit_3.AutoSize = False
        Me._Int48ILimit_3.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_3, CType(3, Short))
        Me._Int48ILimit_3.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_3.MaxLength = 0
        Me._Int48ILimit_3.Name = "_Int48ILimit_3"
        Me._Int48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_3.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_3.TabIndex = 129
        Me._Int48ILimit_3.Text = ""
        Me._Int48ILimit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_LoadID48Int_3
        '
        Me._LoadID48Int_3.AcceptsReturn = True
        Me._LoadID48Int_3.AutoSize = False
        Me._LoadID48Int_3.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_3, CType(3, Short))
        Me._LoadID48Int_3.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_3.MaxLength = 0
        Me._LoadID48Int_3.Name = "_LoadID48Int_3"
        Me._LoadID48Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_3.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_3.TabIndex = 128
        Me._LoadID48Int_3.Text = "Text1"
        Me._LoadID48Int_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IntLoad48ILimit_3
        '
        Me._IntLoad48ILimit_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_3, CType(3, Short))
        Me._IntLoad48ILimit_3.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_3.Name = "_IntLoad48ILimit_3"
        Me._IntLoad48ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_3.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_3.TabIndex = 136
        Me._IntLoad48ILimit_3.Text = "Current Limit"
        '
        '_I48_3
        '
        Me._I48_3.BackColor = System.Drawing.Color.Transparent
        Me._I48_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_3, CType(3, Short))
        Me._I48_3.Location = New System.Drawing.Point(328, 64)
        Me._I48_3.Name = "_I48_3"
        Me._I48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_3.Size = New System.Drawing.Size(25, 25)
        Me._I48_3.TabIndex = 135
        Me._I48_3.Text = "A"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(64, 32)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(161, 17)
        Me._Label1_9.TabIndex = 134
        Me._Label1_9.Text = "Load ID/Description"
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuDisconnect})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIntLoad5, Me.mnuIntLoad12, Me.mnuIntLoad48, Me.mnuAlarm})
        Me.MenuItem1.Text = "Open"
        '
        'mnuIntLoad5
        '
        Me.mnuIntLoad5.Index = 0
        Me.mnuIntLoad5.Text = "5V Internal Loads"
        '
        'mnuIntLoad12
        '
        Me.mnuIntLoad12.Index = 1
        Me.mnuIntLoad12.Text = "12V Internal Loads"
        '
        'mnuIntLoad48
        '
        Me.mnuIntLoad48.Index = 2
        Me.mnuIntLoad48.Text = "48V Internal Loads"
        '
        'mnuAlarm
        '
        Me.mnuAlarm.Index = 3
        Me.mnuAlarm.Text = "Operations Log"
        '
        'mnuDisconnect
        '
        Me.mnuDisconnect.Index = 1
        Me.mnuDisconnect.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDefault, Me.mnuDisconnect12V, Me.mnuDisconnect48V})
        Me.mnuDisconnect.Text = "Restore Internal Loads"
        '
        'mnuDefault
        '
        Me.mnuDefault.Index = 0
        Me.mnuDefault.Text = "Restore All Internal Loads to Deafult"
        '
        'mnuDisconnect12V
        '
        Me.mnuDisconnect12V.Index = 1
        Me.mnuDisconnect12V.Text = "Restore 12V Internal Loads to Default"
        '
        'mnuDisconnect48V
        '
        Me.mnuDisconnect48V.Index = 2
        Me.mnuDisconnect48V.Text = "Restore 48V Internal Loads to Default"
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(776, 16)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(480, 32)
        Me.DateTime.TabIndex = 174
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GotIntLoadDataDisplay
        '
        Me.GotIntLoadDataDisplay.AutoSize = True
        Me.GotIntLoadDataDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GotIntLoadDataDisplay.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotIntLoadDataDisplay.ForeColor = System.Drawing.Color.Red
        Me.GotIntLoadDataDisplay.Location = New System.Drawing.Point(8, 16)
        Me.GotIntLoadDataDisplay.Name = "GotIntLoadDataDisplay"
        Me.GotIntLoadDataDisplay.Size = New System.Drawing.Size(279, 38)
        Me.GotIntLoadDataDisplay.TabIndex = 599
        Me.GotIntLoadDataDisplay.Text = "Internal Load Status"
        Me.GotIntLoadDataDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GotIntLoadDataDisplay.Visible = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.Label21.Location = New System.Drawing.Point(768, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(496, 48)
        Me.Label21.TabIndex = 601
        '
        'PMACSintload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1238, 740)
        Me.Controls.Add(Me.GotIntLoadDataDisplay)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.DataCommSubsys)
        Me.Controls.Add(Me.Label21)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Menu = Me.MainMenu2
        Me.Name = "PMACSintload"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS Internal Loads"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me._IntLoad48_2.ResumeLayout(False)
        Me._IntLoad5_0.ResumeLayout(False)
        Me._IntLoad5_1.ResumeLayout(False)
        Me._IntLoad48Config_2.ResumeLayout(False)
        Me._IntLoad5Config_1.ResumeLayout(False)
        Me._IntLoad5Config_0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me._IntLoad48_6.ResumeLayout(False)
        Me._IntLoad48Config_6.ResumeLayout(False)
        Me.DataCommSubsys.ResumeLayout(False)
        Me._IntLoad48Config_4.ResumeLayout(False)
        Me._IntLoad12Config_6.ResumeLayout(False)
        Me._IntLoad12Config_5.ResumeLayout(False)
        Me._IntLoad12Config_4.ResumeLayout(False)
        Me._IntLoad12Config_2.ResumeLayout(False)
        Me._IntLoad48Config_5.ResumeLayout(False)
        Me._IntLoad12Config_1.ResumeLayout(False)
        Me._IntLoad12Config_0.ResumeLayout(False)
        Me._IntLoad12Config_3.ResumeLayout(False)
        Me._IntLoad48Config_0.ResumeLayout(False)
        Me._IntLoad48Config_1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me._IntLoad12_6.ResumeLayout(False)
        Me._IntLoad48_0.ResumeLayout(False)
        Me._IntLoad48_1.ResumeLayout(False)
        Me._IntLoad48_3.ResumeLayout(False)
        Me._IntLoad48_4.ResumeLayout(False)
        Me._IntLoad48_5.ResumeLayout(False)
        Me._IntLoad12_3.ResumeLayout(False)
        Me._IntLoad12_2.ResumeLayout(False)
        Me._IntLoad12_1.ResumeLayout(False)
        Me._IntLoad12_0.ResumeLayout(False)
        Me._IntLoad12_4.ResumeLayout(False)
        Me._IntLoad12_5.ResumeLayout(False)
        Me._IntLoad48Config_3.ResumeLayout(False)
        CType(Me.I12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID48Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID5Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_48IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_5IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vBus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
