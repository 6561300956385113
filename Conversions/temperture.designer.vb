Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Temperture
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
        Me.txtRankine = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtReaumur = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtCels = New System.Windows.Forms.TextBox
        Me.txtFahr = New System.Windows.Forms.TextBox
        Me.txtKelv = New System.Windows.Forms.TextBox
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtRankine
        '
        Me.txtRankine.AcceptsReturn = True
        Me.txtRankine.BackColor = System.Drawing.SystemColors.Window
        Me.txtRankine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRankine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRankine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRankine.Location = New System.Drawing.Point(117, 208)
        Me.txtRankine.MaxLength = 0
        Me.txtRankine.Name = "txtRankine"
        Me.txtRankine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRankine.Size = New System.Drawing.Size(137, 20)
        Me.txtRankine.TabIndex = 58
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(45, 210)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(65, 17)
        Me.Label28.TabIndex = 59
        Me.Label28.Text = "Rankine :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtReaumur
        '
        Me.txtReaumur.AcceptsReturn = True
        Me.txtReaumur.BackColor = System.Drawing.SystemColors.Window
        Me.txtReaumur.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReaumur.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReaumur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReaumur.Location = New System.Drawing.Point(242, 167)
        Me.txtReaumur.MaxLength = 0
        Me.txtReaumur.Name = "txtReaumur"
        Me.txtReaumur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReaumur.Size = New System.Drawing.Size(137, 20)
        Me.txtReaumur.TabIndex = 56
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(170, 169)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(65, 17)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Reaumur :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCels
        '
        Me.txtCels.AcceptsReturn = True
        Me.txtCels.BackColor = System.Drawing.SystemColors.Window
        Me.txtCels.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCels.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCels.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCels.Location = New System.Drawing.Point(117, 42)
        Me.txtCels.MaxLength = 0
        Me.txtCels.Name = "txtCels"
        Me.txtCels.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCels.Size = New System.Drawing.Size(137, 20)
        Me.txtCels.TabIndex = 52
        '
        'txtFahr
        '
        Me.txtFahr.AcceptsReturn = True
        Me.txtFahr.BackColor = System.Drawing.SystemColors.Window
        Me.txtFahr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFahr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFahr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFahr.Location = New System.Drawing.Point(242, 84)
        Me.txtFahr.MaxLength = 0
        Me.txtFahr.Name = "txtFahr"
        Me.txtFahr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFahr.Size = New System.Drawing.Size(137, 20)
        Me.txtFahr.TabIndex = 51
        '
        'txtKelv
        '
        Me.txtKelv.AcceptsReturn = True
        Me.txtKelv.BackColor = System.Drawing.SystemColors.Window
        Me.txtKelv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKelv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKelv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKelv.Location = New System.Drawing.Point(117, 126)
        Me.txtKelv.MaxLength = 0
        Me.txtKelv.Name = "txtKelv"
        Me.txtKelv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKelv.Size = New System.Drawing.Size(137, 20)
        Me.txtKelv.TabIndex = 50
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_3.Location = New System.Drawing.Point(45, 42)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(66, 17)
        Me._Label2_3.TabIndex = 55
        Me._Label2_3.Text = "Celsius :"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.Transparent
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_3.Location = New System.Drawing.Point(162, 84)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(73, 17)
        Me._Label3_3.TabIndex = 54
        Me._Label3_3.Text = "Fahrenheit :"
        Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.Transparent
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_2.Location = New System.Drawing.Point(45, 128)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(65, 17)
        Me._Label4_2.TabIndex = 53
        Me._Label4_2.Text = "Kelvin :"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Temperture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtRankine)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtReaumur)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtCels)
        Me.Controls.Add(Me.txtFahr)
        Me.Controls.Add(Me.txtKelv)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label4_2)
        Me.Name = "Temperture"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtRankine As System.Windows.Forms.TextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents txtReaumur As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents txtCels As System.Windows.Forms.TextBox
    Public WithEvents txtFahr As System.Windows.Forms.TextBox
    Public WithEvents txtKelv As System.Windows.Forms.TextBox
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
#End Region 
End Class
