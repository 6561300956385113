<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Spur
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Spur))
        Me.rootdia = New System.Windows.Forms.Label
        Me.numberofteeth = New System.Windows.Forms.Label
        Me.Rpitch = New System.Windows.Forms.Label
        Me.OMeasurement = New System.Windows.Forms.Label
        Me.WDiameter = New System.Windows.Forms.Label
        Me.ODiameter = New System.Windows.Forms.Label
        Me._Label6_1 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.PressureAngle = New System.Windows.Forms.ComboBox
        Me.Pitch = New System.Windows.Forms.ComboBox
        Me.txtbacklash = New System.Windows.Forms.TextBox
        Me.PDiameter = New System.Windows.Forms.TextBox
        Me.teeth = New System.Windows.Forms.TextBox
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.cmd_Print = New System.Windows.Forms.Button
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.SuspendLayout()
        '
        'rootdia
        '
        Me.rootdia.BackColor = System.Drawing.SystemColors.Control
        Me.rootdia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rootdia.Cursor = System.Windows.Forms.Cursors.Default
        Me.rootdia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rootdia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rootdia.Location = New System.Drawing.Point(252, 95)
        Me.rootdia.Name = "rootdia"
        Me.rootdia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rootdia.Size = New System.Drawing.Size(193, 17)
        Me.rootdia.TabIndex = 46
        Me.rootdia.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numberofteeth
        '
        Me.numberofteeth.BackColor = System.Drawing.SystemColors.Control
        Me.numberofteeth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.numberofteeth.Cursor = System.Windows.Forms.Cursors.Default
        Me.numberofteeth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numberofteeth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numberofteeth.Location = New System.Drawing.Point(36, 175)
        Me.numberofteeth.Name = "numberofteeth"
        Me.numberofteeth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numberofteeth.Size = New System.Drawing.Size(330, 17)
        Me.numberofteeth.TabIndex = 47
        Me.numberofteeth.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rpitch
        '
        Me.Rpitch.BackColor = System.Drawing.SystemColors.Control
        Me.Rpitch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rpitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rpitch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rpitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rpitch.Location = New System.Drawing.Point(36, 215)
        Me.Rpitch.Name = "Rpitch"
        Me.Rpitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rpitch.Size = New System.Drawing.Size(330, 17)
        Me.Rpitch.TabIndex = 48
        Me.Rpitch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OMeasurement
        '
        Me.OMeasurement.BackColor = System.Drawing.SystemColors.Control
        Me.OMeasurement.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OMeasurement.Cursor = System.Windows.Forms.Cursors.Default
        Me.OMeasurement.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMeasurement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OMeasurement.Location = New System.Drawing.Point(36, 95)
        Me.OMeasurement.Name = "OMeasurement"
        Me.OMeasurement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OMeasurement.Size = New System.Drawing.Size(193, 17)
        Me.OMeasurement.TabIndex = 49
        Me.OMeasurement.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WDiameter
        '
        Me.WDiameter.BackColor = System.Drawing.SystemColors.Control
        Me.WDiameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WDiameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.WDiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDiameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WDiameter.Location = New System.Drawing.Point(36, 135)
        Me.WDiameter.Name = "WDiameter"
        Me.WDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WDiameter.Size = New System.Drawing.Size(193, 17)
        Me.WDiameter.TabIndex = 50
        Me.WDiameter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ODiameter
        '
        Me.ODiameter.BackColor = System.Drawing.SystemColors.Control
        Me.ODiameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ODiameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ODiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODiameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ODiameter.Location = New System.Drawing.Point(252, 135)
        Me.ODiameter.Name = "ODiameter"
        Me.ODiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ODiameter.Size = New System.Drawing.Size(193, 17)
        Me.ODiameter.TabIndex = 51
        Me.ODiameter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.Color.Transparent
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_1.Location = New System.Drawing.Point(396, 35)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(57, 17)
        Me._Label6_1.TabIndex = 52
        Me._Label6_1.Text = "Backlash"
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.Color.Transparent
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_1.Location = New System.Drawing.Point(308, 35)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(82, 17)
        Me._Label5_1.TabIndex = 53
        Me._Label5_1.Text = "Pitch Diameter"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.Transparent
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_1.Location = New System.Drawing.Point(219, 35)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(83, 17)
        Me._Label3_1.TabIndex = 54
        Me._Label3_1.Text = "Pressure Angle"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(129, 35)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(77, 17)
        Me._Label2_1.TabIndex = 55
        Me._Label2_1.Text = "Diametral pitch"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(21, 35)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(93, 17)
        Me._Label1_1.TabIndex = 56
        Me._Label1_1.Text = "Number of Teeth"
        '
        'PressureAngle
        '
        Me.PressureAngle.BackColor = System.Drawing.SystemColors.Window
        Me.PressureAngle.Cursor = System.Windows.Forms.Cursors.Default
        Me.PressureAngle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PressureAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PressureAngle.Location = New System.Drawing.Point(222, 55)
        Me.PressureAngle.Name = "PressureAngle"
        Me.PressureAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PressureAngle.Size = New System.Drawing.Size(65, 22)
        Me.PressureAngle.TabIndex = 41
        '
        'Pitch
        '
        Me.Pitch.BackColor = System.Drawing.SystemColors.Window
        Me.Pitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pitch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pitch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pitch.Location = New System.Drawing.Point(132, 55)
        Me.Pitch.Name = "Pitch"
        Me.Pitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pitch.Size = New System.Drawing.Size(65, 22)
        Me.Pitch.TabIndex = 40
        '
        'txtbacklash
        '
        Me.txtbacklash.AcceptsReturn = True
        Me.txtbacklash.BackColor = System.Drawing.SystemColors.Window
        Me.txtbacklash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbacklash.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacklash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbacklash.Location = New System.Drawing.Point(396, 55)
        Me.txtbacklash.MaxLength = 0
        Me.txtbacklash.Name = "txtbacklash"
        Me.txtbacklash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbacklash.Size = New System.Drawing.Size(44, 20)
        Me.txtbacklash.TabIndex = 43
        '
        'PDiameter
        '
        Me.PDiameter.AcceptsReturn = True
        Me.PDiameter.BackColor = System.Drawing.SystemColors.Window
        Me.PDiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDiameter.Location = New System.Drawing.Point(316, 55)
        Me.PDiameter.MaxLength = 0
        Me.PDiameter.Name = "PDiameter"
        Me.PDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDiameter.Size = New System.Drawing.Size(59, 20)
        Me.PDiameter.TabIndex = 42
        '
        'teeth
        '
        Me.teeth.AcceptsReturn = True
        Me.teeth.BackColor = System.Drawing.SystemColors.Window
        Me.teeth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.teeth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teeth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.teeth.Location = New System.Drawing.Point(44, 55)
        Me.teeth.MaxLength = 0
        Me.teeth.Name = "teeth"
        Me.teeth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.teeth.Size = New System.Drawing.Size(40, 20)
        Me.teeth.TabIndex = 39
        '
        'cmdCalculate
        '
        Me.cmdCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculate.Location = New System.Drawing.Point(388, 191)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculate.Size = New System.Drawing.Size(65, 25)
        Me.cmdCalculate.TabIndex = 44
        Me.cmdCalculate.Text = "&Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = False
        '
        'cmd_Print
        '
        Me.cmd_Print.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Print.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Print.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Print.Location = New System.Drawing.Point(388, 231)
        Me.cmd_Print.Name = "cmd_Print"
        Me.cmd_Print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Print.Size = New System.Drawing.Size(65, 25)
        Me.cmd_Print.TabIndex = 45
        Me.cmd_Print.Text = "&Print"
        Me.cmd_Print.UseVisualStyleBackColor = False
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
        'Spur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rootdia)
        Me.Controls.Add(Me.numberofteeth)
        Me.Controls.Add(Me.Rpitch)
        Me.Controls.Add(Me.OMeasurement)
        Me.Controls.Add(Me.WDiameter)
        Me.Controls.Add(Me.ODiameter)
        Me.Controls.Add(Me._Label6_1)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me.PressureAngle)
        Me.Controls.Add(Me.Pitch)
        Me.Controls.Add(Me.txtbacklash)
        Me.Controls.Add(Me.PDiameter)
        Me.Controls.Add(Me.teeth)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.cmd_Print)
        Me.Name = "Spur"
        Me.Size = New System.Drawing.Size(475, 290)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents rootdia As System.Windows.Forms.Label
    Public WithEvents numberofteeth As System.Windows.Forms.Label
    Public WithEvents Rpitch As System.Windows.Forms.Label
    Public WithEvents OMeasurement As System.Windows.Forms.Label
    Public WithEvents WDiameter As System.Windows.Forms.Label
    Public WithEvents ODiameter As System.Windows.Forms.Label
    Public WithEvents _Label6_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents PressureAngle As System.Windows.Forms.ComboBox
    Public WithEvents Pitch As System.Windows.Forms.ComboBox
    Public WithEvents txtbacklash As System.Windows.Forms.TextBox
    Public WithEvents PDiameter As System.Windows.Forms.TextBox
    Public WithEvents teeth As System.Windows.Forms.TextBox
    Public WithEvents cmdCalculate As System.Windows.Forms.Button
    Public WithEvents cmd_Print As System.Windows.Forms.Button
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
