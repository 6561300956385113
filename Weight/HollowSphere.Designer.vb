<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HollowSphere
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HollowSphere))
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.cboHollowSphere = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtHSidiameter = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtHSodiameter = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbl_Inches = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.SuspendLayout()
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalculate.Location = New System.Drawing.Point(232, 113)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalculate.Size = New System.Drawing.Size(64, 25)
        Me.btnCalculate.TabIndex = 3
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'cboHollowSphere
        '
        Me.cboHollowSphere.BackColor = System.Drawing.SystemColors.Window
        Me.cboHollowSphere.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboHollowSphere.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHollowSphere.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboHollowSphere.Location = New System.Drawing.Point(21, 113)
        Me.cboHollowSphere.Name = "cboHollowSphere"
        Me.cboHollowSphere.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboHollowSphere.Size = New System.Drawing.Size(105, 22)
        Me.cboHollowSphere.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(178, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(94, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Inside Diameter"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHSidiameter
        '
        Me.txtHSidiameter.AcceptsReturn = True
        Me.txtHSidiameter.BackColor = System.Drawing.SystemColors.Window
        Me.txtHSidiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHSidiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHSidiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHSidiameter.Location = New System.Drawing.Point(190, 62)
        Me.txtHSidiameter.MaxLength = 0
        Me.txtHSidiameter.Name = "txtHSidiameter"
        Me.txtHSidiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHSidiameter.Size = New System.Drawing.Size(67, 20)
        Me.txtHSidiameter.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(15, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(281, 20)
        Me.Label19.TabIndex = 38
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(39, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(105, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Outside Diameter"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtHSodiameter
        '
        Me.txtHSodiameter.AcceptsReturn = True
        Me.txtHSodiameter.AcceptsTab = True
        Me.txtHSodiameter.BackColor = System.Drawing.SystemColors.Window
        Me.txtHSodiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHSodiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHSodiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHSodiameter.Location = New System.Drawing.Point(59, 62)
        Me.txtHSodiameter.MaxLength = 0
        Me.txtHSodiameter.Name = "txtHSodiameter"
        Me.txtHSodiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHSodiameter.Size = New System.Drawing.Size(67, 20)
        Me.txtHSodiameter.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(21, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(105, 17)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Material List"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Inches
        '
        Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Inches.Location = New System.Drawing.Point(56, 10)
        Me.lbl_Inches.Name = "lbl_Inches"
        Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
        Me.lbl_Inches.TabIndex = 42
        Me.lbl_Inches.Text = "Numeric value MUST be in inches"
        Me.lbl_Inches.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(154, 113)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(51, 22)
        Me.btnPrint.TabIndex = 46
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
        'HollowSphere
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lbl_Inches)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.cboHollowSphere)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtHSidiameter)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtHSodiameter)
        Me.Controls.Add(Me.Label21)
        Me.Name = "HollowSphere"
        Me.Size = New System.Drawing.Size(312, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnCalculate As System.Windows.Forms.Button
    Public WithEvents cboHollowSphere As System.Windows.Forms.ComboBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents txtHSidiameter As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents txtHSodiameter As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents lbl_Inches As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
