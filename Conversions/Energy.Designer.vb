<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Energy
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txteHorsepower = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txteWatts = New System.Windows.Forms.TextBox
        Me.txteKilowatt = New System.Windows.Forms.TextBox
        Me.txteBTU = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtFootPounds = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtInchOunce = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtElectronVolts = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txteHorsepower
        '
        Me.txteHorsepower.AcceptsReturn = True
        Me.txteHorsepower.BackColor = System.Drawing.SystemColors.Window
        Me.txteHorsepower.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txteHorsepower.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteHorsepower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txteHorsepower.Location = New System.Drawing.Point(241, 126)
        Me.txteHorsepower.MaxLength = 0
        Me.txteHorsepower.Name = "txteHorsepower"
        Me.txteHorsepower.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txteHorsepower.Size = New System.Drawing.Size(137, 20)
        Me.txteHorsepower.TabIndex = 64
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(117, 129)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(118, 17)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "Horsepower Hour :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txteWatts
        '
        Me.txteWatts.AcceptsReturn = True
        Me.txteWatts.BackColor = System.Drawing.SystemColors.Window
        Me.txteWatts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txteWatts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteWatts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txteWatts.Location = New System.Drawing.Point(117, 20)
        Me.txteWatts.MaxLength = 0
        Me.txteWatts.Name = "txteWatts"
        Me.txteWatts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txteWatts.Size = New System.Drawing.Size(137, 20)
        Me.txteWatts.TabIndex = 60
        '
        'txteKilowatt
        '
        Me.txteKilowatt.AcceptsReturn = True
        Me.txteKilowatt.BackColor = System.Drawing.SystemColors.Window
        Me.txteKilowatt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txteKilowatt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteKilowatt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txteKilowatt.Location = New System.Drawing.Point(241, 56)
        Me.txteKilowatt.MaxLength = 0
        Me.txteKilowatt.Name = "txteKilowatt"
        Me.txteKilowatt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txteKilowatt.Size = New System.Drawing.Size(137, 20)
        Me.txteKilowatt.TabIndex = 59
        '
        'txteBTU
        '
        Me.txteBTU.AcceptsReturn = True
        Me.txteBTU.BackColor = System.Drawing.SystemColors.Window
        Me.txteBTU.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txteBTU.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteBTU.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txteBTU.Location = New System.Drawing.Point(117, 91)
        Me.txteBTU.MaxLength = 0
        Me.txteBTU.Name = "txteBTU"
        Me.txteBTU.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txteBTU.Size = New System.Drawing.Size(137, 20)
        Me.txteBTU.TabIndex = 58
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(37, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(74, 17)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = "Watt Hours :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(128, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(106, 17)
        Me.Label40.TabIndex = 62
        Me.Label40.Text = "Kilowatt Hours :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(45, 93)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(65, 17)
        Me.Label41.TabIndex = 61
        Me.Label41.Text = "BTU :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFootPounds
        '
        Me.txtFootPounds.AcceptsReturn = True
        Me.txtFootPounds.BackColor = System.Drawing.SystemColors.Window
        Me.txtFootPounds.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFootPounds.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFootPounds.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFootPounds.Location = New System.Drawing.Point(120, 162)
        Me.txtFootPounds.MaxLength = 0
        Me.txtFootPounds.Name = "txtFootPounds"
        Me.txtFootPounds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFootPounds.Size = New System.Drawing.Size(137, 20)
        Me.txtFootPounds.TabIndex = 66
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(40, 164)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 17)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Foot Pounds :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInchOunce
        '
        Me.txtInchOunce.AcceptsReturn = True
        Me.txtInchOunce.BackColor = System.Drawing.SystemColors.Window
        Me.txtInchOunce.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInchOunce.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInchOunce.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInchOunce.Location = New System.Drawing.Point(241, 197)
        Me.txtInchOunce.MaxLength = 0
        Me.txtInchOunce.Name = "txtInchOunce"
        Me.txtInchOunce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInchOunce.Size = New System.Drawing.Size(137, 20)
        Me.txtInchOunce.TabIndex = 68
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(161, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 17)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Inch Ounce :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtElectronVolts
        '
        Me.txtElectronVolts.AcceptsReturn = True
        Me.txtElectronVolts.BackColor = System.Drawing.SystemColors.Window
        Me.txtElectronVolts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElectronVolts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectronVolts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElectronVolts.Location = New System.Drawing.Point(117, 232)
        Me.txtElectronVolts.MaxLength = 0
        Me.txtElectronVolts.Name = "txtElectronVolts"
        Me.txtElectronVolts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElectronVolts.Size = New System.Drawing.Size(137, 20)
        Me.txtElectronVolts.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 234)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(86, 17)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Electron Volts:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Energy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtElectronVolts)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtInchOunce)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFootPounds)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txteHorsepower)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txteWatts)
        Me.Controls.Add(Me.txteKilowatt)
        Me.Controls.Add(Me.txteBTU)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Name = "Energy"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txteHorsepower As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents txteWatts As System.Windows.Forms.TextBox
    Public WithEvents txteKilowatt As System.Windows.Forms.TextBox
    Public WithEvents txteBTU As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents txtFootPounds As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtInchOunce As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtElectronVolts As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label

End Class
