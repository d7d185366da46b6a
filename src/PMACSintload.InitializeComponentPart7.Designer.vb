Partial Class PMACSintload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.LabelIntLoad12.SetIndex(_LabelIntLoad12_1, CType(1, Short))
        Me._LabelIntLoad12_1.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_1.Name = "_LabelIntLoad12_1"
        Me._LabelIntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_1.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_1.TabIndex = 14
        Me._LabelIntLoad12_1.Text = "Load 4"
        Me._LabelIntLoad12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._IntLoad12_0.BackColor = System.Drawing.Color.Orange
        Me._IntLoad12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_0.Controls.Add(Me._LabelIntLoad12_0)
        Me._IntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(_IntLoad12_0, CType(0, Short))
        Me._IntLoad12_0.Location = New System.Drawing.Point(392, 240)
        Me._IntLoad12_0.Name = "_IntLoad12_0"
        Me._IntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_0.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_0.TabIndex = 11
        Me._IntLoad12_0.Text = "Load 7"
        Me._LabelIntLoad12_0.BackColor = System.Drawing.Color.Wheat
        Me._LabelIntLoad12_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_0.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._LabelIntLoad12_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(_LabelIntLoad12_0, CType(0, Short))
        Me._LabelIntLoad12_0.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_0.Name = "_LabelIntLoad12_0"
        Me._LabelIntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_0.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_0.TabIndex = 12
        Me._LabelIntLoad12_0.Text = "Load 3"
        Me._LabelIntLoad12_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_12IntI_3.AcceptsReturn = True
        Me._Load_12IntI_3.AutoSize = False
        Me._Load_12IntI_3.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_3.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_3, CType(3, Short))
        Me._Load_12IntI_3.Location = New System.Drawing.Point(144, 392)
        Me._Load_12IntI_3.MaxLength = 0
        Me._Load_12IntI_3.Name = "_Load_12IntI_3"
        Me._Load_12IntI_3.ReadOnly = True
        Me._Load_12IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_3.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_3.TabIndex = 10
        Me._Load_12IntI_3.TabStop = False
        Me._Load_12IntI_3.Text = "N/A"
        Me._Load_12IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_2.AcceptsReturn = True
        Me._Load_12IntI_2.AutoSize = False
        Me._Load_12IntI_2.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_2.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_2, CType(2, Short))
        Me._Load_12IntI_2.Location = New System.Drawing.Point(144, 344)
        Me._Load_12IntI_2.MaxLength = 0
        Me._Load_12IntI_2.Name = "_Load_12IntI_2"
        Me._Load_12IntI_2.ReadOnly = True
        Me._Load_12IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_2.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_2.TabIndex = 9
        Me._Load_12IntI_2.TabStop = False
        Me._Load_12IntI_2.Text = "N/A"
        Me._Load_12IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_1.AcceptsReturn = True
        Me._Load_12IntI_1.AutoSize = False
        Me._Load_12IntI_1.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_1.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_1, CType(1, Short))
        Me._Load_12IntI_1.Location = New System.Drawing.Point(144, 296)
        Me._Load_12IntI_1.MaxLength = 0
        Me._Load_12IntI_1.Name = "_Load_12IntI_1"
        Me._Load_12IntI_1.ReadOnly = True
        Me._Load_12IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_1.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_1.TabIndex = 8
        Me._Load_12IntI_1.TabStop = False
        Me._Load_12IntI_1.Text = "N/A"
        Me._Load_12IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_0.AcceptsReturn = True
        Me._Load_12IntI_0.AutoSize = False
        Me._Load_12IntI_0.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_0.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_0, CType(0, Short))
        Me._Load_12IntI_0.Location = New System.Drawing.Point(144, 248)
        Me._Load_12IntI_0.MaxLength = 0
        Me._Load_12IntI_0.Name = "_Load_12IntI_0"
        Me._Load_12IntI_0.ReadOnly = True
        Me._Load_12IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_0.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_0.TabIndex = 7
        Me._Load_12IntI_0.TabStop = False
        Me._Load_12IntI_0.Text = "N/A"
        Me._Load_12IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._Load_12IntI_4.AcceptsReturn = True
        Me._Load_12IntI_4.AutoSize = False
        Me._Load_12IntI_4.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_4.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_4, CType(4, Short))
        Me._Load_12IntI_4.Location = New System.Drawing.Point(144, 440)
        Me._Load_12IntI_4.MaxLength = 0
        Me._Load_12IntI_4.Name = "_Load_12IntI_4"
        Me._Load_12IntI_4.ReadOnly = True
        Me._Load_12IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_4.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_4.TabIndex = 6
        Me._Load_12IntI_4.TabStop = False
        Me._Load_12IntI_4.Text = "N/A"
        Me._Load_12IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_4.Controls.Add(Me._LabelIntLoad12_4)
        Me._IntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(_IntLoad12_4, CType(4, Short))
        Me._IntLoad12_4.Location = New System.Drawing.Point(392, 432)
        Me._IntLoad12_4.Name = "_IntLoad12_4"
        Me._IntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_4.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_4.TabIndex = 4
        Me._IntLoad12_4.Text = "Load 10"
        Me._LabelIntLoad12_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LabelIntLoad12_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_4.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._LabelIntLoad12_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(_LabelIntLoad12_4, CType(4, Short))
        Me._LabelIntLoad12_4.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_4.Name = "_LabelIntLoad12_4"
        Me._LabelIntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_4.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_4.TabIndex = 5
        Me._LabelIntLoad12_4.Text = "Load 7"
        Me._LabelIntLoad12_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Load_12IntI_5.AcceptsReturn = True
        Me._Load_12IntI_5.AutoSize = False
        Me._Load_12IntI_5.BackColor = System.Drawing.Color.Black
        Me._Load_12IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Load_12IntI_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Load_12IntI_5.ForeColor = System.Drawing.Color.Red
        Me.Load_12IntI.SetIndex(_Load_12IntI_5, CType(5, Short))
        Me._Load_12IntI_5.Location = New System.Drawing.Point(144, 488)
        Me._Load_12IntI_5.MaxLength = 0
        Me._Load_12IntI_5.Name = "_Load_12IntI_5"
        Me._Load_12IntI_5.ReadOnly = True
        Me._Load_12IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Load_12IntI_5.Size = New System.Drawing.Size(73, 24)
        Me._Load_12IntI_5.TabIndex = 3
        Me._Load_12IntI_5.TabStop = False
        Me._Load_12IntI_5.Text = "N/A"
        Me._Load_12IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IntLoad12_5.BackColor = System.Drawing.Color.OliveDrab
        Me._IntLoad12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad12_5.Controls.Add(Me._LabelIntLoad12_5)
        Me._IntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad12_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad12.SetIndex(_IntLoad12_5, CType(5, Short))
        Me._IntLoad12_5.Location = New System.Drawing.Point(392, 480)
        Me._IntLoad12_5.Name = "_IntLoad12_5"
        Me._IntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12_5.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad12_5.TabIndex = 1
        Me._IntLoad12_5.Text = "Load 10"
        Me._LabelIntLoad12_5.BackColor = System.Drawing.Color.DarkSeaGreen
        Me._LabelIntLoad12_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad12_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me._LabelIntLoad12_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad12.SetIndex(_LabelIntLoad12_5, CType(5, Short))
        Me._LabelIntLoad12_5.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad12_5.Name = "_LabelIntLoad12_5"
        Me._LabelIntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad12_5.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad12_5.TabIndex = 2
        Me._LabelIntLoad12_5.Text = "Load 8"
        Me._LabelIntLoad12_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Switch12_6.BackColor = System.Drawing.Color.LightGray
        Me._Switch12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch12_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch12.SetIndex(_Switch12_6, CType(6, Short))
        Me._Switch12_6.Location = New System.Drawing.Point(296, 536)
        Me._Switch12_6.Name = "_Switch12_6"
        Me._Switch12_6.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_6.TabIndex = 216
        Me._Line7_5.BackColor = System.Drawing.Color.Red
        Me._Line7_5.ForeColor = System.Drawing.Color.Violet
        Me.Line7.SetIndex(_Line7_5, CType(5, Short))
        Me._Line7_5.Location = New System.Drawing.Point(216, 544)
        Me._Line7_5.Name = "_Line7_5"
        Me._Line7_5.Size = New System.Drawing.Size(80, 3)
        Me._Line7_5.TabIndex = 217
        Me._Line14_5.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(_Line14_5, CType(5, Short))
        Me._Line14_5.Location = New System.Drawing.Point(112, 544)
        Me._Line14_5.Name = "_Line14_5"
        Me._Line14_5.Size = New System.Drawing.Size(32, 3)
        Me._Line14_5.TabIndex = 218
        Me._Line20_5.BackColor = System.Drawing.Color.Red
        Me._Line20_5.ForeColor = System.Drawing.Color.Violet
        Me.Line20.SetIndex(_Line20_5, CType(5, Short))
        Me._Line20_5.Location = New System.Drawing.Point(312, 544)
        Me._Line20_5.Name = "_Line20_5"
        Me._Line20_5.Size = New System.Drawing.Size(80, 3)
        Me._Line20_5.TabIndex = 219
        Me._IntLoad12Switch_6.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_6.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(_IntLoad12Switch_6, CType(6, Short))
        Me._IntLoad12Switch_6.Location = New System.Drawing.Point(216, 512)
        Me._IntLoad12Switch_6.Name = "_IntLoad12Switch_6"
        Me._IntLoad12Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_6.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_6.TabIndex = 216
        Me._IntLoad12Switch_6.Text = "Load 9  12V Switch"
        Me._vBus_1.BackColor = System.Drawing.Color.Transparent
        Me._vBus_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._vBus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_1.ForeColor = System.Drawing.SystemColors.Control
        Me.vBus.SetIndex(_vBus_1, CType(1, Short))
        Me._vBus_1.Location = New System.Drawing.Point(624, 120)
        Me._vBus_1.Name = "_vBus_1"
        Me._vBus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_1.Size = New System.Drawing.Size(121, 25)
        Me._vBus_1.TabIndex = 46
        Me._vBus_1.Text = "48 V"
        Me._vBus_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._vBus_0.BackColor = System.Drawing.Color.Transparent
        Me._vBus_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._vBus_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._vBus_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._vBus_0.ForeColor = System.Drawing.Color.Red
        Me.vBus.SetIndex(_vBus_0, CType(0, Short))
        Me._vBus_0.Location = New System.Drawing.Point(8, 120)
        Me._vBus_0.Name = "_vBus_0"
        Me._vBus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._vBus_0.Size = New System.Drawing.Size(112, 25)
        Me._vBus_0.TabIndex = 45
        Me._vBus_0.Text = "12 V"
        Me._vBus_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Line3_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line3.SetIndex(_Line3_1, CType(1, Short))
        Me._Line3_1.Location = New System.Drawing.Point(720, 160)
        Me._Line3_1.Name = "_Line3_1"
        Me._Line3_1.Size = New System.Drawing.Size(32, 3)
        Me._Line3_1.TabIndex = 224
        Me._Line4_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line4.SetIndex(_Line4_1, CType(1, Short))
        Me._Line4_1.Location = New System.Drawing.Point(824, 160)
        Me._Line4_1.Name = "_Line4_1"
        Me._Line4_1.Size = New System.Drawing.Size(96, 3)
        Me._Line4_1.TabIndex = 225
        Me._Line5_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line5.SetIndex(_Line5_1, CType(1, Short))
        Me._Line5_1.Location = New System.Drawing.Point(824, 208)
        Me._Line5_1.Name = "_Line5_1"
        Me._Line5_1.Size = New System.Drawing.Size(96, 3)
        Me._Line5_1.TabIndex = 226
        Me._Line7_4.BackColor = System.Drawing.SystemColors.Control
        Me.Line7.SetIndex(_Line7_4, CType(4, Short))
        Me._Line7_4.Location = New System.Drawing.Point(824, 256)
        Me._Line7_4.Name = "_Line7_4"
        Me._Line7_4.Size = New System.Drawing.Size(96, 3)
        Me._Line7_4.TabIndex = 227
        Me.Line8.BackColor = System.Drawing.SystemColors.Control
        Me.Line8.Location = New System.Drawing.Point(824, 304)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(96, 3)
        Me.Line8.TabIndex = 228
        Me.Line9.BackColor = System.Drawing.SystemColors.Control
        Me.Line9.Location = New System.Drawing.Point(824, 352)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(96, 3)
        Me.Line9.TabIndex = 229
        Me._Line10_0.BackColor = System.Drawing.SystemColors.Control
        Me.Line10.SetIndex(_Line10_0, CType(0, Short))
        Me._Line10_0.Location = New System.Drawing.Point(720, 160)
        Me._Line10_0.Name = "_Line10_0"
        Me._Line10_0.Size = New System.Drawing.Size(3, 238)
        Me._Line10_0.TabIndex = 230
        Me._Line11_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line11.SetIndex(_Line11_1, CType(1, Short))
        Me._Line11_1.Location = New System.Drawing.Point(720, 208)
        Me._Line11_1.Name = "_Line11_1"
        Me._Line11_1.Size = New System.Drawing.Size(32, 3)
        Me._Line11_1.TabIndex = 231
        Me._Line14_4.BackColor = System.Drawing.SystemColors.Control
        Me.Line14.SetIndex(_Line14_4, CType(4, Short))
        Me._Line14_4.Location = New System.Drawing.Point(720, 256)
        Me._Line14_4.Name = "_Line14_4"
        Me._Line14_4.Size = New System.Drawing.Size(32, 3)
        Me._Line14_4.TabIndex = 232
        Me.Line15.BackColor = System.Drawing.SystemColors.Control
        Me.Line15.Location = New System.Drawing.Point(720, 304)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(32, 3)
        Me.Line15.TabIndex = 233
        Me.Line16.BackColor = System.Drawing.SystemColors.Control
        Me.Line16.Location = New System.Drawing.Point(720, 352)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(32, 3)
        Me.Line16.TabIndex = 234
        Me._Line17_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line17.SetIndex(_Line17_1, CType(1, Short))
        Me._Line17_1.Location = New System.Drawing.Point(936, 160)
        Me._Line17_1.Name = "_Line17_1"
        Me._Line17_1.Size = New System.Drawing.Size(88, 3)
        Me._Line17_1.TabIndex = 235
        Me._Line18_1.BackColor = System.Drawing.SystemColors.Control
        Me.Line18.SetIndex(_Line18_1, CType(1, Short))
        Me._Line18_1.Location = New System.Drawing.Point(936, 208)
        Me._Line18_1.Name = "_Line18_1"
        Me._Line18_1.Size = New System.Drawing.Size(88, 3)
        Me._Line18_1.TabIndex = 236
        Me._Line20_4.BackColor = System.Drawing.SystemColors.Control
        Me.Line20.SetIndex(_Line20_4, CType(4, Short))
        Me._Line20_4.Location = New System.Drawing.Point(936, 256)
        Me._Line20_4.Name = "_Line20_4"
        Me._Line20_4.Size = New System.Drawing.Size(88, 3)
        Me._Line20_4.TabIndex = 237
        Me.Line21.BackColor = System.Drawing.SystemColors.Control
        Me.Line21.Location = New System.Drawing.Point(936, 304)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(88, 3)
        Me.Line21.TabIndex = 238
        Me.Line22.BackColor = System.Drawing.SystemColors.Control
        Me.Line22.Location = New System.Drawing.Point(936, 352)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(88, 3)
        Me.Line22.TabIndex = 239
        Me._IntLoad48Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_0.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(_IntLoad48Switch_0, CType(0, Short))
        Me._IntLoad48Switch_0.Location = New System.Drawing.Point(840, 128)
        Me._IntLoad48Switch_0.Name = "_IntLoad48Switch_0"
        Me._IntLoad48Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_0.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_0.TabIndex = 44
        Me._IntLoad48Switch_0.Text = "Load 10  48V Switch"
        Me._Switch48_0.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(_Switch48_0, CType(0, Short))
        Me._Switch48_0.Location = New System.Drawing.Point(920, 152)
        Me._Switch48_0.Name = "_Switch48_0"
        Me._Switch48_0.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_0.TabIndex = 240
        Me._IntLoad48Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_1.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(_IntLoad48Switch_1, CType(1, Short))
        Me._IntLoad48Switch_1.Location = New System.Drawing.Point(840, 176)
        Me._IntLoad48Switch_1.Name = "_IntLoad48Switch_1"
        Me._IntLoad48Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_1.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_1.TabIndex = 43
        Me._IntLoad48Switch_1.Text = "Load 11  48V Switch"
        Me._IntLoad48Switch_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_3.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(_IntLoad48Switch_3, CType(3, Short))
        Me._IntLoad48Switch_3.Location = New System.Drawing.Point(840, 224)
        Me._IntLoad48Switch_3.Name = "_IntLoad48Switch_3"
        Me._IntLoad48Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_3.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_3.TabIndex = 42
        Me._IntLoad48Switch_3.Text = "Load 13  48V Switch"
        Me._IntLoad48Switch_4.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_4.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(_IntLoad48Switch_4, CType(4, Short))
        Me._IntLoad48Switch_4.Location = New System.Drawing.Point(840, 272)
        Me._IntLoad48Switch_4.Name = "_IntLoad48Switch_4"
        Me._IntLoad48Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_4.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_4.TabIndex = 41
        Me._IntLoad48Switch_4.Text = "Load 14  48V Switch"
        Me._IntLoad48Switch_5.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_5.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(_IntLoad48Switch_5, CType(5, Short))
        Me._IntLoad48Switch_5.Location = New System.Drawing.Point(840, 320)
        Me._IntLoad48Switch_5.Name = "_IntLoad48Switch_5"
        Me._IntLoad48Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_5.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_5.TabIndex = 40
        Me._IntLoad48Switch_5.Text = "Load 15  48V Switch"
        Me._Switch48_1.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(_Switch48_1, CType(1, Short))
        Me._Switch48_1.Location = New System.Drawing.Point(920, 200)
        Me._Switch48_1.Name = "_Switch48_1"
        Me._Switch48_1.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_1.TabIndex = 241
        Me._Switch48_3.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(_Switch48_3, CType(3, Short))
        Me._Switch48_3.Location = New System.Drawing.Point(920, 248)
        Me._Switch48_3.Name = "_Switch48_3"
        Me._Switch48_3.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_3.TabIndex = 242
        Me._Switch48_4.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(_Switch48_4, CType(4, Short))
        Me._Switch48_4.Location = New System.Drawing.Point(920, 296)
        Me._Switch48_4.Name = "_Switch48_4"
        Me._Switch48_4.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_4.TabIndex = 243
        Me._Switch48_5.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Switch48_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch48.SetIndex(_Switch48_5, CType(5, Short))
        Me._Switch48_5.Location = New System.Drawing.Point(920, 344)
        Me._Switch48_5.Name = "_Switch48_5"
        Me._Switch48_5.Size = New System.Drawing.Size(17, 17)
        Me._Switch48_5.TabIndex = 244
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(112, 160)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(3, 432)
        Me.Line1.TabIndex = 245
        Me._Line3_0.BackColor = System.Drawing.Color.Red
        Me.Line3.SetIndex(_Line3_0, CType(0, Short))
        Me._Line3_0.Location = New System.Drawing.Point(112, 256)
        Me._Line3_0.Name = "_Line3_0"
        Me._Line3_0.Size = New System.Drawing.Size(32, 3)
        Me._Line3_0.TabIndex = 246
        Me._Line20_0.BackColor = System.Drawing.Color.Red
        Me._Line20_0.ForeColor = System.Drawing.Color.Violet
        Me.Line20.SetIndex(_Line20_0, CType(0, Short))
        Me._Line20_0.Location = New System.Drawing.Point(312, 400)
        Me._Line20_0.Name = "_Line20_0"
        Me._Line20_0.Size = New System.Drawing.Size(80, 3)
        Me._Line20_0.TabIndex = 247
        Me._Line19_0.BackColor = System.Drawing.Color.Red
        Me._Line19_0.ForeColor = System.Drawing.Color.Violet
        Me.Line19.SetIndex(_Line19_0, CType(0, Short))
        Me._Line19_0.Location = New System.Drawing.Point(312, 352)
        Me._Line19_0.Name = "_Line19_0"
        Me._Line19_0.Size = New System.Drawing.Size(80, 3)
        Me._Line19_0.TabIndex = 248
        Me._Line18_0.BackColor = System.Drawing.Color.Red
        Me._Line18_0.ForeColor = System.Drawing.Color.Violet
        Me.Line18.SetIndex(_Line18_0, CType(0, Short))
        Me._Line18_0.Location = New System.Drawing.Point(312, 304)
        Me._Line18_0.Name = "_Line18_0"
        Me._Line18_0.Size = New System.Drawing.Size(80, 3)
        Me._Line18_0.TabIndex = 249
        Me._Line17_0.BackColor = System.Drawing.Color.Red
        Me._Line17_0.ForeColor = System.Drawing.Color.Violet
        Me.Line17.SetIndex(_Line17_0, CType(0, Short))
        Me._Line17_0.Location = New System.Drawing.Point(312, 256)
        Me._Line17_0.Name = "_Line17_0"
        Me._Line17_0.Size = New System.Drawing.Size(80, 3)
        Me._Line17_0.TabIndex = 250
        Me._Line14_0.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(_Line14_0, CType(0, Short))
        Me._Line14_0.Location = New System.Drawing.Point(112, 400)
        Me._Line14_0.Name = "_Line14_0"
        Me._Line14_0.Size = New System.Drawing.Size(32, 3)
        Me._Line14_0.TabIndex = 251
        Me._Line12_0.BackColor = System.Drawing.Color.Red
        Me.Line12.SetIndex(_Line12_0, CType(0, Short))
        Me._Line12_0.Location = New System.Drawing.Point(112, 352)
        Me._Line12_0.Name = "_Line12_0"
        Me._Line12_0.Size = New System.Drawing.Size(32, 3)
        Me._Line12_0.TabIndex = 252
        Me._Line11_0.BackColor = System.Drawing.Color.Red
        Me.Line11.SetIndex(_Line11_0, CType(0, Short))
        Me._Line11_0.Location = New System.Drawing.Point(112, 304)
        Me._Line11_0.Name = "_Line11_0"
        Me._Line11_0.Size = New System.Drawing.Size(32, 3)
        Me._Line11_0.TabIndex = 253
        Me._Line7_0.BackColor = System.Drawing.Color.Red
        Me._Line7_0.ForeColor = System.Drawing.Color.Violet
        Me.Line7.SetIndex(_Line7_0, CType(0, Short))
        Me._Line7_0.Location = New System.Drawing.Point(216, 400)
        Me._Line7_0.Name = "_Line7_0"
        Me._Line7_0.Size = New System.Drawing.Size(80, 3)
        Me._Line7_0.TabIndex = 254
        Me._Line6_0.BackColor = System.Drawing.Color.Red
        Me._Line6_0.ForeColor = System.Drawing.Color.Violet
        Me.Line6.SetIndex(_Line6_0, CType(0, Short))
        Me._Line6_0.Location = New System.Drawing.Point(216, 352)
        Me._Line6_0.Name = "_Line6_0"
        Me._Line6_0.Size = New System.Drawing.Size(80, 3)
        Me._Line6_0.TabIndex = 255
        Me._Line5_0.BackColor = System.Drawing.Color.Red
        Me._Line5_0.ForeColor = System.Drawing.Color.Violet
        Me.Line5.SetIndex(_Line5_0, CType(0, Short))
        Me._Line5_0.Location = New System.Drawing.Point(216, 304)
        Me._Line5_0.Name = "_Line5_0"
        Me._Line5_0.Size = New System.Drawing.Size(80, 3)
        Me._Line5_0.TabIndex = 256
        Me._Line4_0.BackColor = System.Drawing.Color.Red
        Me._Line4_0.ForeColor = System.Drawing.Color.Violet
        Me.Line4.SetIndex(_Line4_0, CType(0, Short))
        Me._Line4_0.Location = New System.Drawing.Point(216, 256)
        Me._Line4_0.Name = "_Line4_0"
        Me._Line4_0.Size = New System.Drawing.Size(80, 3)
        Me._Line4_0.TabIndex = 257
        Me._IntLoad12Switch_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_0.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(_IntLoad12Switch_0, CType(0, Short))
        Me._IntLoad12Switch_0.Location = New System.Drawing.Point(216, 224)
        Me._IntLoad12Switch_0.Name = "_IntLoad12Switch_0"
        Me._IntLoad12Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_0.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_0.TabIndex = 24
        Me._IntLoad12Switch_0.Text = "Load 3  12V Switch"
        Me._IntLoad12Switch_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_1.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(_IntLoad12Switch_1, CType(1, Short))
        Me._IntLoad12Switch_1.Location = New System.Drawing.Point(216, 272)
        Me._IntLoad12Switch_1.Name = "_IntLoad12Switch_1"
        Me._IntLoad12Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_1.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_1.TabIndex = 23
        Me._IntLoad12Switch_1.Text = "Load 4  12V Switch"
        Me._IntLoad12Switch_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_2.ForeColor = System.Drawing.Color.Red
        Me.IntLoad12Switch.SetIndex(_IntLoad12Switch_2, CType(2, Short))
        Me._IntLoad12Switch_2.Location = New System.Drawing.Point(216, 320)
        Me._IntLoad12Switch_2.Name = "_IntLoad12Switch_2"
        Me._IntLoad12Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_2.Size = New System.Drawing.Size(176, 20)
        Me._IntLoad12Switch_2.TabIndex = 22
        Me._IntLoad12Switch_2.Text = "Load 5  12V Switch"
        Me._IntLoad12Switch_3.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_3.ForeColor = System.Drawing.Color.Red
    End Sub

#End Region
End Class
