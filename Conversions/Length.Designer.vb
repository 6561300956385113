<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Length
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
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtYard = New System.Windows.Forms.TextBox
        Me._Label7_0 = New System.Windows.Forms.Label
        Me._Label6_0 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.txtMili = New System.Windows.Forms.TextBox
        Me.txtmicroinch = New System.Windows.Forms.TextBox
        Me.txtMicron = New System.Windows.Forms.TextBox
        Me._Label9_0 = New System.Windows.Forms.Label
        Me.microinches = New System.Windows.Forms.Label
        Me.microns = New System.Windows.Forms.Label
        Me.txtMile = New System.Windows.Forms.TextBox
        Me.txtFeet = New System.Windows.Forms.TextBox
        Me.txtKilo = New System.Windows.Forms.TextBox
        Me.txtMete = New System.Windows.Forms.TextBox
        Me.txtCent = New System.Windows.Forms.TextBox
        Me.txtIncs = New System.Windows.Forms.TextBox
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(203, 128)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(62, 17)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Yards"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtYard
        '
        Me.txtYard.AcceptsReturn = True
        Me.txtYard.BackColor = System.Drawing.SystemColors.Window
        Me.txtYard.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYard.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYard.Location = New System.Drawing.Point(271, 130)
        Me.txtYard.MaxLength = 0
        Me.txtYard.Name = "txtYard"
        Me.txtYard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYard.Size = New System.Drawing.Size(137, 20)
        Me.txtYard.TabIndex = 113
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.Color.Transparent
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label7_0.Location = New System.Drawing.Point(211, 227)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(54, 17)
        Me._Label7_0.TabIndex = 106
        Me._Label7_0.Text = "Miles"
        Me._Label7_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label6_0
        '
        Me._Label6_0.BackColor = System.Drawing.Color.Transparent
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label6_0.Location = New System.Drawing.Point(211, 91)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(54, 17)
        Me._Label6_0.TabIndex = 107
        Me._Label6_0.Text = "Feet"
        Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.Transparent
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Location = New System.Drawing.Point(195, 194)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(70, 17)
        Me._Label4_0.TabIndex = 108
        Me._Label4_0.Text = "Kilometers"
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Location = New System.Drawing.Point(203, 162)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(62, 17)
        Me._Label3_0.TabIndex = 109
        Me._Label3_0.Text = "Meters"
        Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(189, 56)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(76, 17)
        Me._Label2_0.TabIndex = 110
        Me._Label2_0.Text = "Centimeters"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(198, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(67, 17)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "Inches"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Transparent
        Me.Frame2.Controls.Add(Me.txtMili)
        Me.Frame2.Controls.Add(Me.txtmicroinch)
        Me.Frame2.Controls.Add(Me.txtMicron)
        Me.Frame2.Controls.Add(Me._Label9_0)
        Me.Frame2.Controls.Add(Me.microinches)
        Me.Frame2.Controls.Add(Me.microns)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(16, 44)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(169, 193)
        Me.Frame2.TabIndex = 100
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "TO SMALL TO SEE:"
        '
        'txtMili
        '
        Me.txtMili.AcceptsReturn = True
        Me.txtMili.BackColor = System.Drawing.SystemColors.Window
        Me.txtMili.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMili.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMili.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMili.Location = New System.Drawing.Point(16, 56)
        Me.txtMili.MaxLength = 0
        Me.txtMili.Name = "txtMili"
        Me.txtMili.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMili.Size = New System.Drawing.Size(137, 20)
        Me.txtMili.TabIndex = 4
        '
        'txtmicroinch
        '
        Me.txtmicroinch.AcceptsReturn = True
        Me.txtmicroinch.BackColor = System.Drawing.SystemColors.Window
        Me.txtmicroinch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmicroinch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmicroinch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtmicroinch.Location = New System.Drawing.Point(16, 96)
        Me.txtmicroinch.MaxLength = 0
        Me.txtmicroinch.Name = "txtmicroinch"
        Me.txtmicroinch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmicroinch.Size = New System.Drawing.Size(137, 20)
        Me.txtmicroinch.TabIndex = 3
        '
        'txtMicron
        '
        Me.txtMicron.AcceptsReturn = True
        Me.txtMicron.BackColor = System.Drawing.SystemColors.Window
        Me.txtMicron.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMicron.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMicron.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMicron.Location = New System.Drawing.Point(16, 136)
        Me.txtMicron.MaxLength = 0
        Me.txtMicron.Name = "txtMicron"
        Me.txtMicron.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMicron.Size = New System.Drawing.Size(137, 20)
        Me.txtMicron.TabIndex = 2
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.Color.Transparent
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_0.Location = New System.Drawing.Point(16, 40)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(57, 17)
        Me._Label9_0.TabIndex = 7
        Me._Label9_0.Text = "Milimeters :"
        '
        'microinches
        '
        Me.microinches.BackColor = System.Drawing.Color.Transparent
        Me.microinches.Cursor = System.Windows.Forms.Cursors.Default
        Me.microinches.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.microinches.ForeColor = System.Drawing.SystemColors.ControlText
        Me.microinches.Location = New System.Drawing.Point(16, 80)
        Me.microinches.Name = "microinches"
        Me.microinches.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.microinches.Size = New System.Drawing.Size(57, 17)
        Me.microinches.TabIndex = 6
        Me.microinches.Text = "Microinch:"
        '
        'microns
        '
        Me.microns.BackColor = System.Drawing.Color.Transparent
        Me.microns.Cursor = System.Windows.Forms.Cursors.Default
        Me.microns.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.microns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.microns.Location = New System.Drawing.Point(16, 120)
        Me.microns.Name = "microns"
        Me.microns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.microns.Size = New System.Drawing.Size(57, 17)
        Me.microns.TabIndex = 5
        Me.microns.Text = "Microns:"
        '
        'txtMile
        '
        Me.txtMile.AcceptsReturn = True
        Me.txtMile.BackColor = System.Drawing.SystemColors.Window
        Me.txtMile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMile.Location = New System.Drawing.Point(271, 229)
        Me.txtMile.MaxLength = 0
        Me.txtMile.Name = "txtMile"
        Me.txtMile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMile.Size = New System.Drawing.Size(137, 20)
        Me.txtMile.TabIndex = 101
        '
        'txtFeet
        '
        Me.txtFeet.AcceptsReturn = True
        Me.txtFeet.BackColor = System.Drawing.SystemColors.Window
        Me.txtFeet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFeet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFeet.Location = New System.Drawing.Point(271, 93)
        Me.txtFeet.MaxLength = 0
        Me.txtFeet.Name = "txtFeet"
        Me.txtFeet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFeet.Size = New System.Drawing.Size(137, 20)
        Me.txtFeet.TabIndex = 102
        '
        'txtKilo
        '
        Me.txtKilo.AcceptsReturn = True
        Me.txtKilo.BackColor = System.Drawing.SystemColors.Window
        Me.txtKilo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKilo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKilo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKilo.Location = New System.Drawing.Point(271, 196)
        Me.txtKilo.MaxLength = 0
        Me.txtKilo.Name = "txtKilo"
        Me.txtKilo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKilo.Size = New System.Drawing.Size(137, 20)
        Me.txtKilo.TabIndex = 103
        '
        'txtMete
        '
        Me.txtMete.AcceptsReturn = True
        Me.txtMete.BackColor = System.Drawing.SystemColors.Window
        Me.txtMete.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMete.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMete.Location = New System.Drawing.Point(271, 164)
        Me.txtMete.MaxLength = 0
        Me.txtMete.Name = "txtMete"
        Me.txtMete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMete.Size = New System.Drawing.Size(137, 20)
        Me.txtMete.TabIndex = 104
        '
        'txtCent
        '
        Me.txtCent.AcceptsReturn = True
        Me.txtCent.BackColor = System.Drawing.SystemColors.Window
        Me.txtCent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCent.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCent.Location = New System.Drawing.Point(271, 56)
        Me.txtCent.MaxLength = 0
        Me.txtCent.Name = "txtCent"
        Me.txtCent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCent.Size = New System.Drawing.Size(137, 20)
        Me.txtCent.TabIndex = 105
        '
        'txtIncs
        '
        Me.txtIncs.AcceptsReturn = True
        Me.txtIncs.BackColor = System.Drawing.SystemColors.Window
        Me.txtIncs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIncs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIncs.Location = New System.Drawing.Point(271, 24)
        Me.txtIncs.MaxLength = 0
        Me.txtIncs.Name = "txtIncs"
        Me.txtIncs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIncs.Size = New System.Drawing.Size(137, 20)
        Me.txtIncs.TabIndex = 111
        '
        'Length
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtYard)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Label6_0)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.txtMile)
        Me.Controls.Add(Me.txtFeet)
        Me.Controls.Add(Me.txtKilo)
        Me.Controls.Add(Me.txtMete)
        Me.Controls.Add(Me.txtCent)
        Me.Controls.Add(Me.txtIncs)
        Me.Name = "Length"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents txtYard As System.Windows.Forms.TextBox
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _Label6_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtMili As System.Windows.Forms.TextBox
    Public WithEvents txtmicroinch As System.Windows.Forms.TextBox
    Public WithEvents txtMicron As System.Windows.Forms.TextBox
    Public WithEvents _Label9_0 As System.Windows.Forms.Label
    Public WithEvents microinches As System.Windows.Forms.Label
    Public WithEvents microns As System.Windows.Forms.Label
    Public WithEvents txtMile As System.Windows.Forms.TextBox
    Public WithEvents txtFeet As System.Windows.Forms.TextBox
    Public WithEvents txtKilo As System.Windows.Forms.TextBox
    Public WithEvents txtMete As System.Windows.Forms.TextBox
    Public WithEvents txtCent As System.Windows.Forms.TextBox
    Public WithEvents txtIncs As System.Windows.Forms.TextBox

End Class
