<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Speed
	Inherits System.Windows.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.txt_Miles_hour = New System.Windows.Forms.TextBox
		Me.txt_Kilo_hour = New System.Windows.Forms.TextBox
		Me.txt_foot_second = New System.Windows.Forms.TextBox
		Me.txt_meters_second = New System.Windows.Forms.TextBox
		Me.txt_Knot = New System.Windows.Forms.TextBox
		Me.txt_light = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(44, 21)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(81, 17)
		Me.Label11.TabIndex = 78
		Me.Label11.Text = "Miles per hour:"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(132, 61)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(105, 17)
		Me.Label12.TabIndex = 80
		Me.Label12.Text = "Kilometers per hour:"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(36, 101)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(89, 17)
		Me.Label13.TabIndex = 82
		Me.Label13.Text = "Foot per second:"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(148, 149)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(97, 17)
		Me.Label14.TabIndex = 84
		Me.Label14.Text = "Meters per second:"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(92, 189)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(33, 17)
		Me.Label15.TabIndex = 86
		Me.Label15.Text = "Knot:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(212, 229)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(33, 17)
		Me.Label16.TabIndex = 88
		Me.Label16.Text = "Light:"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txt_Miles_hour
		'
		Me.txt_Miles_hour.AcceptsReturn = True
		Me.txt_Miles_hour.BackColor = System.Drawing.SystemColors.Window
		Me.txt_Miles_hour.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_Miles_hour.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_Miles_hour.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_Miles_hour.Location = New System.Drawing.Point(132, 21)
		Me.txt_Miles_hour.MaxLength = 0
		Me.txt_Miles_hour.Name = "txt_Miles_hour"
		Me.txt_Miles_hour.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_Miles_hour.Size = New System.Drawing.Size(137, 20)
		Me.txt_Miles_hour.TabIndex = 79
		'
		'txt_Kilo_hour
		'
		Me.txt_Kilo_hour.AcceptsReturn = True
		Me.txt_Kilo_hour.BackColor = System.Drawing.SystemColors.Window
		Me.txt_Kilo_hour.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_Kilo_hour.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_Kilo_hour.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_Kilo_hour.Location = New System.Drawing.Point(244, 61)
		Me.txt_Kilo_hour.MaxLength = 0
		Me.txt_Kilo_hour.Name = "txt_Kilo_hour"
		Me.txt_Kilo_hour.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_Kilo_hour.Size = New System.Drawing.Size(137, 20)
		Me.txt_Kilo_hour.TabIndex = 81
		'
		'txt_foot_second
		'
		Me.txt_foot_second.AcceptsReturn = True
		Me.txt_foot_second.BackColor = System.Drawing.SystemColors.Window
		Me.txt_foot_second.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_foot_second.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_foot_second.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_foot_second.Location = New System.Drawing.Point(132, 101)
		Me.txt_foot_second.MaxLength = 0
		Me.txt_foot_second.Name = "txt_foot_second"
		Me.txt_foot_second.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_foot_second.Size = New System.Drawing.Size(137, 20)
		Me.txt_foot_second.TabIndex = 83
		'
		'txt_meters_second
		'
		Me.txt_meters_second.AcceptsReturn = True
		Me.txt_meters_second.BackColor = System.Drawing.SystemColors.Window
		Me.txt_meters_second.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_meters_second.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_meters_second.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_meters_second.Location = New System.Drawing.Point(252, 149)
		Me.txt_meters_second.MaxLength = 0
		Me.txt_meters_second.Name = "txt_meters_second"
		Me.txt_meters_second.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_meters_second.Size = New System.Drawing.Size(137, 20)
		Me.txt_meters_second.TabIndex = 85
		'
		'txt_Knot
		'
		Me.txt_Knot.AcceptsReturn = True
		Me.txt_Knot.BackColor = System.Drawing.SystemColors.Window
		Me.txt_Knot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_Knot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_Knot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_Knot.Location = New System.Drawing.Point(132, 189)
		Me.txt_Knot.MaxLength = 0
		Me.txt_Knot.Name = "txt_Knot"
		Me.txt_Knot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_Knot.Size = New System.Drawing.Size(137, 20)
		Me.txt_Knot.TabIndex = 87
		'
		'txt_light
		'
		Me.txt_light.AcceptsReturn = True
		Me.txt_light.BackColor = System.Drawing.SystemColors.Window
		Me.txt_light.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_light.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_light.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_light.Location = New System.Drawing.Point(252, 229)
		Me.txt_light.MaxLength = 0
		Me.txt_light.Name = "txt_light"
		Me.txt_light.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_light.Size = New System.Drawing.Size(137, 20)
		Me.txt_light.TabIndex = 89
		'
		'Speed
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.txt_Miles_hour)
		Me.Controls.Add(Me.txt_Kilo_hour)
		Me.Controls.Add(Me.txt_foot_second)
		Me.Controls.Add(Me.txt_meters_second)
		Me.Controls.Add(Me.txt_Knot)
		Me.Controls.Add(Me.txt_light)
		Me.Name = "Speed"
		Me.Size = New System.Drawing.Size(425, 270)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents txt_Miles_hour As System.Windows.Forms.TextBox
	Public WithEvents txt_Kilo_hour As System.Windows.Forms.TextBox
	Public WithEvents txt_foot_second As System.Windows.Forms.TextBox
	Public WithEvents txt_meters_second As System.Windows.Forms.TextBox
	Public WithEvents txt_Knot As System.Windows.Forms.TextBox
	Public WithEvents txt_light As System.Windows.Forms.TextBox

End Class
