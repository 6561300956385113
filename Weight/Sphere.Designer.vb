<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sphere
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sphere))
		Me.btnCalcSphere = New System.Windows.Forms.Button
		Me.cboSphere = New System.Windows.Forms.ComboBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.txtODsphere = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.lbl_Inches = New System.Windows.Forms.Label
		Me.btnPrint = New System.Windows.Forms.Button
		Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.SuspendLayout()
		'
		'btnCalcSphere
		'
		Me.btnCalcSphere.BackColor = System.Drawing.SystemColors.Control
		Me.btnCalcSphere.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnCalcSphere.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCalcSphere.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnCalcSphere.Location = New System.Drawing.Point(204, 127)
		Me.btnCalcSphere.Name = "btnCalcSphere"
		Me.btnCalcSphere.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnCalcSphere.Size = New System.Drawing.Size(89, 25)
		Me.btnCalcSphere.TabIndex = 2
		Me.btnCalcSphere.Text = "&Calculate"
		Me.btnCalcSphere.UseVisualStyleBackColor = False
		'
		'cboSphere
		'
		Me.cboSphere.BackColor = System.Drawing.SystemColors.Window
		Me.cboSphere.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboSphere.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboSphere.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboSphere.Location = New System.Drawing.Point(32, 127)
		Me.cboSphere.Name = "cboSphere"
		Me.cboSphere.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboSphere.Size = New System.Drawing.Size(105, 22)
		Me.cboSphere.TabIndex = 1
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(12, 164)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(281, 20)
		Me.Label15.TabIndex = 36
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(113, 55)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(96, 13)
		Me.Label10.TabIndex = 34
		Me.Label10.Text = "Outside Diameter"
		'
		'txtODsphere
		'
		Me.txtODsphere.AcceptsReturn = True
		Me.txtODsphere.BackColor = System.Drawing.SystemColors.Window
		Me.txtODsphere.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtODsphere.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtODsphere.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtODsphere.Location = New System.Drawing.Point(125, 71)
		Me.txtODsphere.MaxLength = 0
		Me.txtODsphere.Name = "txtODsphere"
		Me.txtODsphere.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtODsphere.Size = New System.Drawing.Size(67, 20)
		Me.txtODsphere.TabIndex = 0
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(32, 103)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(105, 17)
		Me.Label7.TabIndex = 32
		Me.Label7.Text = "Material List"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_Inches
		'
		Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
		Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_Inches.Location = New System.Drawing.Point(53, 22)
		Me.lbl_Inches.Name = "lbl_Inches"
		Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
		Me.lbl_Inches.TabIndex = 42
		Me.lbl_Inches.Text = "Numeric value MUST be in inches"
		Me.lbl_Inches.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'btnPrint
		'
		Me.btnPrint.Location = New System.Drawing.Point(242, 88)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(51, 22)
		Me.btnPrint.TabIndex = 47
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
		'Sphere
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.btnPrint)
		Me.Controls.Add(Me.lbl_Inches)
		Me.Controls.Add(Me.btnCalcSphere)
		Me.Controls.Add(Me.cboSphere)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.txtODsphere)
		Me.Controls.Add(Me.Label7)
		Me.Name = "Sphere"
		Me.Size = New System.Drawing.Size(312, 200)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents btnCalcSphere As System.Windows.Forms.Button
	Public WithEvents cboSphere As System.Windows.Forms.ComboBox
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents txtODsphere As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents lbl_Inches As System.Windows.Forms.Label
	Friend WithEvents btnPrint As System.Windows.Forms.Button
	Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
