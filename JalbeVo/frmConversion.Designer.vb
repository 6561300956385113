<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConversion
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents TextBox2 As System.Windows.Forms.TextBox
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents TextBox4 As System.Windows.Forms.TextBox
	Public WithEvents TextBox5 As System.Windows.Forms.TextBox
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConversion))
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Label32 = New System.Windows.Forms.Label
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabAngle = New System.Windows.Forms.TabPage
		Me.Angle1 = New Conversions.Angle
		Me.TabArea = New System.Windows.Forms.TabPage
		Me.Area1 = New Conversions.Area
		Me.TabEnergy = New System.Windows.Forms.TabPage
		Me.Energy1 = New Conversions.Energy
		Me.TabLength = New System.Windows.Forms.TabPage
		Me.Length1 = New Conversions.Length
		Me.TabPower = New System.Windows.Forms.TabPage
		Me.Power1 = New Conversions.Power
		Me.TabPressure = New System.Windows.Forms.TabPage
		Me.Pressure1 = New Conversions.Pressure
		Me.TabSpeed = New System.Windows.Forms.TabPage
		Me.Speed1 = New Conversions.Speed
		Me.TabTemp = New System.Windows.Forms.TabPage
		Me.Temperture1 = New Conversions.Temperture
		Me.TabTime = New System.Windows.Forms.TabPage
		Me.Time1 = New Conversions.Time
		Me.TabTorque = New System.Windows.Forms.TabPage
		Me.Torque1 = New Conversions.Torque
		Me.TabVolume = New System.Windows.Forms.TabPage
		Me.Volume1 = New Conversions.Volume
		Me.TabWeight = New System.Windows.Forms.TabPage
		Me.Weight1 = New Conversions.Weight
		Me.TabControl1.SuspendLayout()
		Me.TabAngle.SuspendLayout()
		Me.TabArea.SuspendLayout()
		Me.TabEnergy.SuspendLayout()
		Me.TabLength.SuspendLayout()
		Me.TabPower.SuspendLayout()
		Me.TabPressure.SuspendLayout()
		Me.TabSpeed.SuspendLayout()
		Me.TabTemp.SuspendLayout()
		Me.TabTime.SuspendLayout()
		Me.TabTorque.SuspendLayout()
		Me.TabVolume.SuspendLayout()
		Me.TabWeight.SuspendLayout()
		Me.SuspendLayout()
		'
		'TextBox1
		'
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(120, 214)
		Me.TextBox1.MaxLength = 0
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(137, 20)
		Me.TextBox1.TabIndex = 48
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(48, 216)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(65, 17)
		Me.Label32.TabIndex = 49
		Me.Label32.Text = "Rankine :"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox2
		'
		Me.TextBox2.AcceptsReturn = True
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox2.Location = New System.Drawing.Point(245, 173)
		Me.TextBox2.MaxLength = 0
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox2.Size = New System.Drawing.Size(137, 20)
		Me.TextBox2.TabIndex = 46
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(173, 175)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(65, 17)
		Me.Label33.TabIndex = 47
		Me.Label33.Text = "Reaumur :"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(48, 134)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(65, 17)
		Me.Label34.TabIndex = 43
		Me.Label34.Text = "Kelvin :"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TextBox3
		'
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox3.Location = New System.Drawing.Point(120, 132)
		Me.TextBox3.MaxLength = 0
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.Size = New System.Drawing.Size(137, 20)
		Me.TextBox3.TabIndex = 40
		'
		'TextBox4
		'
		Me.TextBox4.AcceptsReturn = True
		Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox4.Location = New System.Drawing.Point(120, 48)
		Me.TextBox4.MaxLength = 0
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox4.Size = New System.Drawing.Size(137, 20)
		Me.TextBox4.TabIndex = 42
		'
		'TextBox5
		'
		Me.TextBox5.AcceptsReturn = True
		Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox5.Location = New System.Drawing.Point(245, 90)
		Me.TextBox5.MaxLength = 0
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox5.Size = New System.Drawing.Size(137, 20)
		Me.TextBox5.TabIndex = 41
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(48, 48)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(66, 17)
		Me.Label35.TabIndex = 45
		Me.Label35.Text = "Celsius :"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(165, 90)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(73, 17)
		Me.Label36.TabIndex = 44
		Me.Label36.Text = "Fahrenheit :"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabAngle)
		Me.TabControl1.Controls.Add(Me.TabArea)
		Me.TabControl1.Controls.Add(Me.TabEnergy)
		Me.TabControl1.Controls.Add(Me.TabLength)
		Me.TabControl1.Controls.Add(Me.TabPower)
		Me.TabControl1.Controls.Add(Me.TabPressure)
		Me.TabControl1.Controls.Add(Me.TabSpeed)
		Me.TabControl1.Controls.Add(Me.TabTemp)
		Me.TabControl1.Controls.Add(Me.TabTime)
		Me.TabControl1.Controls.Add(Me.TabTorque)
		Me.TabControl1.Controls.Add(Me.TabVolume)
		Me.TabControl1.Controls.Add(Me.TabWeight)
		Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabControl1.Location = New System.Drawing.Point(0, 0)
		Me.TabControl1.Multiline = True
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(449, 334)
		Me.TabControl1.TabIndex = 0
		'
		'TabAngle
		'
		Me.TabAngle.Controls.Add(Me.Angle1)
		Me.TabAngle.Location = New System.Drawing.Point(4, 42)
		Me.TabAngle.Name = "TabAngle"
		Me.TabAngle.Padding = New System.Windows.Forms.Padding(3)
		Me.TabAngle.Size = New System.Drawing.Size(441, 288)
		Me.TabAngle.TabIndex = 0
		Me.TabAngle.Text = "Angle"
		Me.TabAngle.UseVisualStyleBackColor = True
		'
		'Angle1
		'
		Me.Angle1.Location = New System.Drawing.Point(4, 3)
		Me.Angle1.Name = "Angle1"
		Me.Angle1.Size = New System.Drawing.Size(425, 270)
		Me.Angle1.TabIndex = 0
		'
		'TabArea
		'
		Me.TabArea.Controls.Add(Me.Area1)
		Me.TabArea.Location = New System.Drawing.Point(4, 42)
		Me.TabArea.Name = "TabArea"
		Me.TabArea.Padding = New System.Windows.Forms.Padding(3)
		Me.TabArea.Size = New System.Drawing.Size(441, 288)
		Me.TabArea.TabIndex = 1
		Me.TabArea.Text = "Area"
		Me.TabArea.UseVisualStyleBackColor = True
		'
		'Area1
		'
		Me.Area1.Location = New System.Drawing.Point(8, 6)
		Me.Area1.Name = "Area1"
		Me.Area1.Size = New System.Drawing.Size(425, 270)
		Me.Area1.TabIndex = 0
		'
		'TabEnergy
		'
		Me.TabEnergy.Controls.Add(Me.Energy1)
		Me.TabEnergy.Location = New System.Drawing.Point(4, 42)
		Me.TabEnergy.Name = "TabEnergy"
		Me.TabEnergy.Size = New System.Drawing.Size(441, 288)
		Me.TabEnergy.TabIndex = 2
		Me.TabEnergy.Text = "Energy"
		Me.TabEnergy.UseVisualStyleBackColor = True
		'
		'Energy1
		'
		Me.Energy1.Location = New System.Drawing.Point(9, 5)
		Me.Energy1.Name = "Energy1"
		Me.Energy1.Size = New System.Drawing.Size(425, 270)
		Me.Energy1.TabIndex = 0
		'
		'TabLength
		'
		Me.TabLength.Controls.Add(Me.Length1)
		Me.TabLength.Location = New System.Drawing.Point(4, 42)
		Me.TabLength.Name = "TabLength"
		Me.TabLength.Size = New System.Drawing.Size(441, 288)
		Me.TabLength.TabIndex = 3
		Me.TabLength.Text = "Length"
		Me.TabLength.UseVisualStyleBackColor = True
		'
		'Length1
		'
		Me.Length1.Location = New System.Drawing.Point(7, 9)
		Me.Length1.Name = "Length1"
		Me.Length1.Size = New System.Drawing.Size(425, 270)
		Me.Length1.TabIndex = 0
		'
		'TabPower
		'
		Me.TabPower.Controls.Add(Me.Power1)
		Me.TabPower.Location = New System.Drawing.Point(4, 42)
		Me.TabPower.Name = "TabPower"
		Me.TabPower.Size = New System.Drawing.Size(441, 288)
		Me.TabPower.TabIndex = 4
		Me.TabPower.Text = "Power"
		Me.TabPower.UseVisualStyleBackColor = True
		'
		'Power1
		'
		Me.Power1.Location = New System.Drawing.Point(7, 5)
		Me.Power1.Name = "Power1"
		Me.Power1.Size = New System.Drawing.Size(425, 270)
		Me.Power1.TabIndex = 0
		'
		'TabPressure
		'
		Me.TabPressure.Controls.Add(Me.Pressure1)
		Me.TabPressure.Location = New System.Drawing.Point(4, 42)
		Me.TabPressure.Name = "TabPressure"
		Me.TabPressure.Size = New System.Drawing.Size(441, 288)
		Me.TabPressure.TabIndex = 5
		Me.TabPressure.Text = "Pressure"
		Me.TabPressure.UseVisualStyleBackColor = True
		'
		'Pressure1
		'
		Me.Pressure1.Location = New System.Drawing.Point(7, 6)
		Me.Pressure1.Name = "Pressure1"
		Me.Pressure1.Size = New System.Drawing.Size(425, 270)
		Me.Pressure1.TabIndex = 0
		'
		'TabSpeed
		'
		Me.TabSpeed.Controls.Add(Me.Speed1)
		Me.TabSpeed.Location = New System.Drawing.Point(4, 42)
		Me.TabSpeed.Name = "TabSpeed"
		Me.TabSpeed.Size = New System.Drawing.Size(441, 288)
		Me.TabSpeed.TabIndex = 6
		Me.TabSpeed.Text = "Speed"
		Me.TabSpeed.UseVisualStyleBackColor = True
		'
		'Speed1
		'
		Me.Speed1.Location = New System.Drawing.Point(6, 6)
		Me.Speed1.Name = "Speed1"
		Me.Speed1.Size = New System.Drawing.Size(425, 270)
		Me.Speed1.TabIndex = 0
		'
		'TabTemp
		'
		Me.TabTemp.Controls.Add(Me.Temperture1)
		Me.TabTemp.Location = New System.Drawing.Point(4, 42)
		Me.TabTemp.Name = "TabTemp"
		Me.TabTemp.Size = New System.Drawing.Size(441, 288)
		Me.TabTemp.TabIndex = 7
		Me.TabTemp.Text = "Temperture"
		Me.TabTemp.UseVisualStyleBackColor = True
		'
		'Temperture1
		'
		Me.Temperture1.Location = New System.Drawing.Point(6, 8)
		Me.Temperture1.Name = "Temperture1"
		Me.Temperture1.Size = New System.Drawing.Size(425, 270)
		Me.Temperture1.TabIndex = 0
		'
		'TabTime
		'
		Me.TabTime.Controls.Add(Me.Time1)
		Me.TabTime.Location = New System.Drawing.Point(4, 42)
		Me.TabTime.Name = "TabTime"
		Me.TabTime.Size = New System.Drawing.Size(441, 288)
		Me.TabTime.TabIndex = 8
		Me.TabTime.Text = "Time"
		Me.TabTime.UseVisualStyleBackColor = True
		'
		'Time1
		'
		Me.Time1.Location = New System.Drawing.Point(7, 6)
		Me.Time1.Name = "Time1"
		Me.Time1.Size = New System.Drawing.Size(425, 270)
		Me.Time1.TabIndex = 0
		'
		'TabTorque
		'
		Me.TabTorque.Controls.Add(Me.Torque1)
		Me.TabTorque.Location = New System.Drawing.Point(4, 42)
		Me.TabTorque.Name = "TabTorque"
		Me.TabTorque.Size = New System.Drawing.Size(441, 288)
		Me.TabTorque.TabIndex = 9
		Me.TabTorque.Text = "Torque"
		Me.TabTorque.UseVisualStyleBackColor = True
		'
		'Torque1
		'
		Me.Torque1.Location = New System.Drawing.Point(6, 5)
		Me.Torque1.Name = "Torque1"
		Me.Torque1.Size = New System.Drawing.Size(425, 270)
		Me.Torque1.TabIndex = 0
		'
		'TabVolume
		'
		Me.TabVolume.Controls.Add(Me.Volume1)
		Me.TabVolume.Location = New System.Drawing.Point(4, 42)
		Me.TabVolume.Name = "TabVolume"
		Me.TabVolume.Size = New System.Drawing.Size(441, 288)
		Me.TabVolume.TabIndex = 10
		Me.TabVolume.Text = "Volume"
		Me.TabVolume.UseVisualStyleBackColor = True
		'
		'Volume1
		'
		Me.Volume1.Location = New System.Drawing.Point(7, 6)
		Me.Volume1.Name = "Volume1"
		Me.Volume1.Size = New System.Drawing.Size(425, 270)
		Me.Volume1.TabIndex = 0
		'
		'TabWeight
		'
		Me.TabWeight.Controls.Add(Me.Weight1)
		Me.TabWeight.Location = New System.Drawing.Point(4, 42)
		Me.TabWeight.Name = "TabWeight"
		Me.TabWeight.Size = New System.Drawing.Size(441, 288)
		Me.TabWeight.TabIndex = 11
		Me.TabWeight.Text = "Weight"
		Me.TabWeight.UseVisualStyleBackColor = True
		'
		'Weight1
		'
		Me.Weight1.Location = New System.Drawing.Point(10, 8)
		Me.Weight1.Name = "Weight1"
		Me.Weight1.Size = New System.Drawing.Size(425, 270)
		Me.Weight1.TabIndex = 0
		'
		'frmConversion
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(449, 334)
		Me.Controls.Add(Me.TabControl1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 19)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmConversion"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "Conversions"
		Me.TabControl1.ResumeLayout(False)
		Me.TabAngle.ResumeLayout(False)
		Me.TabArea.ResumeLayout(False)
		Me.TabEnergy.ResumeLayout(False)
		Me.TabLength.ResumeLayout(False)
		Me.TabPower.ResumeLayout(False)
		Me.TabPressure.ResumeLayout(False)
		Me.TabSpeed.ResumeLayout(False)
		Me.TabTemp.ResumeLayout(False)
		Me.TabTime.ResumeLayout(False)
		Me.TabTorque.ResumeLayout(False)
		Me.TabVolume.ResumeLayout(False)
		Me.TabWeight.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
	Friend WithEvents TabControl1 As TabControl
	Friend WithEvents TabAngle As TabPage
	Friend WithEvents TabArea As TabPage
	Friend WithEvents TabEnergy As TabPage
	Friend WithEvents TabLength As TabPage
	Friend WithEvents TabPower As TabPage
	Friend WithEvents TabPressure As TabPage
	Friend WithEvents TabSpeed As TabPage
	Friend WithEvents TabTemp As TabPage
	Friend WithEvents TabTime As TabPage
	Friend WithEvents TabTorque As TabPage
	Friend WithEvents TabVolume As TabPage
	Friend WithEvents TabWeight As TabPage
	Friend WithEvents Angle1 As Conversions.Angle
	Friend WithEvents Area1 As Conversions.Area
	Friend WithEvents Energy1 As Conversions.Energy
	Friend WithEvents Length1 As Conversions.Length
	Friend WithEvents Power1 As Conversions.Power
	Friend WithEvents Pressure1 As Conversions.Pressure
	Friend WithEvents Speed1 As Conversions.Speed
	Friend WithEvents Temperture1 As Conversions.Temperture
	Friend WithEvents Time1 As Conversions.Time
	Friend WithEvents Torque1 As Conversions.Torque
	Friend WithEvents Volume1 As Conversions.Volume
	Friend WithEvents Weight1 As Conversions.Weight
End Class
