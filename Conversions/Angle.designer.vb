<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Angle
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'UserControl overrides dispose to clean up the component list.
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
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents txtAngleSecond As System.Windows.Forms.TextBox
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents txtAngleTurn As System.Windows.Forms.TextBox
    Public WithEvents txtAngleRightAngle As System.Windows.Forms.TextBox
    Public WithEvents txtAngleSign As System.Windows.Forms.TextBox
    Public WithEvents txtAngleSextant As System.Windows.Forms.TextBox
    Public WithEvents txtAngleRevolution As System.Windows.Forms.TextBox
    Public WithEvents txtAngleRadian As System.Windows.Forms.TextBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents txtAngleMil As System.Windows.Forms.TextBox
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents txtAngleQuadrant As System.Windows.Forms.TextBox
    Public WithEvents txtAngleGrad As System.Windows.Forms.TextBox
    Public WithEvents txtAngleOctant As System.Windows.Forms.TextBox
    Public WithEvents txtAngleMinute As System.Windows.Forms.TextBox
    Public WithEvents txtAngleDegree As System.Windows.Forms.TextBox
    Public WithEvents txtAngleCircle As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtAngleSecond = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtAngleTurn = New System.Windows.Forms.TextBox
        Me.txtAngleRightAngle = New System.Windows.Forms.TextBox
        Me.txtAngleSign = New System.Windows.Forms.TextBox
        Me.txtAngleSextant = New System.Windows.Forms.TextBox
        Me.txtAngleRevolution = New System.Windows.Forms.TextBox
        Me.txtAngleRadian = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtAngleMil = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtAngleQuadrant = New System.Windows.Forms.TextBox
        Me.txtAngleGrad = New System.Windows.Forms.TextBox
        Me.txtAngleOctant = New System.Windows.Forms.TextBox
        Me.txtAngleMinute = New System.Windows.Forms.TextBox
        Me.txtAngleDegree = New System.Windows.Forms.TextBox
        Me.txtAngleCircle = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(224, 128)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(53, 17)
        Me.Label60.TabIndex = 155
        Me.Label60.Text = "Second :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAngleSecond
        '
        Me.txtAngleSecond.AcceptsReturn = True
        Me.txtAngleSecond.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleSecond.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleSecond.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleSecond.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleSecond.Location = New System.Drawing.Point(283, 130)
        Me.txtAngleSecond.MaxLength = 0
        Me.txtAngleSecond.Name = "txtAngleSecond"
        Me.txtAngleSecond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleSecond.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleSecond.TabIndex = 154
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(221, 227)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(56, 17)
        Me.Label61.TabIndex = 147
        Me.Label61.Text = "Turn :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(213, 91)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(64, 17)
        Me.Label62.TabIndex = 148
        Me.Label62.Text = "Right Angle :"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(226, 194)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(51, 17)
        Me.Label63.TabIndex = 149
        Me.Label63.Text = "Sign :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(226, 162)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(51, 17)
        Me.Label64.TabIndex = 150
        Me.Label64.Text = "Sextant :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(213, 56)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(64, 17)
        Me.Label65.TabIndex = 151
        Me.Label65.Text = "Revolution :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(226, 22)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(51, 17)
        Me.Label66.TabIndex = 153
        Me.Label66.Text = "Radian :"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAngleTurn
        '
        Me.txtAngleTurn.AcceptsReturn = True
        Me.txtAngleTurn.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleTurn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleTurn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleTurn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleTurn.Location = New System.Drawing.Point(283, 229)
        Me.txtAngleTurn.MaxLength = 0
        Me.txtAngleTurn.Name = "txtAngleTurn"
        Me.txtAngleTurn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleTurn.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleTurn.TabIndex = 142
        '
        'txtAngleRightAngle
        '
        Me.txtAngleRightAngle.AcceptsReturn = True
        Me.txtAngleRightAngle.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleRightAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleRightAngle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleRightAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleRightAngle.Location = New System.Drawing.Point(283, 93)
        Me.txtAngleRightAngle.MaxLength = 0
        Me.txtAngleRightAngle.Name = "txtAngleRightAngle"
        Me.txtAngleRightAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleRightAngle.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleRightAngle.TabIndex = 143
        '
        'txtAngleSign
        '
        Me.txtAngleSign.AcceptsReturn = True
        Me.txtAngleSign.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleSign.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleSign.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleSign.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleSign.Location = New System.Drawing.Point(283, 196)
        Me.txtAngleSign.MaxLength = 0
        Me.txtAngleSign.Name = "txtAngleSign"
        Me.txtAngleSign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleSign.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleSign.TabIndex = 144
        '
        'txtAngleSextant
        '
        Me.txtAngleSextant.AcceptsReturn = True
        Me.txtAngleSextant.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleSextant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleSextant.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleSextant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleSextant.Location = New System.Drawing.Point(283, 164)
        Me.txtAngleSextant.MaxLength = 0
        Me.txtAngleSextant.Name = "txtAngleSextant"
        Me.txtAngleSextant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleSextant.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleSextant.TabIndex = 145
        '
        'txtAngleRevolution
        '
        Me.txtAngleRevolution.AcceptsReturn = True
        Me.txtAngleRevolution.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleRevolution.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleRevolution.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleRevolution.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleRevolution.Location = New System.Drawing.Point(283, 56)
        Me.txtAngleRevolution.MaxLength = 0
        Me.txtAngleRevolution.Name = "txtAngleRevolution"
        Me.txtAngleRevolution.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleRevolution.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleRevolution.TabIndex = 146
        '
        'txtAngleRadian
        '
        Me.txtAngleRadian.AcceptsReturn = True
        Me.txtAngleRadian.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleRadian.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleRadian.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleRadian.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleRadian.Location = New System.Drawing.Point(283, 24)
        Me.txtAngleRadian.MaxLength = 0
        Me.txtAngleRadian.Name = "txtAngleRadian"
        Me.txtAngleRadian.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleRadian.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleRadian.TabIndex = 152
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(33, 128)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(31, 17)
        Me.Label53.TabIndex = 141
        Me.Label53.Text = "Mil :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAngleMil
        '
        Me.txtAngleMil.AcceptsReturn = True
        Me.txtAngleMil.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleMil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleMil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleMil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleMil.Location = New System.Drawing.Point(70, 130)
        Me.txtAngleMil.MaxLength = 0
        Me.txtAngleMil.Name = "txtAngleMil"
        Me.txtAngleMil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleMil.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleMil.TabIndex = 140
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(8, 227)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(56, 17)
        Me.Label54.TabIndex = 133
        Me.Label54.Text = "Quadrant :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(16, 91)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(48, 17)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Grad :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(13, 194)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(51, 17)
        Me.Label56.TabIndex = 135
        Me.Label56.Text = "Octant :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(13, 162)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(51, 17)
        Me.Label57.TabIndex = 136
        Me.Label57.Text = "Minute :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(5, 56)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(59, 17)
        Me.Label58.TabIndex = 137
        Me.Label58.Text = "Degrees :"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(13, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(51, 17)
        Me.Label59.TabIndex = 139
        Me.Label59.Text = "Circle :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAngleQuadrant
        '
        Me.txtAngleQuadrant.AcceptsReturn = True
        Me.txtAngleQuadrant.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleQuadrant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleQuadrant.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleQuadrant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleQuadrant.Location = New System.Drawing.Point(70, 229)
        Me.txtAngleQuadrant.MaxLength = 0
        Me.txtAngleQuadrant.Name = "txtAngleQuadrant"
        Me.txtAngleQuadrant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleQuadrant.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleQuadrant.TabIndex = 128
        '
        'txtAngleGrad
        '
        Me.txtAngleGrad.AcceptsReturn = True
        Me.txtAngleGrad.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleGrad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleGrad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleGrad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleGrad.Location = New System.Drawing.Point(70, 93)
        Me.txtAngleGrad.MaxLength = 0
        Me.txtAngleGrad.Name = "txtAngleGrad"
        Me.txtAngleGrad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleGrad.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleGrad.TabIndex = 129
        '
        'txtAngleOctant
        '
        Me.txtAngleOctant.AcceptsReturn = True
        Me.txtAngleOctant.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleOctant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleOctant.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleOctant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleOctant.Location = New System.Drawing.Point(70, 196)
        Me.txtAngleOctant.MaxLength = 0
        Me.txtAngleOctant.Name = "txtAngleOctant"
        Me.txtAngleOctant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleOctant.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleOctant.TabIndex = 130
        '
        'txtAngleMinute
        '
        Me.txtAngleMinute.AcceptsReturn = True
        Me.txtAngleMinute.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleMinute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleMinute.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleMinute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleMinute.Location = New System.Drawing.Point(70, 164)
        Me.txtAngleMinute.MaxLength = 0
        Me.txtAngleMinute.Name = "txtAngleMinute"
        Me.txtAngleMinute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleMinute.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleMinute.TabIndex = 131
        '
        'txtAngleDegree
        '
        Me.txtAngleDegree.AcceptsReturn = True
        Me.txtAngleDegree.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleDegree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleDegree.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleDegree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleDegree.Location = New System.Drawing.Point(70, 56)
        Me.txtAngleDegree.MaxLength = 0
        Me.txtAngleDegree.Name = "txtAngleDegree"
        Me.txtAngleDegree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleDegree.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleDegree.TabIndex = 132
        '
        'txtAngleCircle
        '
        Me.txtAngleCircle.AcceptsReturn = True
        Me.txtAngleCircle.BackColor = System.Drawing.SystemColors.Window
        Me.txtAngleCircle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAngleCircle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngleCircle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAngleCircle.Location = New System.Drawing.Point(70, 24)
        Me.txtAngleCircle.MaxLength = 0
        Me.txtAngleCircle.Name = "txtAngleCircle"
        Me.txtAngleCircle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAngleCircle.Size = New System.Drawing.Size(137, 20)
        Me.txtAngleCircle.TabIndex = 138
        '
        'Angle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.txtAngleSecond)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.txtAngleTurn)
        Me.Controls.Add(Me.txtAngleRightAngle)
        Me.Controls.Add(Me.txtAngleSign)
        Me.Controls.Add(Me.txtAngleSextant)
        Me.Controls.Add(Me.txtAngleRevolution)
        Me.Controls.Add(Me.txtAngleRadian)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txtAngleMil)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.txtAngleQuadrant)
        Me.Controls.Add(Me.txtAngleGrad)
        Me.Controls.Add(Me.txtAngleOctant)
        Me.Controls.Add(Me.txtAngleMinute)
        Me.Controls.Add(Me.txtAngleDegree)
        Me.Controls.Add(Me.txtAngleCircle)
        Me.Name = "Angle"
        Me.Size = New System.Drawing.Size(425, 270)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
