<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cone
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cone))
        Me.cboCone = New System.Windows.Forms.ComboBox
        Me.btnCone = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtConeHieght = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtConeDiameter = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.lbl_Inches = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.SuspendLayout()
        '
        'cboCone
        '
        Me.cboCone.BackColor = System.Drawing.SystemColors.Window
        Me.cboCone.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCone.Location = New System.Drawing.Point(20, 109)
        Me.cboCone.Name = "cboCone"
        Me.cboCone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCone.Size = New System.Drawing.Size(105, 22)
        Me.cboCone.TabIndex = 2
        '
        'btnCone
        '
        Me.btnCone.BackColor = System.Drawing.SystemColors.Control
        Me.btnCone.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCone.Location = New System.Drawing.Point(228, 110)
        Me.btnCone.Name = "btnCone"
        Me.btnCone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCone.Size = New System.Drawing.Size(67, 22)
        Me.btnCone.TabIndex = 3
        Me.btnCone.Text = "&Calculate"
        Me.btnCone.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(199, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Height"
        '
        'txtConeHieght
        '
        Me.txtConeHieght.AcceptsReturn = True
        Me.txtConeHieght.BackColor = System.Drawing.SystemColors.Window
        Me.txtConeHieght.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConeHieght.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConeHieght.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConeHieght.Location = New System.Drawing.Point(189, 56)
        Me.txtConeHieght.MaxLength = 0
        Me.txtConeHieght.Name = "txtConeHieght"
        Me.txtConeHieght.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConeHieght.Size = New System.Drawing.Size(67, 20)
        Me.txtConeHieght.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(14, 147)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(281, 20)
        Me.Label24.TabIndex = 38
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(38, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(114, 13)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "Base Diameter"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtConeDiameter
        '
        Me.txtConeDiameter.AcceptsReturn = True
        Me.txtConeDiameter.BackColor = System.Drawing.SystemColors.Window
        Me.txtConeDiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConeDiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConeDiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConeDiameter.Location = New System.Drawing.Point(58, 56)
        Me.txtConeDiameter.MaxLength = 0
        Me.txtConeDiameter.Name = "txtConeDiameter"
        Me.txtConeDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConeDiameter.Size = New System.Drawing.Size(67, 20)
        Me.txtConeDiameter.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(20, 89)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(105, 17)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Material List"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Inches
        '
        Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Inches.Location = New System.Drawing.Point(55, 9)
        Me.lbl_Inches.Name = "lbl_Inches"
        Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
        Me.lbl_Inches.TabIndex = 41
        Me.lbl_Inches.Text = "Numeric value MUST be in inches"
        Me.lbl_Inches.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(155, 110)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(51, 22)
        Me.btnPrint.TabIndex = 48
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
        'Cone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lbl_Inches)
        Me.Controls.Add(Me.cboCone)
        Me.Controls.Add(Me.btnCone)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtConeHieght)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtConeDiameter)
        Me.Controls.Add(Me.Label26)
        Me.Name = "Cone"
        Me.Size = New System.Drawing.Size(312, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cboCone As System.Windows.Forms.ComboBox
    Public WithEvents btnCone As System.Windows.Forms.Button
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents txtConeHieght As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents txtConeDiameter As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents lbl_Inches As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
