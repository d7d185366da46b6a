Option Strict Off
Option Explicit On
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'IntLoad48Config(2)
        '
        Me._IntLoad48Config_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Config.SetIndex(Me._IntLoad48Config_2, CType(2, Short))
        Me._IntLoad48Config_2.Location = New System.Drawing.Point(720, 504)
        Me._IntLoad48Config_2.Name = "_IntLoad48Config_2"
        Me._IntLoad48Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Config_2.Size = New System.Drawing.Size(505, 160)
        Me._IntLoad48Config_2.TabIndex = 222
        Me._IntLoad48Config_2.TabStop = False
        Me._IntLoad48Config_2.Text = "Internal Load 12 Configuration"
        Me._IntLoad48Config_2.Visible = False
        '
        'LoadID48Int(2)
        '
        Me._LoadID48Int_2.AcceptsReturn = True
        Me._LoadID48Int_2.AutoSize = False
        Me._LoadID48Int_2.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID48Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID48Int_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID48Int_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID48Int.SetIndex(Me._LoadID48Int_2, CType(2, Short))
        Me._LoadID48Int_2.Location = New System.Drawing.Point(232, 24)
        Me._LoadID48Int_2.MaxLength = 0
        Me._LoadID48Int_2.Name = "_LoadID48Int_2"
        Me._LoadID48Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID48Int_2.Size = New System.Drawing.Size(209, 28)
        Me._LoadID48Int_2.TabIndex = 228
        Me._LoadID48Int_2.Text = "Text1"
        Me._LoadID48Int_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Int48ILimit(2)
        '
        Me._Int48ILimit_2.AcceptsReturn = True
        Me._Int48ILimit_2.AutoSize = False
        Me._Int48ILimit_2.BackColor = System.Drawing.SystemColors.Window
        Me._Int48ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int48ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int48ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int48ILimit.SetIndex(Me._Int48ILimit_2, CType(2, Short))
        Me._Int48ILimit_2.Location = New System.Drawing.Point(232, 56)
        Me._Int48ILimit_2.MaxLength = 0
        Me._Int48ILimit_2.Name = "_Int48ILimit_2"
        Me._Int48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int48ILimit_2.Size = New System.Drawing.Size(89, 28)
        Me._Int48ILimit_2.TabIndex = 229
        Me._Int48ILimit_2.Text = ""
        Me._Int48ILimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IntLoad48Close(2)
        '
        Me._IntLoad48Close_2.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Close_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Close_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Close_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Close.SetIndex(Me._IntLoad48Close_2, CType(2, Short))
        Me._IntLoad48Close_2.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad48Close_2.Name = "_IntLoad48Close_2"
        Me._IntLoad48Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Close_2.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Close_2.TabIndex = 233
        Me._IntLoad48Close_2.Text = "Cancel"
        '
        'IntLoad48Send(2)
        '
        Me._IntLoad48Send_2.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad48Send_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Send_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Send_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48Send.SetIndex(Me._IntLoad48Send_2, CType(2, Short))
        Me._IntLoad48Send_2.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad48Send_2.Name = "_IntLoad48Send_2"
        Me._IntLoad48Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Send_2.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad48Send_2.TabIndex = 232
        Me._IntLoad48Send_2.Text = "Send"
        '
        'IntLoad48SwitchClose(2)
        '
        Me._IntLoad48SwitchClose_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchClose_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchClose.SetIndex(Me._IntLoad48SwitchClose_2, CType(2, Short))
        Me._IntLoad48SwitchClose_2.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad48SwitchClose_2.Name = "_IntLoad48SwitchClose_2"
        Me._IntLoad48SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchClose_2.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad48SwitchClose_2.TabIndex = 231
        Me._IntLoad48SwitchClose_2.TabStop = True
        Me._IntLoad48SwitchClose_2.Text = "Switch Close"
        '
        'IntLoad48SwitchOpen(2)
        '
        Me._IntLoad48SwitchOpen_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48SwitchOpen_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48SwitchOpen.SetIndex(Me._IntLoad48SwitchOpen_2, CType(2, Short))
        Me._IntLoad48SwitchOpen_2.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad48SwitchOpen_2.Name = "_IntLoad48SwitchOpen_2"
        Me._IntLoad48SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48SwitchOpen_2.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad48SwitchOpen_2.TabIndex = 230
        Me._IntLoad48SwitchOpen_2.TabStop = True
        Me._IntLoad48SwitchOpen_2.Text = "Switch Open"
        '
        'Label1(8)
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(64, 32)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(161, 17)
        Me._Label1_8.TabIndex = 231
        Me._Label1_8.Text = "Load ID/Description"
        '
        'I48(2)
        '
        Me._I48_2.BackColor = System.Drawing.Color.Transparent
        Me._I48_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._I48_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I48_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I48.SetIndex(Me._I48_2, CType(2, Short))
        Me._I48_2.Location = New System.Drawing.Point(328, 64)
        Me._I48_2.Name = "_I48_2"
        Me._I48_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I48_2.Size = New System.Drawing.Size(25, 25)
        Me._I48_2.TabIndex = 230
        Me._I48_2.Text = "A"
        '
        'IntLoad48ILimit(2)
        '
        Me._IntLoad48ILimit_2.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48ILimit_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48ILimit.SetIndex(Me._IntLoad48ILimit_2, CType(2, Short))
        Me._IntLoad48ILimit_2.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad48ILimit_2.Name = "_IntLoad48ILimit_2"
        Me._IntLoad48ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48ILimit_2.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad48ILimit_2.TabIndex = 229
        Me._IntLoad48ILimit_2.Text = "Current Limit"
        '
        'IntLoad5Config(1)
        '
        Me._IntLoad5Config_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchOpen_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5SwitchClose_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Send_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5Close_1)
        Me._IntLoad5Config_1.Controls.Add(Me._Int5ILimit_1)
        Me._IntLoad5Config_1.Controls.Add(Me._LoadID5Int_1)
        Me._IntLoad5Config_1.Controls.Add(Me._IntLoad5ILimit_1)
        Me._IntLoad5Config_1.Controls.Add(Me._I5_1)
        Me._IntLoad5Config_1.Controls.Add(Me._Label1_12)
        Me._IntLoad5Config_1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Config_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_1, CType(1, Short))
        Me._IntLoad5Config_1.Location = New System.Drawing.Point(720, 504)
        Me._IntLoad5Config_1.Name = "_IntLoad5Config_1"
        Me._IntLoad5Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Config_1.Size = New System.Drawing.Size(505, 160)
        Me._IntLoad5Config_1.TabIndex = 163
        Me._IntLoad5Config_1.TabStop = False
        Me._IntLoad5Config_1.Text = "Internal Load 2 Configuration"
        Me._IntLoad5Config_1.Visible = False
        '
        'IntLoad5SwitchOpen(1)
        '
        Me._IntLoad5SwitchOpen_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchOpen_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_1, CType(1, Short))
        Me._IntLoad5SwitchOpen_1.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad5SwitchOpen_1.Name = "_IntLoad5SwitchOpen_1"
        Me._IntLoad5SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchOpen_1.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad5SwitchOpen_1.TabIndex = 166
        Me._IntLoad5SwitchOpen_1.TabStop = True
        Me._IntLoad5SwitchOpen_1.Text = "Switch Open"
        '
        'IntLoad5SwitchClose(1)
        '
        Me._IntLoad5SwitchClose_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchClose_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_1, CType(1, Short))
        Me._IntLoad5SwitchClose_1.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad5SwitchClose_1.Name = "_IntLoad5SwitchClose_1"
        Me._IntLoad5SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchClose_1.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad5SwitchClose_1.TabIndex = 167
        Me._IntLoad5SwitchClose_1.TabStop = True
        Me._IntLoad5SwitchClose_1.Text = "Switch Close"
        '
        'IntLoad5Send(1)
        '
        Me._IntLoad5Send_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Send_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Send_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Send_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_1, CType(1, Short))
        Me._IntLoad5Send_1.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad5Send_1.Name = "_IntLoad5Send_1"
        Me._IntLoad5Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Send_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Send_1.TabIndex = 168
        Me._IntLoad5Send_1.Text = "Send"
        '
        'IntLoad5Close(1)
        '
        Me._IntLoad5Close_1.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Close_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Close_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Close_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_1, CType(1, Short))
        Me._IntLoad5Close_1.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad5Close_1.Name = "_IntLoad5Close_1"
        Me._IntLoad5Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Close_1.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Close_1.TabIndex = 169
        Me._IntLoad5Close_1.Text = "Cancel"
        '
        'Int5ILimit(1)
        '
        Me._Int5ILimit_1.AcceptsReturn = True
        Me._Int5ILimit_1.AutoSize = False
        Me._Int5ILimit_1.BackColor = System.Drawing.SystemColors.Window
        Me._Int5ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int5ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int5ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int5ILimit.SetIndex(Me._Int5ILimit_1, CType(1, Short))
        Me._Int5ILimit_1.Location = New System.Drawing.Point(232, 56)
        Me._Int5ILimit_1.MaxLength = 0
        Me._Int5ILimit_1.Name = "_Int5ILimit_1"
        Me._Int5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int5ILimit_1.Size = New System.Drawing.Size(89, 28)
        Me._Int5ILimit_1.TabIndex = 165
        Me._Int5ILimit_1.Text = ""
        Me._Int5ILimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadID5Int(1)
        '
        Me._LoadID5Int_1.AcceptsReturn = True
        Me._LoadID5Int_1.AutoSize = False
        Me._LoadID5Int_1.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID5Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID5Int_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID5Int_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID5Int.SetIndex(Me._LoadID5Int_1, CType(1, Short))
        Me._LoadID5Int_1.Location = New System.Drawing.Point(232, 24)
        Me._LoadID5Int_1.MaxLength = 0
        Me._LoadID5Int_1.Name = "_LoadID5Int_1"
        Me._LoadID5Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID5Int_1.Size = New System.Drawing.Size(209, 28)
        Me._LoadID5Int_1.TabIndex = 164
        Me._LoadID5Int_1.Text = "Text1"
        Me._LoadID5Int_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IntLoad5ILimit(1)
        '
        Me._IntLoad5ILimit_1.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5ILimit_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_1, CType(1, Short))
        Me._IntLoad5ILimit_1.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad5ILimit_1.Name = "_IntLoad5ILimit_1"
        Me._IntLoad5ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5ILimit_1.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad5ILimit_1.TabIndex = 172
        Me._IntLoad5ILimit_1.Text = "Current Limit"
        '
        'I5(1)
        '
        Me._I5_1.BackColor = System.Drawing.Color.Transparent
        Me._I5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._I5_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I5.SetIndex(Me._I5_1, CType(1, Short))
        Me._I5_1.Location = New System.Drawing.Point(328, 64)
        Me._I5_1.Name = "_I5_1"
        Me._I5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I5_1.Size = New System.Drawing.Size(25, 25)
        Me._I5_1.TabIndex = 171
        Me._I5_1.Text = "A"
        '
        'Label1(12)
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(64, 32)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(161, 17)
        Me._Label1_12.TabIndex = 170
        Me._Label1_12.Text = "Load ID/Description"
        '
        'IntLoad5Config(0)
        '
        Me._IntLoad5Config_0.BackColor = System.Drawing.Color.RosyBrown
        Me._IntLoad5Config_0.Controls.Add(Me._LoadID5Int_0)
        Me._IntLoad5Config_0.Controls.Add(Me._Int5ILimit_0)
        Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Close_0)
        Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5Send_0)
        Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchClose_0)
        Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5SwitchOpen_0)
        Me._IntLoad5Config_0.Controls.Add(Me._Label1_13)
        Me._IntLoad5Config_0.Controls.Add(Me._I5_0)
        Me._IntLoad5Config_0.Controls.Add(Me._IntLoad5ILimit_0)
        Me._IntLoad5Config_0.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Config_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Config.SetIndex(Me._IntLoad5Config_0, CType(0, Short))
        Me._IntLoad5Config_0.Location = New System.Drawing.Point(720, 504)
        Me._IntLoad5Config_0.Name = "_IntLoad5Config_0"
        Me._IntLoad5Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Config_0.Size = New System.Drawing.Size(505, 160)
        Me._IntLoad5Config_0.TabIndex = 179
        Me._IntLoad5Config_0.TabStop = False
        Me._IntLoad5Config_0.Text = "Internal Load 1 Configuration"
        Me._IntLoad5Config_0.Visible = False
        '
        'LoadID5Int(0)
        '
        Me._LoadID5Int_0.AcceptsReturn = True
        Me._LoadID5Int_0.AutoSize = False
        Me._LoadID5Int_0.BackColor = System.Drawing.SystemColors.Window
        Me._LoadID5Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._LoadID5Int_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadID5Int_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoadID5Int.SetIndex(Me._LoadID5Int_0, CType(0, Short))
        Me._LoadID5Int_0.Location = New System.Drawing.Point(232, 24)
        Me._LoadID5Int_0.MaxLength = 0
        Me._LoadID5Int_0.Name = "_LoadID5Int_0"
        Me._LoadID5Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LoadID5Int_0.Size = New System.Drawing.Size(209, 28)
        Me._LoadID5Int_0.TabIndex = 185
        Me._LoadID5Int_0.Text = "Text1"
        Me._LoadID5Int_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Int5ILimit(0)
        '
        Me._Int5ILimit_0.AcceptsReturn = True
        Me._Int5ILimit_0.AutoSize = False
        Me._Int5ILimit_0.BackColor = System.Drawing.SystemColors.Window
        Me._Int5ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Int5ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Int5ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Int5ILimit.SetIndex(Me._Int5ILimit_0, CType(0, Short))
        Me._Int5ILimit_0.Location = New System.Drawing.Point(232, 56)
        Me._Int5ILimit_0.MaxLength = 0
        Me._Int5ILimit_0.Name = "_Int5ILimit_0"
        Me._Int5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Int5ILimit_0.Size = New System.Drawing.Size(89, 28)
        Me._Int5ILimit_0.TabIndex = 186
        Me._Int5ILimit_0.Text = ""
        Me._Int5ILimit_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IntLoad5Close(0)
        '
        Me._IntLoad5Close_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Close_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Close_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Close_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Close.SetIndex(Me._IntLoad5Close_0, CType(0, Short))
        Me._IntLoad5Close_0.Location = New System.Drawing.Point(320, 120)
        Me._IntLoad5Close_0.Name = "_IntLoad5Close_0"
        Me._IntLoad5Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Close_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Close_0.TabIndex = 190
        Me._IntLoad5Close_0.Text = "Cancel"
        '
        'IntLoad5Send(0)
        '
        Me._IntLoad5Send_0.BackColor = System.Drawing.SystemColors.Control
        Me._IntLoad5Send_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5Send_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5Send_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5Send.SetIndex(Me._IntLoad5Send_0, CType(0, Short))
        Me._IntLoad5Send_0.Location = New System.Drawing.Point(96, 120)
        Me._IntLoad5Send_0.Name = "_IntLoad5Send_0"
        Me._IntLoad5Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5Send_0.Size = New System.Drawing.Size(97, 33)
        Me._IntLoad5Send_0.TabIndex = 189
        Me._IntLoad5Send_0.Text = "Send"
        '
        'IntLoad5SwitchClose(0)
        '
        Me._IntLoad5SwitchClose_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchClose_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchClose.SetIndex(Me._IntLoad5SwitchClose_0, CType(0, Short))
        Me._IntLoad5SwitchClose_0.Location = New System.Drawing.Point(272, 88)
        Me._IntLoad5SwitchClose_0.Name = "_IntLoad5SwitchClose_0"
        Me._IntLoad5SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchClose_0.Size = New System.Drawing.Size(177, 25)
        Me._IntLoad5SwitchClose_0.TabIndex = 188
        Me._IntLoad5SwitchClose_0.TabStop = True
        Me._IntLoad5SwitchClose_0.Text = "Switch Close"
        '
        'IntLoad5SwitchOpen(0)
        '
        Me._IntLoad5SwitchOpen_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5SwitchOpen_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5SwitchOpen.SetIndex(Me._IntLoad5SwitchOpen_0, CType(0, Short))
        Me._IntLoad5SwitchOpen_0.Location = New System.Drawing.Point(104, 88)
        Me._IntLoad5SwitchOpen_0.Name = "_IntLoad5SwitchOpen_0"
        Me._IntLoad5SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5SwitchOpen_0.Size = New System.Drawing.Size(161, 25)
        Me._IntLoad5SwitchOpen_0.TabIndex = 187
        Me._IntLoad5SwitchOpen_0.TabStop = True
        Me._IntLoad5SwitchOpen_0.Text = "Switch Open"
        '
        'Label1(13)
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(64, 32)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(161, 17)
        Me._Label1_13.TabIndex = 188
        Me._Label1_13.Text = "Load ID/Description"
        '
        'I5(0)
        '
        Me._I5_0.BackColor = System.Drawing.Color.Transparent
        Me._I5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._I5_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._I5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.I5.SetIndex(Me._I5_0, CType(0, Short))
        Me._I5_0.Location = New System.Drawing.Point(328, 64)
        Me._I5_0.Name = "_I5_0"
        Me._I5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._I5_0.Size = New System.Drawing.Size(25, 25)
        Me._I5_0.TabIndex = 187
        Me._I5_0.Text = "A"
        '
        'IntLoad5ILimit(0)
        '
        Me._IntLoad5ILimit_0.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad5ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad5ILimit_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad5ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad5ILimit.SetIndex(Me._IntLoad5ILimit_0, CType(0, Short))
        Me._IntLoad5ILimit_0.Location = New System.Drawing.Point(64, 64)
        Me._IntLoad5ILimit_0.Name = "_IntLoad5ILimit_0"
        Me._IntLoad5ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad5ILimit_0.Size = New System.Drawing.Size(129, 17)
        Me._IntLoad5ILimit_0.TabIndex = 186
        Me._IntLoad5ILimit_0.Text = "Current Limit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(72, 712)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 104)
        Me.GroupBox1.TabIndex = 612
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Legend"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label38.Location = New System.Drawing.Point(96, 56)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(144, 16)
        Me.Label38.TabIndex = 583
        Me.Label38.Text = "12V Bus"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(24, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 3)
        Me.Label37.TabIndex = 582
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label36.Location = New System.Drawing.Point(96, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(144, 16)
        Me.Label36.TabIndex = 581
        Me.Label36.Text = "48V Bus"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Location = New System.Drawing.Point(24, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 3)
        Me.Label31.TabIndex = 498
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label27.Location = New System.Drawing.Point(296, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(232, 16)
        Me.Label27.TabIndex = 482
        Me.Label27.Text = "Software Over-current Trip"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Gray
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Location = New System.Drawing.Point(264, 80)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 17)
        Me.Label28.TabIndex = 481
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label24.Location = New System.Drawing.Point(296, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(144, 16)
        Me.Label24.TabIndex = 480
        Me.Label24.Text = "Switch Closed"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Lime
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Location = New System.Drawing.Point(264, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 17)
        Me.Label26.TabIndex = 479
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label16.Location = New System.Drawing.Point(296, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(144, 16)
        Me.Label16.TabIndex = 478
        Me.Label16.Text = "Switch Open"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(264, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 17)
        Me.Label15.TabIndex = 477
        '
        'IntLoad48(6)
        '
        Me._IntLoad48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._IntLoad48_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IntLoad48_6.Controls.Add(Me._LabelIntLoad48_6)
        Me._IntLoad48_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._IntLoad48_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IntLoad48.SetIndex(Me._IntLoad48_6, CType(6, Short))
        Me._IntLoad48_6.Location = New System.Drawing.Point(1024, 384)
        Me._IntLoad48_6.Name = "_IntLoad48_6"
        Me._IntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48_6.Size = New System.Drawing.Size(224, 40)
        Me._IntLoad48_6.TabIndex = 191
        Me._IntLoad48_6.Text = "Load 6"
        '
        'LabelIntLoad48(6)
        '
        Me._LabelIntLoad48_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._LabelIntLoad48_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._LabelIntLoad48_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me._LabelIntLoad48_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._LabelIntLoad48_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelIntLoad48_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIntLoad48.SetIndex(Me._LabelIntLoad48_6, CType(6, Short))
        Me._LabelIntLoad48_6.Location = New System.Drawing.Point(8, 8)
        Me._LabelIntLoad48_6.Name = "_LabelIntLoad48_6"
        Me._LabelIntLoad48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelIntLoad48_6.Size = New System.Drawing.Size(208, 24)
        Me._LabelIntLoad48_6.TabIndex = 192
        Me._LabelIntLoad48_6.Text = "Load 16"
        Me._LabelIntLoad48_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IntLoad48Switch(6)
        '
        Me._IntLoad48Switch_6.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad48Switch_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad48Switch_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad48Switch_6.ForeColor = System.Drawing.SystemColors.Control
        Me.IntLoad48Switch.SetIndex(Me._IntLoad48Switch_6, CType(6, Short))
        Me._IntLoad48Switch_6.Location = New System.Drawing.Point(840, 368)
        Me._IntLoad48Switch_6.Name = "_IntLoad48Switch_6"
        Me._IntLoad48Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad48Switch_6.Size = New System.Drawing.Size(192, 20)
        Me._IntLoad48Switch_6.TabIndex = 190
        Me._IntLoad48Switch_6.Text = "Load 16  48V Switch"
        '
        'Line26
        '
        Me.Line26.BackColor = System.Drawing.SystemColors.Control
        Me.Line26.Location = New System.Drawing.Point(936, 400)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(88, 3)
        Me.Line26.TabIndex = 220
        '
        'Line25
        '
        Me.Line25.BackColor = System.Drawing.SystemColors.Control
        Me.Line25.Location = New System.Drawing.Point(824, 400)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(96, 3)
        Me.Line25.TabIndex = 221
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.SystemColors.Control
        Me.Line24.Location = New System.Drawing.Point(720, 400)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(32, 3)
        Me.Line24.TabIndex = 222
        '
        'Switch48(6)
        '
        Me._Switch48_6.BackColor = System.Drawing.Color.LightGray
        Me._Switch48_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
