Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports VBtrainShape
Partial Friend Class PMACSintload
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		_Switch48_6.Cursor = System.Windows.Forms.Cursors.Hand
    Switch48.SetIndex(_Switch48_6, CType(6, Short))
    Me._Switch48_6.Location = New System.Drawing.Point(920, 392)
    Me._Switch48_6.Name = "_Switch48_6"
    Me._Switch48_6.Size = New System.Drawing.Size(17, 17)
    Me._Switch48_6.TabIndex = 223
    Me._Load_48IntI_6.AcceptsReturn = True
    Me._Load_48IntI_6.AutoSize = False
    Me._Load_48IntI_6.BackColor = System.Drawing.Color.Black
    Me._Load_48IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Load_48IntI_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Load_48IntI_6.ForeColor = System.Drawing.SystemColors.Control
    Load_48IntI.SetIndex(_Load_48IntI_6, CType(6, Short))
    Me._Load_48IntI_6.Location = New System.Drawing.Point(752, 392)
    Me._Load_48IntI_6.MaxLength = 0
    Me._Load_48IntI_6.Name = "_Load_48IntI_6"
    Me._Load_48IntI_6.ReadOnly = True
    Me._Load_48IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Load_48IntI_6.Size = New System.Drawing.Size(73, 24)
    Me._Load_48IntI_6.TabIndex = 189
    Me._Load_48IntI_6.TabStop = False
    Me._Load_48IntI_6.Text = "N/A"
    Me._Load_48IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._IntLoad48Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me._IntLoad48Config_6.Controls.Add(Me._IntLoad48SwitchOpen_6)
    Me._IntLoad48Config_6.Controls.Add(Me._IntLoad48SwitchClose_6)
    Me._IntLoad48Config_6.Controls.Add(Me._IntLoad48Send_6)
    Me._IntLoad48Config_6.Controls.Add(Me._IntLoad48Close_6)
    Me._IntLoad48Config_6.Controls.Add(Me._Int48ILimit_6)
    Me._IntLoad48Config_6.Controls.Add(Me._LoadID48Int_6)
    Me._IntLoad48Config_6.Controls.Add(Me._IntLoad48ILimit_6)
    Me._IntLoad48Config_6.Controls.Add(Me._I48_6)
    Me._IntLoad48Config_6.Controls.Add(Me._Label1_15)
    Me._IntLoad48Config_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Config_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Config.SetIndex(_IntLoad48Config_6, CType(6, Short))
    Me._IntLoad48Config_6.Location = New System.Drawing.Point(720, 504)
    Me._IntLoad48Config_6.Name = "_IntLoad48Config_6"
    Me._IntLoad48Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Config_6.Size = New System.Drawing.Size(505, 160)
    Me._IntLoad48Config_6.TabIndex = 193
    Me._IntLoad48Config_6.TabStop = False
    Me._IntLoad48Config_6.Text = "Internal Load 16 Configuration"
    Me._IntLoad48Config_6.Visible = False
    Me._IntLoad48SwitchOpen_6.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48SwitchOpen_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_6, CType(6, Short))
    Me._IntLoad48SwitchOpen_6.Location = New System.Drawing.Point(104, 88)
    Me._IntLoad48SwitchOpen_6.Name = "_IntLoad48SwitchOpen_6"
    Me._IntLoad48SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48SwitchOpen_6.Size = New System.Drawing.Size(161, 25)
    Me._IntLoad48SwitchOpen_6.TabIndex = 196
    Me._IntLoad48SwitchOpen_6.TabStop = True
    Me._IntLoad48SwitchOpen_6.Text = "Switch Open"
    Me._IntLoad48SwitchClose_6.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_6, CType(6, Short))
    Me._IntLoad48SwitchClose_6.Location = New System.Drawing.Point(272, 88)
    Me._IntLoad48SwitchClose_6.Name = "_IntLoad48SwitchClose_6"
    Me._IntLoad48SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48SwitchClose_6.Size = New System.Drawing.Size(177, 25)
    Me._IntLoad48SwitchClose_6.TabIndex = 197
    Me._IntLoad48SwitchClose_6.TabStop = True
    Me._IntLoad48SwitchClose_6.Text = "Switch Close"
    Me._IntLoad48Send_6.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad48Send_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48Send_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Send_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Send.SetIndex(_IntLoad48Send_6, CType(6, Short))
    Me._IntLoad48Send_6.Location = New System.Drawing.Point(96, 120)
    Me._IntLoad48Send_6.Name = "_IntLoad48Send_6"
    Me._IntLoad48Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Send_6.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad48Send_6.TabIndex = 198
    Me._IntLoad48Send_6.Text = "Send"
    Me._IntLoad48Close_6.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad48Close_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48Close_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Close_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Close.SetIndex(_IntLoad48Close_6, CType(6, Short))
    Me._IntLoad48Close_6.Location = New System.Drawing.Point(320, 120)
    Me._IntLoad48Close_6.Name = "_IntLoad48Close_6"
    Me._IntLoad48Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Close_6.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad48Close_6.TabIndex = 199
    Me._IntLoad48Close_6.Text = "Cancel"
    Me._Int48ILimit_6.AcceptsReturn = True
    Me._Int48ILimit_6.AutoSize = False
    Me._Int48ILimit_6.BackColor = System.Drawing.SystemColors.Window
    Me._Int48ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Int48ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Int48ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
    Int48ILimit.SetIndex(_Int48ILimit_6, CType(6, Short))
    Me._Int48ILimit_6.Location = New System.Drawing.Point(232, 56)
    Me._Int48ILimit_6.MaxLength = 0
    Me._Int48ILimit_6.Name = "_Int48ILimit_6"
    Me._Int48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Int48ILimit_6.Size = New System.Drawing.Size(89, 28)
    Me._Int48ILimit_6.TabIndex = 195
    Me._Int48ILimit_6.Text = ""
    Me._Int48ILimit_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._LoadID48Int_6.AcceptsReturn = True
    Me._LoadID48Int_6.AutoSize = False
    Me._LoadID48Int_6.BackColor = System.Drawing.SystemColors.Window
    Me._LoadID48Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._LoadID48Int_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._LoadID48Int_6.ForeColor = System.Drawing.SystemColors.WindowText
    LoadID48Int.SetIndex(_LoadID48Int_6, CType(6, Short))
    Me._LoadID48Int_6.Location = New System.Drawing.Point(232, 24)
    Me._LoadID48Int_6.MaxLength = 0
    Me._LoadID48Int_6.Name = "_LoadID48Int_6"
    Me._LoadID48Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LoadID48Int_6.Size = New System.Drawing.Size(209, 28)
    Me._LoadID48Int_6.TabIndex = 194
    Me._LoadID48Int_6.Text = "Text1"
    Me._LoadID48Int_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._IntLoad48ILimit_6.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48ILimit.SetIndex(_IntLoad48ILimit_6, CType(6, Short))
    Me._IntLoad48ILimit_6.Location = New System.Drawing.Point(64, 64)
    Me._IntLoad48ILimit_6.Name = "_IntLoad48ILimit_6"
    Me._IntLoad48ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48ILimit_6.Size = New System.Drawing.Size(129, 17)
    Me._IntLoad48ILimit_6.TabIndex = 202
    Me._IntLoad48ILimit_6.Text = "Current Limit"
    Me._I48_6.BackColor = System.Drawing.Color.Transparent
    Me._I48_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._I48_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._I48_6.ForeColor = System.Drawing.SystemColors.ControlText
    I48.SetIndex(_I48_6, CType(6, Short))
    Me._I48_6.Location = New System.Drawing.Point(328, 64)
    Me._I48_6.Name = "_I48_6"
    Me._I48_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._I48_6.Size = New System.Drawing.Size(25, 25)
    Me._I48_6.TabIndex = 201
    Me._I48_6.Text = "A"
    Me._Label1_15.BackColor = System.Drawing.Color.Transparent
    Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label1_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
    Label1.SetIndex(_Label1_15, CType(15, Short))
    Me._Label1_15.Location = New System.Drawing.Point(64, 32)
    Me._Label1_15.Name = "_Label1_15"
    Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label1_15.Size = New System.Drawing.Size(161, 17)
    Me._Label1_15.TabIndex = 200
    Me._Label1_15.Text = "Load ID/Description"
    Me.DataCommSubsys.BackColor = System.Drawing.Color.Black
    Me.DataCommSubsys.Controls.Add(Me.Label6)
    Me.DataCommSubsys.Controls.Add(Me.Label5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_6)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_6)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Config_3)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_1)
    Me.DataCommSubsys.Controls.Add(Me.Label10)
    Me.DataCommSubsys.Controls.Add(Me.Label9)
    Me.DataCommSubsys.Controls.Add(Me.Label8)
    Me.DataCommSubsys.Controls.Add(Me.Label7)
    Me.DataCommSubsys.Controls.Add(Me.Panel1)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_6)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_6)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_0)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_1)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_3)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_4)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_3)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_3)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_0)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_3)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_2)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_1)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_0)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_4)
    Me.DataCommSubsys.Controls.Add(Me._Load_12IntI_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12_5)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_6)
    Me.DataCommSubsys.Controls.Add(Me._Line7_5)
    Me.DataCommSubsys.Controls.Add(Me._Line14_5)
    Me.DataCommSubsys.Controls.Add(Me._Line20_5)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_6)
    Me.DataCommSubsys.Controls.Add(Me._vBus_1)
    Me.DataCommSubsys.Controls.Add(Me._vBus_0)
    Me.DataCommSubsys.Controls.Add(Me._Line3_1)
    Me.DataCommSubsys.Controls.Add(Me._Line4_1)
    Me.DataCommSubsys.Controls.Add(Me._Line5_1)
    Me.DataCommSubsys.Controls.Add(Me._Line7_4)
    Me.DataCommSubsys.Controls.Add(Me.Line8)
    Me.DataCommSubsys.Controls.Add(Me.Line9)
    Me.DataCommSubsys.Controls.Add(Me._Line10_0)
    Me.DataCommSubsys.Controls.Add(Me._Line11_1)
    Me.DataCommSubsys.Controls.Add(Me._Line14_4)
    Me.DataCommSubsys.Controls.Add(Me.Line15)
    Me.DataCommSubsys.Controls.Add(Me.Line16)
    Me.DataCommSubsys.Controls.Add(Me._Line17_1)
    Me.DataCommSubsys.Controls.Add(Me._Line18_1)
    Me.DataCommSubsys.Controls.Add(Me._Line20_4)
    Me.DataCommSubsys.Controls.Add(Me.Line21)
    Me.DataCommSubsys.Controls.Add(Me.Line22)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_0)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_3)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_5)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_1)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_3)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_4)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_5)
    Me.DataCommSubsys.Controls.Add(Me.Line1)
    Me.DataCommSubsys.Controls.Add(Me._Line3_0)
    Me.DataCommSubsys.Controls.Add(Me._Line20_0)
    Me.DataCommSubsys.Controls.Add(Me._Line19_0)
    Me.DataCommSubsys.Controls.Add(Me._Line18_0)
    Me.DataCommSubsys.Controls.Add(Me._Line17_0)
    Me.DataCommSubsys.Controls.Add(Me._Line14_0)
    Me.DataCommSubsys.Controls.Add(Me._Line12_0)
    Me.DataCommSubsys.Controls.Add(Me._Line11_0)
    Me.DataCommSubsys.Controls.Add(Me._Line7_0)
    Me.DataCommSubsys.Controls.Add(Me._Line6_0)
    Me.DataCommSubsys.Controls.Add(Me._Line5_0)
    Me.DataCommSubsys.Controls.Add(Me._Line4_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_0)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_3)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_0)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_1)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_2)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_3)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_4)
    Me.DataCommSubsys.Controls.Add(Me._Line7_1)
    Me.DataCommSubsys.Controls.Add(Me._Line14_1)
    Me.DataCommSubsys.Controls.Add(Me._Line20_1)
    Me.DataCommSubsys.Controls.Add(Me._Switch12_5)
    Me.DataCommSubsys.Controls.Add(Me._Line7_2)
    Me.DataCommSubsys.Controls.Add(Me._Line14_2)
    Me.DataCommSubsys.Controls.Add(Me._Line20_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_4)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad12Switch_5)
    Me.DataCommSubsys.Controls.Add(Me.Label2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_3)
    Me.DataCommSubsys.Controls.Add(Me.Line26)
    Me.DataCommSubsys.Controls.Add(Me.Line25)
    Me.DataCommSubsys.Controls.Add(Me.Line24)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_6)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_6)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_6)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_6)
    Me.DataCommSubsys.Controls.Add(Me.GroupBox1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Config_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5Config_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5Config_0)
    Me.DataCommSubsys.Controls.Add(Me._Load_5IntI_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5_0)
    Me.DataCommSubsys.Controls.Add(Me._Load_5IntI_0)
    Me.DataCommSubsys.Controls.Add(Me._Line17_2)
    Me.DataCommSubsys.Controls.Add(Me._Line4_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5Switch_0)
    Me.DataCommSubsys.Controls.Add(Me._Switch5_0)
    Me.DataCommSubsys.Controls.Add(Me._Line18_2)
    Me.DataCommSubsys.Controls.Add(Me._Line5_2)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad5Switch_1)
    Me.DataCommSubsys.Controls.Add(Me._Switch5_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48_2)
    Me.DataCommSubsys.Controls.Add(Me._Load_48IntI_2)
    Me.DataCommSubsys.Controls.Add(Me._Line6_1)
    Me.DataCommSubsys.Controls.Add(Me._Line12_1)
    Me.DataCommSubsys.Controls.Add(Me._Line19_1)
    Me.DataCommSubsys.Controls.Add(Me._IntLoad48Switch_2)
    Me.DataCommSubsys.Controls.Add(Me._Switch48_2)
    Me.DataCommSubsys.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DataCommSubsys.ForeColor = System.Drawing.Color.White
    Me.DataCommSubsys.Location = New System.Drawing.Point(8, 64)
    Me.DataCommSubsys.Name = "DataCommSubsys"
    Me.DataCommSubsys.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DataCommSubsys.Size = New System.Drawing.Size(1256, 880)
    Me.DataCommSubsys.TabIndex = 0
    Me.DataCommSubsys.TabStop = False
    Me.DataCommSubsys.Text = "Data Communication Subsystem"
    Me.Label6.BackColor = System.Drawing.Color.Red
    Me.Label6.Location = New System.Drawing.Point(112, 160)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(32, 3)
    Me.Label6.TabIndex = 614
    Me.Label5.BackColor = System.Drawing.Color.Red
    Me.Label5.Location = New System.Drawing.Point(112, 208)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(32, 3)
    Me.Label5.TabIndex = 613
    Me._IntLoad48Config_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me._IntLoad48Config_4.Controls.Add(Me._IntLoad48SwitchOpen_4)
    Me._IntLoad48Config_4.Controls.Add(Me._IntLoad48SwitchClose_4)
    Me._IntLoad48Config_4.Controls.Add(Me._IntLoad48Send_4)
    Me._IntLoad48Config_4.Controls.Add(Me._IntLoad48Close_4)
    Me._IntLoad48Config_4.Controls.Add(Me._Int48ILimit_4)
    Me._IntLoad48Config_4.Controls.Add(Me._LoadID48Int_4)
    Me._IntLoad48Config_4.Controls.Add(Me._IntLoad48ILimit_4)
    Me._IntLoad48Config_4.Controls.Add(Me._I48_4)
    Me._IntLoad48Config_4.Controls.Add(Me._Label1_10)
    Me._IntLoad48Config_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Config_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Config.SetIndex(_IntLoad48Config_4, CType(4, Short))
    Me._IntLoad48Config_4.Location = New System.Drawing.Point(720, 504)
    Me._IntLoad48Config_4.Name = "_IntLoad48Config_4"
    Me._IntLoad48Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Config_4.Size = New System.Drawing.Size(505, 160)
    Me._IntLoad48Config_4.TabIndex = 137
    Me._IntLoad48Config_4.TabStop = False
    Me._IntLoad48Config_4.Text = "Internal Load 14 Configuration"
    Me._IntLoad48Config_4.Visible = False
    Me._IntLoad48SwitchOpen_4.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48SwitchOpen_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48SwitchOpen.SetIndex(_IntLoad48SwitchOpen_4, CType(4, Short))
    Me._IntLoad48SwitchOpen_4.Location = New System.Drawing.Point(104, 88)
    Me._IntLoad48SwitchOpen_4.Name = "_IntLoad48SwitchOpen_4"
    Me._IntLoad48SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48SwitchOpen_4.Size = New System.Drawing.Size(161, 25)
    Me._IntLoad48SwitchOpen_4.TabIndex = 140
    Me._IntLoad48SwitchOpen_4.TabStop = True
    Me._IntLoad48SwitchOpen_4.Text = "Switch Open"
    Me._IntLoad48SwitchClose_4.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48SwitchClose_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48SwitchClose.SetIndex(_IntLoad48SwitchClose_4, CType(4, Short))
    Me._IntLoad48SwitchClose_4.Location = New System.Drawing.Point(272, 88)
    Me._IntLoad48SwitchClose_4.Name = "_IntLoad48SwitchClose_4"
    Me._IntLoad48SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48SwitchClose_4.Size = New System.Drawing.Size(177, 25)
    Me._IntLoad48SwitchClose_4.TabIndex = 141
    Me._IntLoad48SwitchClose_4.TabStop = True
    Me._IntLoad48SwitchClose_4.Text = "Switch Close"
    Me._IntLoad48Send_4.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad48Send_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48Send_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Send_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Send.SetIndex(_IntLoad48Send_4, CType(4, Short))
    Me._IntLoad48Send_4.Location = New System.Drawing.Point(96, 120)
    Me._IntLoad48Send_4.Name = "_IntLoad48Send_4"
    Me._IntLoad48Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Send_4.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad48Send_4.TabIndex = 142
    Me._IntLoad48Send_4.Text = "Send"
    Me._IntLoad48Close_4.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad48Close_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48Close_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48Close_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48Close.SetIndex(_IntLoad48Close_4, CType(4, Short))
    Me._IntLoad48Close_4.Location = New System.Drawing.Point(320, 120)
    Me._IntLoad48Close_4.Name = "_IntLoad48Close_4"
    Me._IntLoad48Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48Close_4.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad48Close_4.TabIndex = 143
    Me._IntLoad48Close_4.Text = "Cancel"
    Me._Int48ILimit_4.AcceptsReturn = True
    Me._Int48ILimit_4.AutoSize = False
    Me._Int48ILimit_4.BackColor = System.Drawing.SystemColors.Window
    Me._Int48ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Int48ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Int48ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
    Int48ILimit.SetIndex(_Int48ILimit_4, CType(4, Short))
    Me._Int48ILimit_4.Location = New System.Drawing.Point(232, 56)
    Me._Int48ILimit_4.MaxLength = 0
    Me._Int48ILimit_4.Name = "_Int48ILimit_4"
    Me._Int48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Int48ILimit_4.Size = New System.Drawing.Size(89, 28)
    Me._Int48ILimit_4.TabIndex = 139
    Me._Int48ILimit_4.Text = ""
    Me._Int48ILimit_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._LoadID48Int_4.AcceptsReturn = True
    Me._LoadID48Int_4.AutoSize = False
    Me._LoadID48Int_4.BackColor = System.Drawing.SystemColors.Window
    Me._LoadID48Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._LoadID48Int_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._LoadID48Int_4.ForeColor = System.Drawing.SystemColors.WindowText
    LoadID48Int.SetIndex(_LoadID48Int_4, CType(4, Short))
    Me._LoadID48Int_4.Location = New System.Drawing.Point(232, 24)
    Me._LoadID48Int_4.MaxLength = 0
    Me._LoadID48Int_4.Name = "_LoadID48Int_4"
    Me._LoadID48Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LoadID48Int_4.Size = New System.Drawing.Size(209, 28)
    Me._LoadID48Int_4.TabIndex = 138
    Me._LoadID48Int_4.Text = "Text1"
    Me._LoadID48Int_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._IntLoad48ILimit_4.BackColor = System.Drawing.Color.Transparent
    Me._IntLoad48ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad48ILimit_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad48ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad48ILimit.SetIndex(_IntLoad48ILimit_4, CType(4, Short))
    Me._IntLoad48ILimit_4.Location = New System.Drawing.Point(64, 64)
    Me._IntLoad48ILimit_4.Name = "_IntLoad48ILimit_4"
    Me._IntLoad48ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad48ILimit_4.Size = New System.Drawing.Size(129, 17)
    Me._IntLoad48ILimit_4.TabIndex = 146
    Me._IntLoad48ILimit_4.Text = "Current Limit"
    Me._I48_4.BackColor = System.Drawing.Color.Transparent
    Me._I48_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._I48_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._I48_4.ForeColor = System.Drawing.SystemColors.ControlText
    I48.SetIndex(_I48_4, CType(4, Short))
    Me._I48_4.Location = New System.Drawing.Point(328, 64)
    Me._I48_4.Name = "_I48_4"
    Me._I48_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._I48_4.Size = New System.Drawing.Size(25, 25)
    Me._I48_4.TabIndex = 145
    Me._I48_4.Text = "A"
    Me._Label1_10.BackColor = System.Drawing.Color.Transparent
    Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
    Label1.SetIndex(_Label1_10, CType(10, Short))
    Me._Label1_10.Location = New System.Drawing.Point(64, 32)
    Me._Label1_10.Name = "_Label1_10"
    Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label1_10.Size = New System.Drawing.Size(161, 17)
    Me._Label1_10.TabIndex = 144
    Me._Label1_10.Text = "Load ID/Description"
    Me._IntLoad12Config_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me._IntLoad12Config_6.Controls.Add(Me._LoadID12Int_6)
    Me._IntLoad12Config_6.Controls.Add(Me._Int12ILimit_6)
    Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Close_6)
    Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Send_6)
    Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchClose_6)
    Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchOpen_6)
    Me._IntLoad12Config_6.Controls.Add(Me._Label1_14)
    Me._IntLoad12Config_6.Controls.Add(Me._I12_6)
    Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12ILimit_6)
    Me._IntLoad12Config_6.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad12Config_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad12Config.SetIndex(_IntLoad12Config_6, CType(6, Short))
    Me._IntLoad12Config_6.Location = New System.Drawing.Point(720, 504)
    Me._IntLoad12Config_6.Name = "_IntLoad12Config_6"
    Me._IntLoad12Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad12Config_6.Size = New System.Drawing.Size(505, 160)
    Me._IntLoad12Config_6.TabIndex = 203
    Me._IntLoad12Config_6.TabStop = False
    Me._IntLoad12Config_6.Text = "Internal Load 9 Configuration"
    Me._IntLoad12Config_6.Visible = False
    Me._LoadID12Int_6.AcceptsReturn = True
    Me._LoadID12Int_6.AutoSize = False
    Me._LoadID12Int_6.BackColor = System.Drawing.SystemColors.Window
    Me._LoadID12Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._LoadID12Int_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._LoadID12Int_6.ForeColor = System.Drawing.SystemColors.WindowText
    LoadID12Int.SetIndex(_LoadID12Int_6, CType(6, Short))
    Me._LoadID12Int_6.Location = New System.Drawing.Point(232, 24)
    Me._LoadID12Int_6.MaxLength = 0
    Me._LoadID12Int_6.Name = "_LoadID12Int_6"
    Me._LoadID12Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._LoadID12Int_6.Size = New System.Drawing.Size(209, 28)
    Me._LoadID12Int_6.TabIndex = 209
    Me._LoadID12Int_6.Text = "Text1"
    Me._LoadID12Int_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._Int12ILimit_6.AcceptsReturn = True
    Me._Int12ILimit_6.AutoSize = False
    Me._Int12ILimit_6.BackColor = System.Drawing.SystemColors.Window
    Me._Int12ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._Int12ILimit_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._Int12ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
    Int12ILimit.SetIndex(_Int12ILimit_6, CType(6, Short))
    Me._Int12ILimit_6.Location = New System.Drawing.Point(232, 56)
    Me._Int12ILimit_6.MaxLength = 0
    Me._Int12ILimit_6.Name = "_Int12ILimit_6"
    Me._Int12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Int12ILimit_6.Size = New System.Drawing.Size(89, 28)
    Me._Int12ILimit_6.TabIndex = 210
    Me._Int12ILimit_6.Text = ""
    Me._Int12ILimit_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me._IntLoad12Close_6.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad12Close_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad12Close_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad12Close_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad12Close.SetIndex(_IntLoad12Close_6, CType(6, Short))
    Me._IntLoad12Close_6.Location = New System.Drawing.Point(320, 120)
    Me._IntLoad12Close_6.Name = "_IntLoad12Close_6"
    Me._IntLoad12Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad12Close_6.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad12Close_6.TabIndex = 214
    Me._IntLoad12Close_6.Text = "Cancel"
    Me._IntLoad12Send_6.BackColor = System.Drawing.SystemColors.Control
    Me._IntLoad12Send_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad12Send_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad12Send_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad12Send.SetIndex(_IntLoad12Send_6, CType(6, Short))
    Me._IntLoad12Send_6.Location = New System.Drawing.Point(96, 120)
    Me._IntLoad12Send_6.Name = "_IntLoad12Send_6"
    Me._IntLoad12Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad12Send_6.Size = New System.Drawing.Size(97, 33)
    Me._IntLoad12Send_6.TabIndex = 213
    Me._IntLoad12Send_6.Text = "Send"
    Me._IntLoad12SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me._IntLoad12SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._IntLoad12SwitchClose_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._IntLoad12SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
    IntLoad12SwitchClose.SetIndex(_IntLoad12SwitchClose_6, CType(6, Short))
    Me._IntLoad12SwitchClose_6.Location = New System.Drawing.Point(272, 88)
    Me._IntLoad12SwitchClose_6.Name = "_IntLoad12SwitchClose_6"
    Me._IntLoad12SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._IntLoad12SwitchClose_6.Size = New System.Drawing.Size(177, 25)
    Me._IntLoad12SwitchClose_6.TabIndex = 212
    Me._IntLoad12SwitchClose_6.TabStop = True
    Me._IntLoad12SwitchClose_6.Text = "Switch Close"

	End Sub
End Class
