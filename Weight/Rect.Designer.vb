<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rect))
        Me.Depth = New System.Windows.Forms.TextBox()
        Me.Length = New System.Windows.Forms.TextBox()
        Me.wide = New System.Windows.Forms.TextBox()
        Me.Materials = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_Inches = New System.Windows.Forms.Label()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Depth
        '
        Me.Depth.AcceptsReturn = True
        Me.Depth.BackColor = System.Drawing.SystemColors.Window
        Me.Depth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Depth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Depth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Depth.Location = New System.Drawing.Point(111, 63)
        Me.Depth.MaxLength = 0
        Me.Depth.Name = "Depth"
        Me.Depth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Depth.Size = New System.Drawing.Size(67, 20)
        Me.Depth.TabIndex = 1
        '
        'Length
        '
        Me.Length.AcceptsReturn = True
        Me.Length.BackColor = System.Drawing.SystemColors.Window
        Me.Length.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Length.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Length.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Length.Location = New System.Drawing.Point(211, 63)
        Me.Length.MaxLength = 0
        Me.Length.Name = "Length"
        Me.Length.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Length.Size = New System.Drawing.Size(67, 20)
        Me.Length.TabIndex = 2
        '
        'wide
        '
        Me.wide.AcceptsReturn = True
        Me.wide.BackColor = System.Drawing.SystemColors.Window
        Me.wide.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wide.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.wide.Location = New System.Drawing.Point(19, 63)
        Me.wide.MaxLength = 0
        Me.wide.Name = "wide"
        Me.wide.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wide.Size = New System.Drawing.Size(67, 20)
        Me.wide.TabIndex = 0
        '
        'Materials
        '
        Me.Materials.BackColor = System.Drawing.SystemColors.Window
        Me.Materials.Cursor = System.Windows.Forms.Cursors.Default
        Me.Materials.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Materials.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Materials.Location = New System.Drawing.Point(19, 118)
        Me.Materials.Name = "Materials"
        Me.Materials.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Materials.Size = New System.Drawing.Size(113, 22)
        Me.Materials.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(19, 155)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(273, 20)
        Me.Label16.TabIndex = 42
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(19, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(67, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Width"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalculate.Location = New System.Drawing.Point(223, 117)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCalculate.Size = New System.Drawing.Size(69, 22)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(211, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(67, 13)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Length"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(111, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Depth"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(25, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Material List"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_Inches
        '
        Me.lbl_Inches.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Inches.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Inches.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Inches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Inches.Location = New System.Drawing.Point(47, 18)
        Me.lbl_Inches.Name = "lbl_Inches"
        Me.lbl_Inches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Inches.Size = New System.Drawing.Size(201, 17)
        Me.lbl_Inches.TabIndex = 43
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
        Me.btnPrint.Location = New System.Drawing.Point(154, 116)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(51, 22)
        Me.btnPrint.TabIndex = 44
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Rect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lbl_Inches)
        Me.Controls.Add(Me.Depth)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.wide)
        Me.Controls.Add(Me.Materials)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label6)
        Me.Name = "Rect"
        Me.Size = New System.Drawing.Size(312, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Depth As System.Windows.Forms.TextBox
    Public WithEvents Length As System.Windows.Forms.TextBox
    Public WithEvents wide As System.Windows.Forms.TextBox
    Public WithEvents Materials As System.Windows.Forms.ComboBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents btnCalculate As System.Windows.Forms.Button
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lbl_Inches As System.Windows.Forms.Label
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
