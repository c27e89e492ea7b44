Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._chkRough_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_7, CType(7, Short))
		Me._chkRough_7.Location = New System.Drawing.Point(12, 104)
		Me._chkRough_7.Name = "_chkRough_7"
		Me._chkRough_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_7.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_7.TabIndex = 80
		Me._chkRough_7.Text = "Direct RPM"
		Me._chkRough_7.UseVisualStyleBackColor = False
		Me._chkRough_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_6, CType(6, Short))
		Me._chkRough_6.Location = New System.Drawing.Point(12, 89)
		Me._chkRough_6.Name = "_chkRough_6"
		Me._chkRough_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_6.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_6.TabIndex = 79
		Me._chkRough_6.Text = "Spindle Range"
		Me._chkRough_6.UseVisualStyleBackColor = False
		Me._chkRough_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_3, CType(3, Short))
		Me._chkRough_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRough_3.Name = "_chkRough_3"
		Me._chkRough_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_3.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_3.TabIndex = 76
		Me._chkRough_3.Text = "Machine Path Type"
		Me._chkRough_3.UseVisualStyleBackColor = False
		Me._chkRough_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_14, CType(14, Short))
		Me._chkRough_14.Location = New System.Drawing.Point(12, 223)
		Me._chkRough_14.Name = "_chkRough_14"
		Me._chkRough_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_14.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_14.TabIndex = 88
		Me._chkRough_14.Text = "Z Tool Change Pos."
		Me._chkRough_14.UseVisualStyleBackColor = False
		Me._chkRough_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_15, CType(15, Short))
		Me._chkRough_15.Location = New System.Drawing.Point(12, 238)
		Me._chkRough_15.Name = "_chkRough_15"
		Me._chkRough_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_15.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_15.TabIndex = 89
		Me._chkRough_15.Text = "X Tool Change Pos."
		Me._chkRough_15.UseVisualStyleBackColor = False
		Me._chkRough_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_4, CType(4, Short))
		Me._chkRough_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRough_4.Name = "_chkRough_4"
		Me._chkRough_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_4.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_4.TabIndex = 77
		Me._chkRough_4.Text = "Absolute  or Incremental"
		Me._chkRough_4.UseVisualStyleBackColor = False
		Me._chkRough_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_2, CType(2, Short))
		Me._chkRough_2.Location = New System.Drawing.Point(12, 30)
		Me._chkRough_2.Name = "_chkRough_2"
		Me._chkRough_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_2.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_2.TabIndex = 75
		Me._chkRough_2.Text = "Machine Compensation"
		Me._chkRough_2.UseVisualStyleBackColor = False
		Me._chkRough_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_5, CType(5, Short))
		Me._chkRough_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRough_5.Name = "_chkRough_5"
		Me._chkRough_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_5.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_5.TabIndex = 78
		Me._chkRough_5.Text = "Coolant"
		Me._chkRough_5.UseVisualStyleBackColor = False
		Me.fraProfile.BackColor = System.Drawing.SystemColors.Control
		Me.fraProfile.Controls.Add(_chkProfile_17)
		Me.fraProfile.Controls.Add(_chkProfile_9)
		Me.fraProfile.Controls.Add(_chkProfile_8)
		Me.fraProfile.Controls.Add(_chkProfile_16)
		Me.fraProfile.Controls.Add(_chkProfile_15)
		Me.fraProfile.Controls.Add(_chkProfile_12)
		Me.fraProfile.Controls.Add(_chkProfile_11)
		Me.fraProfile.Controls.Add(_chkProfile_10)
		Me.fraProfile.Controls.Add(_chkProfile_1)
		Me.fraProfile.Controls.Add(_chkProfile_7)
		Me.fraProfile.Controls.Add(_chkProfile_6)
		Me.fraProfile.Controls.Add(_chkProfile_13)
		Me.fraProfile.Controls.Add(_chkProfile_14)
		Me.fraProfile.Controls.Add(_chkProfile_2)
		Me.fraProfile.Controls.Add(_chkProfile_3)
		Me.fraProfile.Controls.Add(_chkProfile_4)
		Me.fraProfile.Controls.Add(_chkProfile_5)
		Me.fraProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProfile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraProfile.Location = New System.Drawing.Point(12, 19)
		Me.fraProfile.Name = "fraProfile"
		Me.fraProfile.Padding = New System.Windows.Forms.Padding(0)
		Me.fraProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraProfile.Size = New System.Drawing.Size(160, 291)
		Me.fraProfile.TabIndex = 244
		Me.fraProfile.TabStop = False
		Me.fraProfile.Text = "Profiling"
		Me._chkProfile_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_17, CType(17, Short))
		Me._chkProfile_17.Location = New System.Drawing.Point(12, 163)
		Me._chkProfile_17.Name = "_chkProfile_17"
		Me._chkProfile_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_17.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_17.TabIndex = 67
		Me._chkProfile_17.Text = "Simultaneous"
		Me._chkProfile_17.UseVisualStyleBackColor = False
		Me._chkProfile_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_9, CType(9, Short))
		Me._chkProfile_9.Location = New System.Drawing.Point(12, 134)
		Me._chkProfile_9.Name = "_chkProfile_9"
		Me._chkProfile_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_9.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_9.TabIndex = 65
		Me._chkProfile_9.Text = "Chuck Pressure"
		Me._chkProfile_9.UseVisualStyleBackColor = False
		Me._chkProfile_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_8, CType(8, Short))
		Me._chkProfile_8.Location = New System.Drawing.Point(12, 119)
		Me._chkProfile_8.Name = "_chkProfile_8"
		Me._chkProfile_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_8.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_8.TabIndex = 64
		Me._chkProfile_8.Text = "Turret Rotation"
		Me._chkProfile_8.UseVisualStyleBackColor = False
		Me._chkProfile_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_16, CType(16, Short))
		Me._chkProfile_16.Location = New System.Drawing.Point(12, 253)
		Me._chkProfile_16.Name = "_chkProfile_16"
		Me._chkProfile_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_16.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_16.TabIndex = 73
		Me._chkProfile_16.Text = "X Guage Length"
		Me._chkProfile_16.UseVisualStyleBackColor = False
		Me._chkProfile_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_15, CType(15, Short))
		Me._chkProfile_15.Location = New System.Drawing.Point(12, 238)
		Me._chkProfile_15.Name = "_chkProfile_15"
		Me._chkProfile_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_15.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_15.TabIndex = 72
		Me._chkProfile_15.Text = "Z Guage Length"
		Me._chkProfile_15.UseVisualStyleBackColor = False
		Me._chkProfile_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_12, CType(12, Short))
		Me._chkProfile_12.Location = New System.Drawing.Point(12, 193)
		Me._chkProfile_12.Name = "_chkProfile_12"
		Me._chkProfile_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_12.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_12.TabIndex = 69
		Me._chkProfile_12.Text = "End Sync Number"
		Me._chkProfile_12.UseVisualStyleBackColor = False
		Me._chkProfile_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_11, CType(11, Short))
		Me._chkProfile_11.Location = New System.Drawing.Point(12, 178)
		Me._chkProfile_11.Name = "_chkProfile_11"
		Me._chkProfile_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_11.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_11.TabIndex = 68
		Me._chkProfile_11.Text = "Tool Sync Number"
		Me._chkProfile_11.UseVisualStyleBackColor = False
		Me._chkProfile_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_10, CType(10, Short))
		Me._chkProfile_10.Location = New System.Drawing.Point(12, 149)
		Me._chkProfile_10.Name = "_chkProfile_10"
		Me._chkProfile_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_10.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_10.TabIndex = 66
		Me._chkProfile_10.Text = "Parts Catcher"
		Me._chkProfile_10.UseVisualStyleBackColor = False
		Me._chkProfile_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_1, CType(1, Short))
		Me._chkProfile_1.Location = New System.Drawing.Point(12, 15)
		Me._chkProfile_1.Name = "_chkProfile_1"
		Me._chkProfile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_1.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_1.TabIndex = 57
		Me._chkProfile_1.Text = "Tool Tip or Center"
		Me._chkProfile_1.UseVisualStyleBackColor = False
		Me._chkProfile_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_7, CType(7, Short))
		Me._chkProfile_7.Location = New System.Drawing.Point(12, 104)
		Me._chkProfile_7.Name = "_chkProfile_7"
		Me._chkProfile_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_7.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_7.TabIndex = 63
		Me._chkProfile_7.Text = "Tool Offset"
		Me._chkProfile_7.UseVisualStyleBackColor = False
		Me._chkProfile_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_6, CType(6, Short))
		Me._chkProfile_6.Location = New System.Drawing.Point(12, 89)
		Me._chkProfile_6.Name = "_chkProfile_6"
		Me._chkProfile_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_6.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_6.TabIndex = 62
		Me._chkProfile_6.Text = "Direct RPM"
		Me._chkProfile_6.UseVisualStyleBackColor = False
		Me._chkProfile_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_13, CType(13, Short))
		Me._chkProfile_13.Location = New System.Drawing.Point(12, 208)
		Me._chkProfile_13.Name = "_chkProfile_13"
		Me._chkProfile_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_13.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_13.TabIndex = 70
		Me._chkProfile_13.Text = "Z Tool Change Pos."
		Me._chkProfile_13.UseVisualStyleBackColor = False
		Me._chkProfile_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_14, CType(14, Short))
		Me._chkProfile_14.Location = New System.Drawing.Point(12, 223)
		Me._chkProfile_14.Name = "_chkProfile_14"
		Me._chkProfile_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_14.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_14.TabIndex = 71
		Me._chkProfile_14.Text = "X Tool Change Pos."
		Me._chkProfile_14.UseVisualStyleBackColor = False
		Me._chkProfile_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_2, CType(2, Short))
		Me._chkProfile_2.Location = New System.Drawing.Point(12, 30)
		Me._chkProfile_2.Name = "_chkProfile_2"
		Me._chkProfile_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_2.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_2.TabIndex = 58
		Me._chkProfile_2.Text = "Machine Compensation"
		Me._chkProfile_2.UseVisualStyleBackColor = False
		Me._chkProfile_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_3, CType(3, Short))
		Me._chkProfile_3.Location = New System.Drawing.Point(12, 45)
		Me._chkProfile_3.Name = "_chkProfile_3"
		Me._chkProfile_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_3.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_3.TabIndex = 59
		Me._chkProfile_3.Text = "Absolute or Incremental"
		Me._chkProfile_3.UseVisualStyleBackColor = False
		Me._chkProfile_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_4, CType(4, Short))
		Me._chkProfile_4.Location = New System.Drawing.Point(12, 59)
		Me._chkProfile_4.Name = "_chkProfile_4"
		Me._chkProfile_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_4.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_4.TabIndex = 60
		Me._chkProfile_4.Text = "Coolant"
		Me._chkProfile_4.UseVisualStyleBackColor = False
		Me._chkProfile_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(_chkProfile_5, CType(5, Short))
		Me._chkProfile_5.Location = New System.Drawing.Point(12, 74)
		Me._chkProfile_5.Name = "_chkProfile_5"
		Me._chkProfile_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_5.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_5.TabIndex = 61
		Me._chkProfile_5.Text = "Spindle Range"
		Me._chkProfile_5.UseVisualStyleBackColor = False
		Me.lblTurningCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblTurningCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTurningCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTurningCode.Location = New System.Drawing.Point(12, 357)
		Me.lblTurningCode.Name = "lblTurningCode"
		Me.lblTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTurningCode.Size = New System.Drawing.Size(197, 16)
		Me.lblTurningCode.TabIndex = 248
		Me.lblTurningCode.Text = "Turning Operations Code:"
		Me._SSTab1_TabPage4.Controls.Add(fraSpecial)
		Me._SSTab1_TabPage4.Controls.Add(_cmdUnSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(_cmdSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(txtSpecialCode)
		Me._SSTab1_TabPage4.Controls.Add(lblSpecial)
		Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
		Me._SSTab1_TabPage4.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage4.TabIndex = 4
		Me._SSTab1_TabPage4.Text = "Special"
		Me.fraSpecial.BackColor = System.Drawing.SystemColors.Control
		Me.fraSpecial.Controls.Add(fraCutoff)
		Me.fraSpecial.Controls.Add(fraGroove)
		Me.fraSpecial.Controls.Add(fraDrill)
		Me.fraSpecial.Controls.Add(fraThread)
		Me.fraSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSpecial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSpecial.Location = New System.Drawing.Point(12, 26)
		Me.fraSpecial.Name = "fraSpecial"
		Me.fraSpecial.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSpecial.Size = New System.Drawing.Size(696, 305)
		Me.fraSpecial.TabIndex = 437
		Me.fraSpecial.TabStop = False
		Me.fraSpecial.Text = "Special Operation"
		Me.fraCutoff.BackColor = System.Drawing.SystemColors.Control
		Me.fraCutoff.Controls.Add(_chkCutoff_16)
		Me.fraCutoff.Controls.Add(_chkCutoff_8)
		Me.fraCutoff.Controls.Add(_chkCutoff_7)
		Me.fraCutoff.Controls.Add(_chkCutoff_15)
		Me.fraCutoff.Controls.Add(_chkCutoff_14)
		Me.fraCutoff.Controls.Add(_chkCutoff_11)
		Me.fraCutoff.Controls.Add(_chkCutoff_10)
		Me.fraCutoff.Controls.Add(_chkCutoff_9)
		Me.fraCutoff.Controls.Add(_chkCutoff_6)
		Me.fraCutoff.Controls.Add(_chkCutoff_5)
		Me.fraCutoff.Controls.Add(_chkCutoff_4)
		Me.fraCutoff.Controls.Add(_chkCutoff_3)
		Me.fraCutoff.Controls.Add(_chkCutoff_1)
		Me.fraCutoff.Controls.Add(_chkCutoff_2)
		Me.fraCutoff.Controls.Add(_chkCutoff_13)
		Me.fraCutoff.Controls.Add(_chkCutoff_12)
		Me.fraCutoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCutoff.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCutoff.Location = New System.Drawing.Point(525, 19)
		Me.fraCutoff.Name = "fraCutoff"
		Me.fraCutoff.Padding = New System.Windows.Forms.Padding(0)
		Me.fraCutoff.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCutoff.Size = New System.Drawing.Size(160, 276)
		Me.fraCutoff.TabIndex = 441
		Me.fraCutoff.TabStop = False
		Me.fraCutoff.Text = "Cutoff"
		Me._chkCutoff_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_16, CType(16, Short))
		Me._chkCutoff_16.Location = New System.Drawing.Point(12, 149)
		Me._chkCutoff_16.Name = "_chkCutoff_16"
		Me._chkCutoff_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_16.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_16.TabIndex = 166
		Me._chkCutoff_16.Text = "Simultaneous"
		Me._chkCutoff_16.UseVisualStyleBackColor = False
		Me._chkCutoff_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_8, CType(8, Short))
		Me._chkCutoff_8.Location = New System.Drawing.Point(12, 119)
		Me._chkCutoff_8.Name = "_chkCutoff_8"
		Me._chkCutoff_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_8.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_8.TabIndex = 164
		Me._chkCutoff_8.Text = "Chuck Pressure"
		Me._chkCutoff_8.UseVisualStyleBackColor = False
		Me._chkCutoff_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_7, CType(7, Short))
		Me._chkCutoff_7.Location = New System.Drawing.Point(12, 104)
		Me._chkCutoff_7.Name = "_chkCutoff_7"
		Me._chkCutoff_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_7.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_7.TabIndex = 163
		Me._chkCutoff_7.Text = "Turret Rotation"
		Me._chkCutoff_7.UseVisualStyleBackColor = False
		Me._chkCutoff_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_15, CType(15, Short))
		Me._chkCutoff_15.Location = New System.Drawing.Point(12, 238)
		Me._chkCutoff_15.Name = "_chkCutoff_15"
		Me._chkCutoff_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_15.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_15.TabIndex = 172
		Me._chkCutoff_15.Text = "X Guage Length"
		Me._chkCutoff_15.UseVisualStyleBackColor = False
		Me._chkCutoff_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_14, CType(14, Short))
		Me._chkCutoff_14.Location = New System.Drawing.Point(12, 223)
		Me._chkCutoff_14.Name = "_chkCutoff_14"
		Me._chkCutoff_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_14.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_14.TabIndex = 171
		Me._chkCutoff_14.Text = "Z Guage Length"
		Me._chkCutoff_14.UseVisualStyleBackColor = False
		Me._chkCutoff_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_11, CType(11, Short))
		Me._chkCutoff_11.Location = New System.Drawing.Point(12, 178)
		Me._chkCutoff_11.Name = "_chkCutoff_11"
		Me._chkCutoff_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_11.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_11.TabIndex = 168
		Me._chkCutoff_11.Text = "End Sync Number"
		Me._chkCutoff_11.UseVisualStyleBackColor = False
		Me._chkCutoff_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_10, CType(10, Short))
		Me._chkCutoff_10.Location = New System.Drawing.Point(12, 163)
		Me._chkCutoff_10.Name = "_chkCutoff_10"
		Me._chkCutoff_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_10.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_10.TabIndex = 167
		Me._chkCutoff_10.Text = "Tool Sync Number"
		Me._chkCutoff_10.UseVisualStyleBackColor = False
		Me._chkCutoff_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_9, CType(9, Short))
		Me._chkCutoff_9.Location = New System.Drawing.Point(12, 134)
		Me._chkCutoff_9.Name = "_chkCutoff_9"
		Me._chkCutoff_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_9.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_9.TabIndex = 165
		Me._chkCutoff_9.Text = "Parts Catcher"
		Me._chkCutoff_9.UseVisualStyleBackColor = False
		Me._chkCutoff_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_6, CType(6, Short))
		Me._chkCutoff_6.Location = New System.Drawing.Point(12, 89)
		Me._chkCutoff_6.Name = "_chkCutoff_6"
		Me._chkCutoff_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_6.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_6.TabIndex = 162
		Me._chkCutoff_6.Text = "Tool Offset"
		Me._chkCutoff_6.UseVisualStyleBackColor = False
		Me._chkCutoff_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_5, CType(5, Short))
		Me._chkCutoff_5.Location = New System.Drawing.Point(12, 74)
		Me._chkCutoff_5.Name = "_chkCutoff_5"
		Me._chkCutoff_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_5.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_5.TabIndex = 161
		Me._chkCutoff_5.Text = "Direct RPM"
		Me._chkCutoff_5.UseVisualStyleBackColor = False
		Me._chkCutoff_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_4, CType(4, Short))
		Me._chkCutoff_4.Location = New System.Drawing.Point(12, 59)
		Me._chkCutoff_4.Name = "_chkCutoff_4"
		Me._chkCutoff_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_4.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_4.TabIndex = 160
		Me._chkCutoff_4.Text = "Spindle Range"
		Me._chkCutoff_4.UseVisualStyleBackColor = False
		Me._chkCutoff_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_3, CType(3, Short))
		Me._chkCutoff_3.Location = New System.Drawing.Point(12, 45)
		Me._chkCutoff_3.Name = "_chkCutoff_3"
		Me._chkCutoff_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_3.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_3.TabIndex = 159
		Me._chkCutoff_3.Text = "Coolant"
		Me._chkCutoff_3.UseVisualStyleBackColor = False
		Me._chkCutoff_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_1, CType(1, Short))
		Me._chkCutoff_1.Location = New System.Drawing.Point(12, 15)
		Me._chkCutoff_1.Name = "_chkCutoff_1"
		Me._chkCutoff_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_1.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_1.TabIndex = 157
		Me._chkCutoff_1.Text = "Tool Tip or Center"
		Me._chkCutoff_1.UseVisualStyleBackColor = False
		Me._chkCutoff_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_2, CType(2, Short))
		Me._chkCutoff_2.Location = New System.Drawing.Point(12, 30)
		Me._chkCutoff_2.Name = "_chkCutoff_2"
		Me._chkCutoff_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_2.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_2.TabIndex = 158
		Me._chkCutoff_2.Text = "Absolute or Incremental"
		Me._chkCutoff_2.UseVisualStyleBackColor = False
		Me._chkCutoff_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_13, CType(13, Short))
		Me._chkCutoff_13.Location = New System.Drawing.Point(12, 208)
		Me._chkCutoff_13.Name = "_chkCutoff_13"
		Me._chkCutoff_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_13.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_13.TabIndex = 170
		Me._chkCutoff_13.Text = "X Tool Change Pos."
		Me._chkCutoff_13.UseVisualStyleBackColor = False
		Me._chkCutoff_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkCutoff_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCutoff_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCutoff_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCutoff.SetIndex(_chkCutoff_12, CType(12, Short))
		Me._chkCutoff_12.Location = New System.Drawing.Point(12, 193)
		Me._chkCutoff_12.Name = "_chkCutoff_12"
		Me._chkCutoff_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCutoff_12.Size = New System.Drawing.Size(143, 16)
		Me._chkCutoff_12.TabIndex = 169
		Me._chkCutoff_12.Text = "Z Tool Change Pos."
		Me._chkCutoff_12.UseVisualStyleBackColor = False
		Me.fraGroove.BackColor = System.Drawing.SystemColors.Control
		Me.fraGroove.Controls.Add(_chkGroove_16)
		Me.fraGroove.Controls.Add(_chkGroove_8)
		Me.fraGroove.Controls.Add(_chkGroove_7)
		Me.fraGroove.Controls.Add(_chkGroove_15)
		Me.fraGroove.Controls.Add(_chkGroove_14)
		Me.fraGroove.Controls.Add(_chkGroove_11)
		Me.fraGroove.Controls.Add(_chkGroove_10)
		Me.fraGroove.Controls.Add(_chkGroove_9)
		Me.fraGroove.Controls.Add(_chkGroove_6)
		Me.fraGroove.Controls.Add(_chkGroove_5)
		Me.fraGroove.Controls.Add(_chkGroove_2)
		Me.fraGroove.Controls.Add(_chkGroove_1)
		Me.fraGroove.Controls.Add(_chkGroove_3)
		Me.fraGroove.Controls.Add(_chkGroove_4)
		Me.fraGroove.Controls.Add(_chkGroove_13)
		Me.fraGroove.Controls.Add(_chkGroove_12)
		Me.fraGroove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGroove.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGroove.Location = New System.Drawing.Point(354, 19)
		Me.fraGroove.Name = "fraGroove"
		Me.fraGroove.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGroove.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGroove.Size = New System.Drawing.Size(160, 276)
		Me.fraGroove.TabIndex = 440
		Me.fraGroove.TabStop = False
		Me.fraGroove.Text = "Grooving"
		Me._chkGroove_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_16, CType(16, Short))
		Me._chkGroove_16.Location = New System.Drawing.Point(12, 149)
		Me._chkGroove_16.Name = "_chkGroove_16"
		Me._chkGroove_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_16.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_16.TabIndex = 150
		Me._chkGroove_16.Text = "Simultaneous"
		Me._chkGroove_16.UseVisualStyleBackColor = False
		Me._chkGroove_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_8, CType(8, Short))
		Me._chkGroove_8.Location = New System.Drawing.Point(12, 119)
		Me._chkGroove_8.Name = "_chkGroove_8"
		Me._chkGroove_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_8.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_8.TabIndex = 148
		Me._chkGroove_8.Text = "Chuck Pressure"
		Me._chkGroove_8.UseVisualStyleBackColor = False
		Me._chkGroove_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_7, CType(7, Short))
		Me._chkGroove_7.Location = New System.Drawing.Point(12, 104)
		Me._chkGroove_7.Name = "_chkGroove_7"
		Me._chkGroove_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_7.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_7.TabIndex = 147
		Me._chkGroove_7.Text = "Turret Rotation"
		Me._chkGroove_7.UseVisualStyleBackColor = False
		Me._chkGroove_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_15, CType(15, Short))
		Me._chkGroove_15.Location = New System.Drawing.Point(12, 238)
		Me._chkGroove_15.Name = "_chkGroove_15"
		Me._chkGroove_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_15.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_15.TabIndex = 156
		Me._chkGroove_15.Text = "X Guage Length"
		Me._chkGroove_15.UseVisualStyleBackColor = False
		Me._chkGroove_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_14, CType(14, Short))
		Me._chkGroove_14.Location = New System.Drawing.Point(12, 223)
		Me._chkGroove_14.Name = "_chkGroove_14"
		Me._chkGroove_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_14.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_14.TabIndex = 155
		Me._chkGroove_14.Text = "Z Guage Length"
		Me._chkGroove_14.UseVisualStyleBackColor = False
		Me._chkGroove_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_11, CType(11, Short))
		Me._chkGroove_11.Location = New System.Drawing.Point(12, 178)
		Me._chkGroove_11.Name = "_chkGroove_11"
		Me._chkGroove_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_11.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_11.TabIndex = 152
		Me._chkGroove_11.Text = "End Sync Number"
		Me._chkGroove_11.UseVisualStyleBackColor = False
		Me._chkGroove_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_10, CType(10, Short))
		Me._chkGroove_10.Location = New System.Drawing.Point(12, 163)
		Me._chkGroove_10.Name = "_chkGroove_10"
		Me._chkGroove_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_10.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_10.TabIndex = 151
		Me._chkGroove_10.Text = "Tool Sync Number"
		Me._chkGroove_10.UseVisualStyleBackColor = False
		Me._chkGroove_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_9, CType(9, Short))
		Me._chkGroove_9.Location = New System.Drawing.Point(12, 134)
		Me._chkGroove_9.Name = "_chkGroove_9"
		Me._chkGroove_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_9.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_9.TabIndex = 149
		Me._chkGroove_9.Text = "Parts Catcher"
		Me._chkGroove_9.UseVisualStyleBackColor = False
		Me._chkGroove_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_6, CType(6, Short))
		Me._chkGroove_6.Location = New System.Drawing.Point(12, 89)
		Me._chkGroove_6.Name = "_chkGroove_6"
		Me._chkGroove_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_6.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_6.TabIndex = 146
		Me._chkGroove_6.Text = "Tool Offset"
		Me._chkGroove_6.UseVisualStyleBackColor = False
		Me._chkGroove_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_5, CType(5, Short))
		Me._chkGroove_5.Location = New System.Drawing.Point(12, 74)
		Me._chkGroove_5.Name = "_chkGroove_5"
		Me._chkGroove_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_5.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_5.TabIndex = 145
		Me._chkGroove_5.Text = "Direct RPM"
		Me._chkGroove_5.UseVisualStyleBackColor = False
		Me._chkGroove_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_2, CType(2, Short))
		Me._chkGroove_2.Location = New System.Drawing.Point(12, 30)
		Me._chkGroove_2.Name = "_chkGroove_2"
		Me._chkGroove_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_2.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_2.TabIndex = 142
		Me._chkGroove_2.Text = "Absolute or Incremental"
		Me._chkGroove_2.UseVisualStyleBackColor = False
		Me._chkGroove_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_1, CType(1, Short))
		Me._chkGroove_1.Location = New System.Drawing.Point(12, 15)
		Me._chkGroove_1.Name = "_chkGroove_1"
		Me._chkGroove_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_1.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_1.TabIndex = 141
		Me._chkGroove_1.Text = "Tool Tip or Center"
		Me._chkGroove_1.UseVisualStyleBackColor = False
		Me._chkGroove_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_3, CType(3, Short))
		Me._chkGroove_3.Location = New System.Drawing.Point(12, 45)
		Me._chkGroove_3.Name = "_chkGroove_3"
		Me._chkGroove_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_3.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_3.TabIndex = 143
		Me._chkGroove_3.Text = "Coolant"
		Me._chkGroove_3.UseVisualStyleBackColor = False
		Me._chkGroove_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_4, CType(4, Short))
		Me._chkGroove_4.Location = New System.Drawing.Point(12, 59)
		Me._chkGroove_4.Name = "_chkGroove_4"
		Me._chkGroove_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_4.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_4.TabIndex = 144
		Me._chkGroove_4.Text = "Spindle Range"
		Me._chkGroove_4.UseVisualStyleBackColor = False
		Me._chkGroove_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_13, CType(13, Short))
		Me._chkGroove_13.Location = New System.Drawing.Point(12, 208)
		Me._chkGroove_13.Name = "_chkGroove_13"
		Me._chkGroove_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_13.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_13.TabIndex = 154
		Me._chkGroove_13.Text = "X Tool Change Pos."
		Me._chkGroove_13.UseVisualStyleBackColor = False
		Me._chkGroove_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkGroove_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkGroove_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkGroove_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGroove.SetIndex(_chkGroove_12, CType(12, Short))
		Me._chkGroove_12.Location = New System.Drawing.Point(12, 193)
		Me._chkGroove_12.Name = "_chkGroove_12"
		Me._chkGroove_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkGroove_12.Size = New System.Drawing.Size(143, 16)
		Me._chkGroove_12.TabIndex = 153
		Me._chkGroove_12.Text = "Z Tool Change Pos."
		Me._chkGroove_12.UseVisualStyleBackColor = False
		Me.fraDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraDrill.Controls.Add(_chkDrill_17)
		Me.fraDrill.Controls.Add(_chkDrill_9)
		Me.fraDrill.Controls.Add(_chkDrill_8)
		Me.fraDrill.Controls.Add(_chkDrill_7)
		Me.fraDrill.Controls.Add(_chkDrill_16)
		Me.fraDrill.Controls.Add(_chkDrill_15)
		Me.fraDrill.Controls.Add(_chkDrill_4)
		Me.fraDrill.Controls.Add(_chkDrill_3)
		Me.fraDrill.Controls.Add(_chkDrill_2)
		Me.fraDrill.Controls.Add(_chkDrill_14)
		Me.fraDrill.Controls.Add(_chkDrill_13)
		Me.fraDrill.Controls.Add(_chkDrill_5)
		Me.fraDrill.Controls.Add(_chkDrill_6)
		Me.fraDrill.Controls.Add(_chkDrill_1)
		Me.fraDrill.Controls.Add(_chkDrill_10)
		Me.fraDrill.Controls.Add(_chkDrill_11)
		Me.fraDrill.Controls.Add(_chkDrill_12)
		Me.fraDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDrill.Location = New System.Drawing.Point(12, 19)
		Me.fraDrill.Name = "fraDrill"
		Me.fraDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraDrill.Size = New System.Drawing.Size(160, 276)
		Me.fraDrill.TabIndex = 439
		Me.fraDrill.TabStop = False
		Me.fraDrill.Text = "Drilling"
		Me._chkDrill_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_17, CType(17, Short))
	End Sub
#End Region 
End Class
