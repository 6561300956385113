<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Helical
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Helical))
        Me.rootdia = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.numberofteeth = New System.Windows.Forms.Label
        Me.Rpitch = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.OMeasurement = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ODiameter = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PressureAngle = New System.Windows.Forms.ComboBox
        Me.Pitch = New System.Windows.Forms.ComboBox
        Me.txtbacklash = New System.Windows.Forms.TextBox
        Me.PDiameter = New System.Windows.Forms.TextBox
        Me.HAngle = New System.Windows.Forms.TextBox
        Me.teeth = New System.Windows.Forms.TextBox
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.WDiameterText = New System.Windows.Forms.TextBox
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
        Me.rootdia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rootdia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rootdia.Location = New System.Drawing.Point(363, 163)
        Me.rootdia.Name = "rootdia"
        Me.rootdia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rootdia.Size = New System.Drawing.Size(81, 17)
        Me.rootdia.TabIndex = 68
        Me.rootdia.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(361, 139)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(83, 17)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "Root Diameter"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(143, 195)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(289, 17)
        Me.Label17.TabIndex = 55
        Me.Label17.Text = "Real number of teeth using the above information"
        '
        'numberofteeth
        '
        Me.numberofteeth.BackColor = System.Drawing.SystemColors.Control
        Me.numberofteeth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.numberofteeth.Cursor = System.Windows.Forms.Cursors.Default
        Me.numberofteeth.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numberofteeth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numberofteeth.Location = New System.Drawing.Point(71, 195)
        Me.numberofteeth.Name = "numberofteeth"
        Me.numberofteeth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numberofteeth.Size = New System.Drawing.Size(65, 17)
        Me.numberofteeth.TabIndex = 67
        Me.numberofteeth.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Rpitch
        '
        Me.Rpitch.BackColor = System.Drawing.SystemColors.Control
        Me.Rpitch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Rpitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rpitch.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rpitch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rpitch.Location = New System.Drawing.Point(71, 219)
        Me.Rpitch.Name = "Rpitch"
        Me.Rpitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rpitch.Size = New System.Drawing.Size(65, 17)
        Me.Rpitch.TabIndex = 66
        Me.Rpitch.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(143, 219)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(289, 17)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Real Pitch Diameter using the above information"
        '
        'OMeasurement
        '
        Me.OMeasurement.BackColor = System.Drawing.SystemColors.Control
        Me.OMeasurement.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OMeasurement.Cursor = System.Windows.Forms.Cursors.Default
        Me.OMeasurement.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMeasurement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OMeasurement.Location = New System.Drawing.Point(30, 164)
        Me.OMeasurement.Name = "OMeasurement"
        Me.OMeasurement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OMeasurement.Size = New System.Drawing.Size(81, 17)
        Me.OMeasurement.TabIndex = 70
        Me.OMeasurement.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(30, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(81, 29)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Measurement over the wires"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(134, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(90, 17)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Wire Diameter"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ODiameter
        '
        Me.ODiameter.BackColor = System.Drawing.SystemColors.Control
        Me.ODiameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ODiameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ODiameter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODiameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ODiameter.Location = New System.Drawing.Point(247, 163)
        Me.ODiameter.Name = "ODiameter"
        Me.ODiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ODiameter.Size = New System.Drawing.Size(89, 17)
        Me.ODiameter.TabIndex = 69
        Me.ODiameter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(239, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Outside Diameter"
        '
        '_Label6_0
        '
        Me._Label6_0.BackColor = System.Drawing.Color.Transparent
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_0.Location = New System.Drawing.Point(332, 87)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(57, 17)
        Me._Label6_0.TabIndex = 60
        Me._Label6_0.Text = "Backlash"
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.Color.Transparent
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_0.Location = New System.Drawing.Point(196, 87)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(77, 17)
        Me._Label5_0.TabIndex = 61
        Me._Label5_0.Text = "Pitch Diameter"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(79, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Helix Angle"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Location = New System.Drawing.Point(311, 39)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(113, 17)
        Me._Label3_0.TabIndex = 63
        Me._Label3_0.Text = "Normal Pressure Angle"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(183, 23)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(105, 33)
        Me._Label2_0.TabIndex = 64
        Me._Label2_0.Text = "Diametral pitch in the plane of rotation"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(71, 39)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(91, 17)
        Me._Label1_0.TabIndex = 65
        Me._Label1_0.Text = "Number of Teeth"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(127, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "You may leave this blank"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PressureAngle
        '
        Me.PressureAngle.BackColor = System.Drawing.SystemColors.Window
        Me.PressureAngle.Cursor = System.Windows.Forms.Cursors.Default
        Me.PressureAngle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PressureAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PressureAngle.Location = New System.Drawing.Point(327, 59)
        Me.PressureAngle.Name = "PressureAngle"
        Me.PressureAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PressureAngle.Size = New System.Drawing.Size(65, 22)
        Me.PressureAngle.TabIndex = 48
        '
        'Pitch
        '
        Me.Pitch.BackColor = System.Drawing.SystemColors.Window
        Me.Pitch.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pitch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pitch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pitch.Location = New System.Drawing.Point(199, 59)
        Me.Pitch.Name = "Pitch"
        Me.Pitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pitch.Size = New System.Drawing.Size(65, 22)
        Me.Pitch.TabIndex = 47
        '
        'txtbacklash
        '
        Me.txtbacklash.AcceptsReturn = True
        Me.txtbacklash.BackColor = System.Drawing.SystemColors.Window
        Me.txtbacklash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbacklash.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacklash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbacklash.Location = New System.Drawing.Point(335, 107)
        Me.txtbacklash.MaxLength = 0
        Me.txtbacklash.Name = "txtbacklash"
        Me.txtbacklash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbacklash.Size = New System.Drawing.Size(49, 20)
        Me.txtbacklash.TabIndex = 51
        '
        'PDiameter
        '
        Me.PDiameter.AcceptsReturn = True
        Me.PDiameter.BackColor = System.Drawing.SystemColors.Window
        Me.PDiameter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDiameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDiameter.Location = New System.Drawing.Point(207, 107)
        Me.PDiameter.MaxLength = 0
        Me.PDiameter.Name = "PDiameter"
        Me.PDiameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDiameter.Size = New System.Drawing.Size(49, 20)
        Me.PDiameter.TabIndex = 50
        '
        'HAngle
        '
        Me.HAngle.AcceptsReturn = True
        Me.HAngle.BackColor = System.Drawing.SystemColors.Window
        Me.HAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HAngle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HAngle.Location = New System.Drawing.Point(87, 107)
        Me.HAngle.MaxLength = 0
        Me.HAngle.Name = "HAngle"
        Me.HAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HAngle.Size = New System.Drawing.Size(49, 20)
        Me.HAngle.TabIndex = 49
        '
        'teeth
        '
        Me.teeth.AcceptsReturn = True
        Me.teeth.BackColor = System.Drawing.SystemColors.Window
        Me.teeth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.teeth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teeth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.teeth.Location = New System.Drawing.Point(87, 59)
        Me.teeth.MaxLength = 0
        Me.teeth.Name = "teeth"
        Me.teeth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.teeth.Size = New System.Drawing.Size(49, 20)
        Me.teeth.TabIndex = 46
        '
        'cmdCalculate
        '
        Me.cmdCalculate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalculate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalculate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalculate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalculate.Location = New System.Drawing.Point(231, 243)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalculate.Size = New System.Drawing.Size(89, 25)
        Me.cmdCalculate.TabIndex = 52
        Me.cmdCalculate.Text = "Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(351, 243)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(81, 25)
        Me.cmdPrint.TabIndex = 53
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'WDiameterText
        '
        Me.WDiameterText.AcceptsReturn = True
        Me.WDiameterText.BackColor = System.Drawing.SystemColors.Window
        Me.WDiameterText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WDiameterText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDiameterText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WDiameterText.Location = New System.Drawing.Point(134, 159)
        Me.WDiameterText.MaxLength = 0
        Me.WDiameterText.Name = "WDiameterText"
        Me.WDiameterText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WDiameterText.Size = New System.Drawing.Size(89, 20)
        Me.WDiameterText.TabIndex = 71
        Me.WDiameterText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Helical
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rootdia)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numberofteeth)
        Me.Controls.Add(Me.Rpitch)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OMeasurement)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ODiameter)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PressureAngle)
        Me.Controls.Add(Me.Pitch)
        Me.Controls.Add(Me.txtbacklash)
        Me.Controls.Add(Me.PDiameter)
        Me.Controls.Add(Me.HAngle)
        Me.Controls.Add(Me.teeth)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.WDiameterText)
        Me.Name = "Helical"
        Me.Size = New System.Drawing.Size(475, 290)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents rootdia As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents numberofteeth As System.Windows.Forms.Label
    Public WithEvents Rpitch As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents OMeasurement As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents ODiameter As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents _Label6_0 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents PressureAngle As System.Windows.Forms.ComboBox
    Public WithEvents Pitch As System.Windows.Forms.ComboBox
    Public WithEvents txtbacklash As System.Windows.Forms.TextBox
    Public WithEvents PDiameter As System.Windows.Forms.TextBox
    Public WithEvents HAngle As System.Windows.Forms.TextBox
    Public WithEvents teeth As System.Windows.Forms.TextBox
    Public WithEvents cmdCalculate As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents WDiameterText As System.Windows.Forms.TextBox
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
