<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Power
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'UserControl overrides dispose to clean up the component list.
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtpHorsepower = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtpWatts = New System.Windows.Forms.TextBox
        Me.txtpKilowatts = New System.Windows.Forms.TextBox
        Me.txtpBTU = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtGigaJoule = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTonRefrig = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtJouleMinute = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtpHorsepower
        '
        Me.txtpHorsepower.AcceptsReturn = True
        Me.txtpHorsepower.BackColor = System.Drawing.SystemColors.Window
        Me.txtpHorsepower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtpHorsepower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpHorsepower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpHorsepower.Location = New System.Drawing.Point(246, 122)
        Me.txtpHorsepower.MaxLength = 0
        Me.txtpHorsepower.Name = "txtpHorsepower"
        Me.txtpHorsepower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpHorsepower.Size = New System.Drawing.Size(137, 20)
        Me.txtpHorsepower.TabIndex = 72
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(121, 124)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(118, 17)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "Horsepower :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtpWatts
        '
        Me.txtpWatts.AcceptsReturn = True
        Me.txtpWatts.BackColor = System.Drawing.SystemColors.Window
        Me.txtpWatts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtpWatts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpWatts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpWatts.Location = New System.Drawing.Point(121, 17)
        Me.txtpWatts.MaxLength = 0
        Me.txtpWatts.Name = "txtpWatts"
        Me.txtpWatts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpWatts.Size = New System.Drawing.Size(137, 20)
        Me.txtpWatts.TabIndex = 68
        '
        'txtpKilowatts
        '
        Me.txtpKilowatts.AcceptsReturn = True
        Me.txtpKilowatts.BackColor = System.Drawing.SystemColors.Window
        Me.txtpKilowatts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtpKilowatts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpKilowatts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpKilowatts.Location = New System.Drawing.Point(246, 52)
        Me.txtpKilowatts.MaxLength = 0
        Me.txtpKilowatts.Name = "txtpKilowatts"
        Me.txtpKilowatts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpKilowatts.Size = New System.Drawing.Size(137, 20)
        Me.txtpKilowatts.TabIndex = 67
        '
        'txtpBTU
        '
        Me.txtpBTU.AcceptsReturn = True
        Me.txtpBTU.BackColor = System.Drawing.SystemColors.Window
        Me.txtpBTU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtpBTU.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpBTU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpBTU.Location = New System.Drawing.Point(121, 87)
        Me.txtpBTU.MaxLength = 0
        Me.txtpBTU.Name = "txtpBTU"
        Me.txtpBTU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpBTU.Size = New System.Drawing.Size(137, 20)
        Me.txtpBTU.TabIndex = 66
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(41, 17)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(74, 17)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "Watts :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(133, 52)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(106, 17)
        Me.Label43.TabIndex = 70
        Me.Label43.Text = "Kilowatts :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(49, 89)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(65, 17)
        Me.Label44.TabIndex = 69
        Me.Label44.Text = "BTU Hours :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGigaJoule
        '
        Me.txtGigaJoule.AcceptsReturn = True
        Me.txtGigaJoule.BackColor = System.Drawing.SystemColors.Window
        Me.txtGigaJoule.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGigaJoule.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGigaJoule.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGigaJoule.Location = New System.Drawing.Point(124, 157)
        Me.txtGigaJoule.MaxLength = 0
        Me.txtGigaJoule.Name = "txtGigaJoule"
        Me.txtGigaJoule.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGigaJoule.Size = New System.Drawing.Size(137, 20)
        Me.txtGigaJoule.TabIndex = 74
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(99, 17)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Gigajoule / second:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTonRefrig
        '
        Me.txtTonRefrig.AcceptsReturn = True
        Me.txtTonRefrig.BackColor = System.Drawing.SystemColors.Window
        Me.txtTonRefrig.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTonRefrig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTonRefrig.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTonRefrig.Location = New System.Drawing.Point(246, 193)
        Me.txtTonRefrig.MaxLength = 0
        Me.txtTonRefrig.Name = "txtTonRefrig"
        Me.txtTonRefrig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTonRefrig.Size = New System.Drawing.Size(137, 20)
        Me.txtTonRefrig.TabIndex = 76
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(140, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(99, 17)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Ton / Refrigeration:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtJouleMinute
        '
        Me.txtJouleMinute.AcceptsReturn = True
        Me.txtJouleMinute.BackColor = System.Drawing.SystemColors.Window
        Me.txtJouleMinute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJouleMinute.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJouleMinute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtJouleMinute.Location = New System.Drawing.Point(124, 231)
        Me.txtJouleMinute.MaxLength = 0
        Me.txtJouleMinute.Name = "txtJouleMinute"
        Me.txtJouleMinute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtJouleMinute.Size = New System.Drawing.Size(137, 20)
        Me.txtJouleMinute.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(18, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Joule / Minute:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Power
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtJouleMinute)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTonRefrig)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtGigaJoule)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtpHorsepower)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.txtpWatts)
        Me.Controls.Add(Me.txtpKilowatts)
        Me.Controls.Add(Me.txtpBTU)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Name = "Power"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtpHorsepower As System.Windows.Forms.TextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents txtpWatts As System.Windows.Forms.TextBox
    Public WithEvents txtpKilowatts As System.Windows.Forms.TextBox
    Public WithEvents txtpBTU As System.Windows.Forms.TextBox
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents txtGigaJoule As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtTonRefrig As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtJouleMinute As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label

#End Region
End Class
