<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Round
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Diameter = New System.Windows.Forms.TextBox
        Me.lblDiameter = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Length = New System.Windows.Forms.TextBox
        Me.lblLength = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.StartTemp = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.FinalTemp = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Materials = New System.Windows.Forms.ComboBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Diameter"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Diameter
        '
        Me.Diameter.AcceptsReturn = True
        Me.Diameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diameter.Location = New System.Drawing.Point(140, 16)
        Me.Diameter.Size = New System.Drawing.Size(67, 20)
        Me.Diameter.Name = "Diameter"
        Me.Diameter.TabIndex = 1
        '
        'lblDiameter
        '
        Me.lblDiameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDiameter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiameter.Location = New System.Drawing.Point(224, 16)
        Me.lblDiameter.Size = New System.Drawing.Size(175, 20)
        Me.lblDiameter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDiameter.Name = "lblDiameter"
        Me.lblDiameter.TabIndex = 2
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
        Me.Label3.Text = "Starting temperature"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'StartTemp
        '
        Me.StartTemp.AcceptsReturn = True
        Me.StartTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTemp.Location = New System.Drawing.Point(140, 72)
        Me.StartTemp.Size = New System.Drawing.Size(67, 20)
        Me.StartTemp.Name = "StartTemp"
        Me.StartTemp.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Size = New System.Drawing.Size(120, 17)
        Me.Label4.Text = "Final temperature"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        '
        'FinalTemp
        '
        Me.FinalTemp.AcceptsReturn = True
        Me.FinalTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTemp.Location = New System.Drawing.Point(140, 100)
        Me.FinalTemp.Size = New System.Drawing.Size(67, 20)
        Me.FinalTemp.Name = "FinalTemp"
        Me.FinalTemp.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 139)
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.Text = "Material List"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        '
        'Materials
        '
        Me.Materials.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Materials.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Materials.Location = New System.Drawing.Point(140, 136)
        Me.Materials.Size = New System.Drawing.Size(105, 22)
        Me.Materials.Name = "Materials"
        Me.Materials.TabIndex = 11
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(270, 136)
        Me.btnCalculate.Size = New System.Drawing.Size(71, 22)
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.TabIndex = 12
        '
        'Round
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Diameter)
        Me.Controls.Add(Me.lblDiameter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StartTemp)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FinalTemp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Materials)
        Me.Controls.Add(Me.btnCalculate)
        Me.Name = "Round"
        Me.Size = New System.Drawing.Size(415, 265)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Diameter As System.Windows.Forms.TextBox
    Public WithEvents lblDiameter As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Length As System.Windows.Forms.TextBox
    Public WithEvents lblLength As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents StartTemp As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents FinalTemp As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Materials As System.Windows.Forms.ComboBox
    Public WithEvents btnCalculate As System.Windows.Forms.Button
End Class
