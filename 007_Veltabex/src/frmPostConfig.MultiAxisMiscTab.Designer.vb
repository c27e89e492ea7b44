Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.optMulti.SetIndex(_optMulti_3, CType(3, Short))
        Me._optMulti_3.Location = New System.Drawing.Point(12, 48)
        Me._optMulti_3.Name = "_optMulti_3"
        Me._optMulti_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMulti_3.Size = New System.Drawing.Size(125, 16)
        Me._optMulti_3.TabIndex = 509
        Me._optMulti_3.TabStop = True
        Me._optMulti_3.Text = "Absolute output"
        Me._optMulti_3.UseVisualStyleBackColor = False
        Me._fraMultiType_2.BackColor = System.Drawing.SystemColors.Control
        Me._fraMultiType_2.Controls.Add(Me._optMulti_4)
        Me._fraMultiType_2.Controls.Add(Me._optMulti_5)
        Me._fraMultiType_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraMultiType_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMultiType.SetIndex(_fraMultiType_2, CType(2, Short))
        Me._fraMultiType_2.Location = New System.Drawing.Point(180, 141)
        Me._fraMultiType_2.Name = "_fraMultiType_2"
        Me._fraMultiType_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fraMultiType_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraMultiType_2.Size = New System.Drawing.Size(153, 75)
        Me._fraMultiType_2.TabIndex = 505
        Me._fraMultiType_2.TabStop = False
        Me._fraMultiType_2.Text = "Rotation Direction"
        Me._optMulti_4.BackColor = System.Drawing.SystemColors.Control
        Me._optMulti_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMulti_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMulti_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_4, CType(4, Short))
        Me._optMulti_4.Location = New System.Drawing.Point(12, 19)
        Me._optMulti_4.Name = "_optMulti_4"
        Me._optMulti_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMulti_4.Size = New System.Drawing.Size(129, 16)
        Me._optMulti_4.TabIndex = 507
        Me._optMulti_4.TabStop = True
        Me._optMulti_4.Text = "CW rotation positive"
        Me._optMulti_4.UseVisualStyleBackColor = False
        Me._optMulti_5.BackColor = System.Drawing.SystemColors.Control
        Me._optMulti_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMulti_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMulti_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti.SetIndex(_optMulti_5, CType(5, Short))
        Me._optMulti_5.Location = New System.Drawing.Point(12, 33)
        Me._optMulti_5.Name = "_optMulti_5"
        Me._optMulti_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMulti_5.Size = New System.Drawing.Size(133, 16)
        Me._optMulti_5.TabIndex = 506
        Me._optMulti_5.TabStop = True
        Me._optMulti_5.Text = "CCW rotation positive"
        Me._optMulti_5.UseVisualStyleBackColor = False
        Me.txtRotateTrailing.AcceptsReturn = True
        Me.txtRotateTrailing.BackColor = System.Drawing.SystemColors.Window
        Me.txtRotateTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRotateTrailing.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRotateTrailing.Location = New System.Drawing.Point(276, 241)
        Me.txtRotateTrailing.MaxLength = 0
        Me.txtRotateTrailing.Name = "txtRotateTrailing"
        Me.txtRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRotateTrailing.Size = New System.Drawing.Size(57, 20)
        Me.txtRotateTrailing.TabIndex = 40
        Me.txtTiltTrailing.AcceptsReturn = True
        Me.txtTiltTrailing.BackColor = System.Drawing.SystemColors.Window
        Me.txtTiltTrailing.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTiltTrailing.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTiltTrailing.Location = New System.Drawing.Point(276, 264)
        Me.txtTiltTrailing.MaxLength = 0
        Me.txtTiltTrailing.Name = "txtTiltTrailing"
        Me.txtTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTiltTrailing.Size = New System.Drawing.Size(57, 20)
        Me.txtTiltTrailing.TabIndex = 41
        Me.txtRotation.AcceptsReturn = True
        Me.txtRotation.BackColor = System.Drawing.SystemColors.Window
        Me.txtRotation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRotation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRotation.Location = New System.Drawing.Point(108, 241)
        Me.txtRotation.MaxLength = 0
        Me.txtRotation.Name = "txtRotation"
        Me.txtRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRotation.Size = New System.Drawing.Size(57, 20)
        Me.txtRotation.TabIndex = 38
        Me.txtTilt.AcceptsReturn = True
        Me.txtTilt.BackColor = System.Drawing.SystemColors.Window
        Me.txtTilt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTilt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTilt.Location = New System.Drawing.Point(108, 264)
        Me.txtTilt.MaxLength = 0
        Me.txtTilt.Name = "txtTilt"
        Me.txtTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTilt.Size = New System.Drawing.Size(57, 20)
        Me.txtTilt.TabIndex = 39
        Me.chkMulti.BackColor = System.Drawing.SystemColors.Control
        Me.chkMulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMulti.Location = New System.Drawing.Point(28, 26)
        Me.chkMulti.Name = "chkMulti"
        Me.chkMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMulti.Size = New System.Drawing.Size(77, 16)
        Me.chkMulti.TabIndex = 29
        Me.chkMulti.Text = "None"
        Me.chkMulti.UseVisualStyleBackColor = False
        Me.fra5Milling.BackColor = System.Drawing.SystemColors.Control
        Me.fra5Milling.Controls.Add(Me._opt5Axis_2)
        Me.fra5Milling.Controls.Add(Me._opt5Axis_1)
        Me.fra5Milling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra5Milling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra5Milling.Location = New System.Drawing.Point(12, 56)
        Me.fra5Milling.Name = "fra5Milling"
        Me.fra5Milling.Padding = New System.Windows.Forms.Padding(0)
        Me.fra5Milling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra5Milling.Size = New System.Drawing.Size(89, 64)
        Me.fra5Milling.TabIndex = 451
        Me.fra5Milling.TabStop = False
        Me.fra5Milling.Text = "5 Axis Milling"
        Me._opt5Axis_2.BackColor = System.Drawing.SystemColors.Control
        Me._opt5Axis_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._opt5Axis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._opt5Axis_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5Axis.SetIndex(_opt5Axis_2, CType(2, Short))
        Me._opt5Axis_2.Location = New System.Drawing.Point(16, 30)
        Me._opt5Axis_2.Name = "_opt5Axis_2"
        Me._opt5Axis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._opt5Axis_2.Size = New System.Drawing.Size(65, 16)
        Me._opt5Axis_2.TabIndex = 31
        Me._opt5Axis_2.TabStop = True
        Me._opt5Axis_2.Text = "True"
        Me._opt5Axis_2.UseVisualStyleBackColor = False
        Me._opt5Axis_1.BackColor = System.Drawing.SystemColors.Control
        Me._opt5Axis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._opt5Axis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._opt5Axis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5Axis.SetIndex(_opt5Axis_1, CType(1, Short))
        Me._opt5Axis_1.Location = New System.Drawing.Point(16, 15)
        Me._opt5Axis_1.Name = "_opt5Axis_1"
        Me._opt5Axis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._opt5Axis_1.Size = New System.Drawing.Size(65, 16)
        Me._opt5Axis_1.TabIndex = 30
        Me._opt5Axis_1.TabStop = True
        Me._opt5Axis_1.Text = "False"
        Me._opt5Axis_1.UseVisualStyleBackColor = False
        Me.cboMulti.BackColor = System.Drawing.SystemColors.Window
        Me.cboMulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMulti.Enabled = False
        Me.cboMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMulti.Location = New System.Drawing.Point(112, 22)
        Me.cboMulti.Name = "cboMulti"
        Me.cboMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMulti.Size = New System.Drawing.Size(221, 21)
        Me.cboMulti.TabIndex = 450
        Me.cboMulti.TabStop = False
        Me.fraXMilling.BackColor = System.Drawing.SystemColors.Control
        Me.fraXMilling.Controls.Add(Me._optXAxis_1)
        Me.fraXMilling.Controls.Add(Me._optXAxis_2)
        Me.fraXMilling.Controls.Add(Me._optXAxis_3)
        Me.fraXMilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraXMilling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraXMilling.Location = New System.Drawing.Point(112, 56)
        Me.fraXMilling.Name = "fraXMilling"
        Me.fraXMilling.Padding = New System.Windows.Forms.Padding(0)
        Me.fraXMilling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraXMilling.Size = New System.Drawing.Size(105, 64)
        Me.fraXMilling.TabIndex = 449
        Me.fraXMilling.TabStop = False
        Me.fraXMilling.Text = "4 Axis X Milling"
        Me._optXAxis_1.BackColor = System.Drawing.SystemColors.Control
        Me._optXAxis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXAxis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXAxis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXAxis.SetIndex(_optXAxis_1, CType(1, Short))
        Me._optXAxis_1.Location = New System.Drawing.Point(16, 15)
        Me._optXAxis_1.Name = "_optXAxis_1"
        Me._optXAxis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXAxis_1.Size = New System.Drawing.Size(85, 16)
        Me._optXAxis_1.TabIndex = 32
        Me._optXAxis_1.TabStop = True
        Me._optXAxis_1.Text = "False"
        Me._optXAxis_1.UseVisualStyleBackColor = False
        Me._optXAxis_2.BackColor = System.Drawing.SystemColors.Control
        Me._optXAxis_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXAxis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXAxis_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXAxis.SetIndex(_optXAxis_2, CType(2, Short))
        Me._optXAxis_2.Location = New System.Drawing.Point(16, 30)
        Me._optXAxis_2.Name = "_optXAxis_2"
        Me._optXAxis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXAxis_2.Size = New System.Drawing.Size(81, 16)
        Me._optXAxis_2.TabIndex = 33
        Me._optXAxis_2.TabStop = True
        Me._optXAxis_2.Text = "True"
        Me._optXAxis_2.UseVisualStyleBackColor = False
        Me._optXAxis_3.BackColor = System.Drawing.SystemColors.Control
        Me._optXAxis_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXAxis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXAxis_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXAxis.SetIndex(_optXAxis_3, CType(3, Short))
        Me._optXAxis_3.Location = New System.Drawing.Point(16, 45)
        Me._optXAxis_3.Name = "_optXAxis_3"
        Me._optXAxis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXAxis_3.Size = New System.Drawing.Size(81, 16)
        Me._optXAxis_3.TabIndex = 34
        Me._optXAxis_3.TabStop = True
        Me._optXAxis_3.Text = "Center"
        Me._optXAxis_3.UseVisualStyleBackColor = False
        Me.fraYMilling.BackColor = System.Drawing.SystemColors.Control
        Me.fraYMilling.Controls.Add(Me._optYAxis_1)
        Me.fraYMilling.Controls.Add(Me._optYAxis_2)
        Me.fraYMilling.Controls.Add(Me._optYAxis_3)
        Me.fraYMilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraYMilling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraYMilling.Location = New System.Drawing.Point(228, 56)
        Me.fraYMilling.Name = "fraYMilling"
        Me.fraYMilling.Padding = New System.Windows.Forms.Padding(0)
        Me.fraYMilling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraYMilling.Size = New System.Drawing.Size(105, 64)
        Me.fraYMilling.TabIndex = 448
        Me.fraYMilling.TabStop = False
        Me.fraYMilling.Text = "4 Axis Y Milling"
        Me._optYAxis_1.BackColor = System.Drawing.SystemColors.Control
        Me._optYAxis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optYAxis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optYAxis_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optYAxis.SetIndex(_optYAxis_1, CType(1, Short))
        Me._optYAxis_1.Location = New System.Drawing.Point(16, 15)
        Me._optYAxis_1.Name = "_optYAxis_1"
        Me._optYAxis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optYAxis_1.Size = New System.Drawing.Size(85, 16)
        Me._optYAxis_1.TabIndex = 35
        Me._optYAxis_1.TabStop = True
        Me._optYAxis_1.Text = "False"
        Me._optYAxis_1.UseVisualStyleBackColor = False
        Me._optYAxis_2.BackColor = System.Drawing.SystemColors.Control
        Me._optYAxis_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optYAxis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optYAxis_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optYAxis.SetIndex(_optYAxis_2, CType(2, Short))
        Me._optYAxis_2.Location = New System.Drawing.Point(16, 30)
        Me._optYAxis_2.Name = "_optYAxis_2"
        Me._optYAxis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optYAxis_2.Size = New System.Drawing.Size(81, 16)
        Me._optYAxis_2.TabIndex = 36
        Me._optYAxis_2.TabStop = True
        Me._optYAxis_2.Text = "True"
        Me._optYAxis_2.UseVisualStyleBackColor = False
        Me._optYAxis_3.BackColor = System.Drawing.SystemColors.Control
        Me._optYAxis_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optYAxis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optYAxis_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optYAxis.SetIndex(_optYAxis_3, CType(3, Short))
        Me._optYAxis_3.Location = New System.Drawing.Point(16, 45)
        Me._optYAxis_3.Name = "_optYAxis_3"
        Me._optYAxis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optYAxis_3.Size = New System.Drawing.Size(81, 16)
        Me._optYAxis_3.TabIndex = 37
        Me._optYAxis_3.TabStop = True
        Me._optYAxis_3.Text = "Center"
        Me._optYAxis_3.UseVisualStyleBackColor = False
        Me.lblRotateTrailing.BackColor = System.Drawing.SystemColors.Control
        Me.lblRotateTrailing.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRotateTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRotateTrailing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRotateTrailing.Location = New System.Drawing.Point(188, 245)
        Me.lblRotateTrailing.Name = "lblRotateTrailing"
        Me.lblRotateTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRotateTrailing.Size = New System.Drawing.Size(85, 16)
        Me.lblRotateTrailing.TabIndex = 493
        Me.lblRotateTrailing.Text = "Trailing Label"
        Me.lblTiltTrailing.BackColor = System.Drawing.SystemColors.Control
        Me.lblTiltTrailing.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTiltTrailing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiltTrailing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTiltTrailing.Location = New System.Drawing.Point(188, 267)
        Me.lblTiltTrailing.Name = "lblTiltTrailing"
        Me.lblTiltTrailing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTiltTrailing.Size = New System.Drawing.Size(85, 16)
        Me.lblTiltTrailing.TabIndex = 492
        Me.lblTiltTrailing.Text = "Trailing Label"
        Me.lblRotation.BackColor = System.Drawing.SystemColors.Control
        Me.lblRotation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRotation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRotation.Location = New System.Drawing.Point(12, 245)
        Me.lblRotation.Name = "lblRotation"
        Me.lblRotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRotation.Size = New System.Drawing.Size(101, 16)
        Me.lblRotation.TabIndex = 491
        Me.lblRotation.Text = "Rotation Axis Label"
        Me.lblTilt.BackColor = System.Drawing.SystemColors.Control
        Me.lblTilt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTilt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTilt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTilt.Location = New System.Drawing.Point(12, 267)
        Me.lblTilt.Name = "lblTilt"
        Me.lblTilt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTilt.Size = New System.Drawing.Size(93, 16)
        Me.lblTilt.TabIndex = 490
        Me.lblTilt.Text = "Tilt Axis Label"
        Me._SSTab1_TabPage2.Controls.Add(Me.txtLibrary)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraFeedRate)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraArcOutput)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraMiscSeq)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraPostMisc)
        Me._SSTab1_TabPage2.Controls.Add(Me.txtMiscCode)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblLibrary)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblMiscCode)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Misc."
        Me.txtLibrary.AcceptsReturn = True
        Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
        Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLibrary.Enabled = False
        Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLibrary.Location = New System.Drawing.Point(464, 428)
        Me.txtLibrary.MaxLength = 0
        Me.txtLibrary.Name = "txtLibrary"
        Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLibrary.Size = New System.Drawing.Size(221, 20)
        Me.txtLibrary.TabIndex = 494
        Me.fraFeedRate.BackColor = System.Drawing.SystemColors.Control
        Me.fraFeedRate.Controls.Add(Me.optIpr)
        Me.fraFeedRate.Controls.Add(Me.optIpm)
        Me.fraFeedRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFeedRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFeedRate.Location = New System.Drawing.Point(336, 354)
        Me.fraFeedRate.Name = "fraFeedRate"
        Me.fraFeedRate.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFeedRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFeedRate.Size = New System.Drawing.Size(349, 49)
        Me.fraFeedRate.TabIndex = 467
        Me.fraFeedRate.TabStop = False
        Me.fraFeedRate.Text = "Feedrate"
        Me.optIpr.BackColor = System.Drawing.SystemColors.Control
        Me.optIpr.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIpr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIpr.Location = New System.Drawing.Point(108, 30)
        Me.optIpr.Name = "optIpr"
        Me.optIpr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIpr.Size = New System.Drawing.Size(233, 16)
        Me.optIpr.TabIndex = 65
        Me.optIpr.TabStop = True
        Me.optIpr.Text = "Inches Per Revolution"
        Me.optIpr.UseVisualStyleBackColor = False
        Me.optIpm.BackColor = System.Drawing.SystemColors.Control
        Me.optIpm.Cursor = System.Windows.Forms.Cursors.Default
        Me.optIpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIpm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optIpm.Location = New System.Drawing.Point(108, 15)
        Me.optIpm.Name = "optIpm"
        Me.optIpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optIpm.Size = New System.Drawing.Size(233, 16)
        Me.optIpm.TabIndex = 64
        Me.optIpm.TabStop = True
        Me.optIpm.Text = "Inches Per Minute"
        Me.optIpm.UseVisualStyleBackColor = False
        Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcOutput.Controls.Add(Me.fraArcCenters)
        Me.fraArcOutput.Controls.Add(Me._fraArc_1)
        Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcOutput.Location = New System.Drawing.Point(336, 26)
        Me.fraArcOutput.Name = "fraArcOutput"
        Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcOutput.Size = New System.Drawing.Size(349, 209)
        Me.fraArcOutput.TabIndex = 262
        Me.fraArcOutput.TabStop = False
        Me.fraArcOutput.Text = "Arcs"
        Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_1)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_4)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_3)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_2)
        Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcCenters.Location = New System.Drawing.Point(12, 15)
        Me.fraArcCenters.Name = "fraArcCenters"
        Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcCenters.Size = New System.Drawing.Size(325, 109)
        Me.fraArcCenters.TabIndex = 265
        Me.fraArcCenters.TabStop = False
        Me.fraArcCenters.Text = "Arc Centers"
        Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(_optArcCenter_1, CType(1, Short))
        Me._optArcCenter_1.Location = New System.Drawing.Point(12, 15)
        Me._optArcCenter_1.Name = "_optArcCenter_1"
        Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_1.Size = New System.Drawing.Size(113, 16)
        Me._optArcCenter_1.TabIndex = 51
        Me._optArcCenter_1.TabStop = True
        Me._optArcCenter_1.Text = "Absolute Center"
        Me._optArcCenter_1.UseVisualStyleBackColor = False
        Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(_optArcCenter_4, CType(4, Short))
        Me._optArcCenter_4.Location = New System.Drawing.Point(12, 59)
        Me._optArcCenter_4.Name = "_optArcCenter_4"
        Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_4.Size = New System.Drawing.Size(257, 16)
        Me._optArcCenter_4.TabIndex = 54
        Me._optArcCenter_4.TabStop = True
        Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
        Me._optArcCenter_4.UseVisualStyleBackColor = False
        Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(_optArcCenter_3, CType(3, Short))
        Me._optArcCenter_3.Location = New System.Drawing.Point(12, 45)
        Me._optArcCenter_3.Name = "_optArcCenter_3"
        Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_3.Size = New System.Drawing.Size(281, 16)
        Me._optArcCenter_3.TabIndex = 53
        Me._optArcCenter_3.TabStop = True
        Me._optArcCenter_3.Text = "Absolute or Incremental Distance From Start to Center"
        Me._optArcCenter_3.UseVisualStyleBackColor = False
        Me._optArcCenter_2.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(_optArcCenter_2, CType(2, Short))
        Me._optArcCenter_2.Location = New System.Drawing.Point(12, 30)
        Me._optArcCenter_2.Name = "_optArcCenter_2"
        Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_2.Size = New System.Drawing.Size(257, 16)
        Me._optArcCenter_2.TabIndex = 52
        Me._optArcCenter_2.TabStop = True
        Me._optArcCenter_2.Text = "Incremental Distance From Start to Center"
        Me._optArcCenter_2.UseVisualStyleBackColor = False
        Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraArc_1.Controls.Add(Me.txtArcRound)
        Me._fraArc_1.Controls.Add(Me.chkSmallArc)
        Me._fraArc_1.Controls.Add(Me._lblArcRound_1)
        Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArc.SetIndex(_fraArc_1, CType(1, Short))
        Me._fraArc_1.Location = New System.Drawing.Point(12, 126)
        Me._fraArc_1.Name = "_fraArc_1"
        Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraArc_1.Size = New System.Drawing.Size(325, 71)
        Me._fraArc_1.TabIndex = 263
        Me._fraArc_1.TabStop = False
        Me._fraArc_1.Text = "Arc Reselution"
        Me.txtArcRound.AcceptsReturn = True
        Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
        Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtArcRound.Enabled = False
        Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArcRound.Location = New System.Drawing.Point(172, 37)
        Me.txtArcRound.MaxLength = 0
        Me.txtArcRound.Name = "txtArcRound"
        Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtArcRound.Size = New System.Drawing.Size(113, 20)
        Me.txtArcRound.TabIndex = 56
        Me.txtArcRound.Text = ".00005"
        Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
        Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSmallArc.Location = New System.Drawing.Point(12, 19)
        Me.chkSmallArc.Name = "chkSmallArc"
        Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSmallArc.Size = New System.Drawing.Size(165, 16)
        Me.chkSmallArc.TabIndex = 55
        Me.chkSmallArc.Text = "Small Arc Checking"
        Me.chkSmallArc.UseVisualStyleBackColor = False
        Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArcRound.SetIndex(_lblArcRound_1, CType(1, Short))
        Me._lblArcRound_1.Location = New System.Drawing.Point(60, 41)
        Me._lblArcRound_1.Name = "_lblArcRound_1"
        Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
        Me._lblArcRound_1.TabIndex = 264
        Me._lblArcRound_1.Text = "Arc Rounding Point"
        Me.fraMiscSeq.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_1)
        Me.fraMiscSeq.Controls.Add(Me.fraMiscSeqOut)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_3)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_2)
        Me.fraMiscSeq.Controls.Add(Me.lblMaxSeq)
        Me.fraMiscSeq.Controls.Add(Me.lblSeqInc)
        Me.fraMiscSeq.Controls.Add(Me._lblStartSeq_0)
        Me.fraMiscSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeq.Location = New System.Drawing.Point(12, 26)
        Me.fraMiscSeq.Name = "fraMiscSeq"
        Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeq.Size = New System.Drawing.Size(313, 209)
        Me.fraMiscSeq.TabIndex = 256
        Me.fraMiscSeq.TabStop = False
        Me.fraMiscSeq.Text = "Sequence"
        Me._txtSeq_1.AcceptsReturn = True
        Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(_txtSeq_1, CType(1, Short))
        Me._txtSeq_1.Location = New System.Drawing.Point(188, 134)
        Me._txtSeq_1.MaxLength = 0
        Me._txtSeq_1.Name = "_txtSeq_1"
        Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_1.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_1.TabIndex = 48
        Me._txtSeq_1.Text = "1"
        Me._txtSeq_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fraMiscSeqOut.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_6)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_5)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_4)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_3)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_2)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_1)
        Me.fraMiscSeqOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeqOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeqOut.Location = New System.Drawing.Point(12, 15)
        Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
        Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeqOut.Size = New System.Drawing.Size(289, 109)
        Me.fraMiscSeqOut.TabIndex = 257
        Me.fraMiscSeqOut.TabStop = False
        Me.fraMiscSeqOut.Text = "Sequence Output"
        Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_6, CType(6, Short))
        Me._optSeq_6.Location = New System.Drawing.Point(16, 89)
        Me._optSeq_6.Name = "_optSeq_6"
        Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_6.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_6.TabIndex = 47
        Me._optSeq_6.TabStop = True
        Me._optSeq_6.Text = "Tool Sequence by Operation"
        Me._optSeq_6.UseVisualStyleBackColor = False
        Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_5, CType(5, Short))
        Me._optSeq_5.Location = New System.Drawing.Point(16, 74)
        Me._optSeq_5.Name = "_optSeq_5"
        Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_5.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_5.TabIndex = 46
        Me._optSeq_5.TabStop = True
        Me._optSeq_5.Text = "Tool Sequence by Tool"
        Me._optSeq_5.UseVisualStyleBackColor = False
        Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_4, CType(4, Short))
        Me._optSeq_4.Location = New System.Drawing.Point(16, 59)
        Me._optSeq_4.Name = "_optSeq_4"
        Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_4.Size = New System.Drawing.Size(261, 16)
        Me._optSeq_4.TabIndex = 45
        Me._optSeq_4.TabStop = True
        Me._optSeq_4.Text = "No Seq. Numbers"
        Me._optSeq_4.UseVisualStyleBackColor = False
        Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_3, CType(3, Short))
        Me._optSeq_3.Location = New System.Drawing.Point(16, 45)
        Me._optSeq_3.Name = "_optSeq_3"
        Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_3.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_3.TabIndex = 44
        Me._optSeq_3.TabStop = True
        Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
        Me._optSeq_3.UseVisualStyleBackColor = False
        Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_2, CType(2, Short))
        Me._optSeq_2.Location = New System.Drawing.Point(16, 30)
        Me._optSeq_2.Name = "_optSeq_2"
        Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_2.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_2.TabIndex = 43
        Me._optSeq_2.TabStop = True
        Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
        Me._optSeq_2.UseVisualStyleBackColor = False
        Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(_optSeq_1, CType(1, Short))
        Me._optSeq_1.Location = New System.Drawing.Point(16, 15)
        Me._optSeq_1.Name = "_optSeq_1"
        Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_1.Size = New System.Drawing.Size(269, 16)
        Me._optSeq_1.TabIndex = 42
        Me._optSeq_1.TabStop = True
        Me._optSeq_1.Text = "Floating Seq. Numbers - N1, N2, etc."
        Me._optSeq_1.UseVisualStyleBackColor = False
        Me._txtSeq_3.AcceptsReturn = True
        Me._txtSeq_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(_txtSeq_3, CType(3, Short))
        Me._txtSeq_3.Location = New System.Drawing.Point(188, 178)
        Me._txtSeq_3.MaxLength = 0
        Me._txtSeq_3.Name = "_txtSeq_3"
        Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_3.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_3.TabIndex = 50
        Me._txtSeq_3.Text = "9999"
        Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtSeq_2.AcceptsReturn = True
        Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(_txtSeq_2, CType(2, Short))
        Me._txtSeq_2.Location = New System.Drawing.Point(188, 156)
        Me._txtSeq_2.MaxLength = 0
        Me._txtSeq_2.Name = "_txtSeq_2"
        Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_2.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_2.TabIndex = 49
        Me._txtSeq_2.Text = "1"
        Me._txtSeq_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblMaxSeq.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxSeq.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxSeq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxSeq.Location = New System.Drawing.Point(48, 178)
        Me.lblMaxSeq.Name = "lblMaxSeq"
        Me.lblMaxSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxSeq.Size = New System.Drawing.Size(137, 16)
        Me.lblMaxSeq.TabIndex = 261
        Me.lblMaxSeq.Text = "Maximum Seq. Number"
        Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeqInc.Location = New System.Drawing.Point(48, 156)
        Me.lblSeqInc.Name = "lblSeqInc"
        Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeqInc.Size = New System.Drawing.Size(137, 16)
        Me.lblSeqInc.TabIndex = 260
        Me.lblSeqInc.Text = "Seq. Increment"
        Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStartSeq.SetIndex(_lblStartSeq_0, CType(0, Short))
        Me._lblStartSeq_0.Location = New System.Drawing.Point(48, 134)
        Me._lblStartSeq_0.Name = "_lblStartSeq_0"
        Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblStartSeq_0.Size = New System.Drawing.Size(137, 16)
        Me._lblStartSeq_0.TabIndex = 259
        Me._lblStartSeq_0.Text = "Starting Seq. Number"
        Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
        Me.fraPostMisc.Controls.Add(Me.cboMillTools)
        Me.fraPostMisc.Controls.Add(Me.chkDebug)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_3)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_1)
        Me.fraPostMisc.Controls.Add(Me._chkMMisc_2)
        Me.fraPostMisc.Controls.Add(Me._txtMMisc_1)
        Me.fraPostMisc.Controls.Add(Me._txtMMisc_2)
        Me.fraPostMisc.Controls.Add(Me.lblMillTools)
        Me.fraPostMisc.Controls.Add(Me.lblToolPreload)
        Me.fraPostMisc.Controls.Add(Me.lblCompNumber)
        Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPostMisc.Location = New System.Drawing.Point(12, 241)
        Me.fraPostMisc.Name = "fraPostMisc"
        Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPostMisc.Size = New System.Drawing.Size(673, 94)
        Me.fraPostMisc.TabIndex = 253
        Me.fraPostMisc.TabStop = False
        Me.fraPostMisc.Text = "Misccellaneous"
        Me.cboMillTools.BackColor = System.Drawing.SystemColors.Window
        Me.cboMillTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMillTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMillTools.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMillTools.Location = New System.Drawing.Point(518, 67)
        Me.cboMillTools.Name = "cboMillTools"
        Me.cboMillTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMillTools.Size = New System.Drawing.Size(45, 21)
        Me.cboMillTools.TabIndex = 63
        Me.cboMillTools.Text = "32"
        Me.chkDebug.BackColor = System.Drawing.SystemColors.Control
        Me.chkDebug.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDebug.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDebug.Location = New System.Drawing.Point(32, 72)
        Me.chkDebug.Name = "chkDebug"
        Me.chkDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDebug.Size = New System.Drawing.Size(269, 20)
        Me.chkDebug.TabIndex = 60
        Me.chkDebug.Text = "Output Debug"
        Me.chkDebug.UseVisualStyleBackColor = False
        Me._chkMMisc_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(_chkMMisc_3, CType(3, Short))
        Me._chkMMisc_3.Location = New System.Drawing.Point(32, 56)
        Me._chkMMisc_3.Name = "_chkMMisc_3"
        Me._chkMMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_3.Size = New System.Drawing.Size(269, 16)
        Me._chkMMisc_3.TabIndex = 59
        Me._chkMMisc_3.Text = "Preload  Tool  at End of Tape"
        Me._chkMMisc_3.UseVisualStyleBackColor = False
        Me._chkMMisc_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(_chkMMisc_1, CType(1, Short))
        Me._chkMMisc_1.Location = New System.Drawing.Point(32, 19)
        Me._chkMMisc_1.Name = "_chkMMisc_1"
        Me._chkMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_1.Size = New System.Drawing.Size(277, 16)
        Me._chkMMisc_1.TabIndex = 57
        Me._chkMMisc_1.Text = "Using Work Coordinate in Macro Call"
        Me._chkMMisc_1.UseVisualStyleBackColor = False
        Me._chkMMisc_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkMMisc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMMisc.SetIndex(_chkMMisc_2, CType(2, Short))
        Me._chkMMisc_2.Location = New System.Drawing.Point(32, 37)
        Me._chkMMisc_2.Name = "_chkMMisc_2"
        Me._chkMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMMisc_2.Size = New System.Drawing.Size(277, 16)
        Me._chkMMisc_2.TabIndex = 58
        Me._chkMMisc_2.Text = "Hold Z Down Between operations with same tool"
        Me._chkMMisc_2.UseVisualStyleBackColor = False
        Me._txtMMisc_1.AcceptsReturn = True
        Me._txtMMisc_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMMisc_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMMisc_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMMisc.SetIndex(_txtMMisc_1, CType(1, Short))
        Me._txtMMisc_1.Location = New System.Drawing.Point(518, 15)
        Me._txtMMisc_1.MaxLength = 0
        Me._txtMMisc_1.Name = "_txtMMisc_1"
        Me._txtMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMMisc_1.Size = New System.Drawing.Size(113, 20)
        Me._txtMMisc_1.TabIndex = 61
        Me._txtMMisc_1.Text = "0"
        Me._txtMMisc_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._txtMMisc_2.AcceptsReturn = True
        Me._txtMMisc_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMMisc_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtMMisc_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMMisc.SetIndex(_txtMMisc_2, CType(2, Short))
        Me._txtMMisc_2.Location = New System.Drawing.Point(518, 41)
        Me._txtMMisc_2.MaxLength = 0
        Me._txtMMisc_2.Name = "_txtMMisc_2"
        Me._txtMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMMisc_2.Size = New System.Drawing.Size(113, 20)
        Me._txtMMisc_2.TabIndex = 62
        Me._txtMMisc_2.Text = "0"
        Me._txtMMisc_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblMillTools.BackColor = System.Drawing.SystemColors.Control
        Me.lblMillTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMillTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillTools.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMillTools.Location = New System.Drawing.Point(398, 71)
        Me.lblMillTools.Name = "lblMillTools"
        Me.lblMillTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMillTools.Size = New System.Drawing.Size(109, 12)
        Me.lblMillTools.TabIndex = 496
        Me.lblMillTools.Text = "Number of Tools"
        Me.lblToolPreload.BackColor = System.Drawing.SystemColors.Control
        Me.lblToolPreload.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToolPreload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToolPreload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToolPreload.Location = New System.Drawing.Point(324, 19)
        Me.lblToolPreload.Name = "lblToolPreload"
        Me.lblToolPreload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToolPreload.Size = New System.Drawing.Size(190, 16)
        Me.lblToolPreload.TabIndex = 255
        Me.lblToolPreload.Text = "What Tool to Preload at End of Tape"
        Me.lblCompNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblCompNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCompNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCompNumber.Location = New System.Drawing.Point(328, 45)
        Me.lblCompNumber.Name = "lblCompNumber"
        Me.lblCompNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCompNumber.Size = New System.Drawing.Size(177, 16)
        Me.lblCompNumber.TabIndex = 254
        Me.lblCompNumber.Text = "Define Compensation Number"
        Me.txtMiscCode.AcceptsReturn = True
        Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMiscCode.Location = New System.Drawing.Point(12, 358)
        Me.txtMiscCode.MaxLength = 0
        Me.txtMiscCode.Multiline = True
        Me.txtMiscCode.Name = "txtMiscCode"
        Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMiscCode.Size = New System.Drawing.Size(313, 94)
        Me.txtMiscCode.TabIndex = 251
        Me.txtMiscCode.TabStop = False
        Me.txtMiscCode.WordWrap = False
        Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
        Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLibrary.Location = New System.Drawing.Point(348, 428)
        Me.lblLibrary.Name = "lblLibrary"
        Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLibrary.Size = New System.Drawing.Size(93, 16)
        Me.lblLibrary.TabIndex = 495
        Me.lblLibrary.Text = "Library File "
        Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMiscCode.Location = New System.Drawing.Point(12, 342)
        Me.lblMiscCode.Name = "lblMiscCode"
        Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMiscCode.Size = New System.Drawing.Size(313, 12)
        Me.lblMiscCode.TabIndex = 271
    End Sub
#End Region 
End Class
