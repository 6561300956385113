<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rect
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.sideA = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.sideB = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDiagonal = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblArea = New System.Windows.Forms.Label
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Side A"
        '
        'sideA
        '
        Me.sideA.AcceptsReturn = True
        Me.sideA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideA.Location = New System.Drawing.Point(120, 24)
        Me.sideA.Name = "sideA"
        Me.sideA.Size = New System.Drawing.Size(97, 20)
        Me.sideA.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Side B"
        '
        'sideB
        '
        Me.sideB.AcceptsReturn = True
        Me.sideB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideB.Location = New System.Drawing.Point(120, 56)
        Me.sideB.Name = "sideB"
        Me.sideB.Size = New System.Drawing.Size(97, 20)
        Me.sideB.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Diagonal"
        '
        'lblDiagonal
        '
        Me.lblDiagonal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDiagonal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiagonal.Location = New System.Drawing.Point(120, 88)
        Me.lblDiagonal.Name = "lblDiagonal"
        Me.lblDiagonal.Size = New System.Drawing.Size(97, 20)
        Me.lblDiagonal.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Area"
        '
        'lblArea
        '
        Me.lblArea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblArea.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArea.Location = New System.Drawing.Point(120, 120)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(97, 20)
        Me.lblArea.TabIndex = 7
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(24, 160)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(153, 33)
        Me.btnCompute.TabIndex = 8
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(200, 164)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(73, 25)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear &Fields"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Rect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sideA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sideB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDiagonal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblArea)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnClear)
        Me.Name = "Rect"
        Me.Size = New System.Drawing.Size(495, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents sideA As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents sideB As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lblDiagonal As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblArea As System.Windows.Forms.Label
    Public WithEvents btnCompute As System.Windows.Forms.Button
    Public WithEvents btnClear As System.Windows.Forms.Button
End Class
