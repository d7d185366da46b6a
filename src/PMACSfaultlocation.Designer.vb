Partial Class PMACSfaultlocation
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.FLRun = New System.Windows.Forms.Button
		Me.FLStop = New System.Windows.Forms.Button
		Me.ShoreI = New System.Windows.Forms.TextBox
		Me.ShoreV = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.FLOutput = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.FaultLocationStatus = New System.Windows.Forms.Label
		Me.DateTime = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		Me.FLRun.BackColor = System.Drawing.Color.Silver
		Me.FLRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FLRun.ForeColor = System.Drawing.Color.Black
		Me.FLRun.Location = New System.Drawing.Point(352, 472)
		Me.FLRun.Name = "FLRun"
		Me.FLRun.Size = New System.Drawing.Size(208, 72)
		Me.FLRun.TabIndex = 0
		Me.FLRun.Text = "Start Fault Location Process"
		Me.FLStop.BackColor = System.Drawing.Color.Silver
		Me.FLStop.Enabled = False
		Me.FLStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FLStop.Location = New System.Drawing.Point(672, 472)
		Me.FLStop.Name = "FLStop"
		Me.FLStop.Size = New System.Drawing.Size(208, 72)
		Me.FLStop.TabIndex = 1
		Me.FLStop.Text = "Stop Fault Location Process"
		Me.ShoreI.AcceptsReturn = True
		Me.ShoreI.AutoSize = False
		Me.ShoreI.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreI.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ShoreI.Location = New System.Drawing.Point(880, 208)
		Me.ShoreI.MaxLength = 0
		Me.ShoreI.Name = "ShoreI"
		Me.ShoreI.ReadOnly = True
		Me.ShoreI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreI.Size = New System.Drawing.Size(120, 24)
		Me.ShoreI.TabIndex = 7
		Me.ShoreI.Text = "N/A"
		Me.ShoreI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ShoreV.AcceptsReturn = True
		Me.ShoreV.AutoSize = False
		Me.ShoreV.BackColor = System.Drawing.SystemColors.Window
		Me.ShoreV.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ShoreV.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ShoreV.ForeColor = System.Drawing.Color.Black
		Me.ShoreV.Location = New System.Drawing.Point(440, 208)
		Me.ShoreV.MaxLength = 0
		Me.ShoreV.Name = "ShoreV"
		Me.ShoreV.ReadOnly = True
		Me.ShoreV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShoreV.Size = New System.Drawing.Size(120, 24)
		Me.ShoreV.TabIndex = 6
		Me.ShoreV.Text = "N/A"
		Me.ShoreV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Yellow
		Me.Label2.Location = New System.Drawing.Point(672, 200)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(200, 48)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Shore Station Current (Measured)"
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Yellow
		Me.Label1.Location = New System.Drawing.Point(232, 200)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(200, 48)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Shore Station Voltage (Measured)"
		Me.FLOutput.AcceptsReturn = True
		Me.FLOutput.AutoSize = False
		Me.FLOutput.BackColor = System.Drawing.SystemColors.Window
		Me.FLOutput.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FLOutput.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FLOutput.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FLOutput.Location = New System.Drawing.Point(672, 296)
		Me.FLOutput.MaxLength = 0
		Me.FLOutput.Name = "FLOutput"
		Me.FLOutput.ReadOnly = True
		Me.FLOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FLOutput.Size = New System.Drawing.Size(120, 24)
		Me.FLOutput.TabIndex = 9
		Me.FLOutput.Text = "N/A"
		Me.FLOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Yellow
		Me.Label3.Location = New System.Drawing.Point(424, 296)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(232, 24)
		Me.Label3.TabIndex = 8
		Me.Label3.Text = "Estimated Fault Location"
		Me.Panel1.BackColor = System.Drawing.Color.Silver
		Me.Panel1.Controls.Add(Me.FaultLocationStatus)
		Me.Panel1.Location = New System.Drawing.Point(336, 72)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(568, 56)
		Me.Panel1.TabIndex = 10
		Me.FaultLocationStatus.BackColor = System.Drawing.Color.Black
		Me.FaultLocationStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FaultLocationStatus.ForeColor = System.Drawing.Color.White
		Me.FaultLocationStatus.Location = New System.Drawing.Point(8, 8)
		Me.FaultLocationStatus.Name = "FaultLocationStatus"
		Me.FaultLocationStatus.Size = New System.Drawing.Size(552, 40)
		Me.FaultLocationStatus.TabIndex = 0
		Me.FaultLocationStatus.Text = "Fault Location"
		Me.FaultLocationStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.DateTime.BackColor = System.Drawing.Color.Transparent
		Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
		Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DateTime.ForeColor = System.Drawing.Color.Yellow
		Me.DateTime.Location = New System.Drawing.Point(792, 16)
		Me.DateTime.Name = "DateTime"
		Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DateTime.Size = New System.Drawing.Size(464, 33)
		Me.DateTime.TabIndex = 599
		Me.DateTime.Text = "Date"
		Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label21.Location = New System.Drawing.Point(784, 8)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(480, 48)
		Me.Label21.TabIndex = 600
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.Black
		Me.ClientSize = New System.Drawing.Size(1272, 990)
		Me.Controls.Add(Me.DateTime)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.FLOutput)
		Me.Controls.Add(Me.ShoreI)
		Me.Controls.Add(Me.ShoreV)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.FLStop)
		Me.Controls.Add(Me.FLRun)
		Me.Name = "PMACSfaultlocation"
		Me.Text = "PMACS Fault Location"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents FLRun As System.Windows.Forms.Button
	Friend WithEvents FLStop As System.Windows.Forms.Button
	Public WithEvents ShoreI As System.Windows.Forms.TextBox
	Public WithEvents ShoreV As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents FLOutput As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FaultLocationStatus As System.Windows.Forms.Label
    Public WithEvents DateTime As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
