Partial Friend Class PMACS12Vintload
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._IntLoad12Config_6 = New System.Windows.Forms.GroupBox
		Me._IntLoad12Close_6 = New System.Windows.Forms.Button
		Me._IntLoad12Send_6 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_6 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_6 = New System.Windows.Forms.RadioButton
		Me._Int12ILimit_6 = New System.Windows.Forms.TextBox
		Me._LoadID12Int_6 = New System.Windows.Forms.TextBox
		Me._IntLoad12ILimit_6 = New System.Windows.Forms.Label
		Me._I12_6 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._IntLoad12Config_5 = New System.Windows.Forms.GroupBox
		Me._IntLoad12Close_5 = New System.Windows.Forms.Button
		Me._IntLoad12Send_5 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_5 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_5 = New System.Windows.Forms.RadioButton
		Me._Int12ILimit_5 = New System.Windows.Forms.TextBox
		Me._LoadID12Int_5 = New System.Windows.Forms.TextBox
		Me._IntLoad12ILimit_5 = New System.Windows.Forms.Label
		Me._I12_5 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._IntLoad12Config_4 = New System.Windows.Forms.GroupBox
		Me._IntLoad12Close_4 = New System.Windows.Forms.Button
		Me._IntLoad12Send_4 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_4 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_4 = New System.Windows.Forms.RadioButton
		Me._Int12ILimit_4 = New System.Windows.Forms.TextBox
		Me._LoadID12Int_4 = New System.Windows.Forms.TextBox
		Me._IntLoad12ILimit_4 = New System.Windows.Forms.Label
		Me._I12_4 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._IntLoad12_6 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_6 = New System.Windows.Forms.Label
		Me._Load_12IntI_6 = New System.Windows.Forms.TextBox
		Me._IntLoad12_5 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_5 = New System.Windows.Forms.Label
		Me._Load_12IntI_5 = New System.Windows.Forms.TextBox
		Me._IntLoad12_4 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_4 = New System.Windows.Forms.Label
		Me._Load_12IntI_4 = New System.Windows.Forms.TextBox
		Me._IntLoad12Config_3 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_3 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_3 = New System.Windows.Forms.TextBox
		Me._IntLoad12SwitchOpen_3 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchClose_3 = New System.Windows.Forms.RadioButton
		Me._IntLoad12Send_3 = New System.Windows.Forms.Button
		Me._IntLoad12Close_3 = New System.Windows.Forms.Button
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._I12_3 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_3 = New System.Windows.Forms.Label
		Me._IntLoad12Config_2 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_2 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_2 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_2 = New System.Windows.Forms.Button
		Me._IntLoad12Send_2 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_2 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_2 = New System.Windows.Forms.RadioButton
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._I12_2 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_2 = New System.Windows.Forms.Label
		Me._IntLoad12Config_1 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_1 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_1 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_1 = New System.Windows.Forms.Button
		Me._IntLoad12Send_1 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_1 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_1 = New System.Windows.Forms.RadioButton
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._I12_1 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_1 = New System.Windows.Forms.Label
		Me._IntLoad12Config_0 = New System.Windows.Forms.GroupBox
		Me._LoadID12Int_0 = New System.Windows.Forms.TextBox
		Me._Int12ILimit_0 = New System.Windows.Forms.TextBox
		Me._IntLoad12Close_0 = New System.Windows.Forms.Button
		Me._IntLoad12Send_0 = New System.Windows.Forms.Button
		Me._IntLoad12SwitchClose_0 = New System.Windows.Forms.RadioButton
		Me._IntLoad12SwitchOpen_0 = New System.Windows.Forms.RadioButton
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._I12_0 = New System.Windows.Forms.Label
		Me._IntLoad12ILimit_0 = New System.Windows.Forms.Label
		Me._Load_12IntI_0 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_1 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_2 = New System.Windows.Forms.TextBox
		Me._Load_12IntI_3 = New System.Windows.Forms.TextBox
		Me._IntLoad12_0 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_0 = New System.Windows.Forms.Label
		Me._IntLoad12_1 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_1 = New System.Windows.Forms.Label
		Me._IntLoad12_2 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_2 = New System.Windows.Forms.Label
		Me._IntLoad12_3 = New System.Windows.Forms.Panel
		Me._LabelIntLoad12_3 = New System.Windows.Forms.Label
		Me.V_12Int = New System.Windows.Forms.TextBox
		Me.I_12Int = New System.Windows.Forms.TextBox
		Me.IntConverterB = New System.Windows.Forms.Panel
		Me.Shape1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_6 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_5 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_4 = New System.Windows.Forms.Label
		Me._Line20_3 = New System.Windows.Forms.Label
		Me._Line14_3 = New System.Windows.Forms.Label
		Me._Line7_3 = New System.Windows.Forms.Label
		Me._Switch12_6 = New System.Windows.Forms.Label
		Me._Line20_2 = New System.Windows.Forms.Label
		Me._Line14_2 = New System.Windows.Forms.Label
		Me._Line7_2 = New System.Windows.Forms.Label
		Me._Switch12_5 = New System.Windows.Forms.Label
		Me._Line20_1 = New System.Windows.Forms.Label
		Me._Line14_1 = New System.Windows.Forms.Label
		Me._Line7_1 = New System.Windows.Forms.Label
		Me._Switch12_4 = New System.Windows.Forms.Label
		Me.ConE = New System.Windows.Forms.Label
		Me._Switch12_3 = New System.Windows.Forms.Label
		Me._Switch12_2 = New System.Windows.Forms.Label
		Me._Switch12_1 = New System.Windows.Forms.Label
		Me._Switch12_0 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_3 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_2 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_1 = New System.Windows.Forms.Label
		Me._IntLoad12Switch_0 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Line6 = New System.Windows.Forms.Label
		Me._Line7_0 = New System.Windows.Forms.Label
		Me.Line10 = New System.Windows.Forms.Label
		Me.Line11 = New System.Windows.Forms.Label
		Me.Line12 = New System.Windows.Forms.Label
		Me._Line14_0 = New System.Windows.Forms.Label
		Me.Line17 = New System.Windows.Forms.Label
		Me.Line18 = New System.Windows.Forms.Label
		Me.Line19 = New System.Windows.Forms.Label
		Me._Line20_0 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.Line3 = New System.Windows.Forms.Label
		Me.I12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Int12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Int12V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.IntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.IntLoad12Close = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad12Config = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.IntLoad12ILimit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad12Send = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.IntLoad12Switch = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.IntLoad12SwitchClose = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad12SwitchOpen = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.IntLoad12V = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LabelIntLoad12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line20 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Line7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.LoadID12Int = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Load_12IntI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Switch12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.V48 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnuDefault = New System.Windows.Forms.MenuItem
		Me.Int12VBusPower = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.DateTime = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.GotIntLoadDataDisplay = New System.Windows.Forms.Label
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Label23 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me._IntLoad12Config_6.SuspendLayout()
		Me._IntLoad12Config_5.SuspendLayout()
		Me._IntLoad12Config_4.SuspendLayout()
		Me._IntLoad12_6.SuspendLayout()
		Me._IntLoad12_5.SuspendLayout()
		Me._IntLoad12_4.SuspendLayout()
		Me._IntLoad12Config_3.SuspendLayout()
		Me._IntLoad12Config_2.SuspendLayout()
		Me._IntLoad12Config_1.SuspendLayout()
		Me._IntLoad12Config_0.SuspendLayout()
		Me._IntLoad12_0.SuspendLayout()
		Me._IntLoad12_1.SuspendLayout()
		Me._IntLoad12_2.SuspendLayout()
		Me._IntLoad12_3.SuspendLayout()
		Me.IntConverterB.SuspendLayout()
		CType(Me.I12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Int12V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IntLoad12V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Switch12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.V48, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'_IntLoad12Config_6
		'
		Me._IntLoad12Config_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Close_6)
		Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12Send_6)
		Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchClose_6)
		Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12SwitchOpen_6)
		Me._IntLoad12Config_6.Controls.Add(Me._Int12ILimit_6)
		Me._IntLoad12Config_6.Controls.Add(Me._LoadID12Int_6)
		Me._IntLoad12Config_6.Controls.Add(Me._IntLoad12ILimit_6)
		Me._IntLoad12Config_6.Controls.Add(Me._I12_6)
		Me._IntLoad12Config_6.Controls.Add(Me._Label1_6)
		Me._IntLoad12Config_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_6, CType(6, Short))
		Me._IntLoad12Config_6.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_6.Name = "_IntLoad12Config_6"
		Me._IntLoad12Config_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_6.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_6.TabIndex = 110
		Me._IntLoad12Config_6.TabStop = False
		Me._IntLoad12Config_6.Text = "Internal Load 9 Configuration"
		Me._IntLoad12Config_6.Visible = False
		'
		'_IntLoad12Close_6
		'
		Me._IntLoad12Close_6.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_6, CType(6, Short))
		Me._IntLoad12Close_6.Location = New System.Drawing.Point(304, 216)
		Me._IntLoad12Close_6.Name = "_IntLoad12Close_6"
		Me._IntLoad12Close_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_6.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_6.TabIndex = 116
		Me._IntLoad12Close_6.Text = "Close"
		'
		'_IntLoad12Send_6
		'
		Me._IntLoad12Send_6.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_6, CType(6, Short))
		Me._IntLoad12Send_6.Location = New System.Drawing.Point(88, 216)
		Me._IntLoad12Send_6.Name = "_IntLoad12Send_6"
		Me._IntLoad12Send_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_6.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_6.TabIndex = 115
		Me._IntLoad12Send_6.Text = "Send"
		'
		'_IntLoad12SwitchClose_6
		'
		Me._IntLoad12SwitchClose_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12SwitchClose_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_6, CType(6, Short))
		Me._IntLoad12SwitchClose_6.Location = New System.Drawing.Point(264, 160)
		Me._IntLoad12SwitchClose_6.Name = "_IntLoad12SwitchClose_6"
		Me._IntLoad12SwitchClose_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_6.Size = New System.Drawing.Size(128, 25)
		Me._IntLoad12SwitchClose_6.TabIndex = 114
		Me._IntLoad12SwitchClose_6.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_6
		'
		Me._IntLoad12SwitchOpen_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12SwitchOpen_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_6, CType(6, Short))
		Me._IntLoad12SwitchOpen_6.Location = New System.Drawing.Point(96, 160)
		Me._IntLoad12SwitchOpen_6.Name = "_IntLoad12SwitchOpen_6"
		Me._IntLoad12SwitchOpen_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_6.Size = New System.Drawing.Size(128, 25)
		Me._IntLoad12SwitchOpen_6.TabIndex = 113
		Me._IntLoad12SwitchOpen_6.Text = "Switch Open"
		'
		'_Int12ILimit_6
		'
		Me._Int12ILimit_6.AcceptsReturn = True
		Me._Int12ILimit_6.AutoSize = False
		Me._Int12ILimit_6.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_6, CType(6, Short))
		Me._Int12ILimit_6.Location = New System.Drawing.Point(240, 104)
		Me._Int12ILimit_6.MaxLength = 0
		Me._Int12ILimit_6.Name = "_Int12ILimit_6"
		Me._Int12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_6.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_6.TabIndex = 112
		Me._Int12ILimit_6.Text = ""
		Me._Int12ILimit_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LoadID12Int_6
		'
		Me._LoadID12Int_6.AcceptsReturn = True
		Me._LoadID12Int_6.AutoSize = False
		Me._LoadID12Int_6.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_6, CType(6, Short))
		Me._LoadID12Int_6.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_6.MaxLength = 0
		Me._LoadID12Int_6.Name = "_LoadID12Int_6"
		Me._LoadID12Int_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_6.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_6.TabIndex = 111
		Me._LoadID12Int_6.Text = "Text1"
		Me._LoadID12Int_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12ILimit_6
		'
		Me._IntLoad12ILimit_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12ILimit_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_6, CType(6, Short))
		Me._IntLoad12ILimit_6.Location = New System.Drawing.Point(88, 112)
		Me._IntLoad12ILimit_6.Name = "_IntLoad12ILimit_6"
		Me._IntLoad12ILimit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_6.Size = New System.Drawing.Size(120, 33)
		Me._IntLoad12ILimit_6.TabIndex = 120
		Me._IntLoad12ILimit_6.Text = "Current Limit"
		'
		'_I12_6
		'
		Me._I12_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._I12_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_6, CType(6, Short))
		Me._I12_6.Location = New System.Drawing.Point(352, 112)
		Me._I12_6.Name = "_I12_6"
		Me._I12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_6.Size = New System.Drawing.Size(25, 25)
		Me._I12_6.TabIndex = 119
		Me._I12_6.Text = "A"
		'
		'_Label1_6
		'
		Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(88, 64)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(152, 40)
		Me._Label1_6.TabIndex = 118
		Me._Label1_6.Text = "Load ID/Description"
		'
		'_IntLoad12Config_5
		'
		Me._IntLoad12Config_5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(255, Byte))
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Close_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12Send_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchClose_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12SwitchOpen_5)
		Me._IntLoad12Config_5.Controls.Add(Me._Int12ILimit_5)
		Me._IntLoad12Config_5.Controls.Add(Me._LoadID12Int_5)
		Me._IntLoad12Config_5.Controls.Add(Me._IntLoad12ILimit_5)
		Me._IntLoad12Config_5.Controls.Add(Me._I12_5)
		Me._IntLoad12Config_5.Controls.Add(Me._Label1_5)
		Me._IntLoad12Config_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_5, CType(5, Short))
		Me._IntLoad12Config_5.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_5.Name = "_IntLoad12Config_5"
		Me._IntLoad12Config_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_5.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_5.TabIndex = 97
		Me._IntLoad12Config_5.TabStop = False
		Me._IntLoad12Config_5.Text = "Internal Load 8 Configuration"
		Me._IntLoad12Config_5.Visible = False
		'
		'_IntLoad12Close_5
		'
		Me._IntLoad12Close_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_5, CType(5, Short))
		Me._IntLoad12Close_5.Location = New System.Drawing.Point(304, 216)
		Me._IntLoad12Close_5.Name = "_IntLoad12Close_5"
		Me._IntLoad12Close_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_5.TabIndex = 103
		Me._IntLoad12Close_5.Text = "Close"
		'
		'_IntLoad12Send_5
		'
		Me._IntLoad12Send_5.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_5, CType(5, Short))
		Me._IntLoad12Send_5.Location = New System.Drawing.Point(88, 216)
		Me._IntLoad12Send_5.Name = "_IntLoad12Send_5"
		Me._IntLoad12Send_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_5.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_5.TabIndex = 102
		Me._IntLoad12Send_5.Text = "Send"
		'
		'_IntLoad12SwitchClose_5
		'
		Me._IntLoad12SwitchClose_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_5, CType(5, Short))
		Me._IntLoad12SwitchClose_5.Location = New System.Drawing.Point(264, 160)
		Me._IntLoad12SwitchClose_5.Name = "_IntLoad12SwitchClose_5"
		Me._IntLoad12SwitchClose_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_5.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_5.TabIndex = 101
		Me._IntLoad12SwitchClose_5.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_5
		'
		Me._IntLoad12SwitchOpen_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_5, CType(5, Short))
		Me._IntLoad12SwitchOpen_5.Location = New System.Drawing.Point(96, 160)
		Me._IntLoad12SwitchOpen_5.Name = "_IntLoad12SwitchOpen_5"
		Me._IntLoad12SwitchOpen_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_5.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_5.TabIndex = 100
		Me._IntLoad12SwitchOpen_5.Text = "Switch Open"
		'
		'_Int12ILimit_5
		'
		Me._Int12ILimit_5.AcceptsReturn = True
		Me._Int12ILimit_5.AutoSize = False
		Me._Int12ILimit_5.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_5, CType(5, Short))
		Me._Int12ILimit_5.Location = New System.Drawing.Point(240, 104)
		Me._Int12ILimit_5.MaxLength = 0
		Me._Int12ILimit_5.Name = "_Int12ILimit_5"
		Me._Int12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_5.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_5.TabIndex = 99
		Me._Int12ILimit_5.Text = ""
		Me._Int12ILimit_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LoadID12Int_5
		'
		Me._LoadID12Int_5.AcceptsReturn = True
		Me._LoadID12Int_5.AutoSize = False
		Me._LoadID12Int_5.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_5, CType(5, Short))
		Me._LoadID12Int_5.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_5.MaxLength = 0
		Me._LoadID12Int_5.Name = "_LoadID12Int_5"
		Me._LoadID12Int_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_5.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_5.TabIndex = 98
		Me._LoadID12Int_5.Text = "Text1"
		Me._LoadID12Int_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12ILimit_5
		'
		Me._IntLoad12ILimit_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_5, CType(5, Short))
		Me._IntLoad12ILimit_5.Location = New System.Drawing.Point(88, 112)
		Me._IntLoad12ILimit_5.Name = "_IntLoad12ILimit_5"
		Me._IntLoad12ILimit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_5.Size = New System.Drawing.Size(112, 33)
		Me._IntLoad12ILimit_5.TabIndex = 107
		Me._IntLoad12ILimit_5.Text = "Current Limit"
		'
		'_I12_5
		'
		Me._I12_5.BackColor = System.Drawing.Color.Transparent
		Me._I12_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_5, CType(5, Short))
		Me._I12_5.Location = New System.Drawing.Point(352, 112)
		Me._I12_5.Name = "_I12_5"
		Me._I12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_5.Size = New System.Drawing.Size(25, 25)
		Me._I12_5.TabIndex = 106
		Me._I12_5.Text = "A"
		'
		'_Label1_5
		'
		Me._Label1_5.BackColor = System.Drawing.Color.Transparent
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(88, 64)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(152, 40)
		Me._Label1_5.TabIndex = 105
		Me._Label1_5.Text = "Load ID/Description"
		'
		'_IntLoad12Config_4
		'
		Me._IntLoad12Config_4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Close_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12Send_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchClose_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12SwitchOpen_4)
		Me._IntLoad12Config_4.Controls.Add(Me._Int12ILimit_4)
		Me._IntLoad12Config_4.Controls.Add(Me._LoadID12Int_4)
		Me._IntLoad12Config_4.Controls.Add(Me._IntLoad12ILimit_4)
		Me._IntLoad12Config_4.Controls.Add(Me._I12_4)
		Me._IntLoad12Config_4.Controls.Add(Me._Label1_4)
		Me._IntLoad12Config_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_4, CType(4, Short))
		Me._IntLoad12Config_4.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_4.Name = "_IntLoad12Config_4"
		Me._IntLoad12Config_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_4.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_4.TabIndex = 84
		Me._IntLoad12Config_4.TabStop = False
		Me._IntLoad12Config_4.Text = "Internal Load 7 Configuration"
		Me._IntLoad12Config_4.Visible = False
		'
		'_IntLoad12Close_4
		'
		Me._IntLoad12Close_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_4, CType(4, Short))
		Me._IntLoad12Close_4.Location = New System.Drawing.Point(304, 216)
		Me._IntLoad12Close_4.Name = "_IntLoad12Close_4"
		Me._IntLoad12Close_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_4.TabIndex = 90
		Me._IntLoad12Close_4.Text = "Close"
		'
		'_IntLoad12Send_4
		'
		Me._IntLoad12Send_4.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_4, CType(4, Short))
		Me._IntLoad12Send_4.Location = New System.Drawing.Point(88, 216)
		Me._IntLoad12Send_4.Name = "_IntLoad12Send_4"
		Me._IntLoad12Send_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_4.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_4.TabIndex = 89
		Me._IntLoad12Send_4.Text = "Send"
		'
		'_IntLoad12SwitchClose_4
		'
		Me._IntLoad12SwitchClose_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_4, CType(4, Short))
		Me._IntLoad12SwitchClose_4.Location = New System.Drawing.Point(264, 160)
		Me._IntLoad12SwitchClose_4.Name = "_IntLoad12SwitchClose_4"
		Me._IntLoad12SwitchClose_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_4.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_4.TabIndex = 88
		Me._IntLoad12SwitchClose_4.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_4
		'
		Me._IntLoad12SwitchOpen_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_4, CType(4, Short))
		Me._IntLoad12SwitchOpen_4.Location = New System.Drawing.Point(96, 160)
		Me._IntLoad12SwitchOpen_4.Name = "_IntLoad12SwitchOpen_4"
		Me._IntLoad12SwitchOpen_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_4.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_4.TabIndex = 87
		Me._IntLoad12SwitchOpen_4.Text = "Switch Open"
		'
		'_Int12ILimit_4
		'
		Me._Int12ILimit_4.AcceptsReturn = True
		Me._Int12ILimit_4.AutoSize = False
		Me._Int12ILimit_4.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_4, CType(4, Short))
		Me._Int12ILimit_4.Location = New System.Drawing.Point(240, 104)
		Me._Int12ILimit_4.MaxLength = 0
		Me._Int12ILimit_4.Name = "_Int12ILimit_4"
		Me._Int12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_4.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_4.TabIndex = 86
		Me._Int12ILimit_4.Text = ""
		Me._Int12ILimit_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LoadID12Int_4
		'
		Me._LoadID12Int_4.AcceptsReturn = True
		Me._LoadID12Int_4.AutoSize = False
		Me._LoadID12Int_4.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_4, CType(4, Short))
		Me._LoadID12Int_4.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_4.MaxLength = 0
		Me._LoadID12Int_4.Name = "_LoadID12Int_4"
		Me._LoadID12Int_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_4.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_4.TabIndex = 85
		Me._LoadID12Int_4.Text = "Text1"
		Me._LoadID12Int_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12ILimit_4
		'
		Me._IntLoad12ILimit_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_4, CType(4, Short))
		Me._IntLoad12ILimit_4.Location = New System.Drawing.Point(88, 112)
		Me._IntLoad12ILimit_4.Name = "_IntLoad12ILimit_4"
		Me._IntLoad12ILimit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_4.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_4.TabIndex = 94
		Me._IntLoad12ILimit_4.Text = "Current Limit"
		'
		'_I12_4
		'
		Me._I12_4.BackColor = System.Drawing.Color.Transparent
		Me._I12_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_4, CType(4, Short))
		Me._I12_4.Location = New System.Drawing.Point(352, 112)
		Me._I12_4.Name = "_I12_4"
		Me._I12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_4.Size = New System.Drawing.Size(25, 25)
		Me._I12_4.TabIndex = 93
		Me._I12_4.Text = "A"
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.Color.Transparent
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(88, 64)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(152, 40)
		Me._Label1_4.TabIndex = 92
		Me._Label1_4.Text = "Load ID/Description"
		'
		'_IntLoad12_6
		'
		Me._IntLoad12_6.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(255, Byte), CType(255, Byte))
		Me._IntLoad12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_6.Controls.Add(Me._LabelIntLoad12_6)
		Me._IntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_6, CType(6, Short))
		Me._IntLoad12_6.Location = New System.Drawing.Point(744, 542)
		Me._IntLoad12_6.Name = "_IntLoad12_6"
		Me._IntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_6.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_6.TabIndex = 79
		Me._IntLoad12_6.Text = "Load 10"
		'
		'_LabelIntLoad12_6
		'
		Me._LabelIntLoad12_6.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
		Me._LabelIntLoad12_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_6, CType(6, Short))
		Me._LabelIntLoad12_6.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_6.Name = "_LabelIntLoad12_6"
		Me._LabelIntLoad12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_6.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_6.TabIndex = 80
		Me._LabelIntLoad12_6.Text = "Load 9"
		Me._LabelIntLoad12_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Load_12IntI_6
		'
		Me._Load_12IntI_6.AcceptsReturn = True
		Me._Load_12IntI_6.AutoSize = False
		Me._Load_12IntI_6.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_6.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_6, CType(6, Short))
		Me._Load_12IntI_6.Location = New System.Drawing.Point(440, 550)
		Me._Load_12IntI_6.MaxLength = 0
		Me._Load_12IntI_6.Name = "_Load_12IntI_6"
		Me._Load_12IntI_6.ReadOnly = True
		Me._Load_12IntI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_6.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_6.TabIndex = 78
		Me._Load_12IntI_6.TabStop = False
		Me._Load_12IntI_6.Text = "N/A"
		Me._Load_12IntI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12_5
		'
		Me._IntLoad12_5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(255, Byte))
		Me._IntLoad12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_5.Controls.Add(Me._LabelIntLoad12_5)
		Me._IntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_5, CType(5, Short))
		Me._IntLoad12_5.Location = New System.Drawing.Point(744, 486)
		Me._IntLoad12_5.Name = "_IntLoad12_5"
		Me._IntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_5.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_5.TabIndex = 76
		Me._IntLoad12_5.Text = "Load 10"
		'
		'_LabelIntLoad12_5
		'
		Me._LabelIntLoad12_5.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(255, Byte))
		Me._LabelIntLoad12_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_5, CType(5, Short))
		Me._LabelIntLoad12_5.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_5.Name = "_LabelIntLoad12_5"
		Me._LabelIntLoad12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_5.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_5.TabIndex = 77
		Me._LabelIntLoad12_5.Text = "Load 8"
		Me._LabelIntLoad12_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Load_12IntI_5
		'
		Me._Load_12IntI_5.AcceptsReturn = True
		Me._Load_12IntI_5.AutoSize = False
		Me._Load_12IntI_5.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_5.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_5, CType(5, Short))
		Me._Load_12IntI_5.Location = New System.Drawing.Point(440, 494)
		Me._Load_12IntI_5.MaxLength = 0
		Me._Load_12IntI_5.Name = "_Load_12IntI_5"
		Me._Load_12IntI_5.ReadOnly = True
		Me._Load_12IntI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_5.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_5.TabIndex = 75
		Me._Load_12IntI_5.TabStop = False
		Me._Load_12IntI_5.Text = "N/A"
		Me._Load_12IntI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12_4
		'
		Me._IntLoad12_4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
		Me._IntLoad12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_4.Controls.Add(Me._LabelIntLoad12_4)
		Me._IntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_4, CType(4, Short))
		Me._IntLoad12_4.Location = New System.Drawing.Point(744, 430)
		Me._IntLoad12_4.Name = "_IntLoad12_4"
		Me._IntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_4.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_4.TabIndex = 73
		Me._IntLoad12_4.Text = "Load 10"
		'
		'_LabelIntLoad12_4
		'
		Me._LabelIntLoad12_4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
		Me._LabelIntLoad12_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_4, CType(4, Short))
		Me._LabelIntLoad12_4.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_4.Name = "_LabelIntLoad12_4"
		Me._LabelIntLoad12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_4.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_4.TabIndex = 74
		Me._LabelIntLoad12_4.Text = "Load 7"
		Me._LabelIntLoad12_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Load_12IntI_4
		'
		Me._Load_12IntI_4.AcceptsReturn = True
		Me._Load_12IntI_4.AutoSize = False
		Me._Load_12IntI_4.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_4.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_4, CType(4, Short))
		Me._Load_12IntI_4.Location = New System.Drawing.Point(440, 438)
		Me._Load_12IntI_4.MaxLength = 0
		Me._Load_12IntI_4.Name = "_Load_12IntI_4"
		Me._Load_12IntI_4.ReadOnly = True
		Me._Load_12IntI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_4.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_4.TabIndex = 72
		Me._Load_12IntI_4.TabStop = False
		Me._Load_12IntI_4.Text = "N/A"
		Me._Load_12IntI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12Config_3
		'
		Me._IntLoad12Config_3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._IntLoad12Config_3.Controls.Add(Me._LoadID12Int_3)
		Me._IntLoad12Config_3.Controls.Add(Me._Int12ILimit_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12SwitchOpen_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12SwitchClose_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12Send_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12Close_3)
		Me._IntLoad12Config_3.Controls.Add(Me._Label1_3)
		Me._IntLoad12Config_3.Controls.Add(Me._I12_3)
		Me._IntLoad12Config_3.Controls.Add(Me._IntLoad12ILimit_3)
		Me._IntLoad12Config_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_3, CType(3, Short))
		Me._IntLoad12Config_3.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_3.Name = "_IntLoad12Config_3"
		Me._IntLoad12Config_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_3.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_3.TabIndex = 11
		Me._IntLoad12Config_3.TabStop = False
		Me._IntLoad12Config_3.Text = "Internal Load 6 Configuration"
		Me._IntLoad12Config_3.Visible = False
		'
		'_LoadID12Int_3
		'
		Me._LoadID12Int_3.AcceptsReturn = True
		Me._LoadID12Int_3.AutoSize = False
		Me._LoadID12Int_3.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_3, CType(3, Short))
		Me._LoadID12Int_3.Location = New System.Drawing.Point(240, 56)
		Me._LoadID12Int_3.MaxLength = 0
		Me._LoadID12Int_3.Name = "_LoadID12Int_3"
		Me._LoadID12Int_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_3.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_3.TabIndex = 71
		Me._LoadID12Int_3.Text = "Text1"
		Me._LoadID12Int_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Int12ILimit_3
		'
		Me._Int12ILimit_3.AcceptsReturn = True
		Me._Int12ILimit_3.AutoSize = False
		Me._Int12ILimit_3.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_3, CType(3, Short))
		Me._Int12ILimit_3.Location = New System.Drawing.Point(240, 104)
		Me._Int12ILimit_3.MaxLength = 0
		Me._Int12ILimit_3.Name = "_Int12ILimit_3"
		Me._Int12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_3.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_3.TabIndex = 72
		Me._Int12ILimit_3.Text = ""
		Me._Int12ILimit_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12SwitchOpen_3
		'
		Me._IntLoad12SwitchOpen_3.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_3, CType(3, Short))
		Me._IntLoad12SwitchOpen_3.Location = New System.Drawing.Point(96, 160)
		Me._IntLoad12SwitchOpen_3.Name = "_IntLoad12SwitchOpen_3"
		Me._IntLoad12SwitchOpen_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_3.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_3.TabIndex = 73
		Me._IntLoad12SwitchOpen_3.Text = "Switch Open"
		'
		'_IntLoad12SwitchClose_3
		'
		Me._IntLoad12SwitchClose_3.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_3, CType(3, Short))
		Me._IntLoad12SwitchClose_3.Location = New System.Drawing.Point(264, 160)
		Me._IntLoad12SwitchClose_3.Name = "_IntLoad12SwitchClose_3"
		Me._IntLoad12SwitchClose_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_3.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_3.TabIndex = 74
		Me._IntLoad12SwitchClose_3.Text = "Switch Close"
		'
		'_IntLoad12Send_3
		'
		Me._IntLoad12Send_3.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_3, CType(3, Short))
		Me._IntLoad12Send_3.Location = New System.Drawing.Point(88, 216)
		Me._IntLoad12Send_3.Name = "_IntLoad12Send_3"
		Me._IntLoad12Send_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_3.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_3.TabIndex = 75
		Me._IntLoad12Send_3.Text = "Send"
		'
		'_IntLoad12Close_3
		'
		Me._IntLoad12Close_3.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_3, CType(3, Short))
		Me._IntLoad12Close_3.Location = New System.Drawing.Point(304, 216)
		Me._IntLoad12Close_3.Name = "_IntLoad12Close_3"
		Me._IntLoad12Close_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_3.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_3.TabIndex = 76
		Me._IntLoad12Close_3.Text = "Close"
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.Color.Transparent
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(88, 64)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(152, 40)
		Me._Label1_3.TabIndex = 70
		Me._Label1_3.Text = "Load ID/Description"
		'
		'_I12_3
		'
		Me._I12_3.BackColor = System.Drawing.Color.Transparent
		Me._I12_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_3, CType(3, Short))
		Me._I12_3.Location = New System.Drawing.Point(352, 112)
		Me._I12_3.Name = "_I12_3"
		Me._I12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_3.Size = New System.Drawing.Size(25, 25)
		Me._I12_3.TabIndex = 58
		Me._I12_3.Text = "A"
		'
		'_IntLoad12ILimit_3
		'
		Me._IntLoad12ILimit_3.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_3, CType(3, Short))
		Me._IntLoad12ILimit_3.Location = New System.Drawing.Point(88, 112)
		Me._IntLoad12ILimit_3.Name = "_IntLoad12ILimit_3"
		Me._IntLoad12ILimit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_3.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_3.TabIndex = 56
		Me._IntLoad12ILimit_3.Text = "Current Limit"
		'
		'_IntLoad12Config_2
		'
		Me._IntLoad12Config_2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me._IntLoad12Config_2.Controls.Add(Me._LoadID12Int_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Int12ILimit_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Close_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12Send_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchClose_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12SwitchOpen_2)
		Me._IntLoad12Config_2.Controls.Add(Me._Label1_2)
		Me._IntLoad12Config_2.Controls.Add(Me._I12_2)
		Me._IntLoad12Config_2.Controls.Add(Me._IntLoad12ILimit_2)
		Me._IntLoad12Config_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_2, CType(2, Short))
		Me._IntLoad12Config_2.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_2.Name = "_IntLoad12Config_2"
		Me._IntLoad12Config_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_2.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_2.TabIndex = 35
		Me._IntLoad12Config_2.TabStop = False
		Me._IntLoad12Config_2.Text = "Internal Load 5 Configuration"
		Me._IntLoad12Config_2.Visible = False
		'
		'_LoadID12Int_2
		'
		Me._LoadID12Int_2.AcceptsReturn = True
		Me._LoadID12Int_2.AutoSize = False
		Me._LoadID12Int_2.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_2, CType(2, Short))
		Me._LoadID12Int_2.Location = New System.Drawing.Point(240, 64)
		Me._LoadID12Int_2.MaxLength = 0
		Me._LoadID12Int_2.Name = "_LoadID12Int_2"
		Me._LoadID12Int_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_2.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_2.TabIndex = 69
		Me._LoadID12Int_2.Text = "Text1"
		Me._LoadID12Int_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Int12ILimit_2
		'
		Me._Int12ILimit_2.AcceptsReturn = True
		Me._Int12ILimit_2.AutoSize = False
		Me._Int12ILimit_2.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_2, CType(2, Short))
		Me._Int12ILimit_2.Location = New System.Drawing.Point(240, 112)
		Me._Int12ILimit_2.MaxLength = 0
		Me._Int12ILimit_2.Name = "_Int12ILimit_2"
		Me._Int12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_2.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_2.TabIndex = 70
		Me._Int12ILimit_2.Text = ""
		Me._Int12ILimit_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12Close_2
		'
		Me._IntLoad12Close_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_2, CType(2, Short))
		Me._IntLoad12Close_2.Location = New System.Drawing.Point(312, 216)
		Me._IntLoad12Close_2.Name = "_IntLoad12Close_2"
		Me._IntLoad12Close_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_2.TabIndex = 74
		Me._IntLoad12Close_2.Text = "Close"
		'
		'_IntLoad12Send_2
		'
		Me._IntLoad12Send_2.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_2, CType(2, Short))
		Me._IntLoad12Send_2.Location = New System.Drawing.Point(104, 216)
		Me._IntLoad12Send_2.Name = "_IntLoad12Send_2"
		Me._IntLoad12Send_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_2.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_2.TabIndex = 73
		Me._IntLoad12Send_2.Text = "Send"
		'
		'_IntLoad12SwitchClose_2
		'
		Me._IntLoad12SwitchClose_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_2, CType(2, Short))
		Me._IntLoad12SwitchClose_2.Location = New System.Drawing.Point(288, 168)
		Me._IntLoad12SwitchClose_2.Name = "_IntLoad12SwitchClose_2"
		Me._IntLoad12SwitchClose_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_2.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_2.TabIndex = 71
		Me._IntLoad12SwitchClose_2.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_2
		'
		Me._IntLoad12SwitchOpen_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_2, CType(2, Short))
		Me._IntLoad12SwitchOpen_2.Location = New System.Drawing.Point(96, 168)
		Me._IntLoad12SwitchOpen_2.Name = "_IntLoad12SwitchOpen_2"
		Me._IntLoad12SwitchOpen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_2.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_2.TabIndex = 71
		Me._IntLoad12SwitchOpen_2.Text = "Switch Open"
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.Color.Transparent
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(88, 72)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(160, 33)
		Me._Label1_2.TabIndex = 68
		Me._Label1_2.Text = "Load ID/Description"
		'
		'_I12_2
		'
		Me._I12_2.BackColor = System.Drawing.Color.Transparent
		Me._I12_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_2, CType(2, Short))
		Me._I12_2.Location = New System.Drawing.Point(352, 120)
		Me._I12_2.Name = "_I12_2"
		Me._I12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_2.Size = New System.Drawing.Size(25, 25)
		Me._I12_2.TabIndex = 55
		Me._I12_2.Text = "A"
		'
		'_IntLoad12ILimit_2
		'
		Me._IntLoad12ILimit_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_2, CType(2, Short))
		Me._IntLoad12ILimit_2.Location = New System.Drawing.Point(88, 120)
		Me._IntLoad12ILimit_2.Name = "_IntLoad12ILimit_2"
		Me._IntLoad12ILimit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_2.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_2.TabIndex = 53
		Me._IntLoad12ILimit_2.Text = "Current Limit"
		'
		'_IntLoad12Config_1
		'
		Me._IntLoad12Config_1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(192, Byte))
		Me._IntLoad12Config_1.Controls.Add(Me._LoadID12Int_1)
		Me._IntLoad12Config_1.Controls.Add(Me._Int12ILimit_1)
		Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12Close_1)
		Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12Send_1)
		Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12SwitchClose_1)
		Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12SwitchOpen_1)
		Me._IntLoad12Config_1.Controls.Add(Me._Label1_1)
		Me._IntLoad12Config_1.Controls.Add(Me._I12_1)
		Me._IntLoad12Config_1.Controls.Add(Me._IntLoad12ILimit_1)
		Me._IntLoad12Config_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_1, CType(1, Short))
		Me._IntLoad12Config_1.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_1.Name = "_IntLoad12Config_1"
		Me._IntLoad12Config_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_1.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_1.TabIndex = 27
		Me._IntLoad12Config_1.TabStop = False
		Me._IntLoad12Config_1.Text = "Internal Load 4 Configuration"
		Me._IntLoad12Config_1.Visible = False
		'
		'_LoadID12Int_1
		'
		Me._LoadID12Int_1.AcceptsReturn = True
		Me._LoadID12Int_1.AutoSize = False
		Me._LoadID12Int_1.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_1, CType(1, Short))
		Me._LoadID12Int_1.Location = New System.Drawing.Point(240, 64)
		Me._LoadID12Int_1.MaxLength = 0
		Me._LoadID12Int_1.Name = "_LoadID12Int_1"
		Me._LoadID12Int_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_1.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_1.TabIndex = 67
		Me._LoadID12Int_1.Text = "Text1"
		Me._LoadID12Int_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Int12ILimit_1
		'
		Me._Int12ILimit_1.AcceptsReturn = True
		Me._Int12ILimit_1.AutoSize = False
		Me._Int12ILimit_1.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_1, CType(1, Short))
		Me._Int12ILimit_1.Location = New System.Drawing.Point(240, 112)
		Me._Int12ILimit_1.MaxLength = 0
		Me._Int12ILimit_1.Name = "_Int12ILimit_1"
		Me._Int12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_1.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_1.TabIndex = 68
		Me._Int12ILimit_1.Text = ""
		Me._Int12ILimit_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12Close_1
		'
		Me._IntLoad12Close_1.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_1, CType(1, Short))
		Me._IntLoad12Close_1.Location = New System.Drawing.Point(288, 216)
		Me._IntLoad12Close_1.Name = "_IntLoad12Close_1"
		Me._IntLoad12Close_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_1.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_1.TabIndex = 72
		Me._IntLoad12Close_1.Text = "Close"
		'
		'_IntLoad12Send_1
		'
		Me._IntLoad12Send_1.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_1, CType(1, Short))
		Me._IntLoad12Send_1.Location = New System.Drawing.Point(96, 216)
		Me._IntLoad12Send_1.Name = "_IntLoad12Send_1"
		Me._IntLoad12Send_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_1.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_1.TabIndex = 71
		Me._IntLoad12Send_1.Text = "Send"
		'
		'_IntLoad12SwitchClose_1
		'
		Me._IntLoad12SwitchClose_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_1, CType(1, Short))
		Me._IntLoad12SwitchClose_1.Location = New System.Drawing.Point(272, 168)
		Me._IntLoad12SwitchClose_1.Name = "_IntLoad12SwitchClose_1"
		Me._IntLoad12SwitchClose_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_1.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_1.TabIndex = 70
		Me._IntLoad12SwitchClose_1.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_1
		'
		Me._IntLoad12SwitchOpen_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_1, CType(1, Short))
		Me._IntLoad12SwitchOpen_1.Location = New System.Drawing.Point(104, 168)
		Me._IntLoad12SwitchOpen_1.Name = "_IntLoad12SwitchOpen_1"
		Me._IntLoad12SwitchOpen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_1.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_1.TabIndex = 69
		Me._IntLoad12SwitchOpen_1.Text = "Switch Open"
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.Transparent
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(88, 72)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(152, 33)
		Me._Label1_1.TabIndex = 66
		Me._Label1_1.Text = "Load ID/Description"
		'
		'_I12_1
		'
		Me._I12_1.BackColor = System.Drawing.Color.Transparent
		Me._I12_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_1, CType(1, Short))
		Me._I12_1.Location = New System.Drawing.Point(352, 120)
		Me._I12_1.Name = "_I12_1"
		Me._I12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_1.Size = New System.Drawing.Size(25, 25)
		Me._I12_1.TabIndex = 52
		Me._I12_1.Text = "A"
		'
		'_IntLoad12ILimit_1
		'
		Me._IntLoad12ILimit_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_1, CType(1, Short))
		Me._IntLoad12ILimit_1.Location = New System.Drawing.Point(96, 120)
		Me._IntLoad12ILimit_1.Name = "_IntLoad12ILimit_1"
		Me._IntLoad12ILimit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_1.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_1.TabIndex = 50
		Me._IntLoad12ILimit_1.Text = "Current Limit"
		'
		'_IntLoad12Config_0
		'
		Me._IntLoad12Config_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
		Me._IntLoad12Config_0.Controls.Add(Me._LoadID12Int_0)
		Me._IntLoad12Config_0.Controls.Add(Me._Int12ILimit_0)
		Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Close_0)
		Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12Send_0)
		Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchClose_0)
		Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12SwitchOpen_0)
		Me._IntLoad12Config_0.Controls.Add(Me._Label1_0)
		Me._IntLoad12Config_0.Controls.Add(Me._I12_0)
		Me._IntLoad12Config_0.Controls.Add(Me._IntLoad12ILimit_0)
		Me._IntLoad12Config_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Config_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Config.SetIndex(Me._IntLoad12Config_0, CType(0, Short))
		Me._IntLoad12Config_0.Location = New System.Drawing.Point(64, 608)
		Me._IntLoad12Config_0.Name = "_IntLoad12Config_0"
		Me._IntLoad12Config_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Config_0.Size = New System.Drawing.Size(505, 256)
		Me._IntLoad12Config_0.TabIndex = 19
		Me._IntLoad12Config_0.TabStop = False
		Me._IntLoad12Config_0.Text = "Internal Load 3 Configuration"
		Me._IntLoad12Config_0.Visible = False
		'
		'_LoadID12Int_0
		'
		Me._LoadID12Int_0.AcceptsReturn = True
		Me._LoadID12Int_0.AutoSize = False
		Me._LoadID12Int_0.BackColor = System.Drawing.SystemColors.Window
		Me._LoadID12Int_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._LoadID12Int_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LoadID12Int_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LoadID12Int.SetIndex(Me._LoadID12Int_0, CType(0, Short))
		Me._LoadID12Int_0.Location = New System.Drawing.Point(248, 48)
		Me._LoadID12Int_0.MaxLength = 0
		Me._LoadID12Int_0.Name = "_LoadID12Int_0"
		Me._LoadID12Int_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LoadID12Int_0.Size = New System.Drawing.Size(209, 33)
		Me._LoadID12Int_0.TabIndex = 65
		Me._LoadID12Int_0.Text = "Text1"
		Me._LoadID12Int_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Int12ILimit_0
		'
		Me._Int12ILimit_0.AcceptsReturn = True
		Me._Int12ILimit_0.AutoSize = False
		Me._Int12ILimit_0.BackColor = System.Drawing.SystemColors.Window
		Me._Int12ILimit_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Int12ILimit_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Int12ILimit_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Int12ILimit.SetIndex(Me._Int12ILimit_0, CType(0, Short))
		Me._Int12ILimit_0.Location = New System.Drawing.Point(248, 96)
		Me._Int12ILimit_0.MaxLength = 0
		Me._Int12ILimit_0.Name = "_Int12ILimit_0"
		Me._Int12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Int12ILimit_0.Size = New System.Drawing.Size(89, 33)
		Me._Int12ILimit_0.TabIndex = 66
		Me._Int12ILimit_0.Text = ""
		Me._Int12ILimit_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12Close_0
		'
		Me._IntLoad12Close_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Close_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Close_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Close_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Close.SetIndex(Me._IntLoad12Close_0, CType(0, Short))
		Me._IntLoad12Close_0.Location = New System.Drawing.Point(312, 208)
		Me._IntLoad12Close_0.Name = "_IntLoad12Close_0"
		Me._IntLoad12Close_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Close_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Close_0.TabIndex = 70
		Me._IntLoad12Close_0.Text = "Close"
		'
		'_IntLoad12Send_0
		'
		Me._IntLoad12Send_0.BackColor = System.Drawing.SystemColors.Control
		Me._IntLoad12Send_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Send_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Send_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12Send.SetIndex(Me._IntLoad12Send_0, CType(0, Short))
		Me._IntLoad12Send_0.Location = New System.Drawing.Point(96, 208)
		Me._IntLoad12Send_0.Name = "_IntLoad12Send_0"
		Me._IntLoad12Send_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Send_0.Size = New System.Drawing.Size(97, 33)
		Me._IntLoad12Send_0.TabIndex = 69
		Me._IntLoad12Send_0.Text = "Send"
		'
		'_IntLoad12SwitchClose_0
		'
		Me._IntLoad12SwitchClose_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchClose_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchClose_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchClose_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchClose.SetIndex(Me._IntLoad12SwitchClose_0, CType(0, Short))
		Me._IntLoad12SwitchClose_0.Location = New System.Drawing.Point(272, 152)
		Me._IntLoad12SwitchClose_0.Name = "_IntLoad12SwitchClose_0"
		Me._IntLoad12SwitchClose_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchClose_0.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchClose_0.TabIndex = 68
		Me._IntLoad12SwitchClose_0.Text = "Switch Close"
		'
		'_IntLoad12SwitchOpen_0
		'
		Me._IntLoad12SwitchOpen_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12SwitchOpen_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12SwitchOpen_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12SwitchOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12SwitchOpen.SetIndex(Me._IntLoad12SwitchOpen_0, CType(0, Short))
		Me._IntLoad12SwitchOpen_0.Location = New System.Drawing.Point(104, 152)
		Me._IntLoad12SwitchOpen_0.Name = "_IntLoad12SwitchOpen_0"
		Me._IntLoad12SwitchOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12SwitchOpen_0.Size = New System.Drawing.Size(120, 25)
		Me._IntLoad12SwitchOpen_0.TabIndex = 67
		Me._IntLoad12SwitchOpen_0.Text = "Switch Open"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.Transparent
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(96, 56)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(152, 33)
		Me._Label1_0.TabIndex = 64
		Me._Label1_0.Text = "Load ID/Description"
		'
		'_I12_0
		'
		Me._I12_0.BackColor = System.Drawing.Color.Transparent
		Me._I12_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._I12_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._I12_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.I12.SetIndex(Me._I12_0, CType(0, Short))
		Me._I12_0.Location = New System.Drawing.Point(360, 104)
		Me._I12_0.Name = "_I12_0"
		Me._I12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._I12_0.Size = New System.Drawing.Size(25, 25)
		Me._I12_0.TabIndex = 49
		Me._I12_0.Text = "A"
		'
		'_IntLoad12ILimit_0
		'
		Me._IntLoad12ILimit_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12ILimit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12ILimit_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12ILimit_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12ILimit.SetIndex(Me._IntLoad12ILimit_0, CType(0, Short))
		Me._IntLoad12ILimit_0.Location = New System.Drawing.Point(96, 104)
		Me._IntLoad12ILimit_0.Name = "_IntLoad12ILimit_0"
		Me._IntLoad12ILimit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12ILimit_0.Size = New System.Drawing.Size(104, 33)
		Me._IntLoad12ILimit_0.TabIndex = 47
		Me._IntLoad12ILimit_0.Text = "Current Limit"
		'
		'_Load_12IntI_0
		'
		Me._Load_12IntI_0.AcceptsReturn = True
		Me._Load_12IntI_0.AutoSize = False
		Me._Load_12IntI_0.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_0.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_0, CType(0, Short))
		Me._Load_12IntI_0.Location = New System.Drawing.Point(440, 214)
		Me._Load_12IntI_0.MaxLength = 0
		Me._Load_12IntI_0.Name = "_Load_12IntI_0"
		Me._Load_12IntI_0.ReadOnly = True
		Me._Load_12IntI_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_0.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_0.TabIndex = 10
		Me._Load_12IntI_0.TabStop = False
		Me._Load_12IntI_0.Text = "N/A"
		Me._Load_12IntI_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Load_12IntI_1
		'
		Me._Load_12IntI_1.AcceptsReturn = True
		Me._Load_12IntI_1.AutoSize = False
		Me._Load_12IntI_1.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_1.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_1, CType(1, Short))
		Me._Load_12IntI_1.Location = New System.Drawing.Point(440, 270)
		Me._Load_12IntI_1.MaxLength = 0
		Me._Load_12IntI_1.Name = "_Load_12IntI_1"
		Me._Load_12IntI_1.ReadOnly = True
		Me._Load_12IntI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_1.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_1.TabIndex = 9
		Me._Load_12IntI_1.TabStop = False
		Me._Load_12IntI_1.Text = "N/A"
		Me._Load_12IntI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Load_12IntI_2
		'
		Me._Load_12IntI_2.AcceptsReturn = True
		Me._Load_12IntI_2.AutoSize = False
		Me._Load_12IntI_2.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_2.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_2, CType(2, Short))
		Me._Load_12IntI_2.Location = New System.Drawing.Point(440, 326)
		Me._Load_12IntI_2.MaxLength = 0
		Me._Load_12IntI_2.Name = "_Load_12IntI_2"
		Me._Load_12IntI_2.ReadOnly = True
		Me._Load_12IntI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_2.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_2.TabIndex = 8
		Me._Load_12IntI_2.TabStop = False
		Me._Load_12IntI_2.Text = "N/A"
		Me._Load_12IntI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Load_12IntI_3
		'
		Me._Load_12IntI_3.AcceptsReturn = True
		Me._Load_12IntI_3.AutoSize = False
		Me._Load_12IntI_3.BackColor = System.Drawing.Color.Black
		Me._Load_12IntI_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Load_12IntI_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Load_12IntI_3.ForeColor = System.Drawing.Color.Red
		Me.Load_12IntI.SetIndex(Me._Load_12IntI_3, CType(3, Short))
		Me._Load_12IntI_3.Location = New System.Drawing.Point(440, 382)
		Me._Load_12IntI_3.MaxLength = 0
		Me._Load_12IntI_3.Name = "_Load_12IntI_3"
		Me._Load_12IntI_3.ReadOnly = True
		Me._Load_12IntI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Load_12IntI_3.Size = New System.Drawing.Size(80, 24)
		Me._Load_12IntI_3.TabIndex = 7
		Me._Load_12IntI_3.TabStop = False
		Me._Load_12IntI_3.Text = "N/A"
		Me._Load_12IntI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_IntLoad12_0
		'
		Me._IntLoad12_0.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
		Me._IntLoad12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_0.Controls.Add(Me._LabelIntLoad12_0)
		Me._IntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_0, CType(0, Short))
		Me._IntLoad12_0.Location = New System.Drawing.Point(744, 206)
		Me._IntLoad12_0.Name = "_IntLoad12_0"
		Me._IntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_0.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_0.TabIndex = 6
		Me._IntLoad12_0.Text = "Load 7"
		'
		'_LabelIntLoad12_0
		'
		Me._LabelIntLoad12_0.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(255, Byte))
		Me._LabelIntLoad12_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_0, CType(0, Short))
		Me._LabelIntLoad12_0.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_0.Name = "_LabelIntLoad12_0"
		Me._LabelIntLoad12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_0.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_0.TabIndex = 59
		Me._LabelIntLoad12_0.Text = "Load 3"
		Me._LabelIntLoad12_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_IntLoad12_1
		'
		Me._IntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(128, Byte), CType(128, Byte))
		Me._IntLoad12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_1.Controls.Add(Me._LabelIntLoad12_1)
		Me._IntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_1, CType(1, Short))
		Me._IntLoad12_1.Location = New System.Drawing.Point(744, 262)
		Me._IntLoad12_1.Name = "_IntLoad12_1"
		Me._IntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_1.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_1.TabIndex = 5
		Me._IntLoad12_1.Text = "Load 8"
		'
		'_LabelIntLoad12_1
		'
		Me._LabelIntLoad12_1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(192, Byte))
		Me._LabelIntLoad12_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_1, CType(1, Short))
		Me._LabelIntLoad12_1.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_1.Name = "_LabelIntLoad12_1"
		Me._LabelIntLoad12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_1.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_1.TabIndex = 60
		Me._LabelIntLoad12_1.Text = "Load 4"
		Me._LabelIntLoad12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_IntLoad12_2
		'
		Me._IntLoad12_2.BackColor = System.Drawing.Color.Yellow
		Me._IntLoad12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_2.Controls.Add(Me._LabelIntLoad12_2)
		Me._IntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_2, CType(2, Short))
		Me._IntLoad12_2.Location = New System.Drawing.Point(744, 318)
		Me._IntLoad12_2.Name = "_IntLoad12_2"
		Me._IntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_2.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_2.TabIndex = 4
		Me._IntLoad12_2.Text = "Load 9"
		'
		'_LabelIntLoad12_2
		'
		Me._LabelIntLoad12_2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me._LabelIntLoad12_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_2, CType(2, Short))
		Me._LabelIntLoad12_2.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_2.Name = "_LabelIntLoad12_2"
		Me._LabelIntLoad12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_2.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_2.TabIndex = 61
		Me._LabelIntLoad12_2.Text = "Load 5"
		Me._LabelIntLoad12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_IntLoad12_3
		'
		Me._IntLoad12_3.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(192, Byte), CType(192, Byte))
		Me._IntLoad12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._IntLoad12_3.Controls.Add(Me._LabelIntLoad12_3)
		Me._IntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me._IntLoad12_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntLoad12.SetIndex(Me._IntLoad12_3, CType(3, Short))
		Me._IntLoad12_3.Location = New System.Drawing.Point(744, 374)
		Me._IntLoad12_3.Name = "_IntLoad12_3"
		Me._IntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12_3.Size = New System.Drawing.Size(256, 40)
		Me._IntLoad12_3.TabIndex = 3
		Me._IntLoad12_3.Text = "Load 10"
		'
		'_LabelIntLoad12_3
		'
		Me._LabelIntLoad12_3.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
		Me._LabelIntLoad12_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._LabelIntLoad12_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me._LabelIntLoad12_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me._LabelIntLoad12_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LabelIntLoad12_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelIntLoad12.SetIndex(Me._LabelIntLoad12_3, CType(3, Short))
		Me._LabelIntLoad12_3.Location = New System.Drawing.Point(8, 8)
		Me._LabelIntLoad12_3.Name = "_LabelIntLoad12_3"
		Me._LabelIntLoad12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LabelIntLoad12_3.Size = New System.Drawing.Size(240, 24)
		Me._LabelIntLoad12_3.TabIndex = 62
		Me._LabelIntLoad12_3.Text = "Load 6"
		Me._LabelIntLoad12_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'V_12Int
		'
		Me.V_12Int.AcceptsReturn = True
		Me.V_12Int.AutoSize = False
		Me.V_12Int.BackColor = System.Drawing.Color.Black
		Me.V_12Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.V_12Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.V_12Int.ForeColor = System.Drawing.Color.Red
		Me.V_12Int.Location = New System.Drawing.Point(152, 176)
		Me.V_12Int.MaxLength = 0
		Me.V_12Int.Name = "V_12Int"
		Me.V_12Int.ReadOnly = True
		Me.V_12Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.V_12Int.Size = New System.Drawing.Size(80, 24)
		Me.V_12Int.TabIndex = 2
		Me.V_12Int.TabStop = False
		Me.V_12Int.Text = "N/A"
		Me.V_12Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'I_12Int
		'
		Me.I_12Int.AcceptsReturn = True
		Me.I_12Int.AutoSize = False
		Me.I_12Int.BackColor = System.Drawing.Color.Black
		Me.I_12Int.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.I_12Int.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.I_12Int.ForeColor = System.Drawing.Color.Red
		Me.I_12Int.Location = New System.Drawing.Point(256, 214)
		Me.I_12Int.MaxLength = 0
		Me.I_12Int.Name = "I_12Int"
		Me.I_12Int.ReadOnly = True
		Me.I_12Int.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.I_12Int.Size = New System.Drawing.Size(80, 24)
		Me.I_12Int.TabIndex = 1
		Me.I_12Int.TabStop = False
		Me.I_12Int.Text = "N/A"
		Me.I_12Int.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'IntConverterB
		'
		Me.IntConverterB.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))
		Me.IntConverterB.Controls.Add(Me.Shape1)
		Me.IntConverterB.Cursor = System.Windows.Forms.Cursors.Default
		Me.IntConverterB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IntConverterB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.IntConverterB.Location = New System.Drawing.Point(48, 192)
		Me.IntConverterB.Name = "IntConverterB"
		Me.IntConverterB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IntConverterB.Size = New System.Drawing.Size(73, 65)
		Me.IntConverterB.TabIndex = 0
		'
		'Shape1
		'
		Me.Shape1.BackColor = System.Drawing.Color.Transparent
		Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape1.Location = New System.Drawing.Point(16, 16)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(41, 33)
		Me.Shape1.TabIndex = 0
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Black
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Red
		Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.Location = New System.Drawing.Point(8, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(304, 56)
		Me.Label2.TabIndex = 123
		Me.Label2.Text = "12V Internal Loads"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_IntLoad12Switch_6
		'
		Me._IntLoad12Switch_6.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_6.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_6, CType(6, Short))
		Me._IntLoad12Switch_6.Location = New System.Drawing.Point(544, 520)
		Me._IntLoad12Switch_6.Name = "_IntLoad12Switch_6"
		Me._IntLoad12Switch_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_6.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_6.TabIndex = 83
		Me._IntLoad12Switch_6.Text = "Load 9  12V Switch"
		'
		'_IntLoad12Switch_5
		'
		Me._IntLoad12Switch_5.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_5.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_5, CType(5, Short))
		Me._IntLoad12Switch_5.Location = New System.Drawing.Point(544, 464)
		Me._IntLoad12Switch_5.Name = "_IntLoad12Switch_5"
		Me._IntLoad12Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_5.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_5.TabIndex = 82
		Me._IntLoad12Switch_5.Text = "Load 8  12V Switch"
		'
		'_IntLoad12Switch_4
		'
		Me._IntLoad12Switch_4.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_4.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_4, CType(4, Short))
		Me._IntLoad12Switch_4.Location = New System.Drawing.Point(544, 408)
		Me._IntLoad12Switch_4.Name = "_IntLoad12Switch_4"
		Me._IntLoad12Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_4.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_4.TabIndex = 81
		Me._IntLoad12Switch_4.Text = "Load 7  12V Switch"
		'
		'_Line20_3
		'
		Me._Line20_3.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_3, CType(3, Short))
		Me._Line20_3.Location = New System.Drawing.Point(640, 560)
		Me._Line20_3.Name = "_Line20_3"
		Me._Line20_3.Size = New System.Drawing.Size(104, 3)
		Me._Line20_3.TabIndex = 124
		'
		'_Line14_3
		'
		Me._Line14_3.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_3, CType(3, Short))
		Me._Line14_3.Location = New System.Drawing.Point(392, 560)
		Me._Line14_3.Name = "_Line14_3"
		Me._Line14_3.Size = New System.Drawing.Size(48, 3)
		Me._Line14_3.TabIndex = 125
		'
		'_Line7_3
		'
		Me._Line7_3.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_3, CType(3, Short))
		Me._Line7_3.Location = New System.Drawing.Point(520, 560)
		Me._Line7_3.Name = "_Line7_3"
		Me._Line7_3.Size = New System.Drawing.Size(104, 3)
		Me._Line7_3.TabIndex = 126
		'
		'_Switch12_6
		'
		Me._Switch12_6.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_6, CType(6, Short))
		Me._Switch12_6.Location = New System.Drawing.Point(624, 552)
		Me._Switch12_6.Name = "_Switch12_6"
		Me._Switch12_6.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_6.TabIndex = 127
		'
		'_Line20_2
		'
		Me._Line20_2.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_2, CType(2, Short))
		Me._Line20_2.Location = New System.Drawing.Point(640, 504)
		Me._Line20_2.Name = "_Line20_2"
		Me._Line20_2.Size = New System.Drawing.Size(104, 3)
		Me._Line20_2.TabIndex = 128
		'
		'_Line14_2
		'
		Me._Line14_2.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_2, CType(2, Short))
		Me._Line14_2.Location = New System.Drawing.Point(392, 504)
		Me._Line14_2.Name = "_Line14_2"
		Me._Line14_2.Size = New System.Drawing.Size(48, 3)
		Me._Line14_2.TabIndex = 129
		'
		'_Line7_2
		'
		Me._Line7_2.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
		Me._Line7_2.Location = New System.Drawing.Point(520, 504)
		Me._Line7_2.Name = "_Line7_2"
		Me._Line7_2.Size = New System.Drawing.Size(104, 3)
		Me._Line7_2.TabIndex = 130
		'
		'_Switch12_5
		'
		Me._Switch12_5.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_5, CType(5, Short))
		Me._Switch12_5.Location = New System.Drawing.Point(624, 496)
		Me._Switch12_5.Name = "_Switch12_5"
		Me._Switch12_5.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_5.TabIndex = 131
		'
		'_Line20_1
		'
		Me._Line20_1.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_1, CType(1, Short))
		Me._Line20_1.Location = New System.Drawing.Point(640, 448)
		Me._Line20_1.Name = "_Line20_1"
		Me._Line20_1.Size = New System.Drawing.Size(104, 3)
		Me._Line20_1.TabIndex = 132
		'
		'_Line14_1
		'
		Me._Line14_1.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_1, CType(1, Short))
		Me._Line14_1.Location = New System.Drawing.Point(392, 448)
		Me._Line14_1.Name = "_Line14_1"
		Me._Line14_1.Size = New System.Drawing.Size(48, 3)
		Me._Line14_1.TabIndex = 133
		'
		'_Line7_1
		'
		Me._Line7_1.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_1, CType(1, Short))
		Me._Line7_1.Location = New System.Drawing.Point(520, 448)
		Me._Line7_1.Name = "_Line7_1"
		Me._Line7_1.Size = New System.Drawing.Size(104, 3)
		Me._Line7_1.TabIndex = 134
		'
		'_Switch12_4
		'
		Me._Switch12_4.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_4, CType(4, Short))
		Me._Switch12_4.Location = New System.Drawing.Point(624, 440)
		Me._Switch12_4.Name = "_Switch12_4"
		Me._Switch12_4.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_4.TabIndex = 135
		'
		'ConE
		'
		Me.ConE.BackColor = System.Drawing.Color.Transparent
		Me.ConE.Cursor = System.Windows.Forms.Cursors.Default
		Me.ConE.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ConE.ForeColor = System.Drawing.Color.White
		Me.ConE.Location = New System.Drawing.Point(8, 272)
		Me.ConE.Name = "ConE"
		Me.ConE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ConE.Size = New System.Drawing.Size(296, 24)
		Me.ConE.TabIndex = 63
		Me.ConE.Text = "400V-12V Converter (Internal)"
		'
		'_Switch12_3
		'
		Me._Switch12_3.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_3, CType(3, Short))
		Me._Switch12_3.Location = New System.Drawing.Point(624, 384)
		Me._Switch12_3.Name = "_Switch12_3"
		Me._Switch12_3.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_3.TabIndex = 136
		'
		'_Switch12_2
		'
		Me._Switch12_2.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_2, CType(2, Short))
		Me._Switch12_2.Location = New System.Drawing.Point(624, 328)
		Me._Switch12_2.Name = "_Switch12_2"
		Me._Switch12_2.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_2.TabIndex = 137
		'
		'_Switch12_1
		'
		Me._Switch12_1.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_1, CType(1, Short))
		Me._Switch12_1.Location = New System.Drawing.Point(624, 272)
		Me._Switch12_1.Name = "_Switch12_1"
		Me._Switch12_1.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_1.TabIndex = 138
		'
		'_Switch12_0
		'
		Me._Switch12_0.BackColor = System.Drawing.Color.LightGray
		Me._Switch12_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Switch12_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Switch12.SetIndex(Me._Switch12_0, CType(0, Short))
		Me._Switch12_0.Location = New System.Drawing.Point(624, 216)
		Me._Switch12_0.Name = "_Switch12_0"
		Me._Switch12_0.Size = New System.Drawing.Size(17, 17)
		Me._Switch12_0.TabIndex = 139
		'
		'_IntLoad12Switch_3
		'
		Me._IntLoad12Switch_3.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_3.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_3, CType(3, Short))
		Me._IntLoad12Switch_3.Location = New System.Drawing.Point(544, 352)
		Me._IntLoad12Switch_3.Name = "_IntLoad12Switch_3"
		Me._IntLoad12Switch_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_3.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_3.TabIndex = 46
		Me._IntLoad12Switch_3.Text = "Load 6  12V Switch"
		'
		'_IntLoad12Switch_2
		'
		Me._IntLoad12Switch_2.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_2.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_2, CType(2, Short))
		Me._IntLoad12Switch_2.Location = New System.Drawing.Point(544, 296)
		Me._IntLoad12Switch_2.Name = "_IntLoad12Switch_2"
		Me._IntLoad12Switch_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_2.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_2.TabIndex = 45
		Me._IntLoad12Switch_2.Text = "Load 5  12V Switch"
		'
		'_IntLoad12Switch_1
		'
		Me._IntLoad12Switch_1.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_1.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_1, CType(1, Short))
		Me._IntLoad12Switch_1.Location = New System.Drawing.Point(544, 240)
		Me._IntLoad12Switch_1.Name = "_IntLoad12Switch_1"
		Me._IntLoad12Switch_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_1.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_1.TabIndex = 44
		Me._IntLoad12Switch_1.Text = "Load 4  12V Switch"
		'
		'_IntLoad12Switch_0
		'
		Me._IntLoad12Switch_0.BackColor = System.Drawing.Color.Transparent
		Me._IntLoad12Switch_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._IntLoad12Switch_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._IntLoad12Switch_0.ForeColor = System.Drawing.Color.Red
		Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_0, CType(0, Short))
		Me._IntLoad12Switch_0.Location = New System.Drawing.Point(544, 184)
		Me._IntLoad12Switch_0.Name = "_IntLoad12Switch_0"
		Me._IntLoad12Switch_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._IntLoad12Switch_0.Size = New System.Drawing.Size(184, 24)
		Me._IntLoad12Switch_0.TabIndex = 43
		Me._IntLoad12Switch_0.Text = "Load 3  12V Switch"
		'
		'Line4
		'
		Me.Line4.BackColor = System.Drawing.Color.Red
		Me.Line4.Location = New System.Drawing.Point(520, 224)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(104, 3)
		Me.Line4.TabIndex = 140
		'
		'Line5
		'
		Me.Line5.BackColor = System.Drawing.Color.Red
		Me.Line5.Location = New System.Drawing.Point(520, 280)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(104, 3)
		Me.Line5.TabIndex = 141
		'
		'Line6
		'
		Me.Line6.BackColor = System.Drawing.Color.Red
		Me.Line6.Location = New System.Drawing.Point(520, 336)
		Me.Line6.Name = "Line6"
		Me.Line6.Size = New System.Drawing.Size(104, 3)
		Me.Line6.TabIndex = 142
		'
		'_Line7_0
		'
		Me._Line7_0.BackColor = System.Drawing.Color.Red
		Me.Line7.SetIndex(Me._Line7_0, CType(0, Short))
		Me._Line7_0.Location = New System.Drawing.Point(520, 392)
		Me._Line7_0.Name = "_Line7_0"
		Me._Line7_0.Size = New System.Drawing.Size(104, 3)
		Me._Line7_0.TabIndex = 143
		'
		'Line10
		'
		Me.Line10.BackColor = System.Drawing.Color.Red
		Me.Line10.Location = New System.Drawing.Point(392, 224)
		Me.Line10.Name = "Line10"
		Me.Line10.Size = New System.Drawing.Size(3, 336)
		Me.Line10.TabIndex = 144
		'
		'Line11
		'
		Me.Line11.BackColor = System.Drawing.Color.Red
		Me.Line11.Location = New System.Drawing.Point(392, 280)
		Me.Line11.Name = "Line11"
		Me.Line11.Size = New System.Drawing.Size(48, 3)
		Me.Line11.TabIndex = 145
		'
		'Line12
		'
		Me.Line12.BackColor = System.Drawing.Color.Red
		Me.Line12.Location = New System.Drawing.Point(392, 336)
		Me.Line12.Name = "Line12"
		Me.Line12.Size = New System.Drawing.Size(48, 3)
		Me.Line12.TabIndex = 146
		'
		'_Line14_0
		'
		Me._Line14_0.BackColor = System.Drawing.Color.Red
		Me.Line14.SetIndex(Me._Line14_0, CType(0, Short))
		Me._Line14_0.Location = New System.Drawing.Point(392, 392)
		Me._Line14_0.Name = "_Line14_0"
		Me._Line14_0.Size = New System.Drawing.Size(48, 1)
		Me._Line14_0.TabIndex = 147
		'
		'Line17
		'
		Me.Line17.BackColor = System.Drawing.Color.Red
		Me.Line17.Location = New System.Drawing.Point(640, 224)
		Me.Line17.Name = "Line17"
		Me.Line17.Size = New System.Drawing.Size(104, 3)
		Me.Line17.TabIndex = 148
		'
		'Line18
		'
		Me.Line18.BackColor = System.Drawing.Color.Red
		Me.Line18.Location = New System.Drawing.Point(640, 280)
		Me.Line18.Name = "Line18"
		Me.Line18.Size = New System.Drawing.Size(104, 3)
		Me.Line18.TabIndex = 149
		'
		'Line19
		'
		Me.Line19.BackColor = System.Drawing.Color.Red
		Me.Line19.Location = New System.Drawing.Point(640, 336)
		Me.Line19.Name = "Line19"
		Me.Line19.Size = New System.Drawing.Size(104, 3)
		Me.Line19.TabIndex = 150
		'
		'_Line20_0
		'
		Me._Line20_0.BackColor = System.Drawing.Color.Red
		Me.Line20.SetIndex(Me._Line20_0, CType(0, Short))
		Me._Line20_0.Location = New System.Drawing.Point(640, 392)
		Me._Line20_0.Name = "_Line20_0"
		Me._Line20_0.Size = New System.Drawing.Size(104, 3)
		Me._Line20_0.TabIndex = 151
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.Color.Red
		Me.Line1.Location = New System.Drawing.Point(120, 224)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(136, 3)
		Me.Line1.TabIndex = 152
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.Color.Red
		Me.Line2.Location = New System.Drawing.Point(191, 200)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(3, 24)
		Me.Line2.TabIndex = 153
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.Color.Red
		Me.Line3.Location = New System.Drawing.Point(336, 224)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(104, 3)
		Me.Line3.TabIndex = 154
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDefault})
		'
		'mnuDefault
		'
		Me.mnuDefault.Index = 0
		Me.mnuDefault.Text = "Restore all 12V Internal Loads to Default"
		'
		'Int12VBusPower
		'
		Me.Int12VBusPower.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Int12VBusPower.ForeColor = System.Drawing.Color.Red
		Me.Int12VBusPower.Location = New System.Drawing.Point(208, 8)
		Me.Int12VBusPower.Name = "Int12VBusPower"
		Me.Int12VBusPower.Size = New System.Drawing.Size(104, 24)
		Me.Int12VBusPower.TabIndex = 590
		Me.Int12VBusPower.Text = "Power"
		Me.Int12VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.Red
		Me.Label15.Location = New System.Drawing.Point(32, 8)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(176, 24)
		Me.Label15.TabIndex = 589
		Me.Label15.Text = "12V Bus Power:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'DateTime
		'
		Me.DateTime.BackColor = System.Drawing.Color.Transparent
		Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTime.ForeColor = System.Drawing.Color.Yellow
		Me.DateTime.Location = New System.Drawing.Point(784, 16)
		Me.DateTime.Name = "DateTime"
		Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DateTime.Size = New System.Drawing.Size(464, 33)
		Me.DateTime.TabIndex = 591
		Me.DateTime.Text = "Date"
		Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label21.Location = New System.Drawing.Point(776, 8)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(480, 48)
		Me.Label21.TabIndex = 598
		'
		'GotIntLoadDataDisplay
		'
		Me.GotIntLoadDataDisplay.AutoSize = True
		Me.GotIntLoadDataDisplay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.GotIntLoadDataDisplay.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GotIntLoadDataDisplay.ForeColor = System.Drawing.Color.Red
		Me.GotIntLoadDataDisplay.Location = New System.Drawing.Point(8, 8)
		Me.GotIntLoadDataDisplay.Name = "GotIntLoadDataDisplay"
		Me.GotIntLoadDataDisplay.Size = New System.Drawing.Size(279, 38)
		Me.GotIntLoadDataDisplay.TabIndex = 600
		Me.GotIntLoadDataDisplay.Text = "Internal Load Status"
		Me.GotIntLoadDataDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.Label15)
		Me.Panel2.Controls.Add(Me.Int12VBusPower)
		Me.Panel2.Location = New System.Drawing.Point(272, 128)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(328, 40)
		Me.Panel2.TabIndex = 610
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.Red
		Me.Label23.ForeColor = System.Drawing.Color.Red
		Me.Label23.Location = New System.Drawing.Point(264, 120)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(344, 56)
		Me.Label23.TabIndex = 609
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label38)
		Me.GroupBox1.Controls.Add(Me.Label37)
		Me.GroupBox1.Controls.Add(Me.Label27)
		Me.GroupBox1.Controls.Add(Me.Label28)
		Me.GroupBox1.Controls.Add(Me.Label24)
		Me.GroupBox1.Controls.Add(Me.Label26)
		Me.GroupBox1.Controls.Add(Me.Label16)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.GroupBox1.Location = New System.Drawing.Point(640, 616)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(352, 136)
		Me.GroupBox1.TabIndex = 613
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
		Me.Label38.Location = New System.Drawing.Point(96, 32)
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
		Me.Label37.Location = New System.Drawing.Point(24, 40)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(48, 3)
		Me.Label37.TabIndex = 582
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.Color.Transparent
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.Yellow
		Me.Label27.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label27.Location = New System.Drawing.Point(96, 104)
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
		Me.Label28.Location = New System.Drawing.Point(40, 104)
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
		Me.Label24.Location = New System.Drawing.Point(96, 80)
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
		Me.Label26.Location = New System.Drawing.Point(40, 80)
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
		Me.Label16.Location = New System.Drawing.Point(96, 56)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(144, 16)
		Me.Label16.TabIndex = 478
		Me.Label16.Text = "Switch Open"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Red
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label3.Location = New System.Drawing.Point(40, 56)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(17, 17)
		Me.Label3.TabIndex = 477
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.White
		Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.Location = New System.Drawing.Point(632, 608)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(368, 152)
		Me.Label19.TabIndex = 614
		'
		'PMACS12Vintload
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(1272, 977)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Panel2)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.GotIntLoadDataDisplay)
		Me.Controls.Add(Me._Load_12IntI_6)
		Me.Controls.Add(Me._Load_12IntI_5)
		Me.Controls.Add(Me._Load_12IntI_4)
		Me.Controls.Add(Me._Load_12IntI_0)
		Me.Controls.Add(Me._Load_12IntI_1)
		Me.Controls.Add(Me._Load_12IntI_2)
		Me.Controls.Add(Me._Load_12IntI_3)
		Me.Controls.Add(Me.V_12Int)
		Me.Controls.Add(Me.I_12Int)
		Me.Controls.Add(Me.DateTime)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me._IntLoad12_6)
		Me.Controls.Add(Me._IntLoad12_5)
		Me.Controls.Add(Me._IntLoad12_4)
		Me.Controls.Add(Me._IntLoad12_0)
		Me.Controls.Add(Me._IntLoad12_1)
		Me.Controls.Add(Me._IntLoad12_2)
		Me.Controls.Add(Me._IntLoad12_3)
		Me.Controls.Add(Me.IntConverterB)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me._IntLoad12Switch_6)
		Me.Controls.Add(Me._IntLoad12Switch_5)
		Me.Controls.Add(Me._IntLoad12Switch_4)
		Me.Controls.Add(Me._Line20_3)
		Me.Controls.Add(Me._Line14_3)
		Me.Controls.Add(Me._Line7_3)
		Me.Controls.Add(Me._Switch12_6)
		Me.Controls.Add(Me._Line20_2)
		Me.Controls.Add(Me._Line14_2)
		Me.Controls.Add(Me._Line7_2)
		Me.Controls.Add(Me._Switch12_5)
		Me.Controls.Add(Me._Line20_1)
		Me.Controls.Add(Me._Line14_1)
		Me.Controls.Add(Me._Line7_1)
		Me.Controls.Add(Me._Switch12_4)
		Me.Controls.Add(Me.ConE)
		Me.Controls.Add(Me._Switch12_3)
		Me.Controls.Add(Me._Switch12_2)
		Me.Controls.Add(Me._Switch12_1)
		Me.Controls.Add(Me._Switch12_0)
		Me.Controls.Add(Me._IntLoad12Switch_3)
		Me.Controls.Add(Me._IntLoad12Switch_2)
		Me.Controls.Add(Me._IntLoad12Switch_1)
		Me.Controls.Add(Me._IntLoad12Switch_0)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Line6)
		Me.Controls.Add(Me._Line7_0)
		Me.Controls.Add(Me.Line10)
		Me.Controls.Add(Me.Line11)
		Me.Controls.Add(Me.Line12)
		Me.Controls.Add(Me._Line14_0)
		Me.Controls.Add(Me.Line17)
		Me.Controls.Add(Me.Line18)
		Me.Controls.Add(Me.Line19)
		Me.Controls.Add(Me._Line20_0)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line3)
		Me.Controls.Add(Me._IntLoad12Config_6)
		Me.Controls.Add(Me._IntLoad12Config_4)
		Me.Controls.Add(Me._IntLoad12Config_3)
		Me.Controls.Add(Me._IntLoad12Config_2)
		Me.Controls.Add(Me._IntLoad12Config_1)
		Me.Controls.Add(Me._IntLoad12Config_5)
		Me.Controls.Add(Me._IntLoad12Config_0)
		Me.Controls.Add(Me.Label19)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.Color.Thistle
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Menu = Me.MainMenu1
		Me.Name = "PMACS12Vintload"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "PMACS 12V Internal Loads"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._IntLoad12Config_6.ResumeLayout(False)
		Me._IntLoad12Config_5.ResumeLayout(False)
		Me._IntLoad12Config_4.ResumeLayout(False)
		Me._IntLoad12_6.ResumeLayout(False)
		Me._IntLoad12_5.ResumeLayout(False)
		Me._IntLoad12_4.ResumeLayout(False)
		Me._IntLoad12Config_3.ResumeLayout(False)
		Me._IntLoad12Config_2.ResumeLayout(False)
		Me._IntLoad12Config_1.ResumeLayout(False)
		Me._IntLoad12Config_0.ResumeLayout(False)
		Me._IntLoad12_0.ResumeLayout(False)
		Me._IntLoad12_1.ResumeLayout(False)
		Me._IntLoad12_2.ResumeLayout(False)
		Me._IntLoad12_3.ResumeLayout(False)
		Me.IntConverterB.ResumeLayout(False)
		CType(Me.I12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Int12V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.IntLoad12V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Switch12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.V48, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
