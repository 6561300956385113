<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Torque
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
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents txt_lbft As System.Windows.Forms.TextBox
	Public WithEvents txt_LBIN As System.Windows.Forms.TextBox
	Public WithEvents txt_ozin As System.Windows.Forms.TextBox
	Public WithEvents txt_DyneCM As System.Windows.Forms.TextBox
	Public WithEvents txt_NM As System.Windows.Forms.TextBox
	Public WithEvents txt_NCM As System.Windows.Forms.TextBox
	Public WithEvents txt_GRCM As System.Windows.Forms.TextBox
	Public WithEvents txt_KGM As System.Windows.Forms.TextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.txt_lbft = New System.Windows.Forms.TextBox
		Me.txt_LBIN = New System.Windows.Forms.TextBox
		Me.txt_ozin = New System.Windows.Forms.TextBox
		Me.txt_DyneCM = New System.Windows.Forms.TextBox
		Me.txt_NM = New System.Windows.Forms.TextBox
		Me.txt_NCM = New System.Windows.Forms.TextBox
		Me.txt_GRCM = New System.Windows.Forms.TextBox
		Me.txt_KGM = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.Transparent
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(62, 29)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(38, 17)
		Me.Label45.TabIndex = 110
		Me.Label45.Text = "lb-ft :"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.Color.Transparent
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(190, 53)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(54, 17)
		Me.Label46.TabIndex = 111
		Me.Label46.Text = "lb-in :"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.Color.Transparent
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(67, 77)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(33, 17)
		Me.Label47.TabIndex = 112
		Me.Label47.Text = "oz-in :"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.Color.Transparent
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(180, 109)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(64, 17)
		Me.Label48.TabIndex = 113
		Me.Label48.Text = "Dyne-cm :"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.Color.Transparent
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(29, 133)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(71, 17)
		Me.Label49.TabIndex = 114
		Me.Label49.Text = "Newton-m :"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label50
		'
		Me.Label50.BackColor = System.Drawing.Color.Transparent
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(160, 165)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(84, 17)
		Me.Label50.TabIndex = 115
		Me.Label50.Text = "Newton-cm :"
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label51
		'
		Me.Label51.BackColor = System.Drawing.Color.Transparent
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(177, 221)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(75, 17)
		Me.Label51.TabIndex = 116
		Me.Label51.Text = "Gram-cm :"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.Color.Transparent
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(35, 189)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(65, 17)
		Me.Label52.TabIndex = 117
		Me.Label52.Text = "kg-m :"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txt_lbft
		'
		Me.txt_lbft.AcceptsReturn = True
		Me.txt_lbft.BackColor = System.Drawing.SystemColors.Window
		Me.txt_lbft.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_lbft.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_lbft.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_lbft.Location = New System.Drawing.Point(107, 29)
		Me.txt_lbft.MaxLength = 0
		Me.txt_lbft.Name = "txt_lbft"
		Me.txt_lbft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_lbft.Size = New System.Drawing.Size(129, 20)
		Me.txt_lbft.TabIndex = 118
		'
		'txt_LBIN
		'
		Me.txt_LBIN.AcceptsReturn = True
		Me.txt_LBIN.BackColor = System.Drawing.SystemColors.Window
		Me.txt_LBIN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_LBIN.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_LBIN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_LBIN.Location = New System.Drawing.Point(251, 53)
		Me.txt_LBIN.MaxLength = 0
		Me.txt_LBIN.Name = "txt_LBIN"
		Me.txt_LBIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_LBIN.Size = New System.Drawing.Size(145, 20)
		Me.txt_LBIN.TabIndex = 119
		'
		'txt_ozin
		'
		Me.txt_ozin.AcceptsReturn = True
		Me.txt_ozin.BackColor = System.Drawing.SystemColors.Window
		Me.txt_ozin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_ozin.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_ozin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_ozin.Location = New System.Drawing.Point(107, 77)
		Me.txt_ozin.MaxLength = 0
		Me.txt_ozin.Name = "txt_ozin"
		Me.txt_ozin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_ozin.Size = New System.Drawing.Size(137, 20)
		Me.txt_ozin.TabIndex = 120
		'
		'txt_DyneCM
		'
		Me.txt_DyneCM.AcceptsReturn = True
		Me.txt_DyneCM.BackColor = System.Drawing.SystemColors.Window
		Me.txt_DyneCM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_DyneCM.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_DyneCM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_DyneCM.Location = New System.Drawing.Point(251, 109)
		Me.txt_DyneCM.MaxLength = 0
		Me.txt_DyneCM.Name = "txt_DyneCM"
		Me.txt_DyneCM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_DyneCM.Size = New System.Drawing.Size(145, 20)
		Me.txt_DyneCM.TabIndex = 121
		'
		'txt_NM
		'
		Me.txt_NM.AcceptsReturn = True
		Me.txt_NM.BackColor = System.Drawing.SystemColors.Window
		Me.txt_NM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_NM.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_NM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_NM.Location = New System.Drawing.Point(107, 133)
		Me.txt_NM.MaxLength = 0
		Me.txt_NM.Name = "txt_NM"
		Me.txt_NM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_NM.Size = New System.Drawing.Size(137, 20)
		Me.txt_NM.TabIndex = 122
		'
		'txt_NCM
		'
		Me.txt_NCM.AcceptsReturn = True
		Me.txt_NCM.BackColor = System.Drawing.SystemColors.Window
		Me.txt_NCM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_NCM.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_NCM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_NCM.Location = New System.Drawing.Point(251, 165)
		Me.txt_NCM.MaxLength = 0
		Me.txt_NCM.Name = "txt_NCM"
		Me.txt_NCM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_NCM.Size = New System.Drawing.Size(145, 20)
		Me.txt_NCM.TabIndex = 123
		'
		'txt_GRCM
		'
		Me.txt_GRCM.AcceptsReturn = True
		Me.txt_GRCM.BackColor = System.Drawing.SystemColors.Window
		Me.txt_GRCM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_GRCM.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_GRCM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_GRCM.Location = New System.Drawing.Point(259, 221)
		Me.txt_GRCM.MaxLength = 0
		Me.txt_GRCM.Name = "txt_GRCM"
		Me.txt_GRCM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_GRCM.Size = New System.Drawing.Size(137, 20)
		Me.txt_GRCM.TabIndex = 124
		'
		'txt_KGM
		'
		Me.txt_KGM.AcceptsReturn = True
		Me.txt_KGM.BackColor = System.Drawing.SystemColors.Window
		Me.txt_KGM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_KGM.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txt_KGM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_KGM.Location = New System.Drawing.Point(107, 189)
		Me.txt_KGM.MaxLength = 0
		Me.txt_KGM.Name = "txt_KGM"
		Me.txt_KGM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_KGM.Size = New System.Drawing.Size(137, 20)
		Me.txt_KGM.TabIndex = 125
		'
		'Torque
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.Label45)
		Me.Controls.Add(Me.Label46)
		Me.Controls.Add(Me.Label47)
		Me.Controls.Add(Me.Label48)
		Me.Controls.Add(Me.Label49)
		Me.Controls.Add(Me.Label50)
		Me.Controls.Add(Me.Label51)
		Me.Controls.Add(Me.Label52)
		Me.Controls.Add(Me.txt_lbft)
		Me.Controls.Add(Me.txt_LBIN)
		Me.Controls.Add(Me.txt_ozin)
		Me.Controls.Add(Me.txt_DyneCM)
		Me.Controls.Add(Me.txt_NM)
		Me.Controls.Add(Me.txt_NCM)
		Me.Controls.Add(Me.txt_GRCM)
		Me.Controls.Add(Me.txt_KGM)
		Me.Name = "Torque"
		Me.Size = New System.Drawing.Size(425, 270)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
