Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._IntLoad12SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_6, CType(6, Short))
		Me._IntLoad12SwitchOpen_6.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad12SwitchOpen_6.Name = "_IntLoad12SwitchOpen_6"
		Me._IntLoad12SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_6.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad12SwitchOpen_6.TabIndex = 211
		Me._IntLoad12SwitchOpen_6.TabStop = True
		Me._IntLoad12SwitchOpen_6.Text = "Switch Open"
		Me._Label1_14.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
		Me._Label1_14.Location = New System.Drawing.Point(56, 32)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_14.Size = New System.Drawing.Size(209, 25)
		Me._Label1_14.TabIndex = 212
		Me._Label1_14.Text = "Load ID/Description"
		Me._I12_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._I12_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_6, CType(6, Short))
		Me._I12_6.Location = New System.Drawing.Point(328, 64)
		Me._I12_6.Name = "_I12_6"
		Me._I12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_6.Size = New System.Drawing.Size(25, 25)
		Me._I12_6.TabIndex = 211
		Me._I12_6.Text = "A"
		Me._IntLoad12ILimit_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_6, CType(6, Short))
		Me._IntLoad12ILimit_6.Location = New System.Drawing.Point(56, 64)
		Me._IntLoad12ILimit_6.Name = "_IntLoad12ILimit_6"
		Me._IntLoad12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_6.Size = New System.Drawing.Size(169, 25)
		Me._IntLoad12ILimit_6.TabIndex = 210
		Me._IntLoad12ILimit_6.Text = "Current Limit"
		Me._IntLoad12Config_5.BackColor = System.Drawing.Color.DarkSeaGreen
		Me._IntLoad12Config_5.Controls.Add(Me._LoadID12Int_5)
		Me._IntLoad12Config_5.Controls.Add(Me._Int12ILimit_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Close_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Send_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchClose_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchOpen_5)
		Me._IntLoad12Config_5.Controls.Add(Me._Label1_6)
		Me._IntLoad12Config_5.Controls.Add(Me._I12_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12ILimit_5)
		Me._IntLoad12Config_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_5, CType(5, Short))
		Me._IntLoad12Config_5.Location = New System.Drawing.Point(720, 504)
		Me._IntLoad12Config_5.Name = "_IntLoad12Config_5"
		Me._IntLoad12Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_5.Size = New System.Drawing.Size(505, 160)
		Me._IntLoad12Config_5.TabIndex = 107
		Me._IntLoad12Config_5.TabStop = False
		Me._IntLoad12Config_5.Text = "Internal Load 8 Configuration"
		Me._IntLoad12Config_5.Visible = False
		Me._LoadID12Int_5.AcceptsReturn = True
		Me._LoadID12Int_5.AutoSize = False
		Me._LoadID12Int_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_5, CType(5, Short))
		Me._LoadID12Int_5.Location = New System.Drawing.Point(232, 24)
		Me._LoadID12Int_5.MaxLength = 0
		Me._LoadID12Int_5.Name = "_LoadID12Int_5"
		Me._LoadID12Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_5.Size = New System.Drawing.Size(209, 28)
		Me._LoadID12Int_5.TabIndex = 113
		Me._LoadID12Int_5.Text = "Text1"
		Me._LoadID12Int_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Int12ILimit_5.AcceptsReturn = True
		Me._Int12ILimit_5.AutoSize = False
		Me._Int12ILimit_5.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_5, CType(5, Short))
		Me._Int12ILimit_5.Location = New System.Drawing.Point(232, 56)
		Me._Int12ILimit_5.MaxLength = 0
		Me._Int12ILimit_5.Name = "_Int12ILimit_5"
		Me._Int12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_5.Size = New System.Drawing.Size(89, 28)
		Me._Int12ILimit_5.TabIndex = 114
		Me._Int12ILimit_5.Text = ""
		Me._Int12ILimit_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12Close_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_5, CType(5, Short))
		Me._IntLoad12Close_5.Location = New System.Drawing.Point(320, 120)
		Me._IntLoad12Close_5.Name = "_IntLoad12Close_5"
		Me._IntLoad12Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_5.TabIndex = 118
		Me._IntLoad12Close_5.Text = "Cancel"
		Me._IntLoad12Send_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_5, CType(5, Short))
		Me._IntLoad12Send_5.Location = New System.Drawing.Point(96, 120)
		Me._IntLoad12Send_5.Name = "_IntLoad12Send_5"
		Me._IntLoad12Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_5.TabIndex = 117
		Me._IntLoad12Send_5.Text = "Send"
		Me._IntLoad12SwitchClose_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_5, CType(5, Short))
		Me._IntLoad12SwitchClose_5.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad12SwitchClose_5.Name = "_IntLoad12SwitchClose_5"
		Me._IntLoad12SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_5.Size = New System.Drawing.Size(177, 25)
		Me._IntLoad12SwitchClose_5.TabIndex = 116
		Me._IntLoad12SwitchClose_5.TabStop = True
		Me._IntLoad12SwitchClose_5.Text = "Switch Close"
		Me._IntLoad12SwitchOpen_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_5, CType(5, Short))
		Me._IntLoad12SwitchOpen_5.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad12SwitchOpen_5.Name = "_IntLoad12SwitchOpen_5"
		Me._IntLoad12SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_5.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad12SwitchOpen_5.TabIndex = 115
		Me._IntLoad12SwitchOpen_5.TabStop = True
		Me._IntLoad12SwitchOpen_5.Text = "Switch Open"
		Me._Label1_6.BackColor = System.Drawing.Color.Transparent
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(64, 32)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(161, 17)
		Me._Label1_6.TabIndex = 116
		Me._Label1_6.Text = "Load ID/Description"
		Me._I12_5.BackColor = System.Drawing.Color.Transparent
		Me._I12_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_5, CType(5, Short))
		Me._I12_5.Location = New System.Drawing.Point(328, 64)
		Me._I12_5.Name = "_I12_5"
		Me._I12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_5.Size = New System.Drawing.Size(25, 25)
		Me._I12_5.TabIndex = 115
		Me._I12_5.Text = "A"
		Me._IntLoad12ILimit_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_5, CType(5, Short))
		Me._IntLoad12ILimit_5.Location = New System.Drawing.Point(64, 64)
		Me._IntLoad12ILimit_5.Name = "_IntLoad12ILimit_5"
		Me._IntLoad12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_5.Size = New System.Drawing.Size(129, 17)
		Me._IntLoad12ILimit_5.TabIndex = 114
		Me._IntLoad12ILimit_5.Text = "Current Limit"
		Me._IntLoad12Config_4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
		Me._IntLoad12Config_4.Controls.Add(Me._LoadID12Int_4)
		Me._IntLoad12Config_4.Controls.Add(Me._Int12ILimit_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Close_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Send_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchClose_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchOpen_4)
		Me._IntLoad12Config_4.Controls.Add(Me._Label1_5)
		Me._IntLoad12Config_4.Controls.Add(Me._I12_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12ILimit_4)
		Me._IntLoad12Config_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_4, CType(4, Short))
		Me._IntLoad12Config_4.Location = New System.Drawing.Point(720, 504)
		Me._IntLoad12Config_4.Name = "_IntLoad12Config_4"
		Me._IntLoad12Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_4.Size = New System.Drawing.Size(505, 160)
		Me._IntLoad12Config_4.TabIndex = 97
		Me._IntLoad12Config_4.TabStop = False
		Me._IntLoad12Config_4.Text = "Internal Load 7 Configuration"
		Me._IntLoad12Config_4.Visible = False
		Me._LoadID12Int_4.AcceptsReturn = True
		Me._LoadID12Int_4.AutoSize = False
		Me._LoadID12Int_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_4, CType(4, Short))
		Me._LoadID12Int_4.Location = New System.Drawing.Point(232, 24)
		Me._LoadID12Int_4.MaxLength = 0
		Me._LoadID12Int_4.Name = "_LoadID12Int_4"
		Me._LoadID12Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_4.Size = New System.Drawing.Size(209, 28)
		Me._LoadID12Int_4.TabIndex = 103
		Me._LoadID12Int_4.Text = "Text1"
		Me._LoadID12Int_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Int12ILimit_4.AcceptsReturn = True
		Me._Int12ILimit_4.AutoSize = False
		Me._Int12ILimit_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_4, CType(4, Short))
		Me._Int12ILimit_4.Location = New System.Drawing.Point(232, 56)
		Me._Int12ILimit_4.MaxLength = 0
		Me._Int12ILimit_4.Name = "_Int12ILimit_4"
		Me._Int12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_4.Size = New System.Drawing.Size(89, 28)
		Me._Int12ILimit_4.TabIndex = 104
		Me._Int12ILimit_4.Text = ""
		Me._Int12ILimit_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12Close_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_4, CType(4, Short))
		Me._IntLoad12Close_4.Location = New System.Drawing.Point(320, 120)
		Me._IntLoad12Close_4.Name = "_IntLoad12Close_4"
		Me._IntLoad12Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_4.TabIndex = 108
		Me._IntLoad12Close_4.Text = "Cancel"
		Me._IntLoad12Send_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_4, CType(4, Short))
		Me._IntLoad12Send_4.Location = New System.Drawing.Point(96, 120)
		Me._IntLoad12Send_4.Name = "_IntLoad12Send_4"
		Me._IntLoad12Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_4.TabIndex = 107
		Me._IntLoad12Send_4.Text = "Send"
		Me._IntLoad12SwitchClose_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_4, CType(4, Short))
		Me._IntLoad12SwitchClose_4.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad12SwitchClose_4.Name = "_IntLoad12SwitchClose_4"
		Me._IntLoad12SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_4.Size = New System.Drawing.Size(177, 25)
		Me._IntLoad12SwitchClose_4.TabIndex = 106
		Me._IntLoad12SwitchClose_4.TabStop = True
		Me._IntLoad12SwitchClose_4.Text = "Switch Close"
		Me._IntLoad12SwitchOpen_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_4, CType(4, Short))
		Me._IntLoad12SwitchOpen_4.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad12SwitchOpen_4.Name = "_IntLoad12SwitchOpen_4"
		Me._IntLoad12SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_4.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad12SwitchOpen_4.TabIndex = 105
		Me._IntLoad12SwitchOpen_4.TabStop = True
		Me._IntLoad12SwitchOpen_4.Text = "Switch Open"
		Me._Label1_5.BackColor = System.Drawing.Color.Transparent
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(64, 32)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(161, 17)
		Me._Label1_5.TabIndex = 106
		Me._Label1_5.Text = "Load ID/Description"
		Me._I12_4.BackColor = System.Drawing.Color.Transparent
		Me._I12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_4, CType(4, Short))
		Me._I12_4.Location = New System.Drawing.Point(328, 64)
		Me._I12_4.Name = "_I12_4"
		Me._I12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_4.Size = New System.Drawing.Size(25, 25)
		Me._I12_4.TabIndex = 105
		Me._I12_4.Text = "A"
		Me._IntLoad12ILimit_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_4, CType(4, Short))
		Me._IntLoad12ILimit_4.Location = New System.Drawing.Point(64, 64)
		Me._IntLoad12ILimit_4.Name = "_IntLoad12ILimit_4"
		Me._IntLoad12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_4.Size = New System.Drawing.Size(129, 17)
		Me._IntLoad12ILimit_4.TabIndex = 104
		Me._IntLoad12ILimit_4.Text = "Current Limit"
		Me._IntLoad12Config_2.BackColor = System.Drawing.Color.Turquoise
		Me._IntLoad12Config_2.Controls.Add(Me._LoadID12Int_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Int12ILimit_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Close_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Send_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchClose_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchOpen_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Label1_3)
		Me._IntLoad12Config_2.Controls.Add(Me._I12_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12ILimit_2)
		Me._IntLoad12Config_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_2, CType(2, Short))
		Me._IntLoad12Config_2.Location = New System.Drawing.Point(720, 504)
		Me._IntLoad12Config_2.Name = "_IntLoad12Config_2"
		Me._IntLoad12Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_2.Size = New System.Drawing.Size(505, 160)
		Me._IntLoad12Config_2.TabIndex = 77
		Me._IntLoad12Config_2.TabStop = False
		Me._IntLoad12Config_2.Text = "Internal Load 5 Configuration"
		Me._IntLoad12Config_2.Visible = False
		Me._LoadID12Int_2.AcceptsReturn = True
		Me._LoadID12Int_2.AutoSize = False
		Me._LoadID12Int_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_2, CType(2, Short))
		Me._LoadID12Int_2.Location = New System.Drawing.Point(232, 24)
		Me._LoadID12Int_2.MaxLength = 0
		Me._LoadID12Int_2.Name = "_LoadID12Int_2"
		Me._LoadID12Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_2.Size = New System.Drawing.Size(209, 28)
		Me._LoadID12Int_2.TabIndex = 83
		Me._LoadID12Int_2.Text = "Text1"
		Me._LoadID12Int_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Int12ILimit_2.AcceptsReturn = True
		Me._Int12ILimit_2.AutoSize = False
		Me._Int12ILimit_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_2, CType(2, Short))
		Me._Int12ILimit_2.Location = New System.Drawing.Point(232, 56)
		Me._Int12ILimit_2.MaxLength = 0
		Me._Int12ILimit_2.Name = "_Int12ILimit_2"
		Me._Int12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_2.Size = New System.Drawing.Size(89, 28)
		Me._Int12ILimit_2.TabIndex = 84
		Me._Int12ILimit_2.Text = ""
		Me._Int12ILimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._IntLoad12Close_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_2, CType(2, Short))
		Me._IntLoad12Close_2.Location = New System.Drawing.Point(320, 120)
		Me._IntLoad12Close_2.Name = "_IntLoad12Close_2"
		Me._IntLoad12Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_2.TabIndex = 88
		Me._IntLoad12Close_2.Text = "Cancel"
		Me._IntLoad12Send_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_2, CType(2, Short))
		Me._IntLoad12Send_2.Location = New System.Drawing.Point(96, 120)
		Me._IntLoad12Send_2.Name = "_IntLoad12Send_2"
		Me._IntLoad12Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_2.TabIndex = 87
		Me._IntLoad12Send_2.Text = "Send"
		Me._IntLoad12SwitchClose_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_2, CType(2, Short))
		Me._IntLoad12SwitchClose_2.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad12SwitchClose_2.Name = "_IntLoad12SwitchClose_2"
		Me._IntLoad12SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_2.Size = New System.Drawing.Size(177, 25)
		Me._IntLoad12SwitchClose_2.TabIndex = 86
		Me._IntLoad12SwitchClose_2.TabStop = True
		Me._IntLoad12SwitchClose_2.Text = "Switch Close"
		Me._IntLoad12SwitchOpen_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_2, CType(2, Short))
		Me._IntLoad12SwitchOpen_2.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad12SwitchOpen_2.Name = "_IntLoad12SwitchOpen_2"
		Me._IntLoad12SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_2.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad12SwitchOpen_2.TabIndex = 85
		Me._IntLoad12SwitchOpen_2.TabStop = True
		Me._IntLoad12SwitchOpen_2.Text = "Switch Open"
		Me._Label1_3.BackColor = System.Drawing.Color.Transparent
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(64, 32)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(161, 17)
		Me._Label1_3.TabIndex = 86
		Me._Label1_3.Text = "Load ID/Description"
		Me._I12_2.BackColor = System.Drawing.Color.Transparent
		Me._I12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_2, CType(2, Short))
		Me._I12_2.Location = New System.Drawing.Point(328, 64)
		Me._I12_2.Name = "_I12_2"
		Me._I12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_2.Size = New System.Drawing.Size(25, 25)
		Me._I12_2.TabIndex = 85
		Me._I12_2.Text = "A"
		Me._IntLoad12ILimit_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_2, CType(2, Short))
		Me._IntLoad12ILimit_2.Location = New System.Drawing.Point(64, 64)
		Me._IntLoad12ILimit_2.Name = "_IntLoad12ILimit_2"
		Me._IntLoad12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_2.Size = New System.Drawing.Size(129, 17)
		Me._IntLoad12ILimit_2.TabIndex = 84
		Me._IntLoad12ILimit_2.Text = "Current Limit"
		Me._IntLoad48Config_5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(255, Byte))
		Me._IntLoad48Config_5.Controls.Add(Me._IntLoad48SwitchOpen_5)
		Me._IntLoad48Config_5.Controls.Add(Me._IntLoad48SwitchClose_5)
		Me._IntLoad48Config_5.Controls.Add(Me._IntLoad48Send_5)
		Me._IntLoad48Config_5.Controls.Add(Me._IntLoad48Close_5)
		Me._IntLoad48Config_5.Controls.Add(Me._Int48ILimit_5)
		Me._IntLoad48Config_5.Controls.Add(Me._LoadID48Int_5)
		Me._IntLoad48Config_5.Controls.Add(Me._IntLoad48ILimit_5)
		Me._IntLoad48Config_5.Controls.Add(Me._I48_5)
		Me._IntLoad48Config_5.Controls.Add(Me._Label1_11)
		Me._IntLoad48Config_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Config_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_5, CType(5, Short))
		Me._IntLoad48Config_5.Location = New System.Drawing.Point(720, 504)
		Me._IntLoad48Config_5.Name = "_IntLoad48Config_5"
		Me._IntLoad48Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Config_5.Size = New System.Drawing.Size(505, 160)
		Me._IntLoad48Config_5.TabIndex = 147
		Me._IntLoad48Config_5.TabStop = False
		Me._IntLoad48Config_5.Text = "Internal Load 15 Configuration"
		Me._IntLoad48Config_5.Visible = False
		Me._IntLoad48SwitchOpen_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchOpen_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_5, CType(5, Short))
		Me._IntLoad48SwitchOpen_5.Location = New System.Drawing.Point(104, 88)
		Me._IntLoad48SwitchOpen_5.Name = "_IntLoad48SwitchOpen_5"
		Me._IntLoad48SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchOpen_5.Size = New System.Drawing.Size(161, 25)
		Me._IntLoad48SwitchOpen_5.TabIndex = 150
		Me._IntLoad48SwitchOpen_5.TabStop = True
		Me._IntLoad48SwitchOpen_5.Text = "Switch Open"
		Me._IntLoad48SwitchClose_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad48SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48SwitchClose_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_5, CType(5, Short))
		Me._IntLoad48SwitchClose_5.Location = New System.Drawing.Point(272, 88)
		Me._IntLoad48SwitchClose_5.Name = "_IntLoad48SwitchClose_5"
		Me._IntLoad48SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48SwitchClose_5.Size = New System.Drawing.Size(177, 25)
		Me._IntLoad48SwitchClose_5.TabIndex = 151
		Me._IntLoad48SwitchClose_5.TabStop = True
		Me._IntLoad48SwitchClose_5.Text = "Switch Close"
		Me._IntLoad48Send_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Send_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Send_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Send_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_5, CType(5, Short))
		Me._IntLoad48Send_5.Location = New System.Drawing.Point(96, 120)
		Me._IntLoad48Send_5.Name = "_IntLoad48Send_5"
		Me._IntLoad48Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Send_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Send_5.TabIndex = 152
		Me._IntLoad48Send_5.Text = "Send"
		Me._IntLoad48Close_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad48Close_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad48Close_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad48Close_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_5, CType(5, Short))
		Me._IntLoad48Close_5.Location = New System.Drawing.Point(320, 120)
		Me._IntLoad48Close_5.Name = "_IntLoad48Close_5"
		Me._IntLoad48Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad48Close_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad48Close_5.TabIndex = 153
		Me._IntLoad48Close_5.Text = "Cancel"
		Me._Int48ILimit_5.AcceptsReturn = True
		Me._Int48ILimit_5.AutoSize = False
		Me._Int48ILimit_5.BackColor = System.Drawing.SystemColors.Window
		Me._Int48ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int48ILimit_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int48ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int48ILimit.SetIndex(Me._Int48ILimit_5, CType(5, Short))
		Me._Int48ILimit_5.Location = New System.Drawing.Point(232, 56)
		Me._Int48ILimit_5.MaxLength = 0
		Me._Int48ILimit_5.Name = "_Int48ILimit_5"
		Me._Int48ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int48ILimit_5.Size = New System.Drawing.Size(89, 28)
		Me._Int48ILimit_5.TabIndex = 149
		Me._Int48ILimit_5.Text = ""
		Me._Int48ILimit_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._LoadID48Int_5.AcceptsReturn = True
		Me._LoadID48Int_5.AutoSize = False
		Me._LoadID48Int_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID48Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID48Int_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID48Int_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID48Int.SetIndex(Me._LoadID48Int_5, CType(5, Short))
		Me._LoadID48Int_5.Location = New System.Drawing.Point(232, 24)
		Me._LoadID48Int_5.MaxLength = 0
		Me._LoadID48Int_5.Name = "_LoadID48Int_5"
		Me._LoadID48Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID48Int_5.Size = New System.Drawing.Size(209, 28)
	End Sub
#End Region 
End Class
