<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeo))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabCircle = New System.Windows.Forms.TabPage
        Me.TabOval = New System.Windows.Forms.TabPage
        Me.TabRect = New System.Windows.Forms.TabPage
        Me.TabTri = New System.Windows.Forms.TabPage
        Me.Circle1 = New Geometrics.Circle
        Me.Ovals1 = New Geometrics.Ovals
        Me.Rect1 = New Geometrics.Rect
        Me.Trangle1 = New Geometrics.Trangle
        Me.TabControl1.SuspendLayout()
        Me.TabCircle.SuspendLayout()
        Me.TabOval.SuspendLayout()
        Me.TabRect.SuspendLayout()
        Me.TabTri.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabCircle)
        Me.TabControl1.Controls.Add(Me.TabOval)
        Me.TabControl1.Controls.Add(Me.TabRect)
        Me.TabControl1.Controls.Add(Me.TabTri)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(512, 306)
        Me.TabControl1.TabIndex = 0
        '
        'TabCircle
        '
        Me.TabCircle.Controls.Add(Me.Circle1)
        Me.TabCircle.Location = New System.Drawing.Point(4, 22)
        Me.TabCircle.Name = "TabCircle"
        Me.TabCircle.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCircle.Size = New System.Drawing.Size(504, 280)
        Me.TabCircle.TabIndex = 0
        Me.TabCircle.Text = "Circle"
        Me.TabCircle.UseVisualStyleBackColor = True
        '
        'TabOval
        '
        Me.TabOval.Controls.Add(Me.Ovals1)
        Me.TabOval.Location = New System.Drawing.Point(4, 22)
        Me.TabOval.Name = "TabOval"
        Me.TabOval.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOval.Size = New System.Drawing.Size(504, 280)
        Me.TabOval.TabIndex = 1
        Me.TabOval.Text = "Oval"
        Me.TabOval.UseVisualStyleBackColor = True
        '
        'TabRect
        '
        Me.TabRect.Controls.Add(Me.Rect1)
        Me.TabRect.Location = New System.Drawing.Point(4, 22)
        Me.TabRect.Name = "TabRect"
        Me.TabRect.Size = New System.Drawing.Size(504, 280)
        Me.TabRect.TabIndex = 2
        Me.TabRect.Text = "Rectangle"
        Me.TabRect.UseVisualStyleBackColor = True
        '
        'TabTri
        '
        Me.TabTri.Controls.Add(Me.Trangle1)
        Me.TabTri.Location = New System.Drawing.Point(4, 22)
        Me.TabTri.Name = "TabTri"
        Me.TabTri.Size = New System.Drawing.Size(504, 280)
        Me.TabTri.TabIndex = 3
        Me.TabTri.Text = "Triangle"
        Me.TabTri.UseVisualStyleBackColor = True
        '
        'Circle1
        '
        Me.Circle1.Location = New System.Drawing.Point(4, 6)
        Me.Circle1.Name = "Circle1"
        Me.Circle1.Size = New System.Drawing.Size(495, 270)
        Me.Circle1.TabIndex = 0
        '
        'Ovals1
        '
        Me.Ovals1.Location = New System.Drawing.Point(6, 6)
        Me.Ovals1.Name = "Ovals1"
        Me.Ovals1.Size = New System.Drawing.Size(495, 270)
        Me.Ovals1.TabIndex = 0
        '
        'Rect1
        '
        Me.Rect1.Location = New System.Drawing.Point(5, 3)
        Me.Rect1.Name = "Rect1"
        Me.Rect1.Size = New System.Drawing.Size(495, 270)
        Me.Rect1.TabIndex = 0
        '
        'Trangle1
        '
        Me.Trangle1.Location = New System.Drawing.Point(6, 5)
        Me.Trangle1.Name = "Trangle1"
        Me.Trangle1.Size = New System.Drawing.Size(495, 270)
        Me.Trangle1.TabIndex = 0
        '
        'frmGeo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 306)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGeo"
        Me.Text = "Geometric Shapes"
        Me.TabControl1.ResumeLayout(False)
        Me.TabCircle.ResumeLayout(False)
        Me.TabOval.ResumeLayout(False)
        Me.TabRect.ResumeLayout(False)
        Me.TabTri.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabCircle As System.Windows.Forms.TabPage
    Friend WithEvents Circle1 As Geometrics.Circle
    Friend WithEvents TabOval As System.Windows.Forms.TabPage
    Friend WithEvents TabRect As System.Windows.Forms.TabPage
    Friend WithEvents TabTri As System.Windows.Forms.TabPage
    Friend WithEvents Ovals1 As Geometrics.Ovals
    Friend WithEvents Rect1 As Geometrics.Rect
    Friend WithEvents Trangle1 As Geometrics.Trangle
End Class
