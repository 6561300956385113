<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Pressure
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
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtPa = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtTorr = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtAtmosphere = New System.Windows.Forms.TextBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me.bars = New System.Windows.Forms.TextBox
        Me.txtKgsc = New System.Windows.Forms.TextBox
        Me.txtPosi = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(194, 226)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(65, 17)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Pa:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPa
        '
        Me.txtPa.AcceptsReturn = True
        Me.txtPa.BackColor = System.Drawing.SystemColors.Window
        Me.txtPa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPa.Location = New System.Drawing.Point(265, 226)
        Me.txtPa.MaxLength = 0
        Me.txtPa.Name = "txtPa"
        Me.txtPa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPa.Size = New System.Drawing.Size(137, 20)
        Me.txtPa.TabIndex = 56
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(50, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(65, 17)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "Torr:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTorr
        '
        Me.txtTorr.AcceptsReturn = True
        Me.txtTorr.BackColor = System.Drawing.SystemColors.Window
        Me.txtTorr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTorr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTorr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorr.Location = New System.Drawing.Point(121, 185)
        Me.txtTorr.MaxLength = 0
        Me.txtTorr.Name = "txtTorr"
        Me.txtTorr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTorr.Size = New System.Drawing.Size(137, 20)
        Me.txtTorr.TabIndex = 54
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(164, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(95, 17)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Atmosphere:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAtmosphere
        '
        Me.txtAtmosphere.AcceptsReturn = True
        Me.txtAtmosphere.BackColor = System.Drawing.SystemColors.Window
        Me.txtAtmosphere.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAtmosphere.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtmosphere.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAtmosphere.Location = New System.Drawing.Point(265, 146)
        Me.txtAtmosphere.MaxLength = 0
        Me.txtAtmosphere.Name = "txtAtmosphere"
        Me.txtAtmosphere.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAtmosphere.Size = New System.Drawing.Size(137, 20)
        Me.txtAtmosphere.TabIndex = 52
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(50, 102)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(65, 17)
        Me._Label1_0.TabIndex = 49
        Me._Label1_0.Text = "Bars:"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.Transparent
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_2.Location = New System.Drawing.Point(161, 65)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(98, 17)
        Me._Label3_2.TabIndex = 50
        Me._Label3_2.Text = "Kg/Sq. Cm :"
        Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Location = New System.Drawing.Point(22, 25)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(93, 17)
        Me._Label2_2.TabIndex = 51
        Me._Label2_2.Text = "Pounds/Sq. Inch :"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'bars
        '
        Me.bars.AcceptsReturn = True
        Me.bars.BackColor = System.Drawing.SystemColors.Window
        Me.bars.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bars.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bars.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bars.Location = New System.Drawing.Point(121, 102)
        Me.bars.MaxLength = 0
        Me.bars.Name = "bars"
        Me.bars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bars.Size = New System.Drawing.Size(137, 20)
        Me.bars.TabIndex = 46
        '
        'txtKgsc
        '
        Me.txtKgsc.AcceptsReturn = True
        Me.txtKgsc.BackColor = System.Drawing.SystemColors.Window
        Me.txtKgsc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKgsc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKgsc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKgsc.Location = New System.Drawing.Point(265, 65)
        Me.txtKgsc.MaxLength = 0
        Me.txtKgsc.Name = "txtKgsc"
        Me.txtKgsc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKgsc.Size = New System.Drawing.Size(137, 20)
        Me.txtKgsc.TabIndex = 47
        '
        'txtPosi
        '
        Me.txtPosi.AcceptsReturn = True
        Me.txtPosi.BackColor = System.Drawing.SystemColors.Window
        Me.txtPosi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPosi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPosi.Location = New System.Drawing.Point(121, 25)
        Me.txtPosi.MaxLength = 0
        Me.txtPosi.Name = "txtPosi"
        Me.txtPosi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPosi.Size = New System.Drawing.Size(137, 20)
        Me.txtPosi.TabIndex = 48
        '
        'Pressure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtPa)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtTorr)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtAtmosphere)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me.bars)
        Me.Controls.Add(Me.txtKgsc)
        Me.Controls.Add(Me.txtPosi)
        Me.Name = "Pressure"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents txtPa As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents txtTorr As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents txtAtmosphere As System.Windows.Forms.TextBox
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents bars As System.Windows.Forms.TextBox
    Public WithEvents txtKgsc As System.Windows.Forms.TextBox
    Public WithEvents txtPosi As System.Windows.Forms.TextBox
End Class
