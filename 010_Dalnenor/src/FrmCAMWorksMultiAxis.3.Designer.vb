Partial Class frmCAMWorksMultiAxis
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCAMWorksMultiAxis))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraRotaryAxisDirection = New System.Windows.Forms.GroupBox()
        Me.fraSecondRotaryDirection = New System.Windows.Forms.GroupBox()
        Me.txtZSecondRotaryDirection = New System.Windows.Forms.TextBox()
        Me.txtYSecondRotaryDirection = New System.Windows.Forms.TextBox()
        Me.txtXSecondRotaryDirection = New System.Windows.Forms.TextBox()
        Me.lblZSecondRotaryDirection = New System.Windows.Forms.Label()
        Me.lblYSecondRotaryDirection = New System.Windows.Forms.Label()
        Me.lblXSecondRotaryDirection = New System.Windows.Forms.Label()
        Me.fraFirstRotaryDirection = New System.Windows.Forms.GroupBox()
        Me.txtZFirstRotaryDirection = New System.Windows.Forms.TextBox()
        Me.txtYFirstRotaryDirection = New System.Windows.Forms.TextBox()
        Me.txtXFirstRotaryDirection = New System.Windows.Forms.TextBox()
        Me.lblZFirstRotaryDirection = New System.Windows.Forms.Label()
        Me.lblYFirstRotaryDirection = New System.Windows.Forms.Label()
        Me.lblXFirstRotaryDirection = New System.Windows.Forms.Label()
        Me.fraSpindleDirection = New System.Windows.Forms.GroupBox()
        Me.txtZSpindleDirection = New System.Windows.Forms.TextBox()
        Me.txtYSpindleDirection = New System.Windows.Forms.TextBox()
        Me.txtXSpindleDirection = New System.Windows.Forms.TextBox()
        Me.lblZSpindleDirection = New System.Windows.Forms.Label()
        Me.lblYSpindleDirection = New System.Windows.Forms.Label()
        Me.lblXSpindleDirection = New System.Windows.Forms.Label()
        Me.fraMachineLimits = New System.Windows.Forms.GroupBox()
        Me.fraSecondRotaryLimits = New System.Windows.Forms.GroupBox()
        Me.txtSecondMax = New System.Windows.Forms.TextBox()
        Me.txtSecondMin = New System.Windows.Forms.TextBox()
        Me.lblSecondMax = New System.Windows.Forms.Label()
        Me.lblSecondMin = New System.Windows.Forms.Label()
        Me.fraFirstRotaryLimits = New System.Windows.Forms.GroupBox()
        Me.txtFirstMax = New System.Windows.Forms.TextBox()
        Me.txtFirstMin = New System.Windows.Forms.TextBox()
        Me.lblFirstMax = New System.Windows.Forms.Label()
        Me.lblFirstMin = New System.Windows.Forms.Label()
        Me.fraBasePoints = New System.Windows.Forms.GroupBox()
        Me.txtBasePointZ = New System.Windows.Forms.TextBox()
        Me.txtBasePointY = New System.Windows.Forms.TextBox()
        Me.txtBasePointX = New System.Windows.Forms.TextBox()
        Me.lblBasePointZ = New System.Windows.Forms.Label()
        Me.lblBasePointY = New System.Windows.Forms.Label()
        Me.lblBasePointX = New System.Windows.Forms.Label()
        Me.cboMachSim = New System.Windows.Forms.ComboBox()
        Me.fraCoord = New System.Windows.Forms.GroupBox()
        Me._optCoord_2 = New System.Windows.Forms.RadioButton()
        Me._optCoord_1 = New System.Windows.Forms.RadioButton()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.frm5AxisType = New System.Windows.Forms.GroupBox()
        Me._optFiveAxisType_6 = New System.Windows.Forms.RadioButton()
        Me._optFiveAxisType_5 = New System.Windows.Forms.RadioButton()
        Me._optFiveAxisType_4 = New System.Windows.Forms.RadioButton()
        Me._optFiveAxisType_3 = New System.Windows.Forms.RadioButton()
        Me._optFiveAxisType_2 = New System.Windows.Forms.RadioButton()
        Me._optFiveAxisType_1 = New System.Windows.Forms.RadioButton()
        Me.lblMachSim = New System.Windows.Forms.Label()
        Me.optCoord = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optFiveAxisType = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.fraRotaryAxisDirection.SuspendLayout()
        Me.fraSecondRotaryDirection.SuspendLayout()
        Me.fraFirstRotaryDirection.SuspendLayout()
        Me.fraSpindleDirection.SuspendLayout()
        Me.fraMachineLimits.SuspendLayout()
        Me.fraSecondRotaryLimits.SuspendLayout()
        Me.fraFirstRotaryLimits.SuspendLayout()
        Me.fraBasePoints.SuspendLayout()
        Me.fraCoord.SuspendLayout()
        Me.frm5AxisType.SuspendLayout()
        CType(Me.optCoord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optFiveAxisType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraRotaryAxisDirection
        '
        Me.fraRotaryAxisDirection.BackColor = System.Drawing.SystemColors.Control
        Me.fraRotaryAxisDirection.Controls.Add(Me.fraSecondRotaryDirection)
        Me.fraRotaryAxisDirection.Controls.Add(Me.fraFirstRotaryDirection)
        Me.fraRotaryAxisDirection.Controls.Add(Me.fraSpindleDirection)
        Me.fraRotaryAxisDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRotaryAxisDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraRotaryAxisDirection.Location = New System.Drawing.Point(8, 130)
        Me.fraRotaryAxisDirection.Name = "fraRotaryAxisDirection"
        Me.fraRotaryAxisDirection.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRotaryAxisDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRotaryAxisDirection.Size = New System.Drawing.Size(637, 135)
        Me.fraRotaryAxisDirection.TabIndex = 32
        Me.fraRotaryAxisDirection.TabStop = False
        Me.fraRotaryAxisDirection.Text = "Spindle and Rotary Axis Directions"
        '
        'fraSecondRotaryDirection
        '
        Me.fraSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.fraSecondRotaryDirection.Controls.Add(Me.txtZSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Controls.Add(Me.txtYSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Controls.Add(Me.txtXSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Controls.Add(Me.lblZSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Controls.Add(Me.lblYSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Controls.Add(Me.lblXSecondRotaryDirection)
        Me.fraSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSecondRotaryDirection.Location = New System.Drawing.Point(424, 19)
        Me.fraSecondRotaryDirection.Name = "fraSecondRotaryDirection"
        Me.fraSecondRotaryDirection.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSecondRotaryDirection.Size = New System.Drawing.Size(197, 105)
        Me.fraSecondRotaryDirection.TabIndex = 47
        Me.fraSecondRotaryDirection.TabStop = False
        Me.fraSecondRotaryDirection.Text = "Second Rotary Direction"
        '
        'txtZSecondRotaryDirection
        '
        Me.txtZSecondRotaryDirection.AcceptsReturn = True
        Me.txtZSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtZSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZSecondRotaryDirection.Location = New System.Drawing.Point(40, 74)
        Me.txtZSecondRotaryDirection.MaxLength = 0
        Me.txtZSecondRotaryDirection.Name = "txtZSecondRotaryDirection"
        Me.txtZSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZSecondRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtZSecondRotaryDirection.TabIndex = 50
        Me.txtZSecondRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYSecondRotaryDirection
        '
        Me.txtYSecondRotaryDirection.AcceptsReturn = True
        Me.txtYSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtYSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYSecondRotaryDirection.Location = New System.Drawing.Point(40, 48)
        Me.txtYSecondRotaryDirection.MaxLength = 0
        Me.txtYSecondRotaryDirection.Name = "txtYSecondRotaryDirection"
        Me.txtYSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYSecondRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtYSecondRotaryDirection.TabIndex = 49
        Me.txtYSecondRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXSecondRotaryDirection
        '
        Me.txtXSecondRotaryDirection.AcceptsReturn = True
        Me.txtXSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtXSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXSecondRotaryDirection.Location = New System.Drawing.Point(40, 22)
        Me.txtXSecondRotaryDirection.MaxLength = 0
        Me.txtXSecondRotaryDirection.Name = "txtXSecondRotaryDirection"
        Me.txtXSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXSecondRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtXSecondRotaryDirection.TabIndex = 48
        Me.txtXSecondRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblZSecondRotaryDirection
        '
        Me.lblZSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblZSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZSecondRotaryDirection.Location = New System.Drawing.Point(12, 78)
        Me.lblZSecondRotaryDirection.Name = "lblZSecondRotaryDirection"
        Me.lblZSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZSecondRotaryDirection.Size = New System.Drawing.Size(17, 12)
        Me.lblZSecondRotaryDirection.TabIndex = 53
        Me.lblZSecondRotaryDirection.Text = "Z"
        Me.lblZSecondRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYSecondRotaryDirection
        '
        Me.lblYSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblYSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYSecondRotaryDirection.Location = New System.Drawing.Point(12, 52)
        Me.lblYSecondRotaryDirection.Name = "lblYSecondRotaryDirection"
        Me.lblYSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYSecondRotaryDirection.Size = New System.Drawing.Size(17, 12)
        Me.lblYSecondRotaryDirection.TabIndex = 52
        Me.lblYSecondRotaryDirection.Text = "Y"
        Me.lblYSecondRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblXSecondRotaryDirection
        '
        Me.lblXSecondRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblXSecondRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblXSecondRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXSecondRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXSecondRotaryDirection.Location = New System.Drawing.Point(8, 26)
        Me.lblXSecondRotaryDirection.Name = "lblXSecondRotaryDirection"
        Me.lblXSecondRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXSecondRotaryDirection.Size = New System.Drawing.Size(21, 12)
        Me.lblXSecondRotaryDirection.TabIndex = 51
        Me.lblXSecondRotaryDirection.Text = "X"
        Me.lblXSecondRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraFirstRotaryDirection
        '
        Me.fraFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.fraFirstRotaryDirection.Controls.Add(Me.txtZFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Controls.Add(Me.txtYFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Controls.Add(Me.txtXFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Controls.Add(Me.lblZFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Controls.Add(Me.lblYFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Controls.Add(Me.lblXFirstRotaryDirection)
        Me.fraFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFirstRotaryDirection.Location = New System.Drawing.Point(220, 19)
        Me.fraFirstRotaryDirection.Name = "fraFirstRotaryDirection"
        Me.fraFirstRotaryDirection.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFirstRotaryDirection.Size = New System.Drawing.Size(197, 105)
        Me.fraFirstRotaryDirection.TabIndex = 40
        Me.fraFirstRotaryDirection.TabStop = False
        Me.fraFirstRotaryDirection.Text = "First Rotary Direction"
        '
        'txtZFirstRotaryDirection
        '
        Me.txtZFirstRotaryDirection.AcceptsReturn = True
        Me.txtZFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtZFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZFirstRotaryDirection.Location = New System.Drawing.Point(40, 74)
        Me.txtZFirstRotaryDirection.MaxLength = 0
        Me.txtZFirstRotaryDirection.Name = "txtZFirstRotaryDirection"
        Me.txtZFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZFirstRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtZFirstRotaryDirection.TabIndex = 43
        Me.txtZFirstRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYFirstRotaryDirection
        '
        Me.txtYFirstRotaryDirection.AcceptsReturn = True
        Me.txtYFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtYFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYFirstRotaryDirection.Location = New System.Drawing.Point(40, 48)
        Me.txtYFirstRotaryDirection.MaxLength = 0
        Me.txtYFirstRotaryDirection.Name = "txtYFirstRotaryDirection"
        Me.txtYFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYFirstRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtYFirstRotaryDirection.TabIndex = 42
        Me.txtYFirstRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXFirstRotaryDirection
        '
        Me.txtXFirstRotaryDirection.AcceptsReturn = True
        Me.txtXFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtXFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXFirstRotaryDirection.Location = New System.Drawing.Point(40, 22)
        Me.txtXFirstRotaryDirection.MaxLength = 0
        Me.txtXFirstRotaryDirection.Name = "txtXFirstRotaryDirection"
        Me.txtXFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXFirstRotaryDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtXFirstRotaryDirection.TabIndex = 41
        Me.txtXFirstRotaryDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblZFirstRotaryDirection
        '
        Me.lblZFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblZFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZFirstRotaryDirection.Location = New System.Drawing.Point(12, 78)
        Me.lblZFirstRotaryDirection.Name = "lblZFirstRotaryDirection"
        Me.lblZFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZFirstRotaryDirection.Size = New System.Drawing.Size(17, 12)
        Me.lblZFirstRotaryDirection.TabIndex = 46
        Me.lblZFirstRotaryDirection.Text = "Z"
        Me.lblZFirstRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYFirstRotaryDirection
        '
        Me.lblYFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblYFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYFirstRotaryDirection.Location = New System.Drawing.Point(12, 52)
        Me.lblYFirstRotaryDirection.Name = "lblYFirstRotaryDirection"
        Me.lblYFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYFirstRotaryDirection.Size = New System.Drawing.Size(17, 12)
        Me.lblYFirstRotaryDirection.TabIndex = 45
        Me.lblYFirstRotaryDirection.Text = "Y"
        Me.lblYFirstRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblXFirstRotaryDirection
        '
        Me.lblXFirstRotaryDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblXFirstRotaryDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblXFirstRotaryDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXFirstRotaryDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXFirstRotaryDirection.Location = New System.Drawing.Point(8, 26)
        Me.lblXFirstRotaryDirection.Name = "lblXFirstRotaryDirection"
        Me.lblXFirstRotaryDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXFirstRotaryDirection.Size = New System.Drawing.Size(21, 12)
        Me.lblXFirstRotaryDirection.TabIndex = 44
        Me.lblXFirstRotaryDirection.Text = "X"
        Me.lblXFirstRotaryDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraSpindleDirection
        '
        Me.fraSpindleDirection.BackColor = System.Drawing.SystemColors.Control
        Me.fraSpindleDirection.Controls.Add(Me.txtZSpindleDirection)
        Me.fraSpindleDirection.Controls.Add(Me.txtYSpindleDirection)
        Me.fraSpindleDirection.Controls.Add(Me.txtXSpindleDirection)
        Me.fraSpindleDirection.Controls.Add(Me.lblZSpindleDirection)
        Me.fraSpindleDirection.Controls.Add(Me.lblYSpindleDirection)
        Me.fraSpindleDirection.Controls.Add(Me.lblXSpindleDirection)
        Me.fraSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSpindleDirection.Location = New System.Drawing.Point(12, 19)
        Me.fraSpindleDirection.Name = "fraSpindleDirection"
        Me.fraSpindleDirection.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSpindleDirection.Size = New System.Drawing.Size(197, 105)
        Me.fraSpindleDirection.TabIndex = 33
        Me.fraSpindleDirection.TabStop = False
        Me.fraSpindleDirection.Text = "Spindle Direction"
        '
        'txtZSpindleDirection
        '
        Me.txtZSpindleDirection.AcceptsReturn = True
        Me.txtZSpindleDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtZSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZSpindleDirection.Location = New System.Drawing.Point(40, 74)
        Me.txtZSpindleDirection.MaxLength = 0
        Me.txtZSpindleDirection.Name = "txtZSpindleDirection"
        Me.txtZSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZSpindleDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtZSpindleDirection.TabIndex = 38
        Me.txtZSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYSpindleDirection
        '
        Me.txtYSpindleDirection.AcceptsReturn = True
        Me.txtYSpindleDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtYSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYSpindleDirection.Location = New System.Drawing.Point(40, 48)
        Me.txtYSpindleDirection.MaxLength = 0
        Me.txtYSpindleDirection.Name = "txtYSpindleDirection"
        Me.txtYSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYSpindleDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtYSpindleDirection.TabIndex = 36
        Me.txtYSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXSpindleDirection
        '
        Me.txtXSpindleDirection.AcceptsReturn = True
        Me.txtXSpindleDirection.BackColor = System.Drawing.SystemColors.Window
        Me.txtXSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXSpindleDirection.Location = New System.Drawing.Point(40, 22)
        Me.txtXSpindleDirection.MaxLength = 0
        Me.txtXSpindleDirection.Name = "txtXSpindleDirection"
        Me.txtXSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXSpindleDirection.Size = New System.Drawing.Size(133, 20)
        Me.txtXSpindleDirection.TabIndex = 34
        Me.txtXSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblZSpindleDirection
        '
        Me.lblZSpindleDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblZSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblZSpindleDirection.Location = New System.Drawing.Point(8, 78)
        Me.lblZSpindleDirection.Name = "lblZSpindleDirection"
        Me.lblZSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZSpindleDirection.Size = New System.Drawing.Size(21, 12)
        Me.lblZSpindleDirection.TabIndex = 39
        Me.lblZSpindleDirection.Text = "Z"
        Me.lblZSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYSpindleDirection
        '
        Me.lblYSpindleDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblYSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYSpindleDirection.Location = New System.Drawing.Point(8, 52)
        Me.lblYSpindleDirection.Name = "lblYSpindleDirection"
        Me.lblYSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYSpindleDirection.Size = New System.Drawing.Size(21, 12)
        Me.lblYSpindleDirection.TabIndex = 37
        Me.lblYSpindleDirection.Text = "Y"
        Me.lblYSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblXSpindleDirection
        '
        Me.lblXSpindleDirection.BackColor = System.Drawing.SystemColors.Control
        Me.lblXSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblXSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblXSpindleDirection.Location = New System.Drawing.Point(12, 26)
        Me.lblXSpindleDirection.Name = "lblXSpindleDirection"
        Me.lblXSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXSpindleDirection.Size = New System.Drawing.Size(17, 12)
        Me.lblXSpindleDirection.TabIndex = 35
        Me.lblXSpindleDirection.Text = "X"
        Me.lblXSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'fraMachineLimits
        '
        Me.fraMachineLimits.BackColor = System.Drawing.SystemColors.Control
        Me.fraMachineLimits.Controls.Add(Me.fraSecondRotaryLimits)
        Me.fraMachineLimits.Controls.Add(Me.fraFirstRotaryLimits)
        Me.fraMachineLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMachineLimits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMachineLimits.Location = New System.Drawing.Point(8, 375)
        Me.fraMachineLimits.Name = "fraMachineLimits"
        Me.fraMachineLimits.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMachineLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMachineLimits.Size = New System.Drawing.Size(637, 109)
        Me.fraMachineLimits.TabIndex = 19
        Me.fraMachineLimits.TabStop = False
        Me.fraMachineLimits.Text = "Rotation Axis Limits"
        '
        'fraSecondRotaryLimits
        '
        Me.fraSecondRotaryLimits.BackColor = System.Drawing.SystemColors.Control
        Me.fraSecondRotaryLimits.Controls.Add(Me.txtSecondMax)
        Me.fraSecondRotaryLimits.Controls.Add(Me.txtSecondMin)
        Me.fraSecondRotaryLimits.Controls.Add(Me.lblSecondMax)
        Me.fraSecondRotaryLimits.Controls.Add(Me.lblSecondMin)
        Me.fraSecondRotaryLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSecondRotaryLimits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSecondRotaryLimits.Location = New System.Drawing.Point(268, 19)
        Me.fraSecondRotaryLimits.Name = "fraSecondRotaryLimits"
        Me.fraSecondRotaryLimits.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSecondRotaryLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSecondRotaryLimits.Size = New System.Drawing.Size(233, 79)
        Me.fraSecondRotaryLimits.TabIndex = 25
        Me.fraSecondRotaryLimits.TabStop = False
        Me.fraSecondRotaryLimits.Text = "Second Axis Rotation Limits"
        '
        'txtSecondMax
        '
        Me.txtSecondMax.AcceptsReturn = True
        Me.txtSecondMax.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecondMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSecondMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecondMax.Location = New System.Drawing.Point(44, 45)
        Me.txtSecondMax.MaxLength = 0
        Me.txtSecondMax.Name = "txtSecondMax"
        Me.txtSecondMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSecondMax.Size = New System.Drawing.Size(117, 20)
        Me.txtSecondMax.TabIndex = 27
        Me.txtSecondMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSecondMin
        '
        Me.txtSecondMin.AcceptsReturn = True
        Me.txtSecondMin.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecondMin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSecondMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSecondMin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSecondMin.Location = New System.Drawing.Point(44, 19)
        Me.txtSecondMin.MaxLength = 0
        Me.txtSecondMin.Name = "txtSecondMin"
        Me.txtSecondMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSecondMin.Size = New System.Drawing.Size(117, 20)
        Me.txtSecondMin.TabIndex = 26
        Me.txtSecondMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSecondMax
        '
        Me.lblSecondMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblSecondMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSecondMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSecondMax.Location = New System.Drawing.Point(16, 48)
        Me.lblSecondMax.Name = "lblSecondMax"
        Me.lblSecondMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSecondMax.Size = New System.Drawing.Size(30, 12)
        Me.lblSecondMax.TabIndex = 29
        Me.lblSecondMax.Text = "Max"
        Me.lblSecondMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSecondMin
        '
        Me.lblSecondMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblSecondMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSecondMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSecondMin.Location = New System.Drawing.Point(12, 22)
        Me.lblSecondMin.Name = "lblSecondMin"
        Me.lblSecondMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSecondMin.Size = New System.Drawing.Size(30, 16)
        Me.lblSecondMin.TabIndex = 28
        Me.lblSecondMin.Text = "Min"
        Me.lblSecondMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraFirstRotaryLimits
        '
        Me.fraFirstRotaryLimits.BackColor = System.Drawing.SystemColors.Control
        Me.fraFirstRotaryLimits.Controls.Add(Me.txtFirstMax)
        Me.fraFirstRotaryLimits.Controls.Add(Me.txtFirstMin)
        Me.fraFirstRotaryLimits.Controls.Add(Me.lblFirstMax)
        Me.fraFirstRotaryLimits.Controls.Add(Me.lblFirstMin)
        Me.fraFirstRotaryLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFirstRotaryLimits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFirstRotaryLimits.Location = New System.Drawing.Point(24, 19)
        Me.fraFirstRotaryLimits.Name = "fraFirstRotaryLimits"
        Me.fraFirstRotaryLimits.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFirstRotaryLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFirstRotaryLimits.Size = New System.Drawing.Size(233, 79)
        Me.fraFirstRotaryLimits.TabIndex = 20
        Me.fraFirstRotaryLimits.TabStop = False
        Me.fraFirstRotaryLimits.Text = "First Axis Rotation Limits"
        '
        'txtFirstMax
        '
        Me.txtFirstMax.AcceptsReturn = True
        Me.txtFirstMax.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstMax.Location = New System.Drawing.Point(44, 45)
        Me.txtFirstMax.MaxLength = 0
        Me.txtFirstMax.Name = "txtFirstMax"
        Me.txtFirstMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstMax.Size = New System.Drawing.Size(117, 20)
        Me.txtFirstMax.TabIndex = 22
        Me.txtFirstMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFirstMin
        '
        Me.txtFirstMin.AcceptsReturn = True
        Me.txtFirstMin.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstMin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFirstMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstMin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFirstMin.Location = New System.Drawing.Point(44, 19)
        Me.txtFirstMin.MaxLength = 0
        Me.txtFirstMin.Name = "txtFirstMin"
        Me.txtFirstMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFirstMin.Size = New System.Drawing.Size(117, 20)
        Me.txtFirstMin.TabIndex = 21
        Me.txtFirstMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFirstMax
        '
        Me.lblFirstMax.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirstMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFirstMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFirstMax.Location = New System.Drawing.Point(12, 45)
        Me.lblFirstMax.Name = "lblFirstMax"
        Me.lblFirstMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirstMax.Size = New System.Drawing.Size(30, 16)
        Me.lblFirstMax.TabIndex = 24
        Me.lblFirstMax.Text = "Max"
        Me.lblFirstMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstMin
        '
        Me.lblFirstMin.BackColor = System.Drawing.SystemColors.Control
        Me.lblFirstMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFirstMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstMin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFirstMin.Location = New System.Drawing.Point(8, 22)
        Me.lblFirstMin.Name = "lblFirstMin"
        Me.lblFirstMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirstMin.Size = New System.Drawing.Size(30, 16)
        Me.lblFirstMin.TabIndex = 23
        Me.lblFirstMin.Text = "Min"
        Me.lblFirstMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraBasePoints
        '
        Me.fraBasePoints.BackColor = System.Drawing.SystemColors.Control
        Me.fraBasePoints.Controls.Add(Me.txtBasePointZ)
        Me.fraBasePoints.Controls.Add(Me.txtBasePointY)
        Me.fraBasePoints.Controls.Add(Me.txtBasePointX)
        Me.fraBasePoints.Controls.Add(Me.lblBasePointZ)
        Me.fraBasePoints.Controls.Add(Me.lblBasePointY)
        Me.fraBasePoints.Controls.Add(Me.lblBasePointX)
        Me.fraBasePoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBasePoints.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBasePoints.Location = New System.Drawing.Point(8, 271)
        Me.fraBasePoints.Name = "fraBasePoints"
        Me.fraBasePoints.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBasePoints.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBasePoints.Size = New System.Drawing.Size(637, 94)
        Me.fraBasePoints.TabIndex = 11
        Me.fraBasePoints.TabStop = False
        Me.fraBasePoints.Text = "Rotation Axis Base Points"
        '
        'txtBasePointZ
        '
        Me.txtBasePointZ.AcceptsReturn = True
        Me.txtBasePointZ.BackColor = System.Drawing.SystemColors.Window
        Me.txtBasePointZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBasePointZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasePointZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBasePointZ.Location = New System.Drawing.Point(12, 63)
        Me.txtBasePointZ.MaxLength = 0
        Me.txtBasePointZ.Name = "txtBasePointZ"
        Me.txtBasePointZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBasePointZ.Size = New System.Drawing.Size(113, 20)
        Me.txtBasePointZ.TabIndex = 16
        Me.txtBasePointZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBasePointY
        '
        Me.txtBasePointY.AcceptsReturn = True
        Me.txtBasePointY.BackColor = System.Drawing.SystemColors.Window
        Me.txtBasePointY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBasePointY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasePointY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBasePointY.Location = New System.Drawing.Point(12, 41)
        Me.txtBasePointY.MaxLength = 0
        Me.txtBasePointY.Name = "txtBasePointY"
        Me.txtBasePointY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBasePointY.Size = New System.Drawing.Size(113, 20)
        Me.txtBasePointY.TabIndex = 13
        Me.txtBasePointY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBasePointX
        '
        Me.txtBasePointX.AcceptsReturn = True
        Me.txtBasePointX.BackColor = System.Drawing.SystemColors.Window
        Me.txtBasePointX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBasePointX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasePointX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBasePointX.Location = New System.Drawing.Point(12, 19)
        Me.txtBasePointX.MaxLength = 0
        Me.txtBasePointX.Name = "txtBasePointX"
        Me.txtBasePointX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBasePointX.Size = New System.Drawing.Size(113, 20)
        Me.txtBasePointX.TabIndex = 12
        Me.txtBasePointX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblBasePointZ
        '
        Me.lblBasePointZ.BackColor = System.Drawing.SystemColors.Control
        Me.lblBasePointZ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBasePointZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePointZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBasePointZ.Location = New System.Drawing.Point(132, 67)
        Me.lblBasePointZ.Name = "lblBasePointZ"
        Me.lblBasePointZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBasePointZ.Size = New System.Drawing.Size(365, 12)
        Me.lblBasePointZ.TabIndex = 17
        Me.lblBasePointZ.Text = "Rotation Axis Base Point Z   (Millimeters Only)"
        '
        'lblBasePointY
        '
        Me.lblBasePointY.BackColor = System.Drawing.SystemColors.Control
        Me.lblBasePointY.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBasePointY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePointY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBasePointY.Location = New System.Drawing.Point(132, 45)
        Me.lblBasePointY.Name = "lblBasePointY"
        Me.lblBasePointY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBasePointY.Size = New System.Drawing.Size(365, 12)
        Me.lblBasePointY.TabIndex = 15
        Me.lblBasePointY.Text = "Rotation Axis Base Point Y   (Millimeters Only)"
        '
        'lblBasePointX
        '
        Me.lblBasePointX.BackColor = System.Drawing.SystemColors.Control
        Me.lblBasePointX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBasePointX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePointX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBasePointX.Location = New System.Drawing.Point(132, 22)
        Me.lblBasePointX.Name = "lblBasePointX"
        Me.lblBasePointX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBasePointX.Size = New System.Drawing.Size(365, 12)
        Me.lblBasePointX.TabIndex = 14
        Me.lblBasePointX.Text = "Rotation Axis Base Point X   (Millimeters Only)"
        '
        'cboMachSim
        '
        Me.cboMachSim.BackColor = System.Drawing.SystemColors.Window
        Me.cboMachSim.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMachSim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMachSim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMachSim.Location = New System.Drawing.Point(8, 513)
        Me.cboMachSim.Name = "cboMachSim"
        Me.cboMachSim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMachSim.Size = New System.Drawing.Size(637, 21)
        Me.cboMachSim.TabIndex = 9
        '
        'fraCoord
        '
        Me.fraCoord.BackColor = System.Drawing.SystemColors.Control
        Me.fraCoord.Controls.Add(Me._optCoord_2)
        Me.fraCoord.Controls.Add(Me._optCoord_1)
        Me.fraCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCoord.Location = New System.Drawing.Point(296, 7)
        Me.fraCoord.Name = "fraCoord"
        Me.fraCoord.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCoord.Size = New System.Drawing.Size(253, 116)
        Me.fraCoord.TabIndex = 6
        Me.fraCoord.TabStop = False
        Me.fraCoord.Text = "Coordinate Type"
        '
        '_optCoord_2
        '
        Me._optCoord_2.BackColor = System.Drawing.SystemColors.Control
        Me._optCoord_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optCoord_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optCoord_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCoord.SetIndex(Me._optCoord_2, CType(2, Short))
        Me._optCoord_2.Location = New System.Drawing.Point(12, 33)
        Me._optCoord_2.Name = "_optCoord_2"
        Me._optCoord_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optCoord_2.Size = New System.Drawing.Size(113, 16)
        Me._optCoord_2.TabIndex = 8
        Me._optCoord_2.TabStop = True
        Me._optCoord_2.Text = "Machine"
        Me._optCoord_2.UseVisualStyleBackColor = False
        '
        '_optCoord_1
        '
        Me._optCoord_1.BackColor = System.Drawing.SystemColors.Control
        Me._optCoord_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optCoord_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optCoord_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCoord.SetIndex(Me._optCoord_1, CType(1, Short))
        Me._optCoord_1.Location = New System.Drawing.Point(12, 19)
        Me._optCoord_1.Name = "_optCoord_1"
        Me._optCoord_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optCoord_1.Size = New System.Drawing.Size(109, 16)
        Me._optCoord_1.TabIndex = 7
        Me._optCoord_1.TabStop = True
        Me._optCoord_1.Text = "Part"
        Me._optCoord_1.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(560, 35)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(70, 20)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(560, 11)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(70, 20)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'frm5AxisType
        '
        Me.frm5AxisType.BackColor = System.Drawing.SystemColors.Control
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_6)
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_5)
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_4)
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_3)
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_2)
        Me.frm5AxisType.Controls.Add(Me._optFiveAxisType_1)
        Me.frm5AxisType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm5AxisType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm5AxisType.Location = New System.Drawing.Point(8, 7)
        Me.frm5AxisType.Name = "frm5AxisType"
        Me.frm5AxisType.Padding = New System.Windows.Forms.Padding(0)
        Me.frm5AxisType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm5AxisType.Size = New System.Drawing.Size(277, 116)
        Me.frm5AxisType.TabIndex = 0
        Me.frm5AxisType.TabStop = False
        Me.frm5AxisType.Text = "5 Axis Type"
        '
        '_optFiveAxisType_6
        '
        Me._optFiveAxisType_6.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_6, CType(6, Short))
        Me._optFiveAxisType_6.Location = New System.Drawing.Point(12, 93)
        Me._optFiveAxisType_6.Name = "_optFiveAxisType_6"
        Me._optFiveAxisType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_6.Size = New System.Drawing.Size(161, 16)
        Me._optFiveAxisType_6.TabIndex = 31
        Me._optFiveAxisType_6.TabStop = True
        Me._optFiveAxisType_6.Text = "Head - Table No ToolComp"
        Me._optFiveAxisType_6.UseVisualStyleBackColor = False
        '
        '_optFiveAxisType_5
        '
        Me._optFiveAxisType_5.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_5, CType(5, Short))
        Me._optFiveAxisType_5.Location = New System.Drawing.Point(12, 78)
        Me._optFiveAxisType_5.Name = "_optFiveAxisType_5"
        Me._optFiveAxisType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_5.Size = New System.Drawing.Size(161, 16)
        Me._optFiveAxisType_5.TabIndex = 30
        Me._optFiveAxisType_5.TabStop = True
        Me._optFiveAxisType_5.Text = "Head - Head No ToolComp"
        Me._optFiveAxisType_5.UseVisualStyleBackColor = False
        '
        '_optFiveAxisType_4
        '
        Me._optFiveAxisType_4.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_4, CType(4, Short))
        Me._optFiveAxisType_4.Location = New System.Drawing.Point(12, 63)
        Me._optFiveAxisType_4.Name = "_optFiveAxisType_4"
        Me._optFiveAxisType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_4.Size = New System.Drawing.Size(141, 16)
        Me._optFiveAxisType_4.TabIndex = 18
        Me._optFiveAxisType_4.TabStop = True
        Me._optFiveAxisType_4.Text = "Table -Table-ToolComp"
        Me._optFiveAxisType_4.UseVisualStyleBackColor = False
        '
        '_optFiveAxisType_3
        '
        Me._optFiveAxisType_3.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_3, CType(3, Short))
        Me._optFiveAxisType_3.Location = New System.Drawing.Point(12, 48)
        Me._optFiveAxisType_3.Name = "_optFiveAxisType_3"
        Me._optFiveAxisType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_3.Size = New System.Drawing.Size(105, 16)
        Me._optFiveAxisType_3.TabIndex = 3
        Me._optFiveAxisType_3.TabStop = True
        Me._optFiveAxisType_3.Text = "Head - Table"
        Me._optFiveAxisType_3.UseVisualStyleBackColor = False
        '
        '_optFiveAxisType_2
        '
        Me._optFiveAxisType_2.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_2, CType(2, Short))
        Me._optFiveAxisType_2.Location = New System.Drawing.Point(12, 33)
        Me._optFiveAxisType_2.Name = "_optFiveAxisType_2"
        Me._optFiveAxisType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_2.Size = New System.Drawing.Size(105, 16)
        Me._optFiveAxisType_2.TabIndex = 2
        Me._optFiveAxisType_2.TabStop = True
        Me._optFiveAxisType_2.Text = "Head - Head"
        Me._optFiveAxisType_2.UseVisualStyleBackColor = False
        '
        '_optFiveAxisType_1
        '
        Me._optFiveAxisType_1.BackColor = System.Drawing.SystemColors.Control
        Me._optFiveAxisType_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optFiveAxisType_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optFiveAxisType_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optFiveAxisType.SetIndex(Me._optFiveAxisType_1, CType(1, Short))
        Me._optFiveAxisType_1.Location = New System.Drawing.Point(12, 19)
        Me._optFiveAxisType_1.Name = "_optFiveAxisType_1"
        Me._optFiveAxisType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optFiveAxisType_1.Size = New System.Drawing.Size(105, 16)
        Me._optFiveAxisType_1.TabIndex = 1
        Me._optFiveAxisType_1.TabStop = True
        Me._optFiveAxisType_1.Text = "Table - Table"
        Me._optFiveAxisType_1.UseVisualStyleBackColor = False
        '
        'lblMachSim
        '
        Me.lblMachSim.BackColor = System.Drawing.SystemColors.Control
        Me.lblMachSim.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMachSim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachSim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachSim.Location = New System.Drawing.Point(8, 494)
        Me.lblMachSim.Name = "lblMachSim"
        Me.lblMachSim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMachSim.Size = New System.Drawing.Size(173, 12)
        Me.lblMachSim.TabIndex = 10
        Me.lblMachSim.Text = "Machine Simulator Selection:"
        '
        'frmCAMWorksMultiAxis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(654, 539)
        Me.Controls.Add(Me.fraRotaryAxisDirection)
        Me.Controls.Add(Me.fraMachineLimits)
        Me.Controls.Add(Me.fraBasePoints)
        Me.Controls.Add(Me.cboMachSim)
        Me.Controls.Add(Me.fraCoord)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.frm5AxisType)
        Me.Controls.Add(Me.lblMachSim)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCAMWorksMultiAxis"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CAMWorks 5 Axis Simultaneous Parameters"
        Me.fraRotaryAxisDirection.ResumeLayout(False)
        Me.fraSecondRotaryDirection.ResumeLayout(False)
        Me.fraSecondRotaryDirection.PerformLayout()
        Me.fraFirstRotaryDirection.ResumeLayout(False)
        Me.fraFirstRotaryDirection.PerformLayout()
        Me.fraSpindleDirection.ResumeLayout(False)
        Me.fraSpindleDirection.PerformLayout()
        Me.fraMachineLimits.ResumeLayout(False)
        Me.fraSecondRotaryLimits.ResumeLayout(False)
        Me.fraSecondRotaryLimits.PerformLayout()
        Me.fraFirstRotaryLimits.ResumeLayout(False)
        Me.fraFirstRotaryLimits.PerformLayout()
        Me.fraBasePoints.ResumeLayout(False)
        Me.fraBasePoints.PerformLayout()
        Me.fraCoord.ResumeLayout(False)
        Me.frm5AxisType.ResumeLayout(False)
        CType(Me.optCoord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFiveAxisType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
