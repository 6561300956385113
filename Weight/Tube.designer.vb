<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tube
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tube))
        Me.ODiameter = New System.Windows.Forms.TextBox
        Me.Length = New System.Windows.Forms.TextBox
        Me.Inside = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Materials = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_Inches = New System.Windows.Forms.Label
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnPrint = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ODiameter
        '
        Me.ODiameter.AcceptsReturn = True
        Me.ODiameter.BackColor = System.Drawing.SystemColors.Window
        Me.ODiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ODiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ODiameter.Location = New System.Drawing.Point(23, 66)
        Me.ODiameter.MaxLength = 0
        Me.ODiameter.Name = "ODiameter"
        Me.ODiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ODiameter.Size = New System.Drawing.Size(67, 20)
        Me.ODiameter.TabIndex = 0
        '
        'Length
        '
        Me.Length.AcceptsReturn = True
        Me.Length.BackColor = System.Drawing.SystemColors.Window
        Me.Length.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Length.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Length.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Length.Location = New System.Drawing.Point(226, 66)
        Me.Length.MaxLength = 0
        Me.Length.Name = "Length"
        Me.Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Length.Size = New System.Drawing.Size(67, 20)
        Me.Length.TabIndex = 2
        '
        'Inside
        '
        Me.Inside.AcceptsReturn = True
        Me.Inside.BackColor = System.Drawing.SystemColors.Window
        Me.Inside.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Inside.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inside.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Inside.Location = New System.Drawing.Point(126, 66)
        Me.Inside.MaxLength = 0
        Me.Inside.Name = "Inside"
        Me.Inside.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Inside.Size = New System.Drawing.Size(67, 20)
        Me.Inside.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(23, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(267, 20)
        Me.Label11.TabIndex = 41
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(3, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Outside Diameter"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalculate.Location = New System.Drawing.Point(226, 123)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalculate.Size = New System.Drawing.Size(64, 25)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(226, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Length"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Materials
        '
        Me.Materials.BackColor = System.Drawing.SystemColors.Window
        Me.Materials.Cursor = System.Windows.Forms.Cursors.Default
        Me.Materials.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Materials.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Materials.Location = New System.Drawing.Point(23, 123)
        Me.Materials.Name = "Materials"
        Me.Materials.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Materials.Size = New System.Drawing.Size(113, 22)
        Me.Materials.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(114, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Inside Diameter"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(32, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 17)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Material List"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Inches
        '
        Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Inches.Location = New System.Drawing.Point(51, 22)
        Me.lbl_Inches.Name = "lbl_Inches"
        Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
        Me.lbl_Inches.TabIndex = 42
        Me.lbl_Inches.Text = "Numeric value MUST be in inches"
        Me.lbl_Inches.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(151, 123)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(51, 22)
        Me.btnPrint.TabIndex = 46
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Tube
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lbl_Inches)
        Me.Controls.Add(Me.ODiameter)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.Inside)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Materials)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Name = "Tube"
        Me.Size = New System.Drawing.Size(312, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ODiameter As System.Windows.Forms.TextBox
    Public WithEvents Length As System.Windows.Forms.TextBox
    Public WithEvents Inside As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents btnCalculate As System.Windows.Forms.Button
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Materials As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lbl_Inches As System.Windows.Forms.Label
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button

End Class
