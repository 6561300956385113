Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Weight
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
        Me._Label5_3 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me.txtPoun = New System.Windows.Forms.TextBox
        Me.txtOunc = New System.Windows.Forms.TextBox
        Me.txtKilogram = New System.Windows.Forms.TextBox
        Me.txtGram = New System.Windows.Forms.TextBox
        Me.txtGrains = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTon = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMilligram = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.Color.Transparent
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_3.Location = New System.Drawing.Point(207, 120)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(49, 17)
        Me._Label5_3.TabIndex = 104
        Me._Label5_3.Text = "Pounds"
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.Color.Transparent
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_4.Location = New System.Drawing.Point(207, 57)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(49, 17)
        Me._Label4_4.TabIndex = 105
        Me._Label4_4.Text = "Ounces"
        Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.Transparent
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_5.Location = New System.Drawing.Point(8, 86)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(60, 17)
        Me._Label3_5.TabIndex = 106
        Me._Label3_5.Text = "Kilograms"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Transparent
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.Location = New System.Drawing.Point(19, 27)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(49, 17)
        Me._Label2_5.TabIndex = 107
        Me._Label2_5.Text = "Grams"
        Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.Color.Transparent
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_0.Location = New System.Drawing.Point(19, 214)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(49, 17)
        Me._Label5_0.TabIndex = 109
        Me._Label5_0.Text = "Grains"
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPoun
        '
        Me.txtPoun.AcceptsReturn = True
        Me.txtPoun.BackColor = System.Drawing.SystemColors.Window
        Me.txtPoun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPoun.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPoun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPoun.Location = New System.Drawing.Point(263, 118)
        Me.txtPoun.MaxLength = 0
        Me.txtPoun.Name = "txtPoun"
        Me.txtPoun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPoun.Size = New System.Drawing.Size(137, 20)
        Me.txtPoun.TabIndex = 100
        '
        'txtOunc
        '
        Me.txtOunc.AcceptsReturn = True
        Me.txtOunc.BackColor = System.Drawing.SystemColors.Window
        Me.txtOunc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOunc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOunc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOunc.Location = New System.Drawing.Point(263, 57)
        Me.txtOunc.MaxLength = 0
        Me.txtOunc.Name = "txtOunc"
        Me.txtOunc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOunc.Size = New System.Drawing.Size(137, 20)
        Me.txtOunc.TabIndex = 101
        '
        'txtKilogram
        '
        Me.txtKilogram.AcceptsReturn = True
        Me.txtKilogram.BackColor = System.Drawing.SystemColors.Window
        Me.txtKilogram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKilogram.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKilogram.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKilogram.Location = New System.Drawing.Point(75, 86)
        Me.txtKilogram.MaxLength = 0
        Me.txtKilogram.Name = "txtKilogram"
        Me.txtKilogram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtKilogram.Size = New System.Drawing.Size(137, 20)
        Me.txtKilogram.TabIndex = 102
        '
        'txtGram
        '
        Me.txtGram.AcceptsReturn = True
        Me.txtGram.BackColor = System.Drawing.SystemColors.Window
        Me.txtGram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGram.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGram.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGram.Location = New System.Drawing.Point(75, 27)
        Me.txtGram.MaxLength = 0
        Me.txtGram.Name = "txtGram"
        Me.txtGram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGram.Size = New System.Drawing.Size(137, 20)
        Me.txtGram.TabIndex = 103
        '
        'txtGrains
        '
        Me.txtGrains.AcceptsReturn = True
        Me.txtGrains.BackColor = System.Drawing.SystemColors.Window
        Me.txtGrains.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGrains.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrains.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGrains.Location = New System.Drawing.Point(75, 214)
        Me.txtGrains.MaxLength = 0
        Me.txtGrains.Name = "txtGrains"
        Me.txtGrains.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGrains.Size = New System.Drawing.Size(137, 20)
        Me.txtGrains.TabIndex = 108
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(207, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Tons"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTon
        '
        Me.txtTon.AcceptsReturn = True
        Me.txtTon.BackColor = System.Drawing.SystemColors.Window
        Me.txtTon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTon.Location = New System.Drawing.Point(263, 182)
        Me.txtTon.MaxLength = 0
        Me.txtTon.Name = "txtTon"
        Me.txtTon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTon.Size = New System.Drawing.Size(137, 20)
        Me.txtTon.TabIndex = 110
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(11, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "Milligrams"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMilligram
        '
        Me.txtMilligram.AcceptsReturn = True
        Me.txtMilligram.BackColor = System.Drawing.SystemColors.Window
        Me.txtMilligram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMilligram.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMilligram.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMilligram.Location = New System.Drawing.Point(75, 153)
        Me.txtMilligram.MaxLength = 0
        Me.txtMilligram.Name = "txtMilligram"
        Me.txtMilligram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMilligram.Size = New System.Drawing.Size(137, 20)
        Me.txtMilligram.TabIndex = 112
        '
        'Weight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMilligram)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTon)
        Me.Controls.Add(Me._Label5_3)
        Me.Controls.Add(Me._Label4_4)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me.txtPoun)
        Me.Controls.Add(Me.txtOunc)
        Me.Controls.Add(Me.txtKilogram)
        Me.Controls.Add(Me.txtGram)
        Me.Controls.Add(Me.txtGrains)
        Me.Name = "Weight"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents txtPoun As System.Windows.Forms.TextBox
    Public WithEvents txtOunc As System.Windows.Forms.TextBox
    Public WithEvents txtKilogram As System.Windows.Forms.TextBox
    Public WithEvents txtGram As System.Windows.Forms.TextBox
    Public WithEvents txtGrains As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtTon As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtMilligram As System.Windows.Forms.TextBox
End Class
