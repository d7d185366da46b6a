Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        '
        '_Load_48Deadface_2
        '
        Me._Load_48Deadface_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Deadface_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Deadface.SetIndex(Me._Load_48Deadface_2, CType(2, Short))
        Me._Load_48Deadface_2.Location = New System.Drawing.Point(1000, 297)
        Me._Load_48Deadface_2.Name = "_Load_48Deadface_2"
        Me._Load_48Deadface_2.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Deadface_2.TabIndex = 465
        '
        '_Load_48Deadface_1
        '
        Me._Load_48Deadface_1.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Deadface_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Deadface_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Deadface.SetIndex(Me._Load_48Deadface_1, CType(1, Short))
        Me._Load_48Deadface_1.Location = New System.Drawing.Point(1000, 209)
        Me._Load_48Deadface_1.Name = "_Load_48Deadface_1"
        Me._Load_48Deadface_1.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Deadface_1.TabIndex = 466
        '
        '_Load_48Deadface_0
        '
        Me._Load_48Deadface_0.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Deadface_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Deadface_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Deadface.SetIndex(Me._Load_48Deadface_0, CType(0, Short))
        Me._Load_48Deadface_0.Location = New System.Drawing.Point(1000, 121)
        Me._Load_48Deadface_0.Name = "_Load_48Deadface_0"
        Me._Load_48Deadface_0.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Deadface_0.TabIndex = 467
        '
        '_Load_400Deadface_7
        '
        Me._Load_400Deadface_7.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_7, CType(7, Short))
        Me._Load_400Deadface_7.Location = New System.Drawing.Point(1000, 697)
        Me._Load_400Deadface_7.Name = "_Load_400Deadface_7"
        Me._Load_400Deadface_7.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_7.TabIndex = 468
        '
        '_Load_400Deadface_6
        '
        Me._Load_400Deadface_6.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_6, CType(6, Short))
        Me._Load_400Deadface_6.Location = New System.Drawing.Point(1000, 609)
        Me._Load_400Deadface_6.Name = "_Load_400Deadface_6"
        Me._Load_400Deadface_6.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_6.TabIndex = 469
        '
        '_Load_400Deadface_5
        '
        Me._Load_400Deadface_5.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_5, CType(5, Short))
        Me._Load_400Deadface_5.Location = New System.Drawing.Point(1000, 521)
        Me._Load_400Deadface_5.Name = "_Load_400Deadface_5"
        Me._Load_400Deadface_5.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_5.TabIndex = 470
        '
        '_Load_400Deadface_4
        '
        Me._Load_400Deadface_4.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_4, CType(4, Short))
        Me._Load_400Deadface_4.Location = New System.Drawing.Point(1000, 433)
        Me._Load_400Deadface_4.Name = "_Load_400Deadface_4"
        Me._Load_400Deadface_4.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_4.TabIndex = 471
        '
        '_Load_400Deadface_3
        '
        Me._Load_400Deadface_3.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_3, CType(3, Short))
        Me._Load_400Deadface_3.Location = New System.Drawing.Point(1000, 345)
        Me._Load_400Deadface_3.Name = "_Load_400Deadface_3"
        Me._Load_400Deadface_3.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_3.TabIndex = 472
        '
        '_Load_400Deadface_2
        '
        Me._Load_400Deadface_2.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_2, CType(2, Short))
        Me._Load_400Deadface_2.Location = New System.Drawing.Point(1000, 257)
        Me._Load_400Deadface_2.Name = "_Load_400Deadface_2"
        Me._Load_400Deadface_2.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_2.TabIndex = 473
        '
        '_Load_400Deadface_1
        '
        Me._Load_400Deadface_1.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_1, CType(1, Short))
        Me._Load_400Deadface_1.Location = New System.Drawing.Point(1000, 169)
        Me._Load_400Deadface_1.Name = "_Load_400Deadface_1"
        Me._Load_400Deadface_1.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_1.TabIndex = 474
        '
        '_Load_400Deadface_0
        '
        Me._Load_400Deadface_0.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Deadface_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Deadface_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Deadface.SetIndex(Me._Load_400Deadface_0, CType(0, Short))
        Me._Load_400Deadface_0.Location = New System.Drawing.Point(1000, 81)
        Me._Load_400Deadface_0.Name = "_Load_400Deadface_0"
        Me._Load_400Deadface_0.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Deadface_0.TabIndex = 475
        '
        '_Load_48Switch_7
        '
        Me._Load_48Switch_7.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_7, CType(7, Short))
        Me._Load_48Switch_7.Location = New System.Drawing.Point(888, 737)
        Me._Load_48Switch_7.Name = "_Load_48Switch_7"
        Me._Load_48Switch_7.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_7.TabIndex = 476
        '
        '_Load_48Switch_6
        '
        Me._Load_48Switch_6.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_6, CType(6, Short))
        Me._Load_48Switch_6.Location = New System.Drawing.Point(888, 649)
        Me._Load_48Switch_6.Name = "_Load_48Switch_6"
        Me._Load_48Switch_6.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_6.TabIndex = 477
        '
        '_Load_48Switch_5
        '
        Me._Load_48Switch_5.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_5, CType(5, Short))
        Me._Load_48Switch_5.Location = New System.Drawing.Point(888, 561)
        Me._Load_48Switch_5.Name = "_Load_48Switch_5"
        Me._Load_48Switch_5.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_5.TabIndex = 478
        '
        '_Load_48Switch_4
        '
        Me._Load_48Switch_4.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_4, CType(4, Short))
        Me._Load_48Switch_4.Location = New System.Drawing.Point(888, 473)
        Me._Load_48Switch_4.Name = "_Load_48Switch_4"
        Me._Load_48Switch_4.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_4.TabIndex = 479
        '
        '_Load_48Switch_3
        '
        Me._Load_48Switch_3.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_3, CType(3, Short))
        Me._Load_48Switch_3.Location = New System.Drawing.Point(888, 385)
        Me._Load_48Switch_3.Name = "_Load_48Switch_3"
        Me._Load_48Switch_3.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_3.TabIndex = 480
        '
        '_Load_48Switch_2
        '
        Me._Load_48Switch_2.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_2, CType(2, Short))
        Me._Load_48Switch_2.Location = New System.Drawing.Point(888, 297)
        Me._Load_48Switch_2.Name = "_Load_48Switch_2"
        Me._Load_48Switch_2.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_2.TabIndex = 481
        '
        '_Load_48Switch_1
        '
        Me._Load_48Switch_1.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_1, CType(1, Short))
        Me._Load_48Switch_1.Location = New System.Drawing.Point(888, 209)
        Me._Load_48Switch_1.Name = "_Load_48Switch_1"
        Me._Load_48Switch_1.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_1.TabIndex = 482
        '
        '_Load_48Switch_0
        '
        Me._Load_48Switch_0.BackColor = System.Drawing.Color.LightGray
        Me._Load_48Switch_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_48Switch_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_48Switch.SetIndex(Me._Load_48Switch_0, CType(0, Short))
        Me._Load_48Switch_0.Location = New System.Drawing.Point(888, 121)
        Me._Load_48Switch_0.Name = "_Load_48Switch_0"
        Me._Load_48Switch_0.Size = New System.Drawing.Size(17, 17)
        Me._Load_48Switch_0.TabIndex = 483
        '
        '_Load_400Switch_7
        '
        Me._Load_400Switch_7.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_7, CType(7, Short))
        Me._Load_400Switch_7.Location = New System.Drawing.Point(888, 697)
        Me._Load_400Switch_7.Name = "_Load_400Switch_7"
        Me._Load_400Switch_7.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_7.TabIndex = 484
        '
        '_Load_400Switch_6
        '
        Me._Load_400Switch_6.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_6, CType(6, Short))
        Me._Load_400Switch_6.Location = New System.Drawing.Point(888, 609)
        Me._Load_400Switch_6.Name = "_Load_400Switch_6"
        Me._Load_400Switch_6.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_6.TabIndex = 485
        '
        '_Load_400Switch_5
        '
        Me._Load_400Switch_5.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_5, CType(5, Short))
        Me._Load_400Switch_5.Location = New System.Drawing.Point(888, 521)
        Me._Load_400Switch_5.Name = "_Load_400Switch_5"
        Me._Load_400Switch_5.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_5.TabIndex = 486
        '
        '_Load_400Switch_4
        '
        Me._Load_400Switch_4.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_4, CType(4, Short))
        Me._Load_400Switch_4.Location = New System.Drawing.Point(888, 433)
        Me._Load_400Switch_4.Name = "_Load_400Switch_4"
        Me._Load_400Switch_4.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_4.TabIndex = 487
        '
        '_Load_400Switch_3
        '
        Me._Load_400Switch_3.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_3, CType(3, Short))
        Me._Load_400Switch_3.Location = New System.Drawing.Point(888, 345)
        Me._Load_400Switch_3.Name = "_Load_400Switch_3"
        Me._Load_400Switch_3.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_3.TabIndex = 488
        '
        '_Load_400Switch_2
        '
        Me._Load_400Switch_2.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_2, CType(2, Short))
        Me._Load_400Switch_2.Location = New System.Drawing.Point(888, 257)
        Me._Load_400Switch_2.Name = "_Load_400Switch_2"
        Me._Load_400Switch_2.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_2.TabIndex = 489
        '
        '_Load_400Switch_1
        '
        Me._Load_400Switch_1.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_1, CType(1, Short))
        Me._Load_400Switch_1.Location = New System.Drawing.Point(888, 169)
        Me._Load_400Switch_1.Name = "_Load_400Switch_1"
        Me._Load_400Switch_1.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_1.TabIndex = 490
        '
        '_Load_400Switch_0
        '
        Me._Load_400Switch_0.BackColor = System.Drawing.Color.LightGray
        Me._Load_400Switch_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Load_400Switch_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Load_400Switch.SetIndex(Me._Load_400Switch_0, CType(0, Short))
        Me._Load_400Switch_0.Location = New System.Drawing.Point(888, 81)
        Me._Load_400Switch_0.Name = "_Load_400Switch_0"
        Me._Load_400Switch_0.Size = New System.Drawing.Size(17, 17)
        Me._Load_400Switch_0.TabIndex = 491
        '
        '_Label9_7
        '
        Me._Label9_7.BackColor = System.Drawing.Color.Transparent
        Me._Label9_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_7.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_7.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_7, CType(7, Short))
        Me._Label9_7.Location = New System.Drawing.Point(952, 720)
        Me._Label9_7.Name = "_Label9_7"
        Me._Label9_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_7.Size = New System.Drawing.Size(120, 17)
        Me._Label9_7.TabIndex = 120
        Me._Label9_7.Text = "48V Deadface"
        '
        '_Label8_7
        '
        Me._Label8_7.BackColor = System.Drawing.Color.Transparent
        Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_7.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_7.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_7, CType(7, Short))
        Me._Label8_7.Location = New System.Drawing.Point(848, 720)
        Me._Label8_7.Name = "_Label8_7"
        Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_7.Size = New System.Drawing.Size(96, 17)
        Me._Label8_7.TabIndex = 119
        Me._Label8_7.Text = "48V Switch"
        Me._Label8_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_7
        '
        Me._Label7_7.BackColor = System.Drawing.Color.Transparent
        Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_7.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
        Me._Label7_7.Location = New System.Drawing.Point(952, 680)
        Me._Label7_7.Name = "_Label7_7"
        Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_7.Size = New System.Drawing.Size(128, 17)
        Me._Label7_7.TabIndex = 118
        Me._Label7_7.Text = "375V Deadface"
        '
        '_Label6_7
        '
        Me._Label6_7.BackColor = System.Drawing.Color.Transparent
        Me._Label6_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_7.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_7, CType(7, Short))
        Me._Label6_7.Location = New System.Drawing.Point(840, 680)
        Me._Label6_7.Name = "_Label6_7"
        Me._Label6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_7.Size = New System.Drawing.Size(112, 17)
        Me._Label6_7.TabIndex = 117
        Me._Label6_7.Text = "375V Switch"
        Me._Label6_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_6
        '
        Me._Label9_6.BackColor = System.Drawing.Color.Transparent
        Me._Label9_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_6.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_6, CType(6, Short))
        Me._Label9_6.Location = New System.Drawing.Point(952, 632)
        Me._Label9_6.Name = "_Label9_6"
        Me._Label9_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_6.Size = New System.Drawing.Size(120, 17)
        Me._Label9_6.TabIndex = 116
        Me._Label9_6.Text = "48V Deadface"
        '
        '_Label8_6
        '
        Me._Label8_6.BackColor = System.Drawing.Color.Transparent
        Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.SetIndex(Me._Label8_6, CType(6, Short))
        Me._Label8_6.Location = New System.Drawing.Point(848, 632)
        Me._Label8_6.Name = "_Label8_6"
        Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_6.Size = New System.Drawing.Size(96, 17)
        Me._Label8_6.TabIndex = 115
        Me._Label8_6.Text = "48V Switch"
        Me._Label8_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_6
        '
        Me._Label7_6.BackColor = System.Drawing.Color.Transparent
        Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
        Me._Label7_6.Location = New System.Drawing.Point(952, 592)
        Me._Label7_6.Name = "_Label7_6"
        Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_6.Size = New System.Drawing.Size(128, 17)
        Me._Label7_6.TabIndex = 114
        Me._Label7_6.Text = "375V Deadface"
        '
        '_Label6_6
        '
        Me._Label6_6.BackColor = System.Drawing.Color.Transparent
        Me._Label6_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_6.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_6, CType(6, Short))
        Me._Label6_6.Location = New System.Drawing.Point(840, 592)
        Me._Label6_6.Name = "_Label6_6"
        Me._Label6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_6.Size = New System.Drawing.Size(112, 17)
        Me._Label6_6.TabIndex = 113
        Me._Label6_6.Text = "375V Switch"
        Me._Label6_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.Color.Transparent
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_5.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        Me._Label9_5.Location = New System.Drawing.Point(952, 544)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_5.Size = New System.Drawing.Size(120, 17)
        Me._Label9_5.TabIndex = 112
        Me._Label9_5.Text = "48V Deadface"
        '
        '_Label8_5
        '
        Me._Label8_5.BackColor = System.Drawing.Color.Transparent
        Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_5.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_5.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_5, CType(5, Short))
        Me._Label8_5.Location = New System.Drawing.Point(848, 544)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_5.Size = New System.Drawing.Size(96, 17)
        Me._Label8_5.TabIndex = 111
        Me._Label8_5.Text = "48V Switch"
        Me._Label8_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.Color.Transparent
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Location = New System.Drawing.Point(952, 504)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(128, 17)
        Me._Label7_5.TabIndex = 110
        Me._Label7_5.Text = "375V Deadface"
        '
        '_Label6_5
        '
        Me._Label6_5.BackColor = System.Drawing.Color.Transparent
        Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_5.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        Me._Label6_5.Location = New System.Drawing.Point(840, 504)
        Me._Label6_5.Name = "_Label6_5"
        Me._Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_5.Size = New System.Drawing.Size(112, 17)
        Me._Label6_5.TabIndex = 109
        Me._Label6_5.Text = "375V Switch"
        Me._Label6_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.Color.Transparent
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(952, 456)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(120, 17)
        Me._Label9_4.TabIndex = 108
        Me._Label9_4.Text = "48V Deadface"
        '
        '_Label8_4
        '
        Me._Label8_4.BackColor = System.Drawing.Color.Transparent
        Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_4.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_4, CType(4, Short))
        Me._Label8_4.Location = New System.Drawing.Point(848, 456)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_4.Size = New System.Drawing.Size(96, 17)
        Me._Label8_4.TabIndex = 107
        Me._Label8_4.Text = "48V Switch"
        Me._Label8_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.Color.Transparent
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(952, 416)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(128, 17)
        Me._Label7_4.TabIndex = 106
        Me._Label7_4.Text = "375V Deadface"
        '
        '_Label6_4
        '
        Me._Label6_4.BackColor = System.Drawing.Color.Transparent
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_4.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Location = New System.Drawing.Point(840, 416)
        Me._Label6_4.Name = "_Label6_4"
        Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_4.Size = New System.Drawing.Size(112, 17)
        Me._Label6_4.TabIndex = 105
        Me._Label6_4.Text = "375V Switch"
        Me._Label6_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.Color.Transparent
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_3.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Location = New System.Drawing.Point(952, 368)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_3.Size = New System.Drawing.Size(120, 17)
        Me._Label9_3.TabIndex = 104
        Me._Label9_3.Text = "48V Deadface"
        '
        '_Label8_3
        '
        Me._Label8_3.BackColor = System.Drawing.Color.Transparent
        Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_3.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
        Me._Label8_3.Location = New System.Drawing.Point(848, 368)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_3.Size = New System.Drawing.Size(96, 17)
        Me._Label8_3.TabIndex = 103
        Me._Label8_3.Text = "48V Switch"
        Me._Label8_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.Color.Transparent
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(952, 328)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(128, 17)
        Me._Label7_3.TabIndex = 102
        Me._Label7_3.Text = "375V Deadface"
        '
        '_Label6_3
        '
        Me._Label6_3.BackColor = System.Drawing.Color.Transparent
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_3.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Location = New System.Drawing.Point(840, 328)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_3.Size = New System.Drawing.Size(112, 17)
        Me._Label6_3.TabIndex = 101
        Me._Label6_3.Text = "375V Switch"
        Me._Label6_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.Color.Transparent
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(952, 280)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(120, 17)
        Me._Label9_2.TabIndex = 100
        Me._Label9_2.Text = "48V Deadface"
        '
        '_Label8_2
        '
        Me._Label8_2.BackColor = System.Drawing.Color.Transparent
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
        Me._Label8_2.Location = New System.Drawing.Point(848, 280)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(96, 17)
        Me._Label8_2.TabIndex = 99
        Me._Label8_2.Text = "48V Switch"
        Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.Color.Transparent
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(952, 240)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(128, 17)
        Me._Label7_2.TabIndex = 98
        Me._Label7_2.Text = "375V Deadface"
        '
        '_Label6_2
        '
        Me._Label6_2.BackColor = System.Drawing.Color.Transparent
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Location = New System.Drawing.Point(840, 240)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_2.Size = New System.Drawing.Size(112, 17)
        Me._Label6_2.TabIndex = 97
        Me._Label6_2.Text = "375V Switch"
        Me._Label6_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.Color.Transparent
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(952, 192)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(120, 17)
        Me._Label9_1.TabIndex = 96
        Me._Label9_1.Text = "48V Deadface"
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.Color.Transparent
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(848, 192)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(96, 17)
        Me._Label8_1.TabIndex = 95
        Me._Label8_1.Text = "48V Switch"
        Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.Color.Transparent
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(952, 152)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(128, 17)
        Me._Label7_1.TabIndex = 94
        Me._Label7_1.Text = "375V Deadface"
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.Color.Transparent
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(840, 152)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(112, 17)
        Me._Label6_1.TabIndex = 93
        Me._Label6_1.Text = "375V Switch"
        Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.Color.Transparent
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_0.ForeColor = System.Drawing.SystemColors.Control
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Location = New System.Drawing.Point(952, 104)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(120, 17)
        Me._Label9_0.TabIndex = 92
        Me._Label9_0.Text = "48V Deadface"
        '
        '_Label8_0
        '
        Me._Label8_0.BackColor = System.Drawing.Color.Transparent
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_0.ForeColor = System.Drawing.SystemColors.Control
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        Me._Label8_0.Location = New System.Drawing.Point(848, 104)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(96, 17)
        Me._Label8_0.TabIndex = 91
    End Sub
#End Region
End Class
