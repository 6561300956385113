<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpansion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpansion))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabRect = New System.Windows.Forms.TabPage
        Me.TabRound = New System.Windows.Forms.TabPage
        Me.TabTube = New System.Windows.Forms.TabPage
        Me.Btn_Exit = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Rectangle1 = New Expansion.Rectangle
        Me.Round1 = New Expansion.Round
        Me.Tube1 = New Expansion.Tube
        Me.TabControl1.SuspendLayout()
        Me.TabRect.SuspendLayout()
        Me.TabRound.SuspendLayout()
        Me.TabTube.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabRect)
        Me.TabControl1.Controls.Add(Me.TabRound)
        Me.TabControl1.Controls.Add(Me.TabTube)
        Me.TabControl1.Location = New System.Drawing.Point(2, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(425, 281)
        Me.TabControl1.TabIndex = 0
        '
        'TabRect
        '
        Me.TabRect.Controls.Add(Me.Rectangle1)
        Me.TabRect.Location = New System.Drawing.Point(4, 22)
        Me.TabRect.Name = "TabRect"
        Me.TabRect.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRect.Size = New System.Drawing.Size(417, 255)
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
        Me.TabRound.Size = New System.Drawing.Size(417, 255)
        Me.TabRound.TabIndex = 1
        Me.TabRound.Text = "Round"
        Me.TabRound.UseVisualStyleBackColor = True
        '
        'TabTube
        '
        Me.TabTube.Controls.Add(Me.Tube1)
        Me.TabTube.Location = New System.Drawing.Point(4, 22)
        Me.TabTube.Name = "TabTube"
        Me.TabTube.Size = New System.Drawing.Size(417, 255)
        Me.TabTube.TabIndex = 2
        Me.TabTube.Text = "Tube"
        Me.TabTube.UseVisualStyleBackColor = True
        '
        'Btn_Exit
        '
        Me.Btn_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_Exit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_Exit.Location = New System.Drawing.Point(349, 300)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_Exit.Size = New System.Drawing.Size(73, 25)
        Me.Btn_Exit.TabIndex = 60
        Me.Btn_Exit.Text = "Exit"
        Me.Btn_Exit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(86, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(228, 35)
        Me.Label7.TabIndex = 59
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rectangle1
        '
        Me.Rectangle1.Location = New System.Drawing.Point(-4, -6)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Size = New System.Drawing.Size(415, 265)
        Me.Rectangle1.TabIndex = 0
        '
        'Round1
        '
        Me.Round1.Location = New System.Drawing.Point(2, -6)
        Me.Round1.Name = "Round1"
        Me.Round1.Size = New System.Drawing.Size(415, 265)
        Me.Round1.TabIndex = 0
        '
        'Tube1
        '
        Me.Tube1.Location = New System.Drawing.Point(1, -6)
        Me.Tube1.Name = "Tube1"
        Me.Tube1.Size = New System.Drawing.Size(415, 265)
        Me.Tube1.TabIndex = 0
        '
        'frmExpansion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 333)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmExpansion"
        Me.Text = "Linear Expansion of Materials"
        Me.TabControl1.ResumeLayout(False)
        Me.TabRect.ResumeLayout(False)
        Me.TabRound.ResumeLayout(False)
        Me.TabTube.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabRect As System.Windows.Forms.TabPage
    Friend WithEvents TabRound As System.Windows.Forms.TabPage
    Public WithEvents Btn_Exit As System.Windows.Forms.Button
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabTube As System.Windows.Forms.TabPage
    Friend WithEvents Rectangle1 As Expansion.Rectangle
    Friend WithEvents Round1 As Expansion.Round
    Friend WithEvents Tube1 As Expansion.Tube
End Class
