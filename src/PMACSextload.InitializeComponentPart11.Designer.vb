Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.ShoreVoltMV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShoreVoltMV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoreVoltMV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ShoreVoltMV.Location = New System.Drawing.Point(72, 48)
        Me.ShoreVoltMV.MaxLength = 0
        Me.ShoreVoltMV.Name = "ShoreVoltMV"
        Me.ShoreVoltMV.ReadOnly = True
        Me.ShoreVoltMV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShoreVoltMV.Size = New System.Drawing.Size(88, 24)
        Me.ShoreVoltMV.TabIndex = 590
        Me.ShoreVoltMV.TabStop = False
        Me.ShoreVoltMV.Text = "Voltage"
        Me.ShoreVoltMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label18.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label18.Location = New System.Drawing.Point(112, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(3, 40)
        Me.Label18.TabIndex = 591
        Me.Ext400VBusPower.BackColor = System.Drawing.Color.Transparent
        Me.Ext400VBusPower.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext400VBusPower.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ext400VBusPower.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ext400VBusPower.Location = New System.Drawing.Point(280, 5)
        Me.Ext400VBusPower.Name = "Ext400VBusPower"
        Me.Ext400VBusPower.Size = New System.Drawing.Size(120, 16)
        Me.Ext400VBusPower.TabIndex = 593
        Me.Ext400VBusPower.Text = "Power"
        Me.Ext400VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.Control
        Me.Label20.Location = New System.Drawing.Point(24, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 16)
        Me.Label20.TabIndex = 594
        Me.Label20.Text = "External 48V Bus Power:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ext48VBusPower.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext48VBusPower.ForeColor = System.Drawing.SystemColors.Control
        Me.Ext48VBusPower.Location = New System.Drawing.Point(280, 4)
        Me.Ext48VBusPower.Name = "Ext48VBusPower"
        Me.Ext48VBusPower.Size = New System.Drawing.Size(120, 16)
        Me.Ext48VBusPower.TabIndex = 595
        Me.Ext48VBusPower.Text = "Power"
        Me.Ext48VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DateTime.BackColor = System.Drawing.Color.Black
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(792, 16)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(464, 33)
        Me.DateTime.TabIndex = 596
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(784, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(480, 48)
        Me.Label21.TabIndex = 597
        Me.GotExtLoadDataDisplay.AutoSize = True
        Me.GotExtLoadDataDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GotExtLoadDataDisplay.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotExtLoadDataDisplay.ForeColor = System.Drawing.Color.Red
        Me.GotExtLoadDataDisplay.Location = New System.Drawing.Point(8, 8)
        Me.GotExtLoadDataDisplay.Name = "GotExtLoadDataDisplay"
        Me.GotExtLoadDataDisplay.Size = New System.Drawing.Size(288, 38)
        Me.GotExtLoadDataDisplay.TabIndex = 598
        Me.GotExtLoadDataDisplay.Text = "External Load Status"
        Me.GotExtLoadDataDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GotExtLoadDataDisplay.Visible = False
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Location = New System.Drawing.Point(168, 464)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(424, 40)
        Me.Label22.TabIndex = 605
        Me.Panel1.Controls.Add(Me.Ext48VBusPower)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Location = New System.Drawing.Point(176, 472)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 24)
        Me.Panel1.TabIndex = 606
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(168, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(424, 40)
        Me.Label23.TabIndex = 607
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Ext400VBusPower)
        Me.Panel2.Location = New System.Drawing.Point(176, 216)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(408, 24)
        Me.Panel2.TabIndex = 608
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(24, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(248, 16)
        Me.Label25.TabIndex = 594
        Me.Label25.Text = "375V Bus Power:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(712, 776)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 176)
        Me.GroupBox1.TabIndex = 610
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Legend"
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label47.Location = New System.Drawing.Point(96, 128)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(144, 16)
        Me.Label47.TabIndex = 587
        Me.Label47.Text = "-12V Bus"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.BackColor = System.Drawing.Color.Yellow
        Me.Label46.Location = New System.Drawing.Point(24, 136)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 3)
        Me.Label46.TabIndex = 586
        Me.Label40.BackColor = System.Drawing.Color.Aqua
        Me.Label40.Location = New System.Drawing.Point(24, 160)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 3)
        Me.Label40.TabIndex = 585
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Yellow
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label39.Location = New System.Drawing.Point(96, 152)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(144, 16)
        Me.Label39.TabIndex = 584
        Me.Label39.Text = "5V Bus"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label38.Location = New System.Drawing.Point(96, 104)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(144, 16)
        Me.Label38.TabIndex = 583
        Me.Label38.Text = "12V Bus"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.BackColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(24, 112)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 3)
        Me.Label37.TabIndex = 582
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label36.Location = New System.Drawing.Point(96, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(144, 16)
        Me.Label36.TabIndex = 581
        Me.Label36.Text = "48V Bus"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Yellow
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label35.Location = New System.Drawing.Point(96, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(144, 16)
        Me.Label35.TabIndex = 580
        Me.Label35.Text = "375V Bus"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label34.Location = New System.Drawing.Point(96, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(144, 16)
        Me.Label34.TabIndex = 579
        Me.Label34.Text = "10KV Bus"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label33.Location = New System.Drawing.Point(24, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 3)
        Me.Label33.TabIndex = 578
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(24, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 3)
        Me.Label32.TabIndex = 536
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Location = New System.Drawing.Point(24, 88)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 3)
        Me.Label31.TabIndex = 498
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label29.Location = New System.Drawing.Point(296, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(240, 16)
        Me.Label29.TabIndex = 484
        Me.Label29.Text = "Hardware Circuit Breaker Trip"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.BackColor = System.Drawing.Color.Yellow
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label30.Location = New System.Drawing.Point(264, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 17)
        Me.Label30.TabIndex = 483
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label27.Location = New System.Drawing.Point(296, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(232, 16)
        Me.Label27.TabIndex = 482
        Me.Label27.Text = "Software Over-current Trip"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.BackColor = System.Drawing.Color.Gray
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Location = New System.Drawing.Point(264, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 17)
        Me.Label28.TabIndex = 481
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label24.Location = New System.Drawing.Point(296, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(144, 16)
        Me.Label24.TabIndex = 480
        Me.Label24.Text = "Switch Closed"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.BackColor = System.Drawing.Color.Lime
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Location = New System.Drawing.Point(264, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 17)
        Me.Label26.TabIndex = 479
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label16.Location = New System.Drawing.Point(296, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(144, 17)
        Me.Label16.TabIndex = 478
        Me.Label16.Text = "Switch Open"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(264, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 17)
        Me.Label15.TabIndex = 477
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(704, 768)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(560, 192)
        Me.Label19.TabIndex = 609
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(120, 552)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 3)
        Me.Label41.TabIndex = 611
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(208, 520)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel3.Size = New System.Drawing.Size(144, 64)
        Me.Panel3.TabIndex = 612
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(128, 48)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Internal Load Converters"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.BackColor = System.Drawing.Color.Aqua
        Me.Label43.Location = New System.Drawing.Point(352, 576)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 3)
        Me.Label43.TabIndex = 615
        Me.Label44.BackColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(352, 544)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 3)
        Me.Label44.TabIndex = 614
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Location = New System.Drawing.Point(352, 528)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 3)
        Me.Label45.TabIndex = 613
        Me.ILC_Label1.BackColor = System.Drawing.Color.Silver
        Me.ILC_Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ILC_Label1.Location = New System.Drawing.Point(416, 520)
        Me.ILC_Label1.Name = "ILC_Label1"
        Me.ILC_Label1.Size = New System.Drawing.Size(136, 64)
        Me.ILC_Label1.TabIndex = 617
        Me.ShoreStation.BackColor = System.Drawing.Color.Transparent
        Me.ShoreStation.BorderColor1 = System.Drawing.Color.White
        Me.ShoreStation.BorderWidth = 2.0!
        Me.ShoreStation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShoreStation.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShoreStation.Filled = True
        Me.ShoreStation.Location = New System.Drawing.Point(40, 80)
        Me.ShoreStation.Name = "ShoreStation"
        Me.ShoreStation.Size = New System.Drawing.Size(64, 64)
        Me.ShoreStation.TabIndex = 618
        Me.ShoreStation.TabStop = False
        Me.ShoreStation.Text = "Shape2"
        Me.Label48.BackColor = System.Drawing.Color.Yellow
        Me.Label48.Location = New System.Drawing.Point(352, 560)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 3)
        Me.Label48.TabIndex = 619
        Me.ILC_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ILC_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ILC_Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ILC_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ILC_Label.Location = New System.Drawing.Point(424, 528)
        Me.ILC_Label.Name = "ILC_Label"
        Me.ILC_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ILC_Label.Size = New System.Drawing.Size(120, 48)
        Me.ILC_Label.TabIndex = 622
        Me.ILC_Label.TabStop = False
        Me.ILC_Label.Text = "Internal Load Control"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1272, 965)
        Me.Controls.Add(Me.ILC_Label)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.ShoreStation)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GotExtLoadDataDisplay)
        Me.Controls.Add(Me.ShoreVoltMV)
        Me.Controls.Add(Me.ShoreCurrMV)
        Me.Controls.Add(Me.GFLow400)
        Me.Controls.Add(Me.GFHigh400)
        Me.Controls.Add(Me.GFLow48)
        Me.Controls.Add(Me.GFHigh48)
        Me.Controls.Add(Me._Load_48I_7)
        Me.Controls.Add(Me._Load_48I_6)
        Me.Controls.Add(Me._Load_48I_5)
        Me.Controls.Add(Me._Load_48I_4)
        Me.Controls.Add(Me._Load_48I_3)
        Me.Controls.Add(Me._Load_48I_2)
        Me.Controls.Add(Me._Load_48I_1)
        Me.Controls.Add(Me._Load_48I_0)
        Me.Controls.Add(Me._Load_400I_7)
        Me.Controls.Add(Me._Load_400I_6)
        Me.Controls.Add(Me._Load_400I_3)
        Me.Controls.Add(Me._Load_400I_4)
        Me.Controls.Add(Me._Load_400I_5)
        Me.Controls.Add(Me._Load_400I_2)
        Me.Controls.Add(Me._Load_400I_1)
        Me.Controls.Add(Me._Load_400I_0)
        Me.Controls.Add(Me.I_48)
        Me.Controls.Add(Me.V_48)
        Me.Controls.Add(Me.I_400)
        Me.Controls.Add(Me.V_400)
        Me.Controls.Add(Me.SciVoltMV)
        Me.Controls.Add(Me.SciCurrMV)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me._Load_7)
        Me.Controls.Add(Me._Load_6)
        Me.Controls.Add(Me._Load_5)
        Me.Controls.Add(Me._Load_4)
        Me.Controls.Add(Me._Load_3)
        Me.Controls.Add(Me._Load_2)
        Me.Controls.Add(Me._Load_1)
        Me.Controls.Add(Me._Load_0)
        Me.Controls.Add(Me.LVConverter)
        Me.Controls.Add(Me.MVConverterA)
        Me.Controls.Add(Me.ConC)
        Me.Controls.Add(Me.ConA)
        Me.Controls.Add(Me.Line31)
        Me.Controls.Add(Me._Load_48Deadface_7)
        Me.Controls.Add(Me._Load_48Deadface_6)
        Me.Controls.Add(Me._Load_48Deadface_5)
        Me.Controls.Add(Me._Load_48Deadface_4)
        Me.Controls.Add(Me._Load_48Deadface_3)
        Me.Controls.Add(Me._Load_48Deadface_2)
        Me.Controls.Add(Me._Load_48Deadface_1)
        Me.Controls.Add(Me._Load_48Deadface_0)
        Me.Controls.Add(Me._Load_400Deadface_7)
        Me.Controls.Add(Me._Load_400Deadface_6)
        Me.Controls.Add(Me._Load_400Deadface_5)
        Me.Controls.Add(Me._Load_400Deadface_4)
        Me.Controls.Add(Me._Load_400Deadface_3)
        Me.Controls.Add(Me._Load_400Deadface_2)
        Me.Controls.Add(Me._Load_400Deadface_1)
        Me.Controls.Add(Me._Load_400Deadface_0)
        Me.Controls.Add(Me._Load_48Switch_7)
        Me.Controls.Add(Me._Load_48Switch_6)
        Me.Controls.Add(Me._Load_48Switch_5)
        Me.Controls.Add(Me._Load_48Switch_4)
        Me.Controls.Add(Me._Load_48Switch_3)
        Me.Controls.Add(Me._Load_48Switch_2)
        Me.Controls.Add(Me._Load_48Switch_1)
        Me.Controls.Add(Me._Load_48Switch_0)
        Me.Controls.Add(Me._Load_400Switch_7)
        Me.Controls.Add(Me._Load_400Switch_6)
        Me.Controls.Add(Me._Load_400Switch_5)
        Me.Controls.Add(Me._Load_400Switch_4)
        Me.Controls.Add(Me._Load_400Switch_3)
        Me.Controls.Add(Me._Load_400Switch_2)
        Me.Controls.Add(Me._Load_400Switch_1)
        Me.Controls.Add(Me._Load_400Switch_0)
        Me.Controls.Add(Me._Label9_7)
        Me.Controls.Add(Me._Label8_7)
        Me.Controls.Add(Me._Label7_7)
        Me.Controls.Add(Me._Label6_7)
        Me.Controls.Add(Me._Label9_6)
        Me.Controls.Add(Me._Label8_6)
        Me.Controls.Add(Me._Label7_6)
        Me.Controls.Add(Me._Label6_6)
        Me.Controls.Add(Me._Label9_5)
        Me.Controls.Add(Me._Label8_5)
        Me.Controls.Add(Me._Label7_5)
        Me.Controls.Add(Me._Label6_5)
        Me.Controls.Add(Me._Label9_4)
        Me.Controls.Add(Me._Label8_4)
        Me.Controls.Add(Me._Label7_4)
        Me.Controls.Add(Me._Label6_4)
        Me.Controls.Add(Me._Label9_3)
        Me.Controls.Add(Me._Label8_3)
        Me.Controls.Add(Me._Label7_3)
        Me.Controls.Add(Me._Label6_3)
        Me.Controls.Add(Me._Label9_2)
        Me.Controls.Add(Me._Label8_2)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label6_2)
        Me.Controls.Add(Me._Label9_1)
        Me.Controls.Add(Me._Label8_1)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label9_0)
        Me.Controls.Add(Me._Label8_0)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.Line95)
        Me.Controls.Add(Me.Line94)
        Me.Controls.Add(Me.Line93)
        Me.Controls.Add(Me.Line92)
        Me.Controls.Add(Me.Line91)
        Me.Controls.Add(Me.Line90)
        Me.Controls.Add(Me.Line89)
        Me.Controls.Add(Me.Line88)
        Me.Controls.Add(Me.Line87)
        Me.Controls.Add(Me.Line86)
        Me.Controls.Add(Me.Line85)
        Me.Controls.Add(Me.Line84)
        Me.Controls.Add(Me.Line83)
        Me.Controls.Add(Me.Line82)
        Me.Controls.Add(Me.Line81)
        Me.Controls.Add(Me.Line80)
        Me.Controls.Add(Me.Line79)
        Me.Controls.Add(Me.Line78)
        Me.Controls.Add(Me.Line77)
        Me.Controls.Add(Me.Line76)
        Me.Controls.Add(Me.Line75)
        Me.Controls.Add(Me.Line74)
        Me.Controls.Add(Me.Line73)
        Me.Controls.Add(Me.Line72)
        Me.Controls.Add(Me.Line71)
        Me.Controls.Add(Me.Line70)
        Me.Controls.Add(Me.Line69)
        Me.Controls.Add(Me.Line68)
        Me.Controls.Add(Me.Line67)

    End Sub

#End Region

End Class
