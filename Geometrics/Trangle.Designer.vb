<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trangle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Trangle))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblArea = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.angleC = New System.Windows.Forms.TextBox
        Me.angleB = New System.Windows.Forms.TextBox
        Me.sidec = New System.Windows.Forms.TextBox
        Me.sideb = New System.Windows.Forms.TextBox
        Me.sidea = New System.Windows.Forms.TextBox
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(153, 208)
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(169, 197)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(58, 17)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Angle C"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(169, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Angle B"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(177, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Side c"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(177, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Side b"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(177, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Side a"
        '
        'lblArea
        '
        Me.lblArea.BackColor = System.Drawing.SystemColors.Control
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblArea.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblArea.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArea.Location = New System.Drawing.Point(313, 119)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblArea.Size = New System.Drawing.Size(169, 33)
        Me.lblArea.TabIndex = 50
        Me.lblArea.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me.Label13)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(305, 24)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(177, 81)
        Me.Frame1.TabIndex = 44
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Note:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(161, 57)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "After every calculation you MUST press the clear button.                           " & _
            "                                             20.0 = 20 degrees "
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClear.Location = New System.Drawing.Point(313, 173)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClear.Size = New System.Drawing.Size(73, 25)
        Me.btnClear.TabIndex = 37
        Me.btnClear.Text = "Clear &Fields"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'angleC
        '
        Me.angleC.AcceptsReturn = True
        Me.angleC.BackColor = System.Drawing.SystemColors.Window
        Me.angleC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angleC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.angleC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.angleC.Location = New System.Drawing.Point(233, 197)
        Me.angleC.MaxLength = 0
        Me.angleC.Name = "angleC"
        Me.angleC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angleC.Size = New System.Drawing.Size(57, 20)
        Me.angleC.TabIndex = 42
        '
        'angleB
        '
        Me.angleB.AcceptsReturn = True
        Me.angleB.BackColor = System.Drawing.SystemColors.Window
        Me.angleB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angleB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.angleB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.angleB.Location = New System.Drawing.Point(233, 165)
        Me.angleB.MaxLength = 0
        Me.angleB.Name = "angleB"
        Me.angleB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angleB.Size = New System.Drawing.Size(57, 20)
        Me.angleB.TabIndex = 41
        '
        'sidec
        '
        Me.sidec.AcceptsReturn = True
        Me.sidec.BackColor = System.Drawing.SystemColors.Window
        Me.sidec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sidec.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sidec.Location = New System.Drawing.Point(233, 117)
        Me.sidec.MaxLength = 0
        Me.sidec.Name = "sidec"
        Me.sidec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sidec.Size = New System.Drawing.Size(57, 20)
        Me.sidec.TabIndex = 40
        '
        'sideb
        '
        Me.sideb.AcceptsReturn = True
        Me.sideb.BackColor = System.Drawing.SystemColors.Window
        Me.sideb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sideb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sideb.Location = New System.Drawing.Point(233, 85)
        Me.sideb.MaxLength = 0
        Me.sideb.Name = "sideb"
        Me.sideb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sideb.Size = New System.Drawing.Size(57, 20)
        Me.sideb.TabIndex = 39
        '
        'sidea
        '
        Me.sidea.AcceptsReturn = True
        Me.sidea.BackColor = System.Drawing.SystemColors.Window
        Me.sidea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sidea.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sidea.Location = New System.Drawing.Point(233, 53)
        Me.sidea.MaxLength = 0
        Me.sidea.Name = "sidea"
        Me.sidea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sidea.Size = New System.Drawing.Size(57, 20)
        Me.sidea.TabIndex = 38
        '
        'btnCompute
        '
        Me.btnCompute.BackColor = System.Drawing.SystemColors.Control
        Me.btnCompute.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCompute.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCompute.Location = New System.Drawing.Point(329, 213)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCompute.Size = New System.Drawing.Size(153, 33)
        Me.btnCompute.TabIndex = 43
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(409, 173)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(73, 25)
        Me.btnPrint.TabIndex = 52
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
        'Trangle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblArea)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.angleC)
        Me.Controls.Add(Me.angleB)
        Me.Controls.Add(Me.sidec)
        Me.Controls.Add(Me.sideb)
        Me.Controls.Add(Me.sidea)
        Me.Controls.Add(Me.btnCompute)
        Me.Name = "Trangle"
        Me.Size = New System.Drawing.Size(495, 270)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblArea As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents btnClear As System.Windows.Forms.Button
    Public WithEvents angleC As System.Windows.Forms.TextBox
    Public WithEvents angleB As System.Windows.Forms.TextBox
    Public WithEvents sidec As System.Windows.Forms.TextBox
    Public WithEvents sideb As System.Windows.Forms.TextBox
    Public WithEvents sidea As System.Windows.Forms.TextBox
    Public WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
