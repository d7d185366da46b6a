Partial Class PMACSintload
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me._Label1_1.Text = "Load ID/Description"
        Me._I48_0.BackColor = System.Drawing.Color.Transparent
        Me._I48_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_0, CType(0, Short))
        Me._I48_0.Location = New System.Drawing.Point(328, 64)
        Me._I48_0.Name = "_I48_0"
        Me._I48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_0.Size = New System.Drawing.Size(25, 25)
        Me._I48_0.TabIndex = 65
        Me._I48_0.Text = "A"
        Me._IntLoad48ILimit_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_0, CType(0, Short))
        Me._IntLoad48ILimit_0.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_0.Name = "_IntLoad48ILimit_0"
        Me._IntLoad48ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_0.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_0.TabIndex = 64
        Me._IntLoad48ILimit_0.Text = "Current Limit"
        Me._IntLoad48Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48SwitchOpen_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48SwitchClose_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48Send_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48Close_1)
        Me._IntLoad48Config_1.Controls.Add(Me._Int48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(Me._LoadID48Int_1)
        Me._IntLoad48Config_1.Controls.Add(Me._IntLoad48ILimit_1)
        Me._IntLoad48Config_1.Controls.Add(Me._I48_1)
        Me._IntLoad48Config_1.Controls.Add(Me._Label1_7)
        Me._IntLoad48Config_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_1, CType(1, Short))
        Me._IntLoad48Config_1.Location = New System.Drawing.Point(720, 504)
        Me._IntLoad48Config_1.Name = "_IntLoad48Config_1"
        Me._IntLoad48Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_1.Size = New System.Drawing.Size(505, 160)
        Me._IntLoad48Config_1.TabIndex = 117
        Me._IntLoad48Config_1.TabStop = False
        Me._IntLoad48Config_1.Text = "Internal Load 11 Configuration"
        Me._IntLoad48Config_1.Visible = False
        Me._IntLoad48SwitchOpen_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_1, CType(1, Short))
        Me._IntLoad48SwitchOpen_1.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_1.Name = "_IntLoad48SwitchOpen_1"
        Me._IntLoad48SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_1.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_1.TabIndex = 120
        Me._IntLoad48SwitchOpen_1.TabStop = True
        Me._IntLoad48SwitchOpen_1.Text = "Switch Open"
        Me._IntLoad48SwitchClose_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_1, CType(1, Short))
        Me._IntLoad48SwitchClose_1.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_1.Name = "_IntLoad48SwitchClose_1"
        Me._IntLoad48SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_1.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_1.TabIndex = 121
        Me._IntLoad48SwitchClose_1.TabStop = True
        Me._IntLoad48SwitchClose_1.Text = "Switch Close"
        Me._IntLoad48Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_1, CType(1, Short))
        Me._IntLoad48Send_1.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_1.Name = "_IntLoad48Send_1"
        Me._IntLoad48Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_1.TabIndex = 122
        Me._IntLoad48Send_1.Text = "Send"
        Me._IntLoad48Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_1, CType(1, Short))
        Me._IntLoad48Close_1.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_1.Name = "_IntLoad48Close_1"
        Me._IntLoad48Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_1.TabIndex = 123
        Me._IntLoad48Close_1.Text = "Cancel"
        Me._Int48ILimit_1.AcceptsReturn = True
        Me._Int48ILimit_1.AutoSize = False
        Me._Int48ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_1, CType(1, Short))
        Me._Int48ILimit_1.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_1.MaxLength = 0
        Me._Int48ILimit_1.Name = "_Int48ILimit_1"
        Me._Int48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_1.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_1.TabIndex = 119
        Me._Int48ILimit_1.Text = ""
        Me._Int48ILimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._LoadID48Int_1.AcceptsReturn = True
        Me._LoadID48Int_1.AutoSize = False
        Me._LoadID48Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_1, CType(1, Short))
        Me._LoadID48Int_1.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_1.MaxLength = 0
        Me._LoadID48Int_1.Name = "_LoadID48Int_1"
        Me._LoadID48Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_1.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_1.TabIndex = 118
        Me._LoadID48Int_1.Text = "Text1"
        Me._LoadID48Int_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad48ILimit_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_1, CType(1, Short))
        Me._IntLoad48ILimit_1.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_1.Name = "_IntLoad48ILimit_1"
        Me._IntLoad48ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_1.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_1.TabIndex = 126
        Me._IntLoad48ILimit_1.Text = "Current Limit"
        Me._I48_1.BackColor = System.Drawing.Color.Transparent
        Me._I48_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_1, CType(1, Short))
        Me._I48_1.Location = New System.Drawing.Point(328, 64)
        Me._I48_1.Name = "_I48_1"
        Me._I48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_1.Size = New System.Drawing.Size(25, 25)
        Me._I48_1.TabIndex = 125
        Me._I48_1.Text = "A"
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(64, 32)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(161, 17)
        Me._Label1_7.TabIndex = 124
        Me._Label1_7.Text = "Load ID/Description"
        Me.Label10.BackColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(64, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(3, 16)
        Me.Label10.TabIndex = 608
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(680, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(3, 16)
        Me.Label9.TabIndex = 607
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Location = New System.Drawing.Point(632, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 3)
        Me.Label8.TabIndex = 606
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(24, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 3)
        Me.Label7.TabIndex = 605
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.DryHousePower)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.WetHousePower)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(400, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(472, 72)
        Me.Panel1.TabIndex = 603
        Me.DryHousePower.AutoSize = True
        Me.DryHousePower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DryHousePower.ForeColor = System.Drawing.Color.Yellow
        Me.DryHousePower.Location = New System.Drawing.Point(336, 36)
        Me.DryHousePower.Name = "DryHousePower"
        Me.DryHousePower.Size = New System.Drawing.Size(72, 28)
        Me.DryHousePower.TabIndex = 41
        Me.DryHousePower.Text = "Power"
        Me.DryHousePower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(56, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 28)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Dry Housing Total Power:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WetHousePower.AutoSize = True
        Me.WetHousePower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WetHousePower.ForeColor = System.Drawing.Color.Yellow
        Me.WetHousePower.Location = New System.Drawing.Point(336, 4)
        Me.WetHousePower.Name = "WetHousePower"
        Me.WetHousePower.Size = New System.Drawing.Size(72, 28)
        Me.WetHousePower.TabIndex = 39
        Me.WetHousePower.Text = "Power"
        Me.WetHousePower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(56, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(275, 28)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Wet Housing Total Power:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_12IntI_6.AcceptsReturn = True
        Me._Load_12IntI_6.AutoSize = False
        Me._Load_12IntI_6.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_6.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(Me._Load_12IntI_6, CType(6, Short))
        Me._Load_12IntI_6.Location = New System.Drawing.Point(144, 536)
        Me._Load_12IntI_6.MaxLength = 0
        Me._Load_12IntI_6.Name = "_Load_12IntI_6"
        Me._Load_12IntI_6.ReadOnly = True
        Me._Load_12IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_6.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_6.TabIndex = 215
        Me._Load_12IntI_6.TabStop = False
        Me._Load_12IntI_6.Text = "N/A"
        Me._Load_12IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_6.Controls.Add(Me._LabelIntLoad12_6)
        Me._IntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_6, CType(6, Short))
        Me._IntLoad12_6.Location = New System.Drawing.Point(392, 528)
        Me._IntLoad12_6.Name = "_IntLoad12_6"
        Me._IntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_6.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_6.TabIndex = 213
        Me._IntLoad12_6.Text = "Load 10"
        Me._LabelIntLoad12_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LabelIntLoad12_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad12_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_6, CType(6, Short))
        Me._LabelIntLoad12_6.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_6.Name = "_LabelIntLoad12_6"
        Me._LabelIntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_6.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_6.TabIndex = 214
        Me._LabelIntLoad12_6.Text = "Load 9"
        Me._LabelIntLoad12_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_48IntI_0.AcceptsReturn = True
        Me._Load_48IntI_0.AutoSize = False
        Me._Load_48IntI_0.BackColor = System.Drawing.Color.Black
        Me._Load_48IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_0.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_0, CType(0, Short))
        Me._Load_48IntI_0.Location = New System.Drawing.Point(752, 152)
        Me._Load_48IntI_0.MaxLength = 0
        Me._Load_48IntI_0.Name = "_Load_48IntI_0"
        Me._Load_48IntI_0.ReadOnly = True
        Me._Load_48IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_0.Size = New System.Drawing.Size(73, 24)
        Me._Load_48IntI_0.TabIndex = 39
        Me._Load_48IntI_0.TabStop = False
        Me._Load_48IntI_0.Text = "N/A"
        Me._Load_48IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_1.AcceptsReturn = True
        Me._Load_48IntI_1.AutoSize = False
        Me._Load_48IntI_1.BackColor = System.Drawing.Color.Black
        Me._Load_48IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_1.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_1, CType(1, Short))
        Me._Load_48IntI_1.Location = New System.Drawing.Point(752, 200)
        Me._Load_48IntI_1.MaxLength = 0
        Me._Load_48IntI_1.Name = "_Load_48IntI_1"
        Me._Load_48IntI_1.ReadOnly = True
        Me._Load_48IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_1.Size = New System.Drawing.Size(73, 24)
        Me._Load_48IntI_1.TabIndex = 38
        Me._Load_48IntI_1.TabStop = False
        Me._Load_48IntI_1.Text = "N/A"
        Me._Load_48IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_3.AcceptsReturn = True
        Me._Load_48IntI_3.AutoSize = False
        Me._Load_48IntI_3.BackColor = System.Drawing.Color.Black
        Me._Load_48IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_3.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_3, CType(3, Short))
        Me._Load_48IntI_3.Location = New System.Drawing.Point(752, 248)
        Me._Load_48IntI_3.MaxLength = 0
        Me._Load_48IntI_3.Name = "_Load_48IntI_3"
        Me._Load_48IntI_3.ReadOnly = True
        Me._Load_48IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_3.Size = New System.Drawing.Size(73, 24)
        Me._Load_48IntI_3.TabIndex = 37
        Me._Load_48IntI_3.TabStop = False
        Me._Load_48IntI_3.Text = "N/A"
        Me._Load_48IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_4.AcceptsReturn = True
        Me._Load_48IntI_4.AutoSize = False
        Me._Load_48IntI_4.BackColor = System.Drawing.Color.Black
        Me._Load_48IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_4.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_4, CType(4, Short))
        Me._Load_48IntI_4.Location = New System.Drawing.Point(752, 296)
        Me._Load_48IntI_4.MaxLength = 0
        Me._Load_48IntI_4.Name = "_Load_48IntI_4"
        Me._Load_48IntI_4.ReadOnly = True
        Me._Load_48IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_4.Size = New System.Drawing.Size(73, 24)
        Me._Load_48IntI_4.TabIndex = 36
        Me._Load_48IntI_4.TabStop = False
        Me._Load_48IntI_4.Text = "N/A"
        Me._Load_48IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_48IntI_5.AcceptsReturn = True
        Me._Load_48IntI_5.AutoSize = False
        Me._Load_48IntI_5.BackColor = System.Drawing.Color.Black
        Me._Load_48IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_48IntI_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_48IntI_5.ForeColor = System.Drawing.SystemColors.Control
        Me.Load_48IntI.SetIndex(Me._Load_48IntI_5, CType(5, Short))
        Me._Load_48IntI_5.Location = New System.Drawing.Point(752, 344)
        Me._Load_48IntI_5.MaxLength = 0
        Me._Load_48IntI_5.Name = "_Load_48IntI_5"
        Me._Load_48IntI_5.ReadOnly = True
        Me._Load_48IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_48IntI_5.Size = New System.Drawing.Size(73, 24)
        Me._Load_48IntI_5.TabIndex = 35
        Me._Load_48IntI_5.TabStop = False
        Me._Load_48IntI_5.Text = "N/A"
        Me._Load_48IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad48_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_0.Controls.Add(Me._LabelIntLoad48_0)
        Me._IntLoad48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_0, CType(0, Short))
        Me._IntLoad48_0.Location = New System.Drawing.Point(1024, 144)
        Me._IntLoad48_0.Name = "_IntLoad48_0"
        Me._IntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_0.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_0.TabIndex = 33
        Me._IntLoad48_0.Text = "Load 1"
        Me._LabelIntLoad48_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LabelIntLoad48_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_0, CType(0, Short))
        Me._LabelIntLoad48_0.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_0.Name = "_LabelIntLoad48_0"
        Me._LabelIntLoad48_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_0.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_0.TabIndex = 34
        Me._LabelIntLoad48_0.Text = "Load 10"
        Me._LabelIntLoad48_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_1.Controls.Add(Me._LabelIntLoad48_1)
        Me._IntLoad48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_1, CType(1, Short))
        Me._IntLoad48_1.Location = New System.Drawing.Point(1024, 192)
        Me._IntLoad48_1.Name = "_IntLoad48_1"
        Me._IntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_1.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_1.TabIndex = 31
        Me._IntLoad48_1.Text = "Load 2"
        Me._LabelIntLoad48_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LabelIntLoad48_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_1, CType(1, Short))
        Me._LabelIntLoad48_1.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_1.Name = "_LabelIntLoad48_1"
        Me._LabelIntLoad48_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_1.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_1.TabIndex = 32
        Me._LabelIntLoad48_1.Text = "Load 11"
        Me._LabelIntLoad48_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IntLoad48_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_3.Controls.Add(Me._LabelIntLoad48_3)
        Me._IntLoad48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_3, CType(3, Short))
        Me._IntLoad48_3.Location = New System.Drawing.Point(1024, 240)
        Me._IntLoad48_3.Name = "_IntLoad48_3"
        Me._IntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_3.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_3.TabIndex = 29
        Me._IntLoad48_3.Text = "Load 4"
        Me._LabelIntLoad48_3.BackColor = System.Drawing.Color.White
        Me._LabelIntLoad48_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_3, CType(3, Short))
        Me._LabelIntLoad48_3.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_3.Name = "_LabelIntLoad48_3"
        Me._LabelIntLoad48_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_3.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_3.TabIndex = 30
        Me._LabelIntLoad48_3.Text = "Load 13"
        Me._LabelIntLoad48_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_4.BackColor = System.Drawing.Color.Green
        Me._IntLoad48_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_4.Controls.Add(Me._LabelIntLoad48_4)
        Me._IntLoad48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_4, CType(4, Short))
        Me._IntLoad48_4.Location = New System.Drawing.Point(1024, 288)
        Me._IntLoad48_4.Name = "_IntLoad48_4"
        Me._IntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_4.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_4.TabIndex = 27
        Me._IntLoad48_4.Text = "Load 5"
        Me._LabelIntLoad48_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._LabelIntLoad48_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_4, CType(4, Short))
        Me._LabelIntLoad48_4.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_4.Name = "_LabelIntLoad48_4"
        Me._LabelIntLoad48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_4.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_4.TabIndex = 28
        Me._LabelIntLoad48_4.Text = "Load 14"
        Me._LabelIntLoad48_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._IntLoad48_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_5.Controls.Add(Me._LabelIntLoad48_5)
        Me._IntLoad48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_5, CType(5, Short))
        Me._IntLoad48_5.Location = New System.Drawing.Point(1024, 336)
        Me._IntLoad48_5.Name = "_IntLoad48_5"
        Me._IntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_5.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_5.TabIndex = 25
        Me._IntLoad48_5.Text = "Load 6"
        Me._LabelIntLoad48_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._LabelIntLoad48_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_5, CType(5, Short))
        Me._LabelIntLoad48_5.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_5.Name = "_LabelIntLoad48_5"
        Me._LabelIntLoad48_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_5.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_5.TabIndex = 26
        Me._LabelIntLoad48_5.Text = "Load 15"
        Me._LabelIntLoad48_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_3.BackColor = System.Drawing.Color.Gray
        Me._IntLoad12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_3.Controls.Add(Me._LabelIntLoad12_3)
        Me._IntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_3, CType(3, Short))
        Me._IntLoad12_3.Location = New System.Drawing.Point(392, 384)
        Me._IntLoad12_3.Name = "_IntLoad12_3"
        Me._IntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_3.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_3.TabIndex = 17
        Me._IntLoad12_3.Text = "Load 10"
        Me._LabelIntLoad12_3.BackColor = System.Drawing.Color.Silver
        Me._LabelIntLoad12_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad12_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_3, CType(3, Short))
        Me._LabelIntLoad12_3.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_3.Name = "_LabelIntLoad12_3"
        Me._LabelIntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_3.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_3.TabIndex = 18
        Me._LabelIntLoad12_3.Text = "Load 6"
        Me._LabelIntLoad12_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_2.BackColor = System.Drawing.Color.DarkCyan
        Me._IntLoad12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_2.Controls.Add(Me._LabelIntLoad12_2)
        Me._IntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_2, CType(2, Short))
        Me._IntLoad12_2.Location = New System.Drawing.Point(392, 336)
        Me._IntLoad12_2.Name = "_IntLoad12_2"
        Me._IntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_2.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_2.TabIndex = 15
        Me._IntLoad12_2.Text = "Load 9"
        Me._LabelIntLoad12_2.BackColor = System.Drawing.Color.Turquoise
        Me._LabelIntLoad12_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad12_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_2, CType(2, Short))
        Me._LabelIntLoad12_2.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_2.Name = "_LabelIntLoad12_2"
        Me._LabelIntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_2.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_2.TabIndex = 16
        Me._LabelIntLoad12_2.Text = "Load 5"
        Me._LabelIntLoad12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_1.Controls.Add(Me._LabelIntLoad12_1)
        Me._IntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(Me._IntLoad12_1, CType(1, Short))
        Me._IntLoad12_1.Location = New System.Drawing.Point(392, 288)
        Me._IntLoad12_1.Name = "_IntLoad12_1"
        Me._IntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_1.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_1.TabIndex = 13
        Me._IntLoad12_1.Text = "Load 8"
        Me._LabelIntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LabelIntLoad12_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad12_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
