<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volume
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
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.lblCup = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtTea = New System.Windows.Forms.TextBox
        Me.TxtTble = New System.Windows.Forms.TextBox
        Me.TxtCup = New System.Windows.Forms.TextBox
        Me.txtGall = New System.Windows.Forms.TextBox
        Me.txtPint = New System.Windows.Forms.TextBox
        Me.txtLite = New System.Windows.Forms.TextBox
        Me.txt_cu_inch = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.Color.Transparent
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_2.Location = New System.Drawing.Point(36, 221)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(73, 17)
        Me._Label5_2.TabIndex = 102
        Me._Label5_2.Text = "Teaspoons"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(180, 189)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(73, 17)
        Me._Label1_1.TabIndex = 103
        Me._Label1_1.Text = "Tablespoons"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCup
        '
        Me.lblCup.BackColor = System.Drawing.Color.Transparent
        Me.lblCup.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCup.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCup.Location = New System.Drawing.Point(212, 125)
        Me.lblCup.Name = "lblCup"
        Me.lblCup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCup.Size = New System.Drawing.Size(33, 17)
        Me.lblCup.TabIndex = 104
        Me.lblCup.Text = "Cups"
        Me.lblCup.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.Transparent
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_3.Location = New System.Drawing.Point(60, 93)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(49, 17)
        Me._Label4_3.TabIndex = 105
        Me._Label4_3.Text = "Gallons"
        Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.Transparent
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_4.Location = New System.Drawing.Point(212, 61)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(41, 17)
        Me._Label3_4.TabIndex = 106
        Me._Label3_4.Text = "Pints"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Transparent
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(68, 29)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(33, 17)
        Me._Label2_4.TabIndex = 107
        Me._Label2_4.Text = "Liters"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(28, 155)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(81, 17)
        Me.Label25.TabIndex = 108
        Me.Label25.Text = "Cubic inches"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtTea
        '
        Me.TxtTea.AcceptsReturn = True
        Me.TxtTea.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTea.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTea.Location = New System.Drawing.Point(116, 221)
        Me.TxtTea.MaxLength = 0
        Me.TxtTea.Name = "TxtTea"
        Me.TxtTea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTea.Size = New System.Drawing.Size(137, 20)
        Me.TxtTea.TabIndex = 96
        '
        'TxtTble
        '
        Me.TxtTble.AcceptsReturn = True
        Me.TxtTble.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTble.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTble.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTble.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTble.Location = New System.Drawing.Point(260, 189)
        Me.TxtTble.MaxLength = 0
        Me.TxtTble.Name = "TxtTble"
        Me.TxtTble.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTble.Size = New System.Drawing.Size(137, 20)
        Me.TxtTble.TabIndex = 97
        '
        'TxtCup
        '
        Me.TxtCup.AcceptsReturn = True
        Me.TxtCup.BackColor = System.Drawing.SystemColors.Window
        Me.TxtCup.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtCup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtCup.Location = New System.Drawing.Point(252, 125)
        Me.TxtCup.MaxLength = 0
        Me.TxtCup.Name = "TxtCup"
        Me.TxtCup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCup.Size = New System.Drawing.Size(145, 20)
        Me.TxtCup.TabIndex = 98
        '
        'txtGall
        '
        Me.txtGall.AcceptsReturn = True
        Me.txtGall.BackColor = System.Drawing.SystemColors.Window
        Me.txtGall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGall.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGall.Location = New System.Drawing.Point(116, 93)
        Me.txtGall.MaxLength = 0
        Me.txtGall.Name = "txtGall"
        Me.txtGall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGall.Size = New System.Drawing.Size(137, 20)
        Me.txtGall.TabIndex = 99
        '
        'txtPint
        '
        Me.txtPint.AcceptsReturn = True
        Me.txtPint.BackColor = System.Drawing.SystemColors.Window
        Me.txtPint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPint.Location = New System.Drawing.Point(260, 61)
        Me.txtPint.MaxLength = 0
        Me.txtPint.Name = "txtPint"
        Me.txtPint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPint.Size = New System.Drawing.Size(137, 20)
        Me.txtPint.TabIndex = 100
        '
        'txtLite
        '
        Me.txtLite.AcceptsReturn = True
        Me.txtLite.BackColor = System.Drawing.SystemColors.Window
        Me.txtLite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLite.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLite.Location = New System.Drawing.Point(108, 29)
        Me.txtLite.MaxLength = 0
        Me.txtLite.Name = "txtLite"
        Me.txtLite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLite.Size = New System.Drawing.Size(137, 20)
        Me.txtLite.TabIndex = 101
        '
        'txt_cu_inch
        '
        Me.txt_cu_inch.AcceptsReturn = True
        Me.txt_cu_inch.BackColor = System.Drawing.SystemColors.Window
        Me.txt_cu_inch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_cu_inch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cu_inch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_cu_inch.Location = New System.Drawing.Point(116, 155)
        Me.txt_cu_inch.MaxLength = 0
        Me.txt_cu_inch.Name = "txt_cu_inch"
        Me.txt_cu_inch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_cu_inch.Size = New System.Drawing.Size(137, 20)
        Me.txt_cu_inch.TabIndex = 109
        '
        'Volume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me._Label5_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me.lblCup)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TxtTea)
        Me.Controls.Add(Me.TxtTble)
        Me.Controls.Add(Me.TxtCup)
        Me.Controls.Add(Me.txtGall)
        Me.Controls.Add(Me.txtPint)
        Me.Controls.Add(Me.txtLite)
        Me.Controls.Add(Me.txt_cu_inch)
        Me.Name = "Volume"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents lblCup As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents TxtTea As System.Windows.Forms.TextBox
    Public WithEvents TxtTble As System.Windows.Forms.TextBox
    Public WithEvents TxtCup As System.Windows.Forms.TextBox
    Public WithEvents txtGall As System.Windows.Forms.TextBox
    Public WithEvents txtPint As System.Windows.Forms.TextBox
    Public WithEvents txtLite As System.Windows.Forms.TextBox
    Public WithEvents txt_cu_inch As System.Windows.Forms.TextBox
End Class
