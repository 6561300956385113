<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmmain
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
			' Mono's NotifyIcon does not join components; left to its finalizer, it leaves the
			' tray after the display has closed and crashes or hangs the exit.
			NotifyIcon1.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Linear As System.Windows.Forms.Button
	Public WithEvents Geometric As System.Windows.Forms.Button
	Public WithEvents Conversion As System.Windows.Forms.Button
	Public WithEvents weight As System.Windows.Forms.Button
	Public WithEvents Gear As System.Windows.Forms.Button
	Public WithEvents Loans As System.Windows.Forms.Button
	Public WithEvents Calendar As System.Windows.Forms.Button
	Public WithEvents btn_About As System.Windows.Forms.Button
	Public WithEvents btn_Exit As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Linear = New System.Windows.Forms.Button
        Me.Geometric = New System.Windows.Forms.Button
        Me.Conversion = New System.Windows.Forms.Button
        Me.weight = New System.Windows.Forms.Button
        Me.Gear = New System.Windows.Forms.Button
        Me.Loans = New System.Windows.Forms.Button
        Me.Calendar = New System.Windows.Forms.Button
        Me.btn_About = New System.Windows.Forms.Button
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SkinEngine1 = New Sunisoft.IrisSkin.SkinEngine(Me)
        Me.LockIt1 = New AxVBOLock.AxLockIt
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.mnu_Restore = New System.Windows.Forms.MenuItem
        Me.mnu_Exit = New System.Windows.Forms.MenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.mnu_Hide = New System.Windows.Forms.MenuItem
        Me.mnu_Close = New System.Windows.Forms.MenuItem
        Me.Frame1.SuspendLayout()
        CType(Me.LockIt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Linear)
        Me.Frame1.Controls.Add(Me.Geometric)
        Me.Frame1.Controls.Add(Me.Conversion)
        Me.Frame1.Controls.Add(Me.weight)
        Me.Frame1.Controls.Add(Me.Gear)
        Me.Frame1.Controls.Add(Me.Loans)
        Me.Frame1.Controls.Add(Me.Calendar)
        Me.Frame1.Controls.Add(Me.btn_About)
        Me.Frame1.Controls.Add(Me.btn_Exit)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(4, 38)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(169, 225)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        '
        'Linear
        '
        Me.Linear.BackColor = System.Drawing.SystemColors.Control
        Me.Linear.Cursor = System.Windows.Forms.Cursors.Default
        Me.Linear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Linear.Location = New System.Drawing.Point(8, 16)
        Me.Linear.Name = "Linear"
        Me.Linear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Linear.Size = New System.Drawing.Size(153, 25)
        Me.Linear.TabIndex = 11
        Me.Linear.Text = "Linear Expansion"
        Me.Linear.UseVisualStyleBackColor = False
        '
        'Geometric
        '
        Me.Geometric.BackColor = System.Drawing.SystemColors.Control
        Me.Geometric.Cursor = System.Windows.Forms.Cursors.Default
        Me.Geometric.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Geometric.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Geometric.Location = New System.Drawing.Point(8, 40)
        Me.Geometric.Name = "Geometric"
        Me.Geometric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Geometric.Size = New System.Drawing.Size(153, 25)
        Me.Geometric.TabIndex = 10
        Me.Geometric.Text = "Geometric Calc"
        Me.Geometric.UseVisualStyleBackColor = False
        '
        'Conversion
        '
        Me.Conversion.BackColor = System.Drawing.SystemColors.Control
        Me.Conversion.Cursor = System.Windows.Forms.Cursors.Default
        Me.Conversion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conversion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Conversion.Location = New System.Drawing.Point(8, 64)
        Me.Conversion.Name = "Conversion"
        Me.Conversion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Conversion.Size = New System.Drawing.Size(153, 25)
        Me.Conversion.TabIndex = 9
        Me.Conversion.Text = "Conversion Calculator"
        Me.Conversion.UseVisualStyleBackColor = False
        '
        'weight
        '
        Me.weight.BackColor = System.Drawing.SystemColors.Control
        Me.weight.Cursor = System.Windows.Forms.Cursors.Default
        Me.weight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.weight.Location = New System.Drawing.Point(8, 88)
        Me.weight.Name = "weight"
        Me.weight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.weight.Size = New System.Drawing.Size(153, 25)
        Me.weight.TabIndex = 8
        Me.weight.Text = "Weight Calculator"
        Me.weight.UseVisualStyleBackColor = False
        '
        'Gear
        '
        Me.Gear.BackColor = System.Drawing.SystemColors.Control
        Me.Gear.Cursor = System.Windows.Forms.Cursors.Default
        Me.Gear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Gear.Location = New System.Drawing.Point(8, 112)
        Me.Gear.Name = "Gear"
        Me.Gear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Gear.Size = New System.Drawing.Size(153, 25)
        Me.Gear.TabIndex = 7
        Me.Gear.Text = "Gear P.D. Calc"
        Me.Gear.UseVisualStyleBackColor = False
        '
        'Loans
        '
        Me.Loans.BackColor = System.Drawing.SystemColors.Control
        Me.Loans.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loans.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Loans.Location = New System.Drawing.Point(8, 136)
        Me.Loans.Name = "Loans"
        Me.Loans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loans.Size = New System.Drawing.Size(153, 25)
        Me.Loans.TabIndex = 6
        Me.Loans.Text = "Simple Loans"
        Me.Loans.UseVisualStyleBackColor = False
        '
        'Calendar
        '
        Me.Calendar.BackColor = System.Drawing.SystemColors.Control
        Me.Calendar.Cursor = System.Windows.Forms.Cursors.Default
        Me.Calendar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Calendar.Location = New System.Drawing.Point(8, 160)
        Me.Calendar.Name = "Calendar"
        Me.Calendar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Calendar.Size = New System.Drawing.Size(153, 25)
        Me.Calendar.TabIndex = 5
        Me.Calendar.Text = "Calendar"
        Me.Calendar.UseVisualStyleBackColor = False
        '
        'btn_About
        '
        Me.btn_About.BackColor = System.Drawing.SystemColors.Control
        Me.btn_About.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_About.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_About.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_About.Location = New System.Drawing.Point(8, 189)
        Me.btn_About.Name = "btn_About"
        Me.btn_About.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_About.Size = New System.Drawing.Size(65, 25)
        Me.btn_About.TabIndex = 4
        Me.btn_About.Text = "About"
        Me.btn_About.UseVisualStyleBackColor = False
        '
        'btn_Exit
        '
        Me.btn_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Exit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_Exit.Location = New System.Drawing.Point(88, 189)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_Exit.Size = New System.Drawing.Size(73, 25)
        Me.btn_Exit.TabIndex = 3
        Me.btn_Exit.Text = "Exit"
        Me.btn_Exit.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(153, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(153, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SkinEngine1
        '
        Me.SkinEngine1.SerialNumber = "YOUR_IRISSKIN_SERIAL_NUMBER"
        Me.SkinEngine1.SkinFile = "C:\Program Files\Sunisoft\IrisSkin\Skins\Silver\Silver.ssk"
        Me.SkinEngine1.SkinStreamMain = CType(resources.GetObject("SkinEngine1.SkinStreamMain"), System.IO.Stream)
        '
        'LockIt1
        '
        Me.LockIt1.Location = New System.Drawing.Point(92, 259)
        Me.LockIt1.Name = "LockIt1"
        Me.LockIt1.OcxState = CType(resources.GetObject("LockIt1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.LockIt1.Size = New System.Drawing.Size(75, 45)
        Me.LockIt1.TabIndex = 3
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Restore, Me.mnu_Exit})
        '
        'mnu_Restore
        '
        Me.mnu_Restore.DefaultItem = True
        Me.mnu_Restore.Index = 0
        Me.mnu_Restore.Text = "Restore"
        '
        'mnu_Exit
        '
        Me.mnu_Exit.Index = 1
        Me.mnu_Exit.Text = "Exit"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenu = Me.ContextMenu1
        Me.NotifyIcon1.Text = "Right click to see menu"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Hide, Me.mnu_Close})
        '
        'mnu_Hide
        '
        Me.mnu_Hide.Index = 0
        Me.mnu_Hide.Text = "Hide"
        '
        'mnu_Close
        '
        Me.mnu_Close.Index = 1
        Me.mnu_Close.Text = "Exit"
        '
        'frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(179, 273)
        Me.Controls.Add(Me.LockIt1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(453, 40)
        Me.MaximizeBox = False
        Me.Name = "frmmain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = " JalbeVo"
        Me.TopMost = True
        Me.Frame1.ResumeLayout(False)
        CType(Me.LockIt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SkinEngine1 As Sunisoft.IrisSkin.SkinEngine
    Friend WithEvents LockIt1 As AxVBOLock.AxLockIt
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents mnu_Restore As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Exit As System.Windows.Forms.MenuItem
    Private WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents mnu_Hide As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Close As System.Windows.Forms.MenuItem
#End Region
End Class
