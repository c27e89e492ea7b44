Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me.txtZSpindleDirection.BackColor = System.Drawing.SystemColors.Window
		Me.txtZSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtZSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZSpindleDirection.Location = New System.Drawing.Point(30, 60)
		Me.txtZSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtZSpindleDirection.MaxLength = 0
		Me.txtZSpindleDirection.Name = "txtZSpindleDirection"
		Me.txtZSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZSpindleDirection.Size = New System.Drawing.Size(101, 20)
		Me.txtZSpindleDirection.TabIndex = 38
		Me.txtZSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtYSpindleDirection.AcceptsReturn = True
		Me.txtYSpindleDirection.BackColor = System.Drawing.SystemColors.Window
		Me.txtYSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtYSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtYSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtYSpindleDirection.Location = New System.Drawing.Point(30, 39)
		Me.txtYSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtYSpindleDirection.MaxLength = 0
		Me.txtYSpindleDirection.Name = "txtYSpindleDirection"
		Me.txtYSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtYSpindleDirection.Size = New System.Drawing.Size(101, 20)
		Me.txtYSpindleDirection.TabIndex = 36
		Me.txtYSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtXSpindleDirection.AcceptsReturn = True
		Me.txtXSpindleDirection.BackColor = System.Drawing.SystemColors.Window
		Me.txtXSpindleDirection.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtXSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtXSpindleDirection.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtXSpindleDirection.Location = New System.Drawing.Point(30, 18)
		Me.txtXSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtXSpindleDirection.MaxLength = 0
		Me.txtXSpindleDirection.Name = "txtXSpindleDirection"
		Me.txtXSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtXSpindleDirection.Size = New System.Drawing.Size(101, 20)
		Me.txtXSpindleDirection.TabIndex = 34
		Me.txtXSpindleDirection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblZSpindleDirection.BackColor = System.Drawing.SystemColors.Control
		Me.lblZSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblZSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblZSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblZSpindleDirection.Location = New System.Drawing.Point(6, 63)
		Me.lblZSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblZSpindleDirection.Name = "lblZSpindleDirection"
		Me.lblZSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblZSpindleDirection.Size = New System.Drawing.Size(16, 16)
		Me.lblZSpindleDirection.TabIndex = 39
		Me.lblZSpindleDirection.Text = "Z"
		Me.lblZSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblYSpindleDirection.BackColor = System.Drawing.SystemColors.Control
		Me.lblYSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblYSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblYSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblYSpindleDirection.Location = New System.Drawing.Point(6, 42)
		Me.lblYSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblYSpindleDirection.Name = "lblYSpindleDirection"
		Me.lblYSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblYSpindleDirection.Size = New System.Drawing.Size(16, 16)
		Me.lblYSpindleDirection.TabIndex = 37
		Me.lblYSpindleDirection.Text = "Y"
		Me.lblYSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lblXSpindleDirection.BackColor = System.Drawing.SystemColors.Control
		Me.lblXSpindleDirection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblXSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblXSpindleDirection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblXSpindleDirection.Location = New System.Drawing.Point(9, 21)
		Me.lblXSpindleDirection.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblXSpindleDirection.Name = "lblXSpindleDirection"
		Me.lblXSpindleDirection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblXSpindleDirection.Size = New System.Drawing.Size(13, 16)
		Me.lblXSpindleDirection.TabIndex = 35
		Me.lblXSpindleDirection.Text = "X"
		Me.lblXSpindleDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.fraMachineLimits.BackColor = System.Drawing.SystemColors.Control
		Me.fraMachineLimits.Controls.Add(fraSecondRotaryLimits)
		Me.fraMachineLimits.Controls.Add(fraFirstRotaryLimits)
		Me.fraMachineLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMachineLimits.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMachineLimits.Location = New System.Drawing.Point(31, 422)
		Me.fraMachineLimits.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraMachineLimits.Name = "fraMachineLimits"
		Me.fraMachineLimits.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMachineLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMachineLimits.Size = New System.Drawing.Size(499, 89)
		Me.fraMachineLimits.TabIndex = 38
		Me.fraMachineLimits.TabStop = False
		Me.fraMachineLimits.Text = "Rotation Axis Limits"
		Me.fraSecondRotaryLimits.BackColor = System.Drawing.SystemColors.Control
		Me.fraSecondRotaryLimits.Controls.Add(txtSecondMax)
		Me.fraSecondRotaryLimits.Controls.Add(txtSecondMin)
		Me.fraSecondRotaryLimits.Controls.Add(lblSecondMax)
		Me.fraSecondRotaryLimits.Controls.Add(lblSecondMin)
		Me.fraSecondRotaryLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSecondRotaryLimits.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSecondRotaryLimits.Location = New System.Drawing.Point(201, 15)
		Me.fraSecondRotaryLimits.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraSecondRotaryLimits.Name = "fraSecondRotaryLimits"
		Me.fraSecondRotaryLimits.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSecondRotaryLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSecondRotaryLimits.Size = New System.Drawing.Size(196, 64)
		Me.fraSecondRotaryLimits.TabIndex = 25
		Me.fraSecondRotaryLimits.TabStop = False
		Me.fraSecondRotaryLimits.Text = "Second Axis Rotation Limits"
		Me.txtSecondMax.AcceptsReturn = True
		Me.txtSecondMax.BackColor = System.Drawing.SystemColors.Window
		Me.txtSecondMax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSecondMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSecondMax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSecondMax.Location = New System.Drawing.Point(44, 37)
		Me.txtSecondMax.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtSecondMax.MaxLength = 0
		Me.txtSecondMax.Name = "txtSecondMax"
		Me.txtSecondMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSecondMax.Size = New System.Drawing.Size(89, 20)
		Me.txtSecondMax.TabIndex = 27
		Me.txtSecondMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtSecondMin.AcceptsReturn = True
		Me.txtSecondMin.BackColor = System.Drawing.SystemColors.Window
		Me.txtSecondMin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSecondMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSecondMin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSecondMin.Location = New System.Drawing.Point(44, 15)
		Me.txtSecondMin.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtSecondMin.MaxLength = 0
		Me.txtSecondMin.Name = "txtSecondMin"
		Me.txtSecondMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSecondMin.Size = New System.Drawing.Size(89, 20)
		Me.txtSecondMin.TabIndex = 26
		Me.txtSecondMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblSecondMax.BackColor = System.Drawing.SystemColors.Control
		Me.lblSecondMax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSecondMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSecondMax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSecondMax.Location = New System.Drawing.Point(9, 36)
		Me.lblSecondMax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSecondMax.Name = "lblSecondMax"
		Me.lblSecondMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSecondMax.Size = New System.Drawing.Size(27, 16)
		Me.lblSecondMax.TabIndex = 29
		Me.lblSecondMax.Text = "Max"
		Me.lblSecondMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblSecondMin.BackColor = System.Drawing.SystemColors.Control
		Me.lblSecondMin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSecondMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSecondMin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSecondMin.Location = New System.Drawing.Point(9, 15)
		Me.lblSecondMin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSecondMin.Name = "lblSecondMin"
		Me.lblSecondMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSecondMin.Size = New System.Drawing.Size(28, 18)
		Me.lblSecondMin.TabIndex = 28
		Me.lblSecondMin.Text = "Min"
		Me.lblSecondMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.fraFirstRotaryLimits.BackColor = System.Drawing.SystemColors.Control
		Me.fraFirstRotaryLimits.Controls.Add(txtFirstMax)
		Me.fraFirstRotaryLimits.Controls.Add(txtFirstMin)
		Me.fraFirstRotaryLimits.Controls.Add(lblFirstMax)
		Me.fraFirstRotaryLimits.Controls.Add(lblFirstMin)
		Me.fraFirstRotaryLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFirstRotaryLimits.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFirstRotaryLimits.Location = New System.Drawing.Point(18, 15)
		Me.fraFirstRotaryLimits.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraFirstRotaryLimits.Name = "fraFirstRotaryLimits"
		Me.fraFirstRotaryLimits.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFirstRotaryLimits.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFirstRotaryLimits.Size = New System.Drawing.Size(175, 64)
		Me.fraFirstRotaryLimits.TabIndex = 20
		Me.fraFirstRotaryLimits.TabStop = False
		Me.fraFirstRotaryLimits.Text = "First Axis Rotation Limits"
		Me.txtFirstMax.AcceptsReturn = True
		Me.txtFirstMax.BackColor = System.Drawing.SystemColors.Window
		Me.txtFirstMax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFirstMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFirstMax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFirstMax.Location = New System.Drawing.Point(44, 37)
		Me.txtFirstMax.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtFirstMax.MaxLength = 0
		Me.txtFirstMax.Name = "txtFirstMax"
		Me.txtFirstMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFirstMax.Size = New System.Drawing.Size(89, 20)
		Me.txtFirstMax.TabIndex = 22
		Me.txtFirstMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtFirstMin.AcceptsReturn = True
		Me.txtFirstMin.BackColor = System.Drawing.SystemColors.Window
		Me.txtFirstMin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFirstMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFirstMin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFirstMin.Location = New System.Drawing.Point(44, 15)
		Me.txtFirstMin.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtFirstMin.MaxLength = 0
		Me.txtFirstMin.Name = "txtFirstMin"
		Me.txtFirstMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFirstMin.Size = New System.Drawing.Size(89, 20)
		Me.txtFirstMin.TabIndex = 21
		Me.txtFirstMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblFirstMax.BackColor = System.Drawing.SystemColors.Control
		Me.lblFirstMax.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFirstMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFirstMax.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFirstMax.Location = New System.Drawing.Point(6, 37)
		Me.lblFirstMax.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblFirstMax.Name = "lblFirstMax"
		Me.lblFirstMax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFirstMax.Size = New System.Drawing.Size(27, 16)
		Me.lblFirstMax.TabIndex = 24
		Me.lblFirstMax.Text = "Max"
		Me.lblFirstMax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblFirstMin.BackColor = System.Drawing.SystemColors.Control
		Me.lblFirstMin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFirstMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFirstMin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFirstMin.Location = New System.Drawing.Point(6, 16)
		Me.lblFirstMin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblFirstMin.Name = "lblFirstMin"
		Me.lblFirstMin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFirstMin.Size = New System.Drawing.Size(34, 16)
		Me.lblFirstMin.TabIndex = 23
		Me.lblFirstMin.Text = "Min"
		Me.lblFirstMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.fraBasePoints.BackColor = System.Drawing.SystemColors.Control
		Me.fraBasePoints.Controls.Add(txtBasePointZ)
		Me.fraBasePoints.Controls.Add(txtBasePointY)
		Me.fraBasePoints.Controls.Add(txtBasePointX)
		Me.fraBasePoints.Controls.Add(lblBasePointZ)
		Me.fraBasePoints.Controls.Add(lblBasePointY)
		Me.fraBasePoints.Controls.Add(lblBasePointX)
		Me.fraBasePoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBasePoints.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBasePoints.Location = New System.Drawing.Point(31, 309)
		Me.fraBasePoints.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraBasePoints.Name = "fraBasePoints"
		Me.fraBasePoints.Padding = New System.Windows.Forms.Padding(0)
		Me.fraBasePoints.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBasePoints.Size = New System.Drawing.Size(499, 97)
		Me.fraBasePoints.TabIndex = 37
		Me.fraBasePoints.TabStop = False
		Me.fraBasePoints.Text = "Rotation Axis Base Points"
		Me.txtBasePointZ.AcceptsReturn = True
		Me.txtBasePointZ.BackColor = System.Drawing.SystemColors.Window
		Me.txtBasePointZ.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBasePointZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBasePointZ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBasePointZ.Location = New System.Drawing.Point(9, 58)
		Me.txtBasePointZ.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtBasePointZ.MaxLength = 0
		Me.txtBasePointZ.Name = "txtBasePointZ"
		Me.txtBasePointZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBasePointZ.Size = New System.Drawing.Size(86, 20)
		Me.txtBasePointZ.TabIndex = 16
		Me.txtBasePointZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtBasePointY.AcceptsReturn = True
		Me.txtBasePointY.BackColor = System.Drawing.SystemColors.Window
		Me.txtBasePointY.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBasePointY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBasePointY.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBasePointY.Location = New System.Drawing.Point(9, 37)
		Me.txtBasePointY.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtBasePointY.MaxLength = 0
		Me.txtBasePointY.Name = "txtBasePointY"
		Me.txtBasePointY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBasePointY.Size = New System.Drawing.Size(86, 20)
		Me.txtBasePointY.TabIndex = 13
		Me.txtBasePointY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.txtBasePointX.AcceptsReturn = True
		Me.txtBasePointX.BackColor = System.Drawing.SystemColors.Window
		Me.txtBasePointX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBasePointX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBasePointX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBasePointX.Location = New System.Drawing.Point(9, 15)
		Me.txtBasePointX.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtBasePointX.MaxLength = 0
		Me.txtBasePointX.Name = "txtBasePointX"
		Me.txtBasePointX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBasePointX.Size = New System.Drawing.Size(86, 20)
		Me.txtBasePointX.TabIndex = 12
		Me.txtBasePointX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblBasePointZ.BackColor = System.Drawing.SystemColors.Control
		Me.lblBasePointZ.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBasePointZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBasePointZ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBasePointZ.Location = New System.Drawing.Point(99, 61)
		Me.lblBasePointZ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblBasePointZ.Name = "lblBasePointZ"
		Me.lblBasePointZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBasePointZ.Size = New System.Drawing.Size(274, 16)
		Me.lblBasePointZ.TabIndex = 17
		Me.lblBasePointZ.Text = "Rotation Axis Base Point Z   (Millimeters Only)"
		Me.lblBasePointY.BackColor = System.Drawing.SystemColors.Control
		Me.lblBasePointY.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBasePointY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBasePointY.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBasePointY.Location = New System.Drawing.Point(99, 39)
		Me.lblBasePointY.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblBasePointY.Name = "lblBasePointY"
		Me.lblBasePointY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBasePointY.Size = New System.Drawing.Size(274, 16)
		Me.lblBasePointY.TabIndex = 15
		Me.lblBasePointY.Text = "Rotation Axis Base Point Y   (Millimeters Only)"
		Me.lblBasePointX.BackColor = System.Drawing.SystemColors.Control
		Me.lblBasePointX.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBasePointX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBasePointX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBasePointX.Location = New System.Drawing.Point(99, 18)
		Me.lblBasePointX.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblBasePointX.Name = "lblBasePointX"
		Me.lblBasePointX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBasePointX.Size = New System.Drawing.Size(274, 16)
		Me.lblBasePointX.TabIndex = 14
		Me.lblBasePointX.Text = "Rotation Axis Base Point X   (Millimeters Only)"
		Me.cboMachSim.BackColor = System.Drawing.SystemColors.Window
		Me.cboMachSim.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboMachSim.Enabled = False
		Me.cboMachSim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboMachSim.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMachSim.Location = New System.Drawing.Point(31, 544)
		Me.cboMachSim.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.cboMachSim.Name = "cboMachSim"
		Me.cboMachSim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboMachSim.Size = New System.Drawing.Size(500, 21)
		Me.cboMachSim.TabIndex = 35
		Me.fraCoord.BackColor = System.Drawing.SystemColors.Control
		Me.fraCoord.Controls.Add(_optCoord_2)
		Me.fraCoord.Controls.Add(_optCoord_1)
		Me.fraCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCoord.Location = New System.Drawing.Point(280, 32)
		Me.fraCoord.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraCoord.Name = "fraCoord"
		Me.fraCoord.Padding = New System.Windows.Forms.Padding(0)
		Me.fraCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCoord.Size = New System.Drawing.Size(249, 119)
		Me.fraCoord.TabIndex = 34
		Me.fraCoord.TabStop = False
		Me.fraCoord.Text = "Coordinate Type"
		Me._optCoord_2.BackColor = System.Drawing.SystemColors.Control
		Me._optCoord_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optCoord_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optCoord_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optCoord_2.Location = New System.Drawing.Point(9, 30)
		Me._optCoord_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optCoord_2.Name = "_optCoord_2"
		Me._optCoord_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optCoord_2.Size = New System.Drawing.Size(85, 16)
		Me._optCoord_2.TabIndex = 8
		Me._optCoord_2.TabStop = True
		Me._optCoord_2.Text = "Machine"
		Me._optCoord_2.UseVisualStyleBackColor = False
		Me._optCoord_1.BackColor = System.Drawing.SystemColors.Control
		Me._optCoord_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optCoord_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optCoord_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optCoord_1.Location = New System.Drawing.Point(9, 15)
		Me._optCoord_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optCoord_1.Name = "_optCoord_1"
		Me._optCoord_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optCoord_1.Size = New System.Drawing.Size(82, 16)
		Me._optCoord_1.TabIndex = 7
		Me._optCoord_1.TabStop = True
		Me._optCoord_1.Text = "Part"
		Me._optCoord_1.UseVisualStyleBackColor = False
		Me.frm5AxisType.BackColor = System.Drawing.SystemColors.Control
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_6)
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_5)
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_4)
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_3)
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_2)
		Me.frm5AxisType.Controls.Add(_optFiveAxisType_1)
		Me.frm5AxisType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frm5AxisType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frm5AxisType.Location = New System.Drawing.Point(31, 33)
		Me.frm5AxisType.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.frm5AxisType.Name = "frm5AxisType"
		Me.frm5AxisType.Padding = New System.Windows.Forms.Padding(0)
		Me.frm5AxisType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frm5AxisType.Size = New System.Drawing.Size(237, 118)
		Me.frm5AxisType.TabIndex = 33
		Me.frm5AxisType.TabStop = False
		Me.frm5AxisType.Text = "5 Axis Type"
		Me._optFiveAxisType_6.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_6.Location = New System.Drawing.Point(9, 92)
		Me._optFiveAxisType_6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_6.Name = "_optFiveAxisType_6"
		Me._optFiveAxisType_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_6.Size = New System.Drawing.Size(158, 16)
		Me._optFiveAxisType_6.TabIndex = 31
		Me._optFiveAxisType_6.TabStop = True
		Me._optFiveAxisType_6.Text = "Head - Table No ToolComp"
		Me._optFiveAxisType_6.UseVisualStyleBackColor = False
		Me._optFiveAxisType_5.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_5.Location = New System.Drawing.Point(9, 76)
		Me._optFiveAxisType_5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_5.Name = "_optFiveAxisType_5"
		Me._optFiveAxisType_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_5.Size = New System.Drawing.Size(158, 16)
		Me._optFiveAxisType_5.TabIndex = 30
		Me._optFiveAxisType_5.TabStop = True
		Me._optFiveAxisType_5.Text = "Head - Head No ToolComp"
		Me._optFiveAxisType_5.UseVisualStyleBackColor = False
		Me._optFiveAxisType_4.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_4.Location = New System.Drawing.Point(9, 61)
		Me._optFiveAxisType_4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_4.Name = "_optFiveAxisType_4"
		Me._optFiveAxisType_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_4.Size = New System.Drawing.Size(92, 16)
		Me._optFiveAxisType_4.TabIndex = 18
		Me._optFiveAxisType_4.TabStop = True
		Me._optFiveAxisType_4.Text = "Table -Table-ToolComp"
		Me._optFiveAxisType_4.UseVisualStyleBackColor = False
		Me._optFiveAxisType_3.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_3.Location = New System.Drawing.Point(9, 46)
		Me._optFiveAxisType_3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_3.Name = "_optFiveAxisType_3"
		Me._optFiveAxisType_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_3.Size = New System.Drawing.Size(92, 16)
		Me._optFiveAxisType_3.TabIndex = 3
		Me._optFiveAxisType_3.TabStop = True
		Me._optFiveAxisType_3.Text = "Head - Table"
		Me._optFiveAxisType_3.UseVisualStyleBackColor = False
		Me._optFiveAxisType_2.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_2.Location = New System.Drawing.Point(9, 30)
		Me._optFiveAxisType_2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_2.Name = "_optFiveAxisType_2"
		Me._optFiveAxisType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_2.Size = New System.Drawing.Size(92, 16)
		Me._optFiveAxisType_2.TabIndex = 2
		Me._optFiveAxisType_2.TabStop = True
		Me._optFiveAxisType_2.Text = "Head - Head"
		Me._optFiveAxisType_2.UseVisualStyleBackColor = False
		Me._optFiveAxisType_1.BackColor = System.Drawing.SystemColors.Control
		Me._optFiveAxisType_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optFiveAxisType_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optFiveAxisType_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._optFiveAxisType_1.Location = New System.Drawing.Point(9, 15)
		Me._optFiveAxisType_1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me._optFiveAxisType_1.Name = "_optFiveAxisType_1"
		Me._optFiveAxisType_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optFiveAxisType_1.Size = New System.Drawing.Size(92, 16)
		Me._optFiveAxisType_1.TabIndex = 1
		Me._optFiveAxisType_1.TabStop = True
		Me._optFiveAxisType_1.Text = "Table - Table"
		Me._optFiveAxisType_1.UseVisualStyleBackColor = False
		Me.lblMachSim.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachSim.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachSim.Enabled = False
		Me.lblMachSim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachSim.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachSim.Location = New System.Drawing.Point(28, 526)
		Me.lblMachSim.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMachSim.Name = "lblMachSim"
		Me.lblMachSim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachSim.Size = New System.Drawing.Size(130, 16)
		Me.lblMachSim.TabIndex = 36
		Me.lblMachSim.Text = "Machine Simulator Selection:"
        Me.Turning.BackColor = System.Drawing.SystemColors.Control
        Me.Turning.Controls.Add(Me.lblTurningCode)
        Me.Turning.Controls.Add(Me.fraTurning)
        Me.Turning.Controls.Add(Me.txtTurningCode)
        Me.Turning.Controls.Add(Me.cmdTurningSelect)
        Me.Turning.Controls.Add(Me.cmdTurningUnselect)
        Me.Turning.Location = New System.Drawing.Point(4, 22)
        Me.Turning.Name = "Turning"
        Me.Turning.Size = New System.Drawing.Size(830, 748)
        Me.Turning.TabIndex = 3
        Me.Turning.Text = "Turning"
        '
        'lblTurningCode
        '
        Me.lblTurningCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblTurningCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurningCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTurningCode.Location = New System.Drawing.Point(8, 343)
        Me.lblTurningCode.Name = "lblTurningCode"
        Me.lblTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTurningCode.Size = New System.Drawing.Size(197, 16)
        Me.lblTurningCode.TabIndex = 402
        Me.lblTurningCode.Text = "Turning Operations Code:"
        '
        'fraTurning
        '
        Me.fraTurning.BackColor = System.Drawing.SystemColors.Control
        Me.fraTurning.Controls.Add(Me.fraTurnMisc)
        Me.fraTurning.Controls.Add(Me.fraRough)
        Me.fraTurning.Controls.Add(Me.fraProfile)
        Me.fraTurning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTurning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTurning.Location = New System.Drawing.Point(8, 14)
        Me.fraTurning.Name = "fraTurning"
        Me.fraTurning.Padding = New System.Windows.Forms.Padding(0)
        Me.fraTurning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTurning.Size = New System.Drawing.Size(669, 305)
        Me.fraTurning.TabIndex = 400
        Me.fraTurning.TabStop = False
        Me.fraTurning.Text = "Turning Operations"
        '
        'fraTurnMisc
        '
        Me.fraTurnMisc.BackColor = System.Drawing.SystemColors.Control
        Me.fraTurnMisc.Controls.Add(Me.chkMiscChuckPressure)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscTurretRotation)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscXGuageLength)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscZGuageLength)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscWorkSubCoord)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscWorkCoord)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscPartsCatcher)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscToolOffset)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscDirectRPM)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscSpindleRange)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscCoolant)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscToolTipCenter)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscAbsInc)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscXToolChangePos)
        Me.fraTurnMisc.Controls.Add(Me.chkMiscZToolChangePos)
        Me.fraTurnMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTurnMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraTurnMisc.Location = New System.Drawing.Point(354, 19)
        Me.fraTurnMisc.Name = "fraTurnMisc"
        Me.fraTurnMisc.Padding = New System.Windows.Forms.Padding(0)
        Me.fraTurnMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraTurnMisc.Size = New System.Drawing.Size(160, 276)
        Me.fraTurnMisc.TabIndex = 426
        Me.fraTurnMisc.TabStop = False
        Me.fraTurnMisc.Text = "Miscellaneous"
        '
        'chkMiscChuckPressure
        '
        Me.chkMiscChuckPressure.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscChuckPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscChuckPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscChuckPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscChuckPressure.Location = New System.Drawing.Point(12, 119)
        Me.chkMiscChuckPressure.Name = "chkMiscChuckPressure"
        Me.chkMiscChuckPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscChuckPressure.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscChuckPressure.TabIndex = 100
        Me.chkMiscChuckPressure.Text = "Chuck Pressure"
        Me.chkMiscChuckPressure.UseVisualStyleBackColor = False
        '
        'chkMiscTurretRotation
        '
        Me.chkMiscTurretRotation.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscTurretRotation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscTurretRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscTurretRotation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscTurretRotation.Location = New System.Drawing.Point(12, 104)
        Me.chkMiscTurretRotation.Name = "chkMiscTurretRotation"
        Me.chkMiscTurretRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscTurretRotation.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscTurretRotation.TabIndex = 99
        Me.chkMiscTurretRotation.Text = "Turret Rotation"
        Me.chkMiscTurretRotation.UseVisualStyleBackColor = False
        '
        'chkMiscXGuageLength
        '
        Me.chkMiscXGuageLength.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscXGuageLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscXGuageLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscXGuageLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscXGuageLength.Location = New System.Drawing.Point(12, 223)
        Me.chkMiscXGuageLength.Name = "chkMiscXGuageLength"
        Me.chkMiscXGuageLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscXGuageLength.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscXGuageLength.TabIndex = 107
        Me.chkMiscXGuageLength.Text = "X Guage Length"
        Me.chkMiscXGuageLength.UseVisualStyleBackColor = False
        '
        'chkMiscZGuageLength
        '
        Me.chkMiscZGuageLength.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscZGuageLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscZGuageLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscZGuageLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscZGuageLength.Location = New System.Drawing.Point(12, 208)
        Me.chkMiscZGuageLength.Name = "chkMiscZGuageLength"
        Me.chkMiscZGuageLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscZGuageLength.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscZGuageLength.TabIndex = 106
        Me.chkMiscZGuageLength.Text = "Z Guage Length"
        Me.chkMiscZGuageLength.UseVisualStyleBackColor = False
        '
        'chkMiscWorkSubCoord
        '
        Me.chkMiscWorkSubCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscWorkSubCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscWorkSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscWorkSubCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscWorkSubCoord.Location = New System.Drawing.Point(12, 163)
        Me.chkMiscWorkSubCoord.Name = "chkMiscWorkSubCoord"
        Me.chkMiscWorkSubCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscWorkSubCoord.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscWorkSubCoord.TabIndex = 103
        Me.chkMiscWorkSubCoord.Text = "Sub Work Coordinate"
        Me.chkMiscWorkSubCoord.UseVisualStyleBackColor = False
        '
        'chkMiscWorkCoord
        '
        Me.chkMiscWorkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscWorkCoord.Location = New System.Drawing.Point(12, 149)
        Me.chkMiscWorkCoord.Name = "chkMiscWorkCoord"
        Me.chkMiscWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscWorkCoord.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscWorkCoord.TabIndex = 102
        Me.chkMiscWorkCoord.Text = "Work Coordinate"
        Me.chkMiscWorkCoord.UseVisualStyleBackColor = False
        '
        'chkMiscPartsCatcher
        '
        Me.chkMiscPartsCatcher.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscPartsCatcher.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscPartsCatcher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscPartsCatcher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscPartsCatcher.Location = New System.Drawing.Point(12, 134)
        Me.chkMiscPartsCatcher.Name = "chkMiscPartsCatcher"
        Me.chkMiscPartsCatcher.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscPartsCatcher.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscPartsCatcher.TabIndex = 101
        Me.chkMiscPartsCatcher.Text = "Parts Catcher"
        Me.chkMiscPartsCatcher.UseVisualStyleBackColor = False
        '
        'chkMiscToolOffset
        '
        Me.chkMiscToolOffset.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscToolOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscToolOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscToolOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscToolOffset.Location = New System.Drawing.Point(12, 89)
        Me.chkMiscToolOffset.Name = "chkMiscToolOffset"
        Me.chkMiscToolOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscToolOffset.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscToolOffset.TabIndex = 98
        Me.chkMiscToolOffset.Text = "Tool Offset"
        Me.chkMiscToolOffset.UseVisualStyleBackColor = False
        '
        'chkMiscDirectRPM
        '
        Me.chkMiscDirectRPM.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscDirectRPM.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscDirectRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscDirectRPM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscDirectRPM.Location = New System.Drawing.Point(12, 74)
        Me.chkMiscDirectRPM.Name = "chkMiscDirectRPM"
        Me.chkMiscDirectRPM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscDirectRPM.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscDirectRPM.TabIndex = 97
        Me.chkMiscDirectRPM.Text = "Direct RPM"
        Me.chkMiscDirectRPM.UseVisualStyleBackColor = False
        '
        'chkMiscSpindleRange
        '
        Me.chkMiscSpindleRange.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscSpindleRange.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscSpindleRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscSpindleRange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscSpindleRange.Location = New System.Drawing.Point(12, 59)
        Me.chkMiscSpindleRange.Name = "chkMiscSpindleRange"
        Me.chkMiscSpindleRange.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscSpindleRange.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscSpindleRange.TabIndex = 96
        Me.chkMiscSpindleRange.Text = "Spindle Range"
        Me.chkMiscSpindleRange.UseVisualStyleBackColor = False
        '
        'chkMiscCoolant
        '
        Me.chkMiscCoolant.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscCoolant.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscCoolant.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscCoolant.Location = New System.Drawing.Point(12, 45)
        Me.chkMiscCoolant.Name = "chkMiscCoolant"
        Me.chkMiscCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscCoolant.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscCoolant.TabIndex = 95
        Me.chkMiscCoolant.Text = "Coolant"
        Me.chkMiscCoolant.UseVisualStyleBackColor = False
        '
        'chkMiscToolTipCenter
        '
        Me.chkMiscToolTipCenter.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscToolTipCenter.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscToolTipCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscToolTipCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscToolTipCenter.Location = New System.Drawing.Point(12, 15)
        Me.chkMiscToolTipCenter.Name = "chkMiscToolTipCenter"
        Me.chkMiscToolTipCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscToolTipCenter.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscToolTipCenter.TabIndex = 93
        Me.chkMiscToolTipCenter.Text = "Tool Tip or Center"
        Me.chkMiscToolTipCenter.UseVisualStyleBackColor = False
        '
        'chkMiscAbsInc
        '
        Me.chkMiscAbsInc.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscAbsInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscAbsInc.Location = New System.Drawing.Point(12, 30)
        Me.chkMiscAbsInc.Name = "chkMiscAbsInc"
        Me.chkMiscAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscAbsInc.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscAbsInc.TabIndex = 94
        Me.chkMiscAbsInc.Text = "Absolute or Incremental"
        Me.chkMiscAbsInc.UseVisualStyleBackColor = False
        '
        'chkMiscXToolChangePos
        '
        Me.chkMiscXToolChangePos.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscXToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscXToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscXToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscXToolChangePos.Location = New System.Drawing.Point(12, 193)
        Me.chkMiscXToolChangePos.Name = "chkMiscXToolChangePos"
        Me.chkMiscXToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscXToolChangePos.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscXToolChangePos.TabIndex = 105
        Me.chkMiscXToolChangePos.Text = "X Tool Change Pos."
        Me.chkMiscXToolChangePos.UseVisualStyleBackColor = False
        '
        'chkMiscZToolChangePos
        '
        Me.chkMiscZToolChangePos.BackColor = System.Drawing.SystemColors.Control
        Me.chkMiscZToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMiscZToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMiscZToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMiscZToolChangePos.Location = New System.Drawing.Point(12, 178)
        Me.chkMiscZToolChangePos.Name = "chkMiscZToolChangePos"
        Me.chkMiscZToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMiscZToolChangePos.Size = New System.Drawing.Size(143, 16)
        Me.chkMiscZToolChangePos.TabIndex = 104
        Me.chkMiscZToolChangePos.Text = "Z Tool Change Pos."
        Me.chkMiscZToolChangePos.UseVisualStyleBackColor = False
        '
        'fraRough
        '
        Me.fraRough.BackColor = System.Drawing.SystemColors.Control
        Me.fraRough.Controls.Add(Me.chkRoughChuckPressure)
        Me.fraRough.Controls.Add(Me.chkRoughTurretRotation)
        Me.fraRough.Controls.Add(Me.chkRoughXGuageLength)
        Me.fraRough.Controls.Add(Me.chkRoughZGuageLength)
        Me.fraRough.Controls.Add(Me.chkRoughWorkSubCoord)
        Me.fraRough.Controls.Add(Me.chkRoughWorkCoord)
        Me.fraRough.Controls.Add(Me.chkRoughPartsCatcher)
        Me.fraRough.Controls.Add(Me.chkRoughToolTipCenter)
        Me.fraRough.Controls.Add(Me.chkRoughToolOffset)
        Me.fraRough.Controls.Add(Me.chkRoughDirectRPM)
        Me.fraRough.Controls.Add(Me.chkRoughSpindleRange)
        Me.fraRough.Controls.Add(Me.chkRoughPathType)
        Me.fraRough.Controls.Add(Me.chkRoughZToolChangePos)
        Me.fraRough.Controls.Add(Me.chkRoughXToolChangePos)
        Me.fraRough.Controls.Add(Me.chkRoughAbsInc)
        Me.fraRough.Controls.Add(Me.chkRoughMachineComp)
        Me.fraRough.Controls.Add(Me.chkRoughCoolant)
        Me.fraRough.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRough.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraRough.Location = New System.Drawing.Point(183, 19)
        Me.fraRough.Name = "fraRough"
        Me.fraRough.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRough.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRough.Size = New System.Drawing.Size(160, 276)
        Me.fraRough.TabIndex = 239
        Me.fraRough.TabStop = False
        Me.fraRough.Text = "Roughing"
        '
        'chkRoughChuckPressure
        '
        Me.chkRoughChuckPressure.BackColor = System.Drawing.SystemColors.Control
        Me.chkRoughChuckPressure.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRoughChuckPressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRoughChuckPressure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRoughChuckPressure.Location = New System.Drawing.Point(12, 149)
        Me.chkRoughChuckPressure.Name = "chkRoughChuckPressure"
        Me.chkRoughChuckPressure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRoughChuckPressure.Size = New System.Drawing.Size(143, 16)
        Me.chkRoughChuckPressure.TabIndex = 85
        Me.chkRoughChuckPressure.Text = "Chuck Pressure"
        Me.chkRoughChuckPressure.UseVisualStyleBackColor = False
        '
        'chkRoughTurretRotation
        '
        Me.chkRoughTurretRotation.BackColor = System.Drawing.SystemColors.Control
        Me.chkRoughTurretRotation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRoughTurretRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRoughTurretRotation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRoughTurretRotation.Location = New System.Drawing.Point(12, 134)
        Me.chkRoughTurretRotation.Name = "chkRoughTurretRotation"
        Me.chkRoughTurretRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRoughTurretRotation.Size = New System.Drawing.Size(143, 16)
        Me.chkRoughTurretRotation.TabIndex = 84
        Me.chkRoughTurretRotation.Text = "Turret Rotation"
        Me.chkRoughTurretRotation.UseVisualStyleBackColor = False
        '
        'chkRoughXGuageLength
        '
        Me.chkRoughXGuageLength.BackColor = System.Drawing.SystemColors.Control
        Me.chkRoughXGuageLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRoughXGuageLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRoughXGuageLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRoughXGuageLength.Location = New System.Drawing.Point(12, 253)
        Me.chkRoughXGuageLength.Name = "chkRoughXGuageLength"
        Me.chkRoughXGuageLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRoughXGuageLength.Size = New System.Drawing.Size(143, 16)
        Me.chkRoughXGuageLength.TabIndex = 92
        Me.chkRoughXGuageLength.Text = "X Guage Length"
        Me.chkRoughXGuageLength.UseVisualStyleBackColor = False
        '
        'chkRoughZGuageLength
        '
        Me.chkRoughZGuageLength.BackColor = System.Drawing.SystemColors.Control
        Me.chkRoughZGuageLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRoughZGuageLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRoughZGuageLength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRoughZGuageLength.Location = New System.Drawing.Point(12, 238)
        Me.chkRoughZGuageLength.Name = "chkRoughZGuageLength"
        Me.chkRoughZGuageLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRoughZGuageLength.Size = New System.Drawing.Size(143, 16)
        Me.chkRoughZGuageLength.TabIndex = 91
        Me.chkRoughZGuageLength.Text = "Z Guage Length"
        Me.chkRoughZGuageLength.UseVisualStyleBackColor = False
        '
        'chkRoughWorkSubCoord
        '
        Me.chkRoughWorkSubCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkRoughWorkSubCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRoughWorkSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRoughWorkSubCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRoughWorkSubCoord.Location = New System.Drawing.Point(12, 193)
        Me.chkRoughWorkSubCoord.Name = "chkRoughWorkSubCoord"
        Me.chkRoughWorkSubCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRoughWorkSubCoord.Size = New System.Drawing.Size(143, 16)
        Me.chkRoughWorkSubCoord.TabIndex = 88
        Me.chkRoughWorkSubCoord.Text = "Sub Work Coordinate"
        Me.chkRoughWorkSubCoord.UseVisualStyleBackColor = False
        '
        'chkRoughWorkCoord
        '
        Me.chkRoughWorkCoord.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region 
End Class
