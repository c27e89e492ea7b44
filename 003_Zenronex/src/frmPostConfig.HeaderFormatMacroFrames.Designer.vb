Option Strict Off
Option Explicit On
Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me.txtRotation.Location = New System.Drawing.Point(116, 234)
		Me.txtRotation.Margin = New System.Windows.Forms.Padding(2)
		Me.txtRotation.MaxLength = 0
		Me.txtRotation.Name = "txtRotation"
		Me.txtRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRotation.Size = New System.Drawing.Size(44, 20)
		Me.txtRotation.TabIndex = 38
		Me.lblTiltTrailing.BackColor = System.Drawing.SystemColors.Control
		Me.lblTiltTrailing.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTiltTrailing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTiltTrailing.Location = New System.Drawing.Point(229, 256)
		Me.lblTiltTrailing.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblTiltTrailing.Name = "lblTiltTrailing"
		Me.lblTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTiltTrailing.Size = New System.Drawing.Size(82, 15)
		Me.lblTiltTrailing.TabIndex = 490
		Me.lblTiltTrailing.Text = "Trailing Label"
		Me.lblRotateTrailing.BackColor = System.Drawing.SystemColors.Control
		Me.lblRotateTrailing.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRotateTrailing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRotateTrailing.Location = New System.Drawing.Point(229, 236)
		Me.lblRotateTrailing.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblRotateTrailing.Name = "lblRotateTrailing"
		Me.lblRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRotateTrailing.Size = New System.Drawing.Size(82, 15)
		Me.lblRotateTrailing.TabIndex = 489
		Me.lblRotateTrailing.Text = "Trailing Label"
		Me.lblTilt.BackColor = System.Drawing.SystemColors.Control
		Me.lblTilt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTilt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTilt.Location = New System.Drawing.Point(10, 256)
		Me.lblTilt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblTilt.Name = "lblTilt"
		Me.lblTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTilt.Size = New System.Drawing.Size(101, 15)
		Me.lblTilt.TabIndex = 469
		Me.lblTilt.Text = "Tilt Axis Label"
		Me.lblRotation.BackColor = System.Drawing.SystemColors.Control
		Me.lblRotation.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRotation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRotation.Location = New System.Drawing.Point(10, 236)
		Me.lblRotation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblRotation.Name = "lblRotation"
		Me.lblRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRotation.Size = New System.Drawing.Size(101, 15)
		Me.lblRotation.TabIndex = 468
		Me.lblRotation.Text = "Rotation Axis Label"
		Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
		Me.fraFormat.Controls.Add(fraMetric)
		Me.fraFormat.Controls.Add(fraInteger)
		Me.fraFormat.Controls.Add(fraGlobal)
		Me.fraFormat.Controls.Add(fraNumber)
		Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFormat.Location = New System.Drawing.Point(9, 20)
		Me.fraFormat.Margin = New System.Windows.Forms.Padding(2)
		Me.fraFormat.Name = "fraFormat"
		Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFormat.Size = New System.Drawing.Size(432, 154)
		Me.fraFormat.TabIndex = 259
		Me.fraFormat.TabStop = False
		Me.fraFormat.Text = "Format"
		Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
		Me.fraMetric.Controls.Add(_cboMetric_1)
		Me.fraMetric.Controls.Add(lblShiftPlaces)
		Me.fraMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMetric.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMetric.Location = New System.Drawing.Point(139, 100)
		Me.fraMetric.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMetric.Name = "fraMetric"
		Me.fraMetric.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMetric.Size = New System.Drawing.Size(142, 47)
		Me.fraMetric.TabIndex = 266
		Me.fraMetric.TabStop = False
		Me.fraMetric.Text = "Metric Place Shift"
		Me._cboMetric_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboMetric_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboMetric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboMetric_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMetric.SetIndex(_cboMetric_1, CType(1, Short))
		Me._cboMetric_1.Location = New System.Drawing.Point(90, 15)
		Me._cboMetric_1.Margin = New System.Windows.Forms.Padding(2)
		Me._cboMetric_1.Name = "_cboMetric_1"
		Me._cboMetric_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboMetric_1.Size = New System.Drawing.Size(32, 21)
		Me._cboMetric_1.TabIndex = 13
		Me.lblShiftPlaces.BackColor = System.Drawing.SystemColors.Control
		Me.lblShiftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblShiftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblShiftPlaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblShiftPlaces.Location = New System.Drawing.Point(9, 18)
		Me.lblShiftPlaces.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblShiftPlaces.Name = "lblShiftPlaces"
		Me.lblShiftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblShiftPlaces.Size = New System.Drawing.Size(76, 15)
		Me.lblShiftPlaces.TabIndex = 496
		Me.lblShiftPlaces.Text = "Shift Places"
		Me.fraInteger.BackColor = System.Drawing.SystemColors.Control
		Me.fraInteger.Controls.Add(_chkIntFormat_2)
		Me.fraInteger.Controls.Add(_chkIntFormat_1)
		Me.fraInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraInteger.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInteger.Location = New System.Drawing.Point(9, 91)
		Me.fraInteger.Margin = New System.Windows.Forms.Padding(2)
		Me.fraInteger.Name = "fraInteger"
		Me.fraInteger.Padding = New System.Windows.Forms.Padding(0)
		Me.fraInteger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInteger.Size = New System.Drawing.Size(116, 57)
		Me.fraInteger.TabIndex = 265
		Me.fraInteger.TabStop = False
		Me.fraInteger.Text = "Integer Format"
		Me._chkIntFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(_chkIntFormat_2, CType(2, Short))
		Me._chkIntFormat_2.Location = New System.Drawing.Point(9, 31)
		Me._chkIntFormat_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkIntFormat_2.Name = "_chkIntFormat_2"
		Me._chkIntFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_2.Size = New System.Drawing.Size(73, 15)
		Me._chkIntFormat_2.TabIndex = 9
		Me._chkIntFormat_2.Text = "Trailing Zeros"
		Me._chkIntFormat_2.UseVisualStyleBackColor = False
		Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(_chkIntFormat_1, CType(1, Short))
		Me._chkIntFormat_1.Location = New System.Drawing.Point(9, 15)
		Me._chkIntFormat_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkIntFormat_1.Name = "_chkIntFormat_1"
		Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_1.Size = New System.Drawing.Size(73, 15)
		Me._chkIntFormat_1.TabIndex = 8
		Me._chkIntFormat_1.Text = "Leading Zeros"
		Me._chkIntFormat_1.UseVisualStyleBackColor = False
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.Add(_cboGlobal_3)
		Me.fraGlobal.Controls.Add(_cboGlobal_2)
		Me.fraGlobal.Controls.Add(_cboGlobal_1)
		Me.fraGlobal.Controls.Add(lblIntLeft)
		Me.fraGlobal.Controls.Add(lblRightDec)
		Me.fraGlobal.Controls.Add(lblLeftDec)
		Me.fraGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGlobal.Location = New System.Drawing.Point(139, 15)
		Me.fraGlobal.Margin = New System.Windows.Forms.Padding(2)
		Me.fraGlobal.Name = "fraGlobal"
		Me.fraGlobal.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGlobal.Size = New System.Drawing.Size(142, 73)
		Me.fraGlobal.TabIndex = 261
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "Global Places"
		Me._cboGlobal_3.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_3, CType(3, Short))
		Me._cboGlobal_3.Location = New System.Drawing.Point(90, 47)
		Me._cboGlobal_3.Margin = New System.Windows.Forms.Padding(2)
		Me._cboGlobal_3.Name = "_cboGlobal_3"
		Me._cboGlobal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_3.Size = New System.Drawing.Size(32, 21)
		Me._cboGlobal_3.TabIndex = 12
		Me._cboGlobal_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_2, CType(2, Short))
		Me._cboGlobal_2.Location = New System.Drawing.Point(90, 29)
		Me._cboGlobal_2.Margin = New System.Windows.Forms.Padding(2)
		Me._cboGlobal_2.Name = "_cboGlobal_2"
		Me._cboGlobal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_2.Size = New System.Drawing.Size(32, 21)
		Me._cboGlobal_2.TabIndex = 11
		Me._cboGlobal_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_1, CType(1, Short))
		Me._cboGlobal_1.Location = New System.Drawing.Point(90, 12)
		Me._cboGlobal_1.Margin = New System.Windows.Forms.Padding(2)
		Me._cboGlobal_1.Name = "_cboGlobal_1"
		Me._cboGlobal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_1.Size = New System.Drawing.Size(32, 21)
		Me._cboGlobal_1.TabIndex = 10
		Me.lblIntLeft.BackColor = System.Drawing.SystemColors.Control
		Me.lblIntLeft.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIntLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIntLeft.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIntLeft.Location = New System.Drawing.Point(12, 49)
		Me.lblIntLeft.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblIntLeft.Name = "lblIntLeft"
		Me.lblIntLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIntLeft.Size = New System.Drawing.Size(76, 15)
		Me.lblIntLeft.TabIndex = 264
		Me.lblIntLeft.Text = "Interger Left Places"
		Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRightDec.Location = New System.Drawing.Point(12, 32)
		Me.lblRightDec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblRightDec.Name = "lblRightDec"
		Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRightDec.Size = New System.Drawing.Size(76, 15)
		Me.lblRightDec.TabIndex = 263
		Me.lblRightDec.Text = "Right Places"
		Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeftDec.Location = New System.Drawing.Point(12, 15)
		Me.lblLeftDec.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblLeftDec.Name = "lblLeftDec"
		Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLeftDec.Size = New System.Drawing.Size(76, 15)
		Me.lblLeftDec.TabIndex = 262
		Me.lblLeftDec.Text = "Left Places"
		Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
		Me.fraNumber.Controls.Add(_chkNumFormat_1)
		Me.fraNumber.Controls.Add(_chkNumFormat_3)
		Me.fraNumber.Controls.Add(_chkNumFormat_2)
		Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraNumber.Location = New System.Drawing.Point(9, 15)
		Me.fraNumber.Margin = New System.Windows.Forms.Padding(2)
		Me.fraNumber.Name = "fraNumber"
		Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
		Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraNumber.Size = New System.Drawing.Size(116, 71)
		Me.fraNumber.TabIndex = 260
		Me.fraNumber.TabStop = False
		Me.fraNumber.Text = "Number Format"
		Me._chkNumFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_1, CType(1, Short))
		Me._chkNumFormat_1.Location = New System.Drawing.Point(9, 16)
		Me._chkNumFormat_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkNumFormat_1.Name = "_chkNumFormat_1"
		Me._chkNumFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_1.Size = New System.Drawing.Size(73, 15)
		Me._chkNumFormat_1.TabIndex = 5
		Me._chkNumFormat_1.Text = "Leading Zeros"
		Me._chkNumFormat_1.UseVisualStyleBackColor = False
		Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_3, CType(3, Short))
		Me._chkNumFormat_3.Location = New System.Drawing.Point(9, 47)
		Me._chkNumFormat_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkNumFormat_3.Name = "_chkNumFormat_3"
		Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_3.Size = New System.Drawing.Size(73, 15)
		Me._chkNumFormat_3.TabIndex = 7
		Me._chkNumFormat_3.Text = "Decimals"
		Me._chkNumFormat_3.UseVisualStyleBackColor = False
		Me._chkNumFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_2, CType(2, Short))
		Me._chkNumFormat_2.Location = New System.Drawing.Point(9, 31)
		Me._chkNumFormat_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkNumFormat_2.Name = "_chkNumFormat_2"
		Me._chkNumFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_2.Size = New System.Drawing.Size(73, 15)
		Me._chkNumFormat_2.TabIndex = 6
		Me._chkNumFormat_2.Text = "Trailing Zeros"
		Me._chkNumFormat_2.UseVisualStyleBackColor = False
		Me.fraMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraMisc.Controls.Add(chkAllowEulertndc)
		Me.fraMisc.Controls.Add(chkEulerAngles)
		Me.fraMisc.Controls.Add(chkCylindrical)
		Me.fraMisc.Controls.Add(chkProbe)
		Me.fraMisc.Controls.Add(chkGenericPost)
		Me.fraMisc.Controls.Add(chkMill3AxisOnly)
		Me.fraMisc.Controls.Add(chkNoSetFile)
		Me.fraMisc.Controls.Add(fra3AxisRapidPlaneType)
		Me.fraMisc.Controls.Add(chkWorldCoordinates)
		Me.fraMisc.Controls.Add(chkGunDrillingCannedCycles)
		Me.fraMisc.Controls.Add(chkLongCodeGunDrilling)
		Me.fraMisc.Controls.Add(chkLongCodeDrilling)
		Me.fraMisc.Controls.Add(chkLengthDiameterOffsets)
		Me.fraMisc.Controls.Add(txtMaxLine)
		Me.fraMisc.Controls.Add(chkSpaces)
		Me.fraMisc.Controls.Add(lblMaxLine)
		Me.fraMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMisc.Location = New System.Drawing.Point(466, 264)
		Me.fraMisc.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMisc.Name = "fraMisc"
		Me.fraMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMisc.Size = New System.Drawing.Size(431, 246)
		Me.fraMisc.TabIndex = 258
		Me.fraMisc.TabStop = False
		Me.fraMisc.Text = "Miscellaneous"
		Me.chkAllowEulertndc.AutoSize = True
		Me.chkAllowEulertndc.Location = New System.Drawing.Point(10, 206)
		Me.chkAllowEulertndc.Name = "chkAllowEulertndc"
		Me.chkAllowEulertndc.Size = New System.Drawing.Size(111, 17)
		Me.chkAllowEulertndc.TabIndex = 477
		Me.chkAllowEulertndc.Text = "Allow Euler TNDC"
		Me.chkAllowEulertndc.UseVisualStyleBackColor = True
		Me.chkEulerAngles.AutoSize = True
		Me.chkEulerAngles.Location = New System.Drawing.Point(10, 191)
		Me.chkEulerAngles.Name = "chkEulerAngles"
		Me.chkEulerAngles.Size = New System.Drawing.Size(113, 17)
		Me.chkEulerAngles.TabIndex = 476
		Me.chkEulerAngles.Text = "Allow Euler Angles"
		Me.chkEulerAngles.UseVisualStyleBackColor = True
		Me.chkCylindrical.AutoSize = True
		Me.chkCylindrical.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCylindrical.Location = New System.Drawing.Point(10, 176)
		Me.chkCylindrical.Margin = New System.Windows.Forms.Padding(2)
		Me.chkCylindrical.Name = "chkCylindrical"
		Me.chkCylindrical.Size = New System.Drawing.Size(247, 17)
		Me.chkCylindrical.TabIndex = 475
		Me.chkCylindrical.Text = "OD Wrapped Cylindrical Output - G107 - G07.1"
		Me.chkCylindrical.UseVisualStyleBackColor = True
		Me.chkProbe.AutoSize = True
		Me.chkProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProbe.Location = New System.Drawing.Point(10, 161)
		Me.chkProbe.Margin = New System.Windows.Forms.Padding(2)
		Me.chkProbe.Name = "chkProbe"
		Me.chkProbe.Size = New System.Drawing.Size(62, 17)
		Me.chkProbe.TabIndex = 474
		Me.chkProbe.Text = "Probing"
		Me.chkProbe.UseVisualStyleBackColor = True
		Me.chkGenericPost.AutoSize = True
		Me.chkGenericPost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGenericPost.Location = New System.Drawing.Point(10, 148)
		Me.chkGenericPost.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGenericPost.Name = "chkGenericPost"
		Me.chkGenericPost.Size = New System.Drawing.Size(124, 17)
		Me.chkGenericPost.TabIndex = 473
		Me.chkGenericPost.Text = "Eureka Generic Post"
		Me.chkGenericPost.UseVisualStyleBackColor = True
		Me.chkMill3AxisOnly.AutoSize = True
		Me.chkMill3AxisOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMill3AxisOnly.Location = New System.Drawing.Point(10, 134)
		Me.chkMill3AxisOnly.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMill3AxisOnly.Name = "chkMill3AxisOnly"
		Me.chkMill3AxisOnly.Size = New System.Drawing.Size(93, 17)
		Me.chkMill3AxisOnly.TabIndex = 472
		Me.chkMill3AxisOnly.Text = "Mill 3Axis Only"
		Me.chkMill3AxisOnly.UseVisualStyleBackColor = True
		Me.chkNoSetFile.AutoSize = True
		Me.chkNoSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNoSetFile.Location = New System.Drawing.Point(10, 119)
		Me.chkNoSetFile.Margin = New System.Windows.Forms.Padding(2)
		Me.chkNoSetFile.Name = "chkNoSetFile"
		Me.chkNoSetFile.Size = New System.Drawing.Size(145, 17)
		Me.chkNoSetFile.TabIndex = 471
		Me.chkNoSetFile.Text = "Not Using Posted .set file"
		Me.chkNoSetFile.UseVisualStyleBackColor = True
		Me.fra3AxisRapidPlaneType.Controls.Add(optTLPSafeZ)
		Me.fra3AxisRapidPlaneType.Controls.Add(optTLPStartZ)
		Me.fra3AxisRapidPlaneType.Controls.Add(optAsDefined)
		Me.fra3AxisRapidPlaneType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fra3AxisRapidPlaneType.Location = New System.Drawing.Point(254, 28)
		Me.fra3AxisRapidPlaneType.Margin = New System.Windows.Forms.Padding(2)
		Me.fra3AxisRapidPlaneType.Name = "fra3AxisRapidPlaneType"
		Me.fra3AxisRapidPlaneType.Padding = New System.Windows.Forms.Padding(2)
		Me.fra3AxisRapidPlaneType.Size = New System.Drawing.Size(155, 84)
		Me.fra3AxisRapidPlaneType.TabIndex = 470
		Me.fra3AxisRapidPlaneType.TabStop = False
		Me.fra3AxisRapidPlaneType.Text = "3 Axis Rapid Plane Type"
		Me.optTLPSafeZ.AutoSize = True
		Me.optTLPSafeZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTLPSafeZ.Location = New System.Drawing.Point(14, 50)
		Me.optTLPSafeZ.Margin = New System.Windows.Forms.Padding(2)
		Me.optTLPSafeZ.Name = "optTLPSafeZ"
		Me.optTLPSafeZ.Size = New System.Drawing.Size(80, 17)
		Me.optTLPSafeZ.TabIndex = 2
		Me.optTLPSafeZ.TabStop = True
		Me.optTLPSafeZ.Text = "TLP Safe Z"
		Me.optTLPSafeZ.UseVisualStyleBackColor = True
		Me.optTLPStartZ.AutoSize = True
		Me.optTLPStartZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTLPStartZ.Location = New System.Drawing.Point(14, 34)
		Me.optTLPStartZ.Margin = New System.Windows.Forms.Padding(2)
		Me.optTLPStartZ.Name = "optTLPStartZ"
		Me.optTLPStartZ.Size = New System.Drawing.Size(80, 17)
		Me.optTLPStartZ.TabIndex = 1
		Me.optTLPStartZ.TabStop = True
		Me.optTLPStartZ.Text = "TLP Start Z"
		Me.optTLPStartZ.UseVisualStyleBackColor = True
		Me.optAsDefined.AutoSize = True
		Me.optAsDefined.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optAsDefined.Location = New System.Drawing.Point(14, 18)
		Me.optAsDefined.Margin = New System.Windows.Forms.Padding(2)
		Me.optAsDefined.Name = "optAsDefined"
		Me.optAsDefined.Size = New System.Drawing.Size(77, 17)
		Me.optAsDefined.TabIndex = 0
		Me.optAsDefined.TabStop = True
		Me.optAsDefined.Text = "As Defined"
		Me.optAsDefined.UseVisualStyleBackColor = True
		Me.chkWorldCoordinates.AutoSize = True
		Me.chkWorldCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWorldCoordinates.Location = New System.Drawing.Point(10, 105)
		Me.chkWorldCoordinates.Margin = New System.Windows.Forms.Padding(2)
		Me.chkWorldCoordinates.Name = "chkWorldCoordinates"
		Me.chkWorldCoordinates.Size = New System.Drawing.Size(173, 17)
		Me.chkWorldCoordinates.TabIndex = 469
		Me.chkWorldCoordinates.Text = "Force World Coordinate Output"
		Me.chkWorldCoordinates.UseVisualStyleBackColor = True
		Me.chkGunDrillingCannedCycles.AutoSize = True
		Me.chkGunDrillingCannedCycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunDrillingCannedCycles.Location = New System.Drawing.Point(10, 90)
		Me.chkGunDrillingCannedCycles.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunDrillingCannedCycles.Name = "chkGunDrillingCannedCycles"
		Me.chkGunDrillingCannedCycles.Size = New System.Drawing.Size(182, 17)
		Me.chkGunDrillingCannedCycles.TabIndex = 468
		Me.chkGunDrillingCannedCycles.Text = "Allow Gun Drilling Canned Cycles"
		Me.chkGunDrillingCannedCycles.UseVisualStyleBackColor = True
		Me.chkLongCodeGunDrilling.AutoSize = True
		Me.chkLongCodeGunDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLongCodeGunDrilling.Location = New System.Drawing.Point(10, 76)
		Me.chkLongCodeGunDrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.chkLongCodeGunDrilling.Name = "chkLongCodeGunDrilling"
		Me.chkLongCodeGunDrilling.Size = New System.Drawing.Size(163, 17)
		Me.chkLongCodeGunDrilling.TabIndex = 467
		Me.chkLongCodeGunDrilling.Text = "Allow Long Code Gun Drilling"
		Me.chkLongCodeGunDrilling.UseVisualStyleBackColor = True
		Me.chkLongCodeDrilling.AutoSize = True
		Me.chkLongCodeDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLongCodeDrilling.Location = New System.Drawing.Point(10, 62)
		Me.chkLongCodeDrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.chkLongCodeDrilling.Name = "chkLongCodeDrilling"
		Me.chkLongCodeDrilling.Size = New System.Drawing.Size(174, 17)
		Me.chkLongCodeDrilling.TabIndex = 466
		Me.chkLongCodeDrilling.Text = "Allow Long Code Drilling Cycles"
		Me.chkLongCodeDrilling.UseVisualStyleBackColor = True
		Me.chkLengthDiameterOffsets.AutoSize = True
		Me.chkLengthDiameterOffsets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLengthDiameterOffsets.Location = New System.Drawing.Point(10, 47)
		Me.chkLengthDiameterOffsets.Margin = New System.Windows.Forms.Padding(2)
		Me.chkLengthDiameterOffsets.Name = "chkLengthDiameterOffsets"
		Me.chkLengthDiameterOffsets.Size = New System.Drawing.Size(228, 17)
		Me.chkLengthDiameterOffsets.TabIndex = 465
		Me.chkLengthDiameterOffsets.Text = "Output Length and Diam Offsets From Tool"
		Me.chkLengthDiameterOffsets.UseVisualStyleBackColor = True
		Me.txtMaxLine.AcceptsReturn = True
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(104, 13)
		Me.txtMaxLine.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxLine.Size = New System.Drawing.Size(38, 20)
		Me.txtMaxLine.TabIndex = 21
		Me.txtMaxLine.Text = "100"
		Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
		Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaces.Location = New System.Drawing.Point(10, 34)
		Me.chkSpaces.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSpaces.Name = "chkSpaces"
		Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaces.Size = New System.Drawing.Size(127, 15)
		Me.chkSpaces.TabIndex = 20
		Me.chkSpaces.Text = "Spaces Between Commands"
		Me.chkSpaces.UseVisualStyleBackColor = False
		Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxLine.Location = New System.Drawing.Point(8, 16)
		Me.lblMaxLine.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMaxLine.Name = "lblMaxLine"
		Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxLine.Size = New System.Drawing.Size(88, 12)
		Me.lblMaxLine.TabIndex = 464
		Me.lblMaxLine.Text = "Maximum Line Length"
		Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcs.Controls.Add(fraArcQuadrants)
		Me.fraArcs.Controls.Add(fraArcCenter)
		Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcs.Location = New System.Drawing.Point(466, 126)
		Me.fraArcs.Margin = New System.Windows.Forms.Padding(2)
		Me.fraArcs.Name = "fraArcs"
		Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcs.Size = New System.Drawing.Size(338, 126)
		Me.fraArcs.TabIndex = 255
		Me.fraArcs.TabStop = False
		Me.fraArcs.Text = "Arcs"
		Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcQuadrants.Controls.Add(_optQuad_5)
		Me.fraArcQuadrants.Controls.Add(_optQuad_4)
		Me.fraArcQuadrants.Controls.Add(_optQuad_3)
		Me.fraArcQuadrants.Controls.Add(_optQuad_2)
		Me.fraArcQuadrants.Controls.Add(_optQuad_1)
		Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcQuadrants.Location = New System.Drawing.Point(142, 15)
		Me.fraArcQuadrants.Margin = New System.Windows.Forms.Padding(2)
		Me.fraArcQuadrants.Name = "fraArcQuadrants"
		Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcQuadrants.Size = New System.Drawing.Size(182, 100)
		Me.fraArcQuadrants.TabIndex = 257
		Me.fraArcQuadrants.TabStop = False
		Me.fraArcQuadrants.Text = "Arc Quadrants"
		Me._optQuad_5.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_5, CType(5, Short))
		Me._optQuad_5.Location = New System.Drawing.Point(12, 76)
		Me._optQuad_5.Margin = New System.Windows.Forms.Padding(2)
		Me._optQuad_5.Name = "_optQuad_5"
		Me._optQuad_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_5.Size = New System.Drawing.Size(160, 15)
		Me._optQuad_5.TabIndex = 28
		Me._optQuad_5.TabStop = True
		Me._optQuad_5.Text = "Simulate with Linear Moves"
		Me._optQuad_5.UseVisualStyleBackColor = False
		Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_4, CType(4, Short))
		Me._optQuad_4.Location = New System.Drawing.Point(12, 60)
		Me._optQuad_4.Margin = New System.Windows.Forms.Padding(2)
		Me._optQuad_4.Name = "_optQuad_4"
		Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_4.Size = New System.Drawing.Size(160, 15)
		Me._optQuad_4.TabIndex = 27
		Me._optQuad_4.TabStop = True
		Me._optQuad_4.Text = "360 Degrees (Full)"
		Me._optQuad_4.UseVisualStyleBackColor = False
		Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_3, CType(3, Short))
		Me._optQuad_3.Location = New System.Drawing.Point(12, 46)
		Me._optQuad_3.Margin = New System.Windows.Forms.Padding(2)
		Me._optQuad_3.Name = "_optQuad_3"
		Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_3.Size = New System.Drawing.Size(160, 15)
		Me._optQuad_3.TabIndex = 26
		Me._optQuad_3.TabStop = True
		Me._optQuad_3.Text = "359 Degrees Max."
		Me._optQuad_3.UseVisualStyleBackColor = False
		Me._optQuad_2.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_2, CType(2, Short))
		Me._optQuad_2.Location = New System.Drawing.Point(12, 31)
		Me._optQuad_2.Margin = New System.Windows.Forms.Padding(2)
		Me._optQuad_2.Name = "_optQuad_2"
		Me._optQuad_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_2.Size = New System.Drawing.Size(160, 15)
		Me._optQuad_2.TabIndex = 25
		Me._optQuad_2.TabStop = True
		Me._optQuad_2.Text = "180 Degrees Max."
		Me._optQuad_2.UseVisualStyleBackColor = False
		Me._optQuad_1.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_1, CType(1, Short))
		Me._optQuad_1.Location = New System.Drawing.Point(12, 15)
		Me._optQuad_1.Margin = New System.Windows.Forms.Padding(2)
		Me._optQuad_1.Name = "_optQuad_1"
		Me._optQuad_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_1.Size = New System.Drawing.Size(160, 15)
		Me._optQuad_1.TabIndex = 24
		Me._optQuad_1.TabStop = True
		Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
		Me._optQuad_1.UseVisualStyleBackColor = False
		Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenter.Controls.Add(_optArc_2)
		Me.fraArcCenter.Controls.Add(_optArc_1)
		Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenter.Location = New System.Drawing.Point(9, 14)
		Me.fraArcCenter.Margin = New System.Windows.Forms.Padding(2)
		Me.fraArcCenter.Name = "fraArcCenter"
		Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenter.Size = New System.Drawing.Size(119, 80)
		Me.fraArcCenter.TabIndex = 256
		Me.fraArcCenter.TabStop = False
		Me.fraArcCenter.Text = "Arc Centers"
		Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(_optArc_2, CType(2, Short))
		Me._optArc_2.Location = New System.Drawing.Point(12, 31)
		Me._optArc_2.Margin = New System.Windows.Forms.Padding(2)
		Me._optArc_2.Name = "_optArc_2"
		Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_2.Size = New System.Drawing.Size(98, 15)
		Me._optArc_2.TabIndex = 23
		Me._optArc_2.TabStop = True
		Me._optArc_2.Text = "Radial - X,Y,R"
		Me._optArc_2.UseVisualStyleBackColor = False
		Me._optArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(_optArc_1, CType(1, Short))
		Me._optArc_1.Location = New System.Drawing.Point(12, 15)
		Me._optArc_1.Margin = New System.Windows.Forms.Padding(2)
		Me._optArc_1.Name = "_optArc_1"
		Me._optArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_1.Size = New System.Drawing.Size(98, 15)
		Me._optArc_1.TabIndex = 22
		Me._optArc_1.TabStop = True
		Me._optArc_1.Text = "Center - X,Y,I,J"
		Me._optArc_1.UseVisualStyleBackColor = False
		Me.fraMacros.BackColor = System.Drawing.SystemColors.Control
		Me.fraMacros.Controls.Add(fraMacroRotate)
		Me.fraMacros.Controls.Add(fraMacroCall)
		Me.fraMacros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMacros.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMacros.Location = New System.Drawing.Point(466, 20)
		Me.fraMacros.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMacros.Name = "fraMacros"
		Me.fraMacros.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMacros.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMacros.Size = New System.Drawing.Size(338, 95)
		Me.fraMacros.TabIndex = 252
		Me.fraMacros.TabStop = False
		Me.fraMacros.Text = "Macros"
		Me.fraMacroRotate.BackColor = System.Drawing.SystemColors.Control
		Me.fraMacroRotate.Controls.Add(_chkMacroRotate_1)
		Me.fraMacroRotate.Controls.Add(_chkMacroRotate_3)
		Me.fraMacroRotate.Controls.Add(_chkMacroRotate_2)
		Me.fraMacroRotate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMacroRotate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMacroRotate.Location = New System.Drawing.Point(142, 15)
		Me.fraMacroRotate.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMacroRotate.Name = "fraMacroRotate"
		Me.fraMacroRotate.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMacroRotate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMacroRotate.Size = New System.Drawing.Size(142, 67)
		Me.fraMacroRotate.TabIndex = 254
		Me.fraMacroRotate.TabStop = False
		Me.fraMacroRotate.Text = "Macro Rotate"
		Me._chkMacroRotate_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMacroRotate_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMacroRotate_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMacroRotate_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMacroRotate.SetIndex(_chkMacroRotate_1, CType(1, Short))
		Me._chkMacroRotate_1.Location = New System.Drawing.Point(9, 15)
		Me._chkMacroRotate_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMacroRotate_1.Name = "_chkMacroRotate_1"
		Me._chkMacroRotate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMacroRotate_1.Size = New System.Drawing.Size(118, 15)
		Me._chkMacroRotate_1.TabIndex = 16
		Me._chkMacroRotate_1.Text = "Rotate About X"
		Me._chkMacroRotate_1.UseVisualStyleBackColor = False
		Me._chkMacroRotate_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMacroRotate_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMacroRotate_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMacroRotate_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMacroRotate.SetIndex(_chkMacroRotate_3, CType(3, Short))
		Me._chkMacroRotate_3.Location = New System.Drawing.Point(9, 46)
		Me._chkMacroRotate_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMacroRotate_3.Name = "_chkMacroRotate_3"
		Me._chkMacroRotate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMacroRotate_3.Size = New System.Drawing.Size(118, 15)
		Me._chkMacroRotate_3.TabIndex = 18
		Me._chkMacroRotate_3.Text = "Rotate About Z"
		Me._chkMacroRotate_3.UseVisualStyleBackColor = False
		Me._chkMacroRotate_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMacroRotate_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMacroRotate_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMacroRotate_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMacroRotate.SetIndex(_chkMacroRotate_2, CType(2, Short))
		Me._chkMacroRotate_2.Location = New System.Drawing.Point(9, 31)
		Me._chkMacroRotate_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMacroRotate_2.Name = "_chkMacroRotate_2"
		Me._chkMacroRotate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMacroRotate_2.Size = New System.Drawing.Size(118, 15)
		Me._chkMacroRotate_2.TabIndex = 17
		Me._chkMacroRotate_2.Text = "Rotate About Y"
		Me._chkMacroRotate_2.UseVisualStyleBackColor = False
		Me.fraMacroCall.BackColor = System.Drawing.SystemColors.Control
		Me.fraMacroCall.Controls.Add(_optMacroCall_2)
		Me.fraMacroCall.Controls.Add(_optMacroCall_1)
		Me.fraMacroCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMacroCall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMacroCall.Location = New System.Drawing.Point(9, 15)
		Me.fraMacroCall.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMacroCall.Name = "fraMacroCall"
		Me.fraMacroCall.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMacroCall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMacroCall.Size = New System.Drawing.Size(119, 67)
		Me.fraMacroCall.TabIndex = 253
		Me.fraMacroCall.TabStop = False
		Me.fraMacroCall.Text = "Macro Calls"
		Me._optMacroCall_2.BackColor = System.Drawing.SystemColors.Control
		Me._optMacroCall_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMacroCall_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMacroCall_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMacroCall.SetIndex(_optMacroCall_2, CType(2, Short))
		Me._optMacroCall_2.Location = New System.Drawing.Point(9, 31)
		Me._optMacroCall_2.Margin = New System.Windows.Forms.Padding(2)
		Me._optMacroCall_2.Name = "_optMacroCall_2"
		Me._optMacroCall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMacroCall_2.Size = New System.Drawing.Size(70, 15)
		Me._optMacroCall_2.TabIndex = 15
		Me._optMacroCall_2.TabStop = True
		Me._optMacroCall_2.Text = "False"
		Me._optMacroCall_2.UseVisualStyleBackColor = False
		Me._optMacroCall_1.BackColor = System.Drawing.SystemColors.Control
		Me._optMacroCall_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMacroCall_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMacroCall_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMacroCall.SetIndex(_optMacroCall_1, CType(1, Short))
		Me._optMacroCall_1.Location = New System.Drawing.Point(9, 15)
		Me._optMacroCall_1.Margin = New System.Windows.Forms.Padding(2)
		Me._optMacroCall_1.Name = "_optMacroCall_1"
		Me._optMacroCall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMacroCall_1.Size = New System.Drawing.Size(70, 15)
		Me._optMacroCall_1.TabIndex = 14
		Me._optMacroCall_1.TabStop = True
		Me._optMacroCall_1.Text = "True"
		Me._optMacroCall_1.UseVisualStyleBackColor = False
		Me.txtHeaderCode.AcceptsReturn = True
		Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeaderCode.Location = New System.Drawing.Point(9, 547)
		Me.txtHeaderCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtHeaderCode.MaxLength = 0
		Me.txtHeaderCode.Multiline = True
		Me.txtHeaderCode.Name = "txtHeaderCode"
		Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtHeaderCode.Size = New System.Drawing.Size(780, 230)
		Me.txtHeaderCode.TabIndex = 251
		Me.txtHeaderCode.TabStop = False
		Me.txtHeaderCode.WordWrap = False
		Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeaderCode.Location = New System.Drawing.Point(12, 531)
		Me.lblHeaderCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblHeaderCode.Name = "lblHeaderCode"
		Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeaderCode.Size = New System.Drawing.Size(73, 12)
		Me.lblHeaderCode.TabIndex = 244
		Me.lblHeaderCode.Text = "Header  Code:"
		Me._SSTab1_TabPage2.Controls.Add(lblMiscCode)
		Me._SSTab1_TabPage2.Controls.Add(lblLibrary)
		Me._SSTab1_TabPage2.Controls.Add(txtMiscCode)
		Me._SSTab1_TabPage2.Controls.Add(fraPostMisc)
		Me._SSTab1_TabPage2.Controls.Add(fraMiscSeq)
		Me._SSTab1_TabPage2.Controls.Add(fraArcOutput)
		Me._SSTab1_TabPage2.Controls.Add(txtLibrary)
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage2.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "Misc."
		Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMiscCode.Location = New System.Drawing.Point(6, 439)
		Me.lblMiscCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMiscCode.Name = "lblMiscCode"
		Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMiscCode.Size = New System.Drawing.Size(422, 14)
		Me.lblMiscCode.TabIndex = 249
		Me.lblMiscCode.Text = "Miscellaneous Code:"
		Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
		Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLibrary.Location = New System.Drawing.Point(10, 406)
		Me.lblLibrary.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblLibrary.Name = "lblLibrary"
		Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLibrary.Size = New System.Drawing.Size(68, 15)
		Me.lblLibrary.TabIndex = 495
		Me.lblLibrary.Text = "Library File "
		Me.txtMiscCode.AcceptsReturn = True
		Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMiscCode.Location = New System.Drawing.Point(6, 459)
		Me.txtMiscCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMiscCode.MaxLength = 0
		Me.txtMiscCode.Multiline = True
		Me.txtMiscCode.Name = "txtMiscCode"
		Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMiscCode.Size = New System.Drawing.Size(641, 307)
		Me.txtMiscCode.TabIndex = 229
		Me.txtMiscCode.TabStop = False
		Me.txtMiscCode.WordWrap = False
		Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraPostMisc.Controls.Add(chkHAASG10L13)
		Me.fraPostMisc.Controls.Add(chkMillOperSetup)
		Me.fraPostMisc.Controls.Add(chkWorkSubCoordinates)
		Me.fraPostMisc.Controls.Add(chkWorkCoordinate)
		Me.fraPostMisc.Controls.Add(chkCoolantGunDrilling)
		Me.fraPostMisc.Controls.Add(chkRapidMovesDuring)
		Me.fraPostMisc.Controls.Add(fraFeedRate)
	End Sub
#End Region 
End Class
