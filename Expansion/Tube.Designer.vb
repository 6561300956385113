<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tube
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.ODiameter = New System.Windows.Forms.TextBox
        Me.lblODiameter = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Inside = New System.Windows.Forms.TextBox
        Me.lblInside = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Length = New System.Windows.Forms.TextBox
        Me.lblLength = New System.Windows.Forms.Label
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
        Me.Label1.Text = "Outside Diameter"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'ODiameter
        '
        Me.ODiameter.AcceptsReturn = True
        Me.ODiameter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ODiameter.Location = New System.Drawing.Point(140, 16)
        Me.ODiameter.Size = New System.Drawing.Size(67, 20)
        Me.ODiameter.Name = "ODiameter"
        Me.ODiameter.TabIndex = 1
        '
        'lblODiameter
        '
        Me.lblODiameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblODiameter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblODiameter.Location = New System.Drawing.Point(224, 16)
        Me.lblODiameter.Size = New System.Drawing.Size(175, 20)
        Me.lblODiameter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblODiameter.Name = "lblODiameter"
        Me.lblODiameter.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.Text = "Inside Diameter"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'Inside
        '
        Me.Inside.AcceptsReturn = True
        Me.Inside.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inside.Location = New System.Drawing.Point(140, 44)
        Me.Inside.Size = New System.Drawing.Size(67, 20)
        Me.Inside.Name = "Inside"
        Me.Inside.TabIndex = 4
        '
        'lblInside
        '
        Me.lblInside.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInside.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.Location = New System.Drawing.Point(224, 44)
        Me.lblInside.Size = New System.Drawing.Size(175, 20)
        Me.lblInside.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblInside.Name = "lblInside"
        Me.lblInside.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.Text = "Length"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'Length
        '
        Me.Length.AcceptsReturn = True
        Me.Length.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Length.Location = New System.Drawing.Point(140, 72)
        Me.Length.Size = New System.Drawing.Size(67, 20)
        Me.Length.Name = "Length"
        Me.Length.TabIndex = 7
        '
        'lblLength
        '
        Me.lblLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLength.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(224, 72)
        Me.lblLength.Size = New System.Drawing.Size(175, 20)
        Me.lblLength.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblLength.Name = "lblLength"
        Me.lblLength.TabIndex = 8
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
        'Tube
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ODiameter)
        Me.Controls.Add(Me.lblODiameter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Inside)
        Me.Controls.Add(Me.lblInside)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Length)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StartTemp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FinalTemp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Materials)
        Me.Controls.Add(Me.btnCalculate)
        Me.Name = "Tube"
        Me.Size = New System.Drawing.Size(415, 265)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ODiameter As System.Windows.Forms.TextBox
    Public WithEvents lblODiameter As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Inside As System.Windows.Forms.TextBox
    Public WithEvents lblInside As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Length As System.Windows.Forms.TextBox
    Public WithEvents lblLength As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents StartTemp As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents FinalTemp As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Materials As System.Windows.Forms.ComboBox
    Public WithEvents btnCalculate As System.Windows.Forms.Button
End Class
