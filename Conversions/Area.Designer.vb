<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Area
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
		Me.Label10 = New System.Windows.Forms.Label
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._Label7_1 = New System.Windows.Forms.Label
		Me._Label6_1 = New System.Windows.Forms.Label
		Me._Label5_1 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me.txtAcre = New System.Windows.Forms.TextBox
		Me.txtDunu = New System.Windows.Forms.TextBox
		Me.txtSqmi = New System.Windows.Forms.TextBox
		Me.txtSqfe = New System.Windows.Forms.TextBox
		Me.txtSqin = New System.Windows.Forms.TextBox
		Me.txtSqki = New System.Windows.Forms.TextBox
		Me.txtSqme = New System.Windows.Forms.TextBox
		Me.txtSqce = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(220, 161)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(33, 17)
		Me.Label10.TabIndex = 42
		Me.Label10.Text = "Acres"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label9_1.BackColor = System.Drawing.Color.Transparent
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_1.Location = New System.Drawing.Point(44, 129)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(49, 17)
		Me._Label9_1.TabIndex = 43
		Me._Label9_1.Text = "Dunums"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label7_1.BackColor = System.Drawing.Color.Transparent
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_1.Location = New System.Drawing.Point(196, 105)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(57, 17)
		Me._Label7_1.TabIndex = 44
		Me._Label7_1.Text = "Sq. Miles"
		Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label6_1.BackColor = System.Drawing.Color.Transparent
		Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label6_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label6_1.Location = New System.Drawing.Point(36, 73)
		Me._Label6_1.Name = "_Label6_1"
		Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label6_1.Size = New System.Drawing.Size(57, 17)
		Me._Label6_1.TabIndex = 45
		Me._Label6_1.Text = "Sq. Feet"
		Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_1.BackColor = System.Drawing.Color.Transparent
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label5_1.Location = New System.Drawing.Point(188, 52)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(65, 17)
		Me._Label5_1.TabIndex = 46
		Me._Label5_1.Text = "Sq. Inches"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_1.BackColor = System.Drawing.Color.Transparent
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_1.Location = New System.Drawing.Point(28, 193)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(89, 17)
		Me._Label4_1.TabIndex = 47
		Me._Label4_1.Text = "Sq. Kilometers"
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_1.BackColor = System.Drawing.Color.Transparent
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_1.Location = New System.Drawing.Point(28, 25)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(65, 17)
		Me._Label3_1.TabIndex = 48
		Me._Label3_1.Text = "Sq. Meters"
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_1.BackColor = System.Drawing.Color.Transparent
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(156, 225)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(97, 17)
		Me._Label2_1.TabIndex = 49
		Me._Label2_1.Text = "Sq. Centimeters"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.txtAcre.AcceptsReturn = True
		Me.txtAcre.BackColor = System.Drawing.SystemColors.Window
		Me.txtAcre.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAcre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAcre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAcre.Location = New System.Drawing.Point(260, 161)
		Me.txtAcre.MaxLength = 0
		Me.txtAcre.Name = "txtAcre"
		Me.txtAcre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAcre.Size = New System.Drawing.Size(137, 20)
		Me.txtAcre.TabIndex = 34
		Me.txtDunu.AcceptsReturn = True
		Me.txtDunu.BackColor = System.Drawing.SystemColors.Window
		Me.txtDunu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDunu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDunu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDunu.Location = New System.Drawing.Point(100, 129)
		Me.txtDunu.MaxLength = 0
		Me.txtDunu.Name = "txtDunu"
		Me.txtDunu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDunu.Size = New System.Drawing.Size(137, 20)
		Me.txtDunu.TabIndex = 35
		Me.txtSqmi.AcceptsReturn = True
		Me.txtSqmi.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqmi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqmi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqmi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqmi.Location = New System.Drawing.Point(260, 105)
		Me.txtSqmi.MaxLength = 0
		Me.txtSqmi.Name = "txtSqmi"
		Me.txtSqmi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqmi.Size = New System.Drawing.Size(137, 20)
		Me.txtSqmi.TabIndex = 36
		Me.txtSqfe.AcceptsReturn = True
		Me.txtSqfe.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqfe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqfe.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqfe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqfe.Location = New System.Drawing.Point(100, 73)
		Me.txtSqfe.MaxLength = 0
		Me.txtSqfe.Name = "txtSqfe"
		Me.txtSqfe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqfe.Size = New System.Drawing.Size(137, 20)
		Me.txtSqfe.TabIndex = 37
		Me.txtSqin.AcceptsReturn = True
		Me.txtSqin.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqin.Location = New System.Drawing.Point(260, 52)
		Me.txtSqin.MaxLength = 0
		Me.txtSqin.Name = "txtSqin"
		Me.txtSqin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqin.Size = New System.Drawing.Size(137, 20)
		Me.txtSqin.TabIndex = 38
		Me.txtSqki.AcceptsReturn = True
		Me.txtSqki.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqki.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqki.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqki.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqki.Location = New System.Drawing.Point(124, 193)
		Me.txtSqki.MaxLength = 0
		Me.txtSqki.Name = "txtSqki"
		Me.txtSqki.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqki.Size = New System.Drawing.Size(137, 20)
		Me.txtSqki.TabIndex = 39
		Me.txtSqme.AcceptsReturn = True
		Me.txtSqme.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqme.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqme.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqme.Location = New System.Drawing.Point(100, 25)
		Me.txtSqme.MaxLength = 0
		Me.txtSqme.Name = "txtSqme"
		Me.txtSqme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqme.Size = New System.Drawing.Size(137, 20)
		Me.txtSqme.TabIndex = 40
		Me.txtSqce.AcceptsReturn = True
		Me.txtSqce.BackColor = System.Drawing.SystemColors.Window
		Me.txtSqce.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSqce.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSqce.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSqce.Location = New System.Drawing.Point(260, 225)
		Me.txtSqce.MaxLength = 0
		Me.txtSqce.Name = "txtSqce"
		Me.txtSqce.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSqce.Size = New System.Drawing.Size(137, 20)
		Me.txtSqce.TabIndex = 41
		MyBase.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		MyBase.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Label10)
		Me.Controls.Add(_Label9_1)
		Me.Controls.Add(_Label7_1)
		Me.Controls.Add(_Label6_1)
		Me.Controls.Add(_Label5_1)
		Me.Controls.Add(_Label4_1)
		Me.Controls.Add(_Label3_1)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(txtAcre)
		Me.Controls.Add(txtDunu)
		Me.Controls.Add(txtSqmi)
		Me.Controls.Add(txtSqfe)
		Me.Controls.Add(txtSqin)
		Me.Controls.Add(txtSqki)
		Me.Controls.Add(txtSqme)
		Me.Controls.Add(txtSqce)
		Me.Name = "Area"
		Me.Size = New System.Drawing.Size(425, 270)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label6_1 As System.Windows.Forms.Label
	Public WithEvents _Label5_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents txtAcre As System.Windows.Forms.TextBox
	Public WithEvents txtDunu As System.Windows.Forms.TextBox
	Public WithEvents txtSqmi As System.Windows.Forms.TextBox
	Public WithEvents txtSqfe As System.Windows.Forms.TextBox
	Public WithEvents txtSqin As System.Windows.Forms.TextBox
	Public WithEvents txtSqki As System.Windows.Forms.TextBox
	Public WithEvents txtSqme As System.Windows.Forms.TextBox
	Public WithEvents txtSqce As System.Windows.Forms.TextBox
#End Region
End Class
