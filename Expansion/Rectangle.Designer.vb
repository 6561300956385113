<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rectangle
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Wide = New System.Windows.Forms.TextBox
        Me.lblWide = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Length = New System.Windows.Forms.TextBox
        Me.lblLength = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Depth = New System.Windows.Forms.TextBox
        Me.lblDepth = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.StartTemp = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.FinalTemp = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Materials = New System.Windows.Forms.ComboBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Width"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Wide
        '
        Me.Wide.AcceptsReturn = True
        Me.Wide.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wide.Location = New System.Drawing.Point(140, 16)
        Me.Wide.Size = New System.Drawing.Size(67, 20)
        Me.Wide.Name = "Wide"
        Me.Wide.TabIndex = 1
        '
        'lblWide
        '
        Me.lblWide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWide.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWide.Location = New System.Drawing.Point(224, 16)
        Me.lblWide.Size = New System.Drawing.Size(175, 20)
        Me.lblWide.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblWide.Name = "lblWide"
        Me.lblWide.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.Text = "Length"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'Length
        '
        Me.Length.AcceptsReturn = True
        Me.Length.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Length.Location = New System.Drawing.Point(140, 44)
        Me.Length.Size = New System.Drawing.Size(67, 20)
        Me.Length.Name = "Length"
        Me.Length.TabIndex = 4
        '
        'lblLength
        '
        Me.lblLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLength.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(224, 44)
        Me.lblLength.Size = New System.Drawing.Size(175, 20)
        Me.lblLength.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblLength.Name = "lblLength"
        Me.lblLength.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.Text = "Height"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'Depth
        '
        Me.Depth.AcceptsReturn = True
        Me.Depth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Depth.Location = New System.Drawing.Point(140, 72)
        Me.Depth.Size = New System.Drawing.Size(67, 20)
        Me.Depth.Name = "Depth"
        Me.Depth.TabIndex = 7
        '
        'lblDepth
        '
        Me.lblDepth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDepth.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepth.Location = New System.Drawing.Point(224, 72)
        Me.lblDepth.Size = New System.Drawing.Size(175, 20)
        Me.lblDepth.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDepth.Name = "lblDepth"
        Me.lblDepth.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Size = New System.Drawing.Size(120, 17)
        Me.Label4.Text = "Starting temperature"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        '
        'StartTemp
        '
        Me.StartTemp.AcceptsReturn = True
        Me.StartTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTemp.Location = New System.Drawing.Point(140, 100)
        Me.StartTemp.Size = New System.Drawing.Size(67, 20)
        Me.StartTemp.Name = "StartTemp"
        Me.StartTemp.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 131)
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.Text = "Final temperature"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        '
        'FinalTemp
        '
        Me.FinalTemp.AcceptsReturn = True
        Me.FinalTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemp.Location = New System.Drawing.Point(140, 128)
        Me.FinalTemp.Size = New System.Drawing.Size(67, 20)
        Me.FinalTemp.Name = "FinalTemp"
        Me.FinalTemp.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 167)
        Me.Label6.Size = New System.Drawing.Size(120, 17)
        Me.Label6.Text = "Material List"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        '
        'Materials
        '
        Me.Materials.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Materials.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Materials.Location = New System.Drawing.Point(140, 164)
        Me.Materials.Size = New System.Drawing.Size(105, 22)
        Me.Materials.Name = "Materials"
        Me.Materials.TabIndex = 14
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(270, 164)
        Me.btnCalculate.Size = New System.Drawing.Size(71, 22)
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.TabIndex = 15
        '
        'Rectangle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Wide)
        Me.Controls.Add(Me.lblWide)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Depth)
        Me.Controls.Add(Me.lblDepth)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StartTemp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FinalTemp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Materials)
        Me.Controls.Add(Me.btnCalculate)
        Me.Name = "Rectangle"
        Me.Size = New System.Drawing.Size(415, 265)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Wide As System.Windows.Forms.TextBox
    Public WithEvents lblWide As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Length As System.Windows.Forms.TextBox
    Public WithEvents lblLength As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Depth As System.Windows.Forms.TextBox
    Public WithEvents lblDepth As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents StartTemp As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents FinalTemp As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Materials As System.Windows.Forms.ComboBox
    Public WithEvents btnCalculate As System.Windows.Forms.Button
End Class
