Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Round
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

    ' NOTE: The following procedure is required by the Windows Form Designer
	' It can be modified using the Windows Form Designer.
	' Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Round))
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.btnCalculate = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.Materials = New System.Windows.Forms.ComboBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Diameter = New System.Windows.Forms.TextBox
		Me.Length = New System.Windows.Forms.TextBox
		Me.lbl_Inches = New System.Windows.Forms.Label
		Me.btnPrint = New System.Windows.Forms.Button
		Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.SuspendLayout()
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(15, 158)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(281, 20)
		Me.Label4.TabIndex = 36
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(39, 49)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(105, 13)
		Me.Label2.TabIndex = 35
		Me.Label2.Text = "Outside Diameter"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnCalculate
		'
		Me.btnCalculate.BackColor = System.Drawing.SystemColors.Control
		Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCalculate.Location = New System.Drawing.Point(225, 122)
		Me.btnCalculate.Name = "btnCalculate"
		Me.btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCalculate.Size = New System.Drawing.Size(71, 22)
		Me.btnCalculate.TabIndex = 3
		Me.btnCalculate.Text = "&Calculate"
		Me.btnCalculate.UseVisualStyleBackColor = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(193, 49)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(65, 13)
		Me.Label3.TabIndex = 34
		Me.Label3.Text = "Length"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Materials
		'
		Me.Materials.BackColor = System.Drawing.SystemColors.Window
		Me.Materials.Cursor = System.Windows.Forms.Cursors.Default
		Me.Materials.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Materials.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Materials.Location = New System.Drawing.Point(28, 124)
		Me.Materials.Name = "Materials"
		Me.Materials.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Materials.Size = New System.Drawing.Size(105, 22)
		Me.Materials.TabIndex = 2
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(28, 107)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(105, 17)
		Me.Label1.TabIndex = 33
		Me.Label1.Text = "Material List"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Diameter
		'
		Me.Diameter.AcceptsReturn = True
		Me.Diameter.BackColor = System.Drawing.SystemColors.Window
		Me.Diameter.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Diameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Diameter.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Diameter.Location = New System.Drawing.Point(57, 65)
		Me.Diameter.MaxLength = 0
		Me.Diameter.Name = "Diameter"
		Me.Diameter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Diameter.Size = New System.Drawing.Size(67, 20)
		Me.Diameter.TabIndex = 0
		'
		'Length
		'
		Me.Length.AcceptsReturn = True
		Me.Length.BackColor = System.Drawing.SystemColors.Window
		Me.Length.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Length.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Length.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Length.Location = New System.Drawing.Point(193, 65)
		Me.Length.MaxLength = 0
		Me.Length.Name = "Length"
		Me.Length.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Length.Size = New System.Drawing.Size(67, 20)
		Me.Length.TabIndex = 1
		'
		'lbl_Inches
		'
		Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
		Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_Inches.Location = New System.Drawing.Point(54, 17)
		Me.lbl_Inches.Name = "lbl_Inches"
		Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
		Me.lbl_Inches.TabIndex = 42
		Me.lbl_Inches.Text = "Numeric value MUST be in inches"
		Me.lbl_Inches.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'btnPrint
		'
		Me.btnPrint.Location = New System.Drawing.Point(155, 121)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(51, 22)
		Me.btnPrint.TabIndex = 45
		Me.btnPrint.Text = "&Print"
		Me.btnPrint.UseVisualStyleBackColor = True
		'
		'PrintDialog1
		'
		Me.PrintDialog1.UseEXDialog = True
		'
		'PrintPreviewDialog1
		'
		Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.PrintPreviewDialog1.Enabled = True
		Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
		Me.PrintPreviewDialog1.Visible = False
		'
		'Round
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.btnPrint)
		Me.Controls.Add(Me.lbl_Inches)
		Me.Controls.Add(Me.Diameter)
		Me.Controls.Add(Me.Length)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.btnCalculate)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Materials)
		Me.Controls.Add(Me.Label1)
		Me.Name = "Round"
		Me.Size = New System.Drawing.Size(312, 200)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents btnCalculate As System.Windows.Forms.Button
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Materials As System.Windows.Forms.ComboBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Diameter As System.Windows.Forms.TextBox
	Public WithEvents Length As System.Windows.Forms.TextBox
	Public WithEvents lbl_Inches As System.Windows.Forms.Label
	Friend WithEvents btnPrint As System.Windows.Forms.Button
	Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
