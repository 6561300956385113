<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cal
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
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Dates As System.Windows.Forms.ComboBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cal))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Dates = New System.Windows.Forms.ComboBox
		Me.Calendar1 = New System.Windows.Forms.MonthCalendar
		Me.SuspendLayout()
		Me.Dates.BackColor = System.Drawing.SystemColors.Window
		Me.Dates.Cursor = System.Windows.Forms.Cursors.Default
		Me.Dates.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dates.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Dates.Location = New System.Drawing.Point(256, 331)
		Me.Dates.Name = "Dates"
		Me.Dates.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Dates.Size = New System.Drawing.Size(129, 22)
		Me.Dates.TabIndex = 1
		Me.Dates.Text = "Today"
		Me.Calendar1.CalendarDimensions = New System.Drawing.Size(2, 2)
		Me.Calendar1.Location = New System.Drawing.Point(11, 3)
		Me.Calendar1.Name = "Calendar1"
		Me.Calendar1.ShowTodayCircle = False
		Me.Calendar1.TabIndex = 2
		Me.Calendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 14!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(394, 361)
		Me.Controls.Add(Me.Calendar1)
		Me.Controls.Add(Me.Dates)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(242, 124)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Cal"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.ResumeLayout(False)
	End Sub
	Friend WithEvents Calendar1 As System.Windows.Forms.MonthCalendar
#End Region
End Class
