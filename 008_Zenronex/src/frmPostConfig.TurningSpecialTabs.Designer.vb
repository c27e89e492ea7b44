Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLibrary.Location = New System.Drawing.Point(458, 702)
		Me.lblLibrary.Name = "lblLibrary"
		Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLibrary.Size = New System.Drawing.Size(200, 21)
		Me.lblLibrary.TabIndex = 428
		Me.lblLibrary.Text = "Post Library File "
		Me.txtLibrary.AcceptsReturn = True
		Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
		Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLibrary.Enabled = False
		Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLibrary.Location = New System.Drawing.Point(663, 699)
		Me.txtLibrary.MaxLength = 0
		Me.txtLibrary.Name = "txtLibrary"
		Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLibrary.Size = New System.Drawing.Size(275, 23)
		Me.txtLibrary.TabIndex = 427
		Me.txtLibrary.TabStop = False
		Me._SSTab1_TabPage3.Controls.Add(Me.lblTurningCode)
		Me._SSTab1_TabPage3.Controls.Add(Me.fraTurning)
		Me._SSTab1_TabPage3.Controls.Add(Me.txtTurningCode)
		Me._SSTab1_TabPage3.Controls.Add(Me._cmdSelect_1)
		Me._SSTab1_TabPage3.Controls.Add(Me._cmdUnSelect_1)
		Me._SSTab1_TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Turning"
		Me.lblTurningCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblTurningCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTurningCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTurningCode.Location = New System.Drawing.Point(12, 449)
		Me.lblTurningCode.Name = "lblTurningCode"
		Me.lblTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTurningCode.Size = New System.Drawing.Size(197, 21)
		Me.lblTurningCode.TabIndex = 242
		Me.lblTurningCode.Text = "Turning Operations Code:"
		Me.fraTurning.BackColor = System.Drawing.SystemColors.Control
		Me.fraTurning.Controls.Add(Me.fraTurnMisc)
		Me.fraTurning.Controls.Add(Me.fraRough)
		Me.fraTurning.Controls.Add(Me.fraProfile)
		Me.fraTurning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTurning.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTurning.Location = New System.Drawing.Point(12, 26)
		Me.fraTurning.Name = "fraTurning"
		Me.fraTurning.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTurning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTurning.Size = New System.Drawing.Size(731, 420)
		Me.fraTurning.TabIndex = 237
		Me.fraTurning.TabStop = False
		Me.fraTurning.Text = "Turning Operations"
		Me.fraTurnMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_8)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_7)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_15)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_14)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_11)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_10)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_9)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_6)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_5)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_4)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_3)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_1)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_2)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_13)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_12)
		Me.fraTurnMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTurnMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTurnMisc.Location = New System.Drawing.Point(510, 19)
		Me.fraTurnMisc.Name = "fraTurnMisc"
		Me.fraTurnMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTurnMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTurnMisc.Size = New System.Drawing.Size(230, 351)
		Me.fraTurnMisc.TabIndex = 426
		Me.fraTurnMisc.TabStop = False
		Me.fraTurnMisc.Text = "Miscellaneous"
		Me._chkMisc_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_8.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_8, CType(8, Short))
		Me._chkMisc_8.Location = New System.Drawing.Point(12, 153)
		Me._chkMisc_8.Name = "_chkMisc_8"
		Me._chkMisc_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_8.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_8.TabIndex = 100
		Me._chkMisc_8.Text = "Chuck Pressure"
		Me._chkMisc_8.UseVisualStyleBackColor = False
		Me._chkMisc_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_7.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_7, CType(7, Short))
		Me._chkMisc_7.Location = New System.Drawing.Point(12, 135)
		Me._chkMisc_7.Name = "_chkMisc_7"
		Me._chkMisc_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_7.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_7.TabIndex = 99
		Me._chkMisc_7.Text = "Turret Rotation"
		Me._chkMisc_7.UseVisualStyleBackColor = False
		Me._chkMisc_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_15.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_15, CType(15, Short))
		Me._chkMisc_15.Location = New System.Drawing.Point(12, 281)
		Me._chkMisc_15.Name = "_chkMisc_15"
		Me._chkMisc_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_15.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_15.TabIndex = 107
		Me._chkMisc_15.Text = "X Guage Length"
		Me._chkMisc_15.UseVisualStyleBackColor = False
		Me._chkMisc_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_14.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_14, CType(14, Short))
		Me._chkMisc_14.Location = New System.Drawing.Point(12, 263)
		Me._chkMisc_14.Name = "_chkMisc_14"
		Me._chkMisc_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_14.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_14.TabIndex = 106
		Me._chkMisc_14.Text = "Z Guage Length"
		Me._chkMisc_14.UseVisualStyleBackColor = False
		Me._chkMisc_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_11.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_11, CType(11, Short))
		Me._chkMisc_11.Location = New System.Drawing.Point(12, 208)
		Me._chkMisc_11.Name = "_chkMisc_11"
		Me._chkMisc_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_11.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_11.TabIndex = 103
		Me._chkMisc_11.Text = "Sub Work Coordinate"
		Me._chkMisc_11.UseVisualStyleBackColor = False
		Me._chkMisc_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_10.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_10, CType(10, Short))
		Me._chkMisc_10.Location = New System.Drawing.Point(12, 190)
		Me._chkMisc_10.Name = "_chkMisc_10"
		Me._chkMisc_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_10.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_10.TabIndex = 102
		Me._chkMisc_10.Text = "Work Coordinate"
		Me._chkMisc_10.UseVisualStyleBackColor = False
		Me._chkMisc_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_9.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_9, CType(9, Short))
		Me._chkMisc_9.Location = New System.Drawing.Point(12, 172)
		Me._chkMisc_9.Name = "_chkMisc_9"
		Me._chkMisc_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_9.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_9.TabIndex = 101
		Me._chkMisc_9.Text = "Parts Catcher"
		Me._chkMisc_9.UseVisualStyleBackColor = False
		Me._chkMisc_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_6.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_6, CType(6, Short))
		Me._chkMisc_6.Location = New System.Drawing.Point(12, 117)
		Me._chkMisc_6.Name = "_chkMisc_6"
		Me._chkMisc_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_6.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_6.TabIndex = 98
		Me._chkMisc_6.Text = "Tool Offset"
		Me._chkMisc_6.UseVisualStyleBackColor = False
		Me._chkMisc_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_5, CType(5, Short))
		Me._chkMisc_5.Location = New System.Drawing.Point(12, 99)
		Me._chkMisc_5.Name = "_chkMisc_5"
		Me._chkMisc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_5.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_5.TabIndex = 97
		Me._chkMisc_5.Text = "Direct RPM"
		Me._chkMisc_5.UseVisualStyleBackColor = False
		Me._chkMisc_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_4, CType(4, Short))
		Me._chkMisc_4.Location = New System.Drawing.Point(12, 81)
		Me._chkMisc_4.Name = "_chkMisc_4"
		Me._chkMisc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_4.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_4.TabIndex = 96
		Me._chkMisc_4.Text = "Spindle Range"
		Me._chkMisc_4.UseVisualStyleBackColor = False
		Me._chkMisc_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_3, CType(3, Short))
		Me._chkMisc_3.Location = New System.Drawing.Point(12, 63)
		Me._chkMisc_3.Name = "_chkMisc_3"
		Me._chkMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_3.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_3.TabIndex = 95
		Me._chkMisc_3.Text = "Coolant"
		Me._chkMisc_3.UseVisualStyleBackColor = False
		Me._chkMisc_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_1, CType(1, Short))
		Me._chkMisc_1.Location = New System.Drawing.Point(12, 26)
		Me._chkMisc_1.Name = "_chkMisc_1"
		Me._chkMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_1.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_1.TabIndex = 93
		Me._chkMisc_1.Text = "Tool Tip or Center"
		Me._chkMisc_1.UseVisualStyleBackColor = False
		Me._chkMisc_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_2, CType(2, Short))
		Me._chkMisc_2.Location = New System.Drawing.Point(12, 45)
		Me._chkMisc_2.Name = "_chkMisc_2"
		Me._chkMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_2.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_2.TabIndex = 94
		Me._chkMisc_2.Text = "Absolute or Incremental"
		Me._chkMisc_2.UseVisualStyleBackColor = False
		Me._chkMisc_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_13.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_13, CType(13, Short))
		Me._chkMisc_13.Location = New System.Drawing.Point(12, 245)
		Me._chkMisc_13.Name = "_chkMisc_13"
		Me._chkMisc_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_13.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_13.TabIndex = 105
		Me._chkMisc_13.Text = "X Tool Change Pos."
		Me._chkMisc_13.UseVisualStyleBackColor = False
		Me._chkMisc_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_12.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(Me._chkMisc_12, CType(12, Short))
		Me._chkMisc_12.Location = New System.Drawing.Point(12, 227)
		Me._chkMisc_12.Name = "_chkMisc_12"
		Me._chkMisc_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_12.Size = New System.Drawing.Size(200, 21)
		Me._chkMisc_12.TabIndex = 104
		Me._chkMisc_12.Text = "Z Tool Change Pos."
		Me._chkMisc_12.UseVisualStyleBackColor = False
		Me.fraRough.BackColor = System.Drawing.SystemColors.Control
		Me.fraRough.Controls.Add(Me._chkRough_10)
		Me.fraRough.Controls.Add(Me._chkRough_9)
		Me.fraRough.Controls.Add(Me._chkRough_17)
		Me.fraRough.Controls.Add(Me._chkRough_16)
		Me.fraRough.Controls.Add(Me._chkRough_13)
		Me.fraRough.Controls.Add(Me._chkRough_12)
		Me.fraRough.Controls.Add(Me._chkRough_11)
		Me.fraRough.Controls.Add(Me._chkRough_1)
		Me.fraRough.Controls.Add(Me._chkRough_8)
		Me.fraRough.Controls.Add(Me._chkRough_7)
		Me.fraRough.Controls.Add(Me._chkRough_6)
		Me.fraRough.Controls.Add(Me._chkRough_3)
		Me.fraRough.Controls.Add(Me._chkRough_14)
		Me.fraRough.Controls.Add(Me._chkRough_15)
		Me.fraRough.Controls.Add(Me._chkRough_4)
		Me.fraRough.Controls.Add(Me._chkRough_2)
		Me.fraRough.Controls.Add(Me._chkRough_5)
		Me.fraRough.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRough.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraRough.Location = New System.Drawing.Point(260, 19)
		Me.fraRough.Name = "fraRough"
		Me.fraRough.Padding = New System.Windows.Forms.Padding(0)
		Me.fraRough.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraRough.Size = New System.Drawing.Size(230, 351)
		Me.fraRough.TabIndex = 239
		Me.fraRough.TabStop = False
		Me.fraRough.Text = "Roughing"
		Me._chkRough_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_10.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_10, CType(10, Short))
		Me._chkRough_10.Location = New System.Drawing.Point(12, 189)
		Me._chkRough_10.Name = "_chkRough_10"
		Me._chkRough_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_10.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_10.TabIndex = 85
		Me._chkRough_10.Text = "Chuck Pressure"
		Me._chkRough_10.UseVisualStyleBackColor = False
		Me._chkRough_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_9.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_9, CType(9, Short))
		Me._chkRough_9.Location = New System.Drawing.Point(12, 171)
		Me._chkRough_9.Name = "_chkRough_9"
		Me._chkRough_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_9.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_9.TabIndex = 84
		Me._chkRough_9.Text = "Turret Rotation"
		Me._chkRough_9.UseVisualStyleBackColor = False
		Me._chkRough_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_17.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_17, CType(17, Short))
		Me._chkRough_17.Location = New System.Drawing.Point(12, 318)
		Me._chkRough_17.Name = "_chkRough_17"
		Me._chkRough_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_17.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_17.TabIndex = 92
		Me._chkRough_17.Text = "X Guage Length"
		Me._chkRough_17.UseVisualStyleBackColor = False
		Me._chkRough_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_16.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_16, CType(16, Short))
		Me._chkRough_16.Location = New System.Drawing.Point(12, 300)
		Me._chkRough_16.Name = "_chkRough_16"
		Me._chkRough_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_16.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_16.TabIndex = 91
		Me._chkRough_16.Text = "Z Guage Length"
		Me._chkRough_16.UseVisualStyleBackColor = False
		Me._chkRough_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_13.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_13, CType(13, Short))
		Me._chkRough_13.Location = New System.Drawing.Point(12, 244)
		Me._chkRough_13.Name = "_chkRough_13"
		Me._chkRough_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_13.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_13.TabIndex = 88
		Me._chkRough_13.Text = "Sub Work Coordinate"
		Me._chkRough_13.UseVisualStyleBackColor = False
		Me._chkRough_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_12.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_12, CType(12, Short))
		Me._chkRough_12.Location = New System.Drawing.Point(12, 226)
		Me._chkRough_12.Name = "_chkRough_12"
		Me._chkRough_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_12.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_12.TabIndex = 87
		Me._chkRough_12.Text = "Work Coordinate"
		Me._chkRough_12.UseVisualStyleBackColor = False
		Me._chkRough_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_11.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_11, CType(11, Short))
		Me._chkRough_11.Location = New System.Drawing.Point(12, 208)
		Me._chkRough_11.Name = "_chkRough_11"
		Me._chkRough_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_11.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_11.TabIndex = 86
		Me._chkRough_11.Text = "Parts Catcher"
		Me._chkRough_11.UseVisualStyleBackColor = False
		Me._chkRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_1, CType(1, Short))
		Me._chkRough_1.Location = New System.Drawing.Point(12, 25)
		Me._chkRough_1.Name = "_chkRough_1"
		Me._chkRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_1.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_1.TabIndex = 76
		Me._chkRough_1.Text = "Tool Tip or Center"
		Me._chkRough_1.UseVisualStyleBackColor = False
		Me._chkRough_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_8.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_8, CType(8, Short))
		Me._chkRough_8.Location = New System.Drawing.Point(12, 153)
		Me._chkRough_8.Name = "_chkRough_8"
		Me._chkRough_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_8.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_8.TabIndex = 83
		Me._chkRough_8.Text = "Tool Offset"
		Me._chkRough_8.UseVisualStyleBackColor = False
		Me._chkRough_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_7.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_7, CType(7, Short))
		Me._chkRough_7.Location = New System.Drawing.Point(12, 135)
		Me._chkRough_7.Name = "_chkRough_7"
		Me._chkRough_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_7.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_7.TabIndex = 82
		Me._chkRough_7.Text = "Direct RPM"
		Me._chkRough_7.UseVisualStyleBackColor = False
		Me._chkRough_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_6.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_6, CType(6, Short))
		Me._chkRough_6.Location = New System.Drawing.Point(12, 117)
		Me._chkRough_6.Name = "_chkRough_6"
		Me._chkRough_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_6.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_6.TabIndex = 81
		Me._chkRough_6.Text = "Spindle Range"
		Me._chkRough_6.UseVisualStyleBackColor = False
		Me._chkRough_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_3, CType(3, Short))
		Me._chkRough_3.Location = New System.Drawing.Point(12, 80)
		Me._chkRough_3.Name = "_chkRough_3"
		Me._chkRough_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_3.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_3.TabIndex = 78
		Me._chkRough_3.Text = "Machine Path Type"
		Me._chkRough_3.UseVisualStyleBackColor = False
		Me._chkRough_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_14.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_14, CType(14, Short))
		Me._chkRough_14.Location = New System.Drawing.Point(12, 263)
		Me._chkRough_14.Name = "_chkRough_14"
		Me._chkRough_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_14.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_14.TabIndex = 89
		Me._chkRough_14.Text = "Z Tool Change Pos."
		Me._chkRough_14.UseVisualStyleBackColor = False
		Me._chkRough_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_15.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_15, CType(15, Short))
		Me._chkRough_15.Location = New System.Drawing.Point(12, 282)
		Me._chkRough_15.Name = "_chkRough_15"
		Me._chkRough_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_15.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_15.TabIndex = 90
		Me._chkRough_15.Text = "X Tool Change Pos."
		Me._chkRough_15.UseVisualStyleBackColor = False
		Me._chkRough_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_4, CType(4, Short))
		Me._chkRough_4.Location = New System.Drawing.Point(12, 99)
		Me._chkRough_4.Name = "_chkRough_4"
		Me._chkRough_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_4.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_4.TabIndex = 79
		Me._chkRough_4.Text = "Absolute  or Incremental"
		Me._chkRough_4.UseVisualStyleBackColor = False
		Me._chkRough_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_2, CType(2, Short))
		Me._chkRough_2.Location = New System.Drawing.Point(12, 62)
		Me._chkRough_2.Name = "_chkRough_2"
		Me._chkRough_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_2.Size = New System.Drawing.Size(210, 21)
		Me._chkRough_2.TabIndex = 77
		Me._chkRough_2.Text = "Machine Compensation"
		Me._chkRough_2.UseVisualStyleBackColor = False
		Me._chkRough_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkRough.SetIndex(Me._chkRough_5, CType(5, Short))
		Me._chkRough_5.Location = New System.Drawing.Point(12, 44)
		Me._chkRough_5.Name = "_chkRough_5"
		Me._chkRough_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_5.Size = New System.Drawing.Size(200, 21)
		Me._chkRough_5.TabIndex = 80
		Me._chkRough_5.Text = "Coolant"
		Me._chkRough_5.UseVisualStyleBackColor = False
		Me.fraProfile.BackColor = System.Drawing.SystemColors.Control
		Me.fraProfile.Controls.Add(Me._chkProfile_9)
		Me.fraProfile.Controls.Add(Me._chkProfile_8)
		Me.fraProfile.Controls.Add(Me._chkProfile_16)
		Me.fraProfile.Controls.Add(Me._chkProfile_15)
		Me.fraProfile.Controls.Add(Me._chkProfile_12)
		Me.fraProfile.Controls.Add(Me._chkProfile_11)
		Me.fraProfile.Controls.Add(Me._chkProfile_10)
		Me.fraProfile.Controls.Add(Me._chkProfile_1)
		Me.fraProfile.Controls.Add(Me._chkProfile_7)
		Me.fraProfile.Controls.Add(Me._chkProfile_6)
		Me.fraProfile.Controls.Add(Me._chkProfile_13)
		Me.fraProfile.Controls.Add(Me._chkProfile_14)
		Me.fraProfile.Controls.Add(Me._chkProfile_2)
		Me.fraProfile.Controls.Add(Me._chkProfile_3)
		Me.fraProfile.Controls.Add(Me._chkProfile_4)
		Me.fraProfile.Controls.Add(Me._chkProfile_5)
		Me.fraProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProfile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraProfile.Location = New System.Drawing.Point(12, 19)
		Me.fraProfile.Name = "fraProfile"
		Me.fraProfile.Padding = New System.Windows.Forms.Padding(0)
		Me.fraProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraProfile.Size = New System.Drawing.Size(230, 351)
		Me.fraProfile.TabIndex = 238
		Me.fraProfile.TabStop = False
		Me.fraProfile.Text = "Profiling"
		Me._chkProfile_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_9.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_9, CType(9, Short))
		Me._chkProfile_9.Location = New System.Drawing.Point(12, 173)
		Me._chkProfile_9.Name = "_chkProfile_9"
		Me._chkProfile_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_9.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_9.TabIndex = 68
		Me._chkProfile_9.Text = "Chuck Pressure"
		Me._chkProfile_9.UseVisualStyleBackColor = False
		Me._chkProfile_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_8.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_8, CType(8, Short))
		Me._chkProfile_8.Location = New System.Drawing.Point(12, 155)
		Me._chkProfile_8.Name = "_chkProfile_8"
		Me._chkProfile_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_8.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_8.TabIndex = 67
		Me._chkProfile_8.Text = "Turret Rotation"
		Me._chkProfile_8.UseVisualStyleBackColor = False
		Me._chkProfile_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_16.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_16, CType(16, Short))
		Me._chkProfile_16.Location = New System.Drawing.Point(12, 302)
		Me._chkProfile_16.Name = "_chkProfile_16"
		Me._chkProfile_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_16.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_16.TabIndex = 75
		Me._chkProfile_16.Text = "X Guage Length"
		Me._chkProfile_16.UseVisualStyleBackColor = False
		Me._chkProfile_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_15.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_15, CType(15, Short))
		Me._chkProfile_15.Location = New System.Drawing.Point(12, 284)
		Me._chkProfile_15.Name = "_chkProfile_15"
		Me._chkProfile_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_15.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_15.TabIndex = 74
		Me._chkProfile_15.Text = "Z Guage Length"
		Me._chkProfile_15.UseVisualStyleBackColor = False
		Me._chkProfile_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_12.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_12, CType(12, Short))
		Me._chkProfile_12.Location = New System.Drawing.Point(12, 228)
		Me._chkProfile_12.Name = "_chkProfile_12"
		Me._chkProfile_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_12.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_12.TabIndex = 71
		Me._chkProfile_12.Text = "Sub Work Coordinate"
		Me._chkProfile_12.UseVisualStyleBackColor = False
		Me._chkProfile_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_11.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_11, CType(11, Short))
		Me._chkProfile_11.Location = New System.Drawing.Point(12, 210)
		Me._chkProfile_11.Name = "_chkProfile_11"
		Me._chkProfile_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_11.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_11.TabIndex = 70
		Me._chkProfile_11.Text = "Work Coordinate"
		Me._chkProfile_11.UseVisualStyleBackColor = False
		Me._chkProfile_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_10.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_10, CType(10, Short))
		Me._chkProfile_10.Location = New System.Drawing.Point(12, 192)
		Me._chkProfile_10.Name = "_chkProfile_10"
		Me._chkProfile_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_10.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_10.TabIndex = 69
		Me._chkProfile_10.Text = "Parts Catcher"
		Me._chkProfile_10.UseVisualStyleBackColor = False
		Me._chkProfile_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_1, CType(1, Short))
		Me._chkProfile_1.Location = New System.Drawing.Point(12, 25)
		Me._chkProfile_1.Name = "_chkProfile_1"
		Me._chkProfile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_1.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_1.TabIndex = 60
		Me._chkProfile_1.Text = "Tool Tip or Center"
		Me._chkProfile_1.UseVisualStyleBackColor = False
		Me._chkProfile_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_7.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_7, CType(7, Short))
		Me._chkProfile_7.Location = New System.Drawing.Point(12, 137)
		Me._chkProfile_7.Name = "_chkProfile_7"
		Me._chkProfile_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_7.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_7.TabIndex = 66
		Me._chkProfile_7.Text = "Tool Offset"
		Me._chkProfile_7.UseVisualStyleBackColor = False
		Me._chkProfile_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_6.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_6, CType(6, Short))
		Me._chkProfile_6.Location = New System.Drawing.Point(12, 119)
		Me._chkProfile_6.Name = "_chkProfile_6"
		Me._chkProfile_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_6.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_6.TabIndex = 65
		Me._chkProfile_6.Text = "Direct RPM"
		Me._chkProfile_6.UseVisualStyleBackColor = False
		Me._chkProfile_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_13.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_13, CType(13, Short))
		Me._chkProfile_13.Location = New System.Drawing.Point(12, 247)
		Me._chkProfile_13.Name = "_chkProfile_13"
		Me._chkProfile_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_13.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_13.TabIndex = 72
		Me._chkProfile_13.Text = "Z Tool Change Pos."
		Me._chkProfile_13.UseVisualStyleBackColor = False
		Me._chkProfile_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_14.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_14, CType(14, Short))
		Me._chkProfile_14.Location = New System.Drawing.Point(12, 266)
		Me._chkProfile_14.Name = "_chkProfile_14"
		Me._chkProfile_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_14.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_14.TabIndex = 73
		Me._chkProfile_14.Text = "X Tool Change Pos."
		Me._chkProfile_14.UseVisualStyleBackColor = False
		Me._chkProfile_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_2, CType(2, Short))
		Me._chkProfile_2.Location = New System.Drawing.Point(12, 44)
		Me._chkProfile_2.Name = "_chkProfile_2"
		Me._chkProfile_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_2.Size = New System.Drawing.Size(210, 21)
		Me._chkProfile_2.TabIndex = 61
		Me._chkProfile_2.Text = "Machine Compensation"
		Me._chkProfile_2.UseVisualStyleBackColor = False
		Me._chkProfile_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_3, CType(3, Short))
		Me._chkProfile_3.Location = New System.Drawing.Point(12, 63)
		Me._chkProfile_3.Name = "_chkProfile_3"
		Me._chkProfile_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_3.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_3.TabIndex = 62
		Me._chkProfile_3.Text = "Absolute or Incremental"
		Me._chkProfile_3.UseVisualStyleBackColor = False
		Me._chkProfile_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_4, CType(4, Short))
		Me._chkProfile_4.Location = New System.Drawing.Point(12, 82)
		Me._chkProfile_4.Name = "_chkProfile_4"
		Me._chkProfile_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_4.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_4.TabIndex = 63
		Me._chkProfile_4.Text = "Coolant"
		Me._chkProfile_4.UseVisualStyleBackColor = False
		Me._chkProfile_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(Me._chkProfile_5, CType(5, Short))
		Me._chkProfile_5.Location = New System.Drawing.Point(12, 101)
		Me._chkProfile_5.Name = "_chkProfile_5"
		Me._chkProfile_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_5.Size = New System.Drawing.Size(200, 21)
		Me._chkProfile_5.TabIndex = 64
		Me._chkProfile_5.Text = "Spindle Range"
		Me._chkProfile_5.UseVisualStyleBackColor = False
		Me.txtTurningCode.AcceptsReturn = True
		Me.txtTurningCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtTurningCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTurningCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTurningCode.Location = New System.Drawing.Point(12, 471)
		Me.txtTurningCode.MaxLength = 0
		Me.txtTurningCode.Multiline = True
		Me.txtTurningCode.Name = "txtTurningCode"
		Me.txtTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTurningCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtTurningCode.Size = New System.Drawing.Size(425, 116)
		Me.txtTurningCode.TabIndex = 240
		Me.txtTurningCode.TabStop = False
		Me.txtTurningCode.WordWrap = False
		Me._cmdSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		cmdSelect.SetIndex(Me._cmdSelect_1, CType(1, Short))
		Me._cmdSelect_1.Location = New System.Drawing.Point(788, 30)
		Me._cmdSelect_1.Name = "_cmdSelect_1"
		Me._cmdSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_1.Size = New System.Drawing.Size(90, 25)
		Me._cmdSelect_1.TabIndex = 398
		Me._cmdSelect_1.TabStop = False
		Me._cmdSelect_1.Text = "Select All"
		Me._cmdSelect_1.UseVisualStyleBackColor = False
		Me._cmdUnSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		cmdUnSelect.SetIndex(Me._cmdUnSelect_1, CType(1, Short))
		Me._cmdUnSelect_1.Location = New System.Drawing.Point(788, 53)
		Me._cmdUnSelect_1.Name = "_cmdUnSelect_1"
		Me._cmdUnSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_1.Size = New System.Drawing.Size(90, 25)
		Me._cmdUnSelect_1.TabIndex = 399
		Me._cmdUnSelect_1.TabStop = False
		Me._cmdUnSelect_1.Text = "UnSelect"
		Me._cmdUnSelect_1.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage4.Controls.Add(Me.lblSpecial)
		Me._SSTab1_TabPage4.Controls.Add(Me.txtSpecialCode)
		Me._SSTab1_TabPage4.Controls.Add(Me._cmdSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(Me._cmdUnSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(Me.fraSpecial)
		Me._SSTab1_TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
		Me._SSTab1_TabPage4.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage4.TabIndex = 4
		Me._SSTab1_TabPage4.Text = "Special"
		Me.lblSpecial.BackColor = System.Drawing.SystemColors.Control
		Me.lblSpecial.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpecial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSpecial.Location = New System.Drawing.Point(16, 414)
		Me.lblSpecial.Name = "lblSpecial"
		Me.lblSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSpecial.Size = New System.Drawing.Size(189, 21)
		Me.lblSpecial.TabIndex = 390
		Me.lblSpecial.Text = "Special Operations Code:"
		Me.txtSpecialCode.AcceptsReturn = True
		Me.txtSpecialCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSpecialCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSpecialCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSpecialCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSpecialCode.Location = New System.Drawing.Point(16, 435)
		Me.txtSpecialCode.MaxLength = 0
		Me.txtSpecialCode.Multiline = True
		Me.txtSpecialCode.Name = "txtSpecialCode"
		Me.txtSpecialCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSpecialCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSpecialCode.Size = New System.Drawing.Size(425, 131)
		Me.txtSpecialCode.TabIndex = 389
		Me.txtSpecialCode.TabStop = False
		Me.txtSpecialCode.WordWrap = False
		Me._cmdSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		cmdSelect.SetIndex(Me._cmdSelect_2, CType(2, Short))
		Me._cmdSelect_2.Location = New System.Drawing.Point(1021, 30)
		Me._cmdSelect_2.Name = "_cmdSelect_2"
		Me._cmdSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_2.Size = New System.Drawing.Size(90, 25)
		Me._cmdSelect_2.TabIndex = 400
		Me._cmdSelect_2.TabStop = False
		Me._cmdSelect_2.Text = "Select All"
		Me._cmdSelect_2.UseVisualStyleBackColor = False
		Me._cmdUnSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		cmdUnSelect.SetIndex(Me._cmdUnSelect_2, CType(2, Short))
		Me._cmdUnSelect_2.Location = New System.Drawing.Point(1021, 53)
		Me._cmdUnSelect_2.Name = "_cmdUnSelect_2"
		Me._cmdUnSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_2.Size = New System.Drawing.Size(90, 25)
		Me._cmdUnSelect_2.TabIndex = 402
		Me._cmdUnSelect_2.TabStop = False
		Me._cmdUnSelect_2.Text = "UnSelect"
		Me._cmdUnSelect_2.UseVisualStyleBackColor = False
		Me.fraSpecial.BackColor = System.Drawing.SystemColors.Control
		Me.fraSpecial.Controls.Add(Me.fraCutoff)
		Me.fraSpecial.Controls.Add(Me.fraGroove)
		Me.fraSpecial.Controls.Add(Me.fraDrill)
		Me.fraSpecial.Controls.Add(Me.fraThread)
		Me.fraSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSpecial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSpecial.Location = New System.Drawing.Point(12, 26)
		Me.fraSpecial.Name = "fraSpecial"
		Me.fraSpecial.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSpecial.Size = New System.Drawing.Size(993, 366)
		Me.fraSpecial.TabIndex = 431
		Me.fraSpecial.TabStop = False
		Me.fraSpecial.Text = "Special Operation"
		Me.fraCutoff.BackColor = System.Drawing.SystemColors.Control
		Me.fraCutoff.Controls.Add(Me._chkCutoff_8)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_7)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_15)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_14)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_11)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_10)
		Me.fraCutoff.Controls.Add(Me._chkCutoff_9)
	End Sub
#End Region 
End Class
