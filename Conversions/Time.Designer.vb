<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Time
	Inherits System.Windows.Forms.UserControl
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
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txt_year As System.Windows.Forms.TextBox
    Public WithEvents txt_Month As System.Windows.Forms.TextBox
    Public WithEvents txt_Day As System.Windows.Forms.TextBox
    Public WithEvents txt_Hour As System.Windows.Forms.TextBox
    Public WithEvents txt_Minute As System.Windows.Forms.TextBox
    Public WithEvents txt_Second As System.Windows.Forms.TextBox
    Public WithEvents txt_Nano As System.Windows.Forms.TextBox
    Public WithEvents txt_Milli As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txt_year = New System.Windows.Forms.TextBox
        Me.txt_Month = New System.Windows.Forms.TextBox
        Me.txt_Day = New System.Windows.Forms.TextBox
        Me.txt_Hour = New System.Windows.Forms.TextBox
        Me.txt_Minute = New System.Windows.Forms.TextBox
        Me.txt_Second = New System.Windows.Forms.TextBox
        Me.txt_Nano = New System.Windows.Forms.TextBox
        Me.txt_Milli = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(59, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(38, 17)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "Year:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(187, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(54, 17)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Month:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(64, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(33, 17)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "Day:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(208, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(33, 17)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "Hour:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(56, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(41, 17)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "Minute:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(184, 165)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(57, 17)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "Second:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(174, 221)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(75, 17)
        Me.Label23.TabIndex = 100
        Me.Label23.Text = "Nanosecond:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(32, 189)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(65, 17)
        Me.Label24.TabIndex = 101
        Me.Label24.Text = "Millisecond:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_year
        '
        Me.txt_year.AcceptsReturn = True
        Me.txt_year.BackColor = System.Drawing.SystemColors.Window
        Me.txt_year.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_year.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_year.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_year.Location = New System.Drawing.Point(104, 29)
        Me.txt_year.MaxLength = 0
        Me.txt_year.Name = "txt_year"
        Me.txt_year.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_year.Size = New System.Drawing.Size(129, 20)
        Me.txt_year.TabIndex = 102
        '
        'txt_Month
        '
        Me.txt_Month.AcceptsReturn = True
        Me.txt_Month.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Month.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Month.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Month.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Month.Location = New System.Drawing.Point(248, 53)
        Me.txt_Month.MaxLength = 0
        Me.txt_Month.Name = "txt_Month"
        Me.txt_Month.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Month.Size = New System.Drawing.Size(145, 20)
        Me.txt_Month.TabIndex = 103
        '
        'txt_Day
        '
        Me.txt_Day.AcceptsReturn = True
        Me.txt_Day.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Day.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Day.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Day.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Day.Location = New System.Drawing.Point(104, 77)
        Me.txt_Day.MaxLength = 0
        Me.txt_Day.Name = "txt_Day"
        Me.txt_Day.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Day.Size = New System.Drawing.Size(137, 20)
        Me.txt_Day.TabIndex = 104
        '
        'txt_Hour
        '
        Me.txt_Hour.AcceptsReturn = True
        Me.txt_Hour.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Hour.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Hour.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Hour.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Hour.Location = New System.Drawing.Point(248, 109)
        Me.txt_Hour.MaxLength = 0
        Me.txt_Hour.Name = "txt_Hour"
        Me.txt_Hour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Hour.Size = New System.Drawing.Size(145, 20)
        Me.txt_Hour.TabIndex = 105
        '
        'txt_Minute
        '
        Me.txt_Minute.AcceptsReturn = True
        Me.txt_Minute.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Minute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Minute.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Minute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Minute.Location = New System.Drawing.Point(104, 133)
        Me.txt_Minute.MaxLength = 0
        Me.txt_Minute.Name = "txt_Minute"
        Me.txt_Minute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Minute.Size = New System.Drawing.Size(137, 20)
        Me.txt_Minute.TabIndex = 106
        '
        'txt_Second
        '
        Me.txt_Second.AcceptsReturn = True
        Me.txt_Second.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Second.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Second.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Second.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Second.Location = New System.Drawing.Point(248, 165)
        Me.txt_Second.MaxLength = 0
        Me.txt_Second.Name = "txt_Second"
        Me.txt_Second.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Second.Size = New System.Drawing.Size(145, 20)
        Me.txt_Second.TabIndex = 107
        '
        'txt_Nano
        '
        Me.txt_Nano.AcceptsReturn = True
        Me.txt_Nano.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Nano.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Nano.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Nano.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Nano.Location = New System.Drawing.Point(256, 221)
        Me.txt_Nano.MaxLength = 0
        Me.txt_Nano.Name = "txt_Nano"
        Me.txt_Nano.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Nano.Size = New System.Drawing.Size(137, 20)
        Me.txt_Nano.TabIndex = 108
        '
        'txt_Milli
        '
        Me.txt_Milli.AcceptsReturn = True
        Me.txt_Milli.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Milli.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_Milli.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Milli.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_Milli.Location = New System.Drawing.Point(104, 189)
        Me.txt_Milli.MaxLength = 0
        Me.txt_Milli.Name = "txt_Milli"
        Me.txt_Milli.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Milli.Size = New System.Drawing.Size(137, 20)
        Me.txt_Milli.TabIndex = 109
        '
        'Time
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txt_year)
        Me.Controls.Add(Me.txt_Month)
        Me.Controls.Add(Me.txt_Day)
        Me.Controls.Add(Me.txt_Hour)
        Me.Controls.Add(Me.txt_Minute)
        Me.Controls.Add(Me.txt_Second)
        Me.Controls.Add(Me.txt_Nano)
        Me.Controls.Add(Me.txt_Milli)
        Me.Name = "Time"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
