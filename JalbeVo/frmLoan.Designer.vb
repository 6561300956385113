<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoan
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdCalc As System.Windows.Forms.Button
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CommonDialog1Font As System.Windows.Forms.FontDialog
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
	Public WithEvents txtmonths As System.Windows.Forms.TextBox
	Public WithEvents opt_months As System.Windows.Forms.RadioButton
	Public WithEvents opt_payments As System.Windows.Forms.RadioButton
	Public WithEvents txtPayment As System.Windows.Forms.TextBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents txtInterest As System.Windows.Forms.TextBox
	Public WithEvents txtPrincipal As System.Windows.Forms.TextBox
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnu_save As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Blank As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mn_printer_set As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_fonts As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_setup As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Print As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Blank2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnu_exit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_file As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoan))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.txtmonths = New System.Windows.Forms.TextBox
        Me.opt_months = New System.Windows.Forms.RadioButton
        Me.opt_payments = New System.Windows.Forms.RadioButton
        Me.txtPayment = New System.Windows.Forms.TextBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.txtInterest = New System.Windows.Forms.TextBox
        Me.txtPrincipal = New System.Windows.Forms.TextBox
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnu_file = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_save = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Blank = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_setup = New System.Windows.Forms.ToolStripMenuItem
        Me.mn_printer_set = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_fonts = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Blank2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnu_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCalc
        '
        Me.cmdCalc.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalc.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalc.Location = New System.Drawing.Point(152, 382)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalc.Size = New System.Drawing.Size(113, 25)
        Me.cmdCalc.TabIndex = 10
        Me.cmdCalc.Text = "Calculate"
        Me.cmdCalc.UseVisualStyleBackColor = False
        '
        'txtmonths
        '
        Me.txtmonths.AcceptsReturn = True
        Me.txtmonths.BackColor = System.Drawing.SystemColors.Window
        Me.txtmonths.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmonths.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmonths.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtmonths.Location = New System.Drawing.Point(237, 56)
        Me.txtmonths.MaxLength = 0
        Me.txtmonths.Name = "txtmonths"
        Me.txtmonths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmonths.Size = New System.Drawing.Size(73, 20)
        Me.txtmonths.TabIndex = 9
        Me.txtmonths.Text = "60"
        Me.txtmonths.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'opt_months
        '
        Me.opt_months.BackColor = System.Drawing.Color.Transparent
        Me.opt_months.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt_months.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_months.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt_months.Location = New System.Drawing.Point(80, 56)
        Me.opt_months.Name = "opt_months"
        Me.opt_months.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt_months.Size = New System.Drawing.Size(150, 20)
        Me.opt_months.TabIndex = 8
        Me.opt_months.TabStop = True
        Me.opt_months.Text = "Enter number of months"
        Me.opt_months.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt_months.UseVisualStyleBackColor = False
        '
        'opt_payments
        '
        Me.opt_payments.BackColor = System.Drawing.Color.Transparent
        Me.opt_payments.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt_payments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_payments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt_payments.Location = New System.Drawing.Point(80, 81)
        Me.opt_payments.Name = "opt_payments"
        Me.opt_payments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt_payments.Size = New System.Drawing.Size(150, 17)
        Me.opt_payments.TabIndex = 7
        Me.opt_payments.TabStop = True
        Me.opt_payments.Text = "Enter monthly payment amount"
        Me.opt_payments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt_payments.UseVisualStyleBackColor = False
        '
        'txtPayment
        '
        Me.txtPayment.AcceptsReturn = True
        Me.txtPayment.BackColor = System.Drawing.SystemColors.Window
        Me.txtPayment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPayment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPayment.Location = New System.Drawing.Point(237, 81)
        Me.txtPayment.MaxLength = 0
        Me.txtPayment.Name = "txtPayment"
        Me.txtPayment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPayment.Size = New System.Drawing.Size(73, 20)
        Me.txtPayment.TabIndex = 6
        Me.txtPayment.Text = "600"
        Me.txtPayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 14
        Me.List1.Location = New System.Drawing.Point(16, 110)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(404, 256)
        Me.List1.TabIndex = 4
        '
        'txtInterest
        '
        Me.txtInterest.AcceptsReturn = True
        Me.txtInterest.BackColor = System.Drawing.SystemColors.Window
        Me.txtInterest.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInterest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInterest.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInterest.Location = New System.Drawing.Point(312, 24)
        Me.txtInterest.MaxLength = 0
        Me.txtInterest.Name = "txtInterest"
        Me.txtInterest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInterest.Size = New System.Drawing.Size(49, 20)
        Me.txtInterest.TabIndex = 3
        Me.txtInterest.Text = "6.5"
        Me.txtInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrincipal
        '
        Me.txtPrincipal.AcceptsReturn = True
        Me.txtPrincipal.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrincipal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrincipal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrincipal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrincipal.Location = New System.Drawing.Point(111, 24)
        Me.txtPrincipal.MaxLength = 0
        Me.txtPrincipal.Name = "txtPrincipal"
        Me.txtPrincipal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrincipal.Size = New System.Drawing.Size(93, 20)
        Me.txtPrincipal.TabIndex = 1
        Me.txtPrincipal.Text = "10000"
        Me.txtPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(368, 28)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(17, 14)
        Me._Label1_2.TabIndex = 5
        Me._Label1_2.Text = "%"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(238, 28)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(68, 19)
        Me._Label1_1.TabIndex = 2
        Me._Label1_1.Text = "Interest Rate"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(32, 28)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(73, 19)
        Me._Label1_0.TabIndex = 0
        Me._Label1_0.Text = "Loan Amount"
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_file})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(431, 24)
        Me.MainMenu1.TabIndex = 11
        '
        'mnu_file
        '
        Me.mnu_file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_save, Me.mnu_Blank, Me.mnu_setup, Me.mnu_Print, Me.mnu_Blank2, Me.mnu_exit})
        Me.mnu_file.Name = "mnu_file"
        Me.mnu_file.Size = New System.Drawing.Size(35, 20)
        Me.mnu_file.Text = "&File"
        '
        'mnu_save
        '
        Me.mnu_save.Name = "mnu_save"
        Me.mnu_save.Size = New System.Drawing.Size(137, 22)
        Me.mnu_save.Text = "&Save As"
        '
        'mnu_Blank
        '
        Me.mnu_Blank.Name = "mnu_Blank"
        Me.mnu_Blank.Size = New System.Drawing.Size(134, 6)
        '
        'mnu_setup
        '
        Me.mnu_setup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mn_printer_set, Me.mnu_fonts})
        Me.mnu_setup.Name = "mnu_setup"
        Me.mnu_setup.Size = New System.Drawing.Size(137, 22)
        Me.mnu_setup.Text = "Printer Setup"
        Me.mnu_setup.Visible = False
        '
        'mn_printer_set
        '
        Me.mn_printer_set.Name = "mn_printer_set"
        Me.mn_printer_set.Size = New System.Drawing.Size(106, 22)
        Me.mn_printer_set.Text = "Printer"
        '
        'mnu_fonts
        '
        Me.mnu_fonts.Name = "mnu_fonts"
        Me.mnu_fonts.Size = New System.Drawing.Size(106, 22)
        Me.mnu_fonts.Text = "Fonts"
        '
        'mnu_Print
        '
        Me.mnu_Print.Enabled = False
        Me.mnu_Print.Name = "mnu_Print"
        Me.mnu_Print.Size = New System.Drawing.Size(137, 22)
        Me.mnu_Print.Text = "Print"
        '
        'mnu_Blank2
        '
        Me.mnu_Blank2.Name = "mnu_Blank2"
        Me.mnu_Blank2.Size = New System.Drawing.Size(134, 6)
        '
        'mnu_exit
        '
        Me.mnu_exit.Name = "mnu_exit"
        Me.mnu_exit.Size = New System.Drawing.Size(137, 22)
        Me.mnu_exit.Text = "E&xit"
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
        'frmLoan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(431, 418)
        Me.Controls.Add(Me.opt_payments)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.txtmonths)
        Me.Controls.Add(Me.opt_months)
        Me.Controls.Add(Me.txtPayment)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.txtInterest)
        Me.Controls.Add(Me.txtPrincipal)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 40)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simple Loan Calculator"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
#End Region
End Class
