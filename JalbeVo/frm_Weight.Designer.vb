<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_Weight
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Weight))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabRect = New System.Windows.Forms.TabPage
        Me.TabRound = New System.Windows.Forms.TabPage
        Me.TabTube = New System.Windows.Forms.TabPage
        Me.TabSphere = New System.Windows.Forms.TabPage
        Me.TabHollow = New System.Windows.Forms.TabPage
        Me.TabCone = New System.Windows.Forms.TabPage
        Me.Rect1 = New Weight.Rect
        Me.Round1 = New Weight.Round
        Me.Tube1 = New Weight.Tube
        Me.Sphere1 = New Weight.Sphere
        Me.HollowSphere1 = New Weight.HollowSphere
        Me.Cone1 = New Weight.Cone
        Me.TabControl1.SuspendLayout()
        Me.TabRect.SuspendLayout()
        Me.TabRound.SuspendLayout()
        Me.TabTube.SuspendLayout()
        Me.TabSphere.SuspendLayout()
        Me.TabHollow.SuspendLayout()
        Me.TabCone.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabRect)
        Me.TabControl1.Controls.Add(Me.TabRound)
        Me.TabControl1.Controls.Add(Me.TabTube)
        Me.TabControl1.Controls.Add(Me.TabSphere)
        Me.TabControl1.Controls.Add(Me.TabHollow)
        Me.TabControl1.Controls.Add(Me.TabCone)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(330, 233)
        Me.TabControl1.TabIndex = 0
        '
        'TabRect
        '
        Me.TabRect.Controls.Add(Me.Rect1)
        Me.TabRect.Location = New System.Drawing.Point(4, 22)
        Me.TabRect.Name = "TabRect"
        Me.TabRect.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRect.Size = New System.Drawing.Size(322, 207)
        Me.TabRect.TabIndex = 0
        Me.TabRect.Text = "Rectangle"
        Me.TabRect.UseVisualStyleBackColor = True
        '
        'TabRound
        '
        Me.TabRound.Controls.Add(Me.Round1)
        Me.TabRound.Location = New System.Drawing.Point(4, 22)
        Me.TabRound.Name = "TabRound"
        Me.TabRound.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRound.Size = New System.Drawing.Size(322, 207)
        Me.TabRound.TabIndex = 1
        Me.TabRound.Text = "Round"
        Me.TabRound.UseVisualStyleBackColor = True
        '
        'TabTube
        '
        Me.TabTube.Controls.Add(Me.Tube1)
        Me.TabTube.Location = New System.Drawing.Point(4, 22)
        Me.TabTube.Name = "TabTube"
        Me.TabTube.Size = New System.Drawing.Size(322, 207)
        Me.TabTube.TabIndex = 2
        Me.TabTube.Text = "Tube"
        Me.TabTube.UseVisualStyleBackColor = True
        '
        'TabSphere
        '
        Me.TabSphere.Controls.Add(Me.Sphere1)
        Me.TabSphere.Location = New System.Drawing.Point(4, 22)
        Me.TabSphere.Name = "TabSphere"
        Me.TabSphere.Size = New System.Drawing.Size(322, 207)
        Me.TabSphere.TabIndex = 3
        Me.TabSphere.Text = "Sphere"
        Me.TabSphere.UseVisualStyleBackColor = True
        '
        'TabHollow
        '
        Me.TabHollow.Controls.Add(Me.HollowSphere1)
        Me.TabHollow.Location = New System.Drawing.Point(4, 22)
        Me.TabHollow.Name = "TabHollow"
        Me.TabHollow.Size = New System.Drawing.Size(322, 207)
        Me.TabHollow.TabIndex = 4
        Me.TabHollow.Text = "Hollow Sphere"
        Me.TabHollow.UseVisualStyleBackColor = True
        '
        'TabCone
        '
        Me.TabCone.Controls.Add(Me.Cone1)
        Me.TabCone.Location = New System.Drawing.Point(4, 22)
        Me.TabCone.Name = "TabCone"
        Me.TabCone.Size = New System.Drawing.Size(322, 207)
        Me.TabCone.TabIndex = 5
        Me.TabCone.Text = "Cone"
        Me.TabCone.UseVisualStyleBackColor = True
        '
        'Rect1
        '
        Me.Rect1.Location = New System.Drawing.Point(7, 7)
        Me.Rect1.Name = "Rect1"
        Me.Rect1.Size = New System.Drawing.Size(312, 200)
        Me.Rect1.TabIndex = 0
        '
        'Round1
        '
        Me.Round1.Location = New System.Drawing.Point(7, 7)
        Me.Round1.Name = "Round1"
        Me.Round1.Size = New System.Drawing.Size(312, 200)
        Me.Round1.TabIndex = 0
        '
        'Tube1
        '
        Me.Tube1.Location = New System.Drawing.Point(4, 4)
        Me.Tube1.Name = "Tube1"
        Me.Tube1.Size = New System.Drawing.Size(312, 200)
        Me.Tube1.TabIndex = 0
        '
        'Sphere1
        '
        Me.Sphere1.Location = New System.Drawing.Point(7, 4)
        Me.Sphere1.Name = "Sphere1"
        Me.Sphere1.Size = New System.Drawing.Size(312, 200)
        Me.Sphere1.TabIndex = 0
        '
        'HollowSphere1
        '
        Me.HollowSphere1.Location = New System.Drawing.Point(3, 11)
        Me.HollowSphere1.Name = "HollowSphere1"
        Me.HollowSphere1.Size = New System.Drawing.Size(312, 200)
        Me.HollowSphere1.TabIndex = 0
        '
        'Cone1
        '
        Me.Cone1.Location = New System.Drawing.Point(3, 11)
        Me.Cone1.Name = "Cone1"
        Me.Cone1.Size = New System.Drawing.Size(312, 200)
        Me.Cone1.TabIndex = 0
        '
        'frm_Weight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 233)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Weight"
        Me.Text = "Weight Calculators"
        Me.TabControl1.ResumeLayout(False)
        Me.TabRect.ResumeLayout(False)
        Me.TabRound.ResumeLayout(False)
        Me.TabTube.ResumeLayout(False)
        Me.TabSphere.ResumeLayout(False)
        Me.TabHollow.ResumeLayout(False)
        Me.TabCone.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabRect As System.Windows.Forms.TabPage
    Friend WithEvents TabRound As System.Windows.Forms.TabPage
    Friend WithEvents TabTube As System.Windows.Forms.TabPage
    Friend WithEvents TabSphere As System.Windows.Forms.TabPage
    Friend WithEvents TabHollow As System.Windows.Forms.TabPage
    Friend WithEvents TabCone As System.Windows.Forms.TabPage
    Friend WithEvents Rect1 As Weight.Rect
    Friend WithEvents Round1 As Weight.Round
    Friend WithEvents Tube1 As Weight.Tube
    Friend WithEvents Sphere1 As Weight.Sphere
    Friend WithEvents HollowSphere1 As Weight.HollowSphere
    Friend WithEvents Cone1 As Weight.Cone
End Class
