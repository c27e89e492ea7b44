Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me.fraOperTap.Controls.Add(_chkTap_2)
		Me.fraOperTap.Controls.Add(_chkTap_3)
		Me.fraOperTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperTap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperTap.Location = New System.Drawing.Point(12, 15)
		Me.fraOperTap.Name = "fraOperTap"
		Me.fraOperTap.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperTap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperTap.Size = New System.Drawing.Size(160, 109)
		Me.fraOperTap.TabIndex = 424
		Me.fraOperTap.TabStop = False
		Me.fraOperTap.Text = "Tapping - G84"
		Me._chkTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_6, CType(6, Short))
		Me._chkTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkTap_6.Name = "_chkTap_6"
		Me._chkTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_6.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_6.TabIndex = 135
		Me._chkTap_6.Text = "Rigid Tap"
		Me._chkTap_6.UseVisualStyleBackColor = False
		Me._chkTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_5, CType(5, Short))
		Me._chkTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkTap_5.Name = "_chkTap_5"
		Me._chkTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_5.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_5.TabIndex = 134
		Me._chkTap_5.Text = "Y Tool Change Pos."
		Me._chkTap_5.UseVisualStyleBackColor = False
		Me._chkTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_4, CType(4, Short))
		Me._chkTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkTap_4.Name = "_chkTap_4"
		Me._chkTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_4.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_4.TabIndex = 133
		Me._chkTap_4.Text = "X Tool Change Pos."
		Me._chkTap_4.UseVisualStyleBackColor = False
		Me._chkTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_1, CType(1, Short))
		Me._chkTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkTap_1.Name = "_chkTap_1"
		Me._chkTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkTap_1.TabIndex = 130
		Me._chkTap_1.Text = "Absolute or Incremental"
		Me._chkTap_1.UseVisualStyleBackColor = False
		Me._chkTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_2, CType(2, Short))
		Me._chkTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkTap_2.Name = "_chkTap_2"
		Me._chkTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_2.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_2.TabIndex = 131
		Me._chkTap_2.Text = "Work Coordinate"
		Me._chkTap_2.UseVisualStyleBackColor = False
		Me._chkTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_3, CType(3, Short))
		Me._chkTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkTap_3.Name = "_chkTap_3"
		Me._chkTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_3.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_3.TabIndex = 132
		Me._chkTap_3.Text = "Coolant"
		Me._chkTap_3.UseVisualStyleBackColor = False
		Me.lblDrillCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblDrillCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDrillCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDrillCode.Location = New System.Drawing.Point(12, 339)
		Me.lblDrillCode.Name = "lblDrillCode"
		Me.lblDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDrillCode.Size = New System.Drawing.Size(189, 12)
		Me.lblDrillCode.TabIndex = 430
		Me.lblDrillCode.Text = "Drill Operations Code:"
		Me._SSTab1_TabPage6.Controls.Add(_cmdUnSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(_cmdSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(txtBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(fraReaming)
		Me._SSTab1_TabPage6.Controls.Add(fraboring)
		Me._SSTab1_TabPage6.Controls.Add(lblBoreCode)
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Bore, Ream"
		Me._cmdUnSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_4, CType(4, Short))
		Me._cmdUnSelect_4.Location = New System.Drawing.Point(663, 20)
		Me._cmdUnSelect_4.Name = "_cmdUnSelect_4"
		Me._cmdUnSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_4.TabIndex = 463
		Me._cmdUnSelect_4.TabStop = False
		Me._cmdUnSelect_4.Text = "UnSelect"
		Me._cmdUnSelect_4.UseVisualStyleBackColor = False
		Me._cmdSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_4, CType(4, Short))
		Me._cmdSelect_4.Location = New System.Drawing.Point(587, 20)
		Me._cmdSelect_4.Name = "_cmdSelect_4"
		Me._cmdSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_4.TabIndex = 460
		Me._cmdSelect_4.TabStop = False
		Me._cmdSelect_4.Text = "Select All"
		Me._cmdSelect_4.UseVisualStyleBackColor = False
		Me.txtBoreCode.AcceptsReturn = True
		Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBoreCode.Location = New System.Drawing.Point(12, 332)
		Me.txtBoreCode.MaxLength = 0
		Me.txtBoreCode.Multiline = True
		Me.txtBoreCode.Name = "txtBoreCode"
		Me.txtBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBoreCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtBoreCode.Size = New System.Drawing.Size(433, 127)
		Me.txtBoreCode.TabIndex = 421
		Me.txtBoreCode.TabStop = False
		Me.txtBoreCode.WordWrap = False
		Me.fraReaming.BackColor = System.Drawing.SystemColors.Control
		Me.fraReaming.Controls.Add(_fraOperReam_1)
		Me.fraReaming.Controls.Add(_fraOperReamDwell_1)
		Me.fraReaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraReaming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraReaming.Location = New System.Drawing.Point(378, 46)
		Me.fraReaming.Name = "fraReaming"
		Me.fraReaming.Padding = New System.Windows.Forms.Padding(0)
		Me.fraReaming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraReaming.Size = New System.Drawing.Size(355, 253)
		Me.fraReaming.TabIndex = 418
		Me.fraReaming.TabStop = False
		Me.fraReaming.Text = "Reaming"
		Me._fraOperReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReam_1.Controls.Add(_chkReam_5)
		Me._fraOperReam_1.Controls.Add(_chkReam_4)
		Me._fraOperReam_1.Controls.Add(_chkReam_3)
		Me._fraOperReam_1.Controls.Add(_chkReam_2)
		Me._fraOperReam_1.Controls.Add(_chkReam_1)
		Me._fraOperReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperReam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperReam.SetIndex(Me._fraOperReam_1, CType(1, Short))
		Me._fraOperReam_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperReam_1.Name = "_fraOperReam_1"
		Me._fraOperReam_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperReam_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperReam_1.TabIndex = 420
		Me._fraOperReam_1.TabStop = False
		Me._fraOperReam_1.Text = "Reaming - G85"
		Me._chkReam_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me._chkReam_5, CType(5, Short))
		Me._chkReam_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReam_5.Name = "_chkReam_5"
		Me._chkReam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_5.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_5.TabIndex = 196
		Me._chkReam_5.Text = "Y Tool Change Pos."
		Me._chkReam_5.UseVisualStyleBackColor = False
		Me._chkReam_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me._chkReam_4, CType(4, Short))
		Me._chkReam_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReam_4.Name = "_chkReam_4"
		Me._chkReam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_4.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_4.TabIndex = 195
		Me._chkReam_4.Text = "X Tool Change Pos."
		Me._chkReam_4.UseVisualStyleBackColor = False
		Me._chkReam_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me._chkReam_3, CType(3, Short))
		Me._chkReam_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReam_3.Name = "_chkReam_3"
		Me._chkReam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_3.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_3.TabIndex = 194
		Me._chkReam_3.Text = "Coolant"
		Me._chkReam_3.UseVisualStyleBackColor = False
		Me._chkReam_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me._chkReam_2, CType(2, Short))
		Me._chkReam_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReam_2.Name = "_chkReam_2"
		Me._chkReam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_2.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_2.TabIndex = 193
		Me._chkReam_2.Text = "Work Coordinate"
		Me._chkReam_2.UseVisualStyleBackColor = False
		Me._chkReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me._chkReam_1, CType(1, Short))
		Me._chkReam_1.Location = New System.Drawing.Point(12, 15)
		Me._chkReam_1.Name = "_chkReam_1"
		Me._chkReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_1.Size = New System.Drawing.Size(143, 16)
		Me._chkReam_1.TabIndex = 192
		Me._chkReam_1.Text = "Absolute or Incremental"
		Me._chkReam_1.UseVisualStyleBackColor = False
		Me._fraOperReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_6)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_5)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_4)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_3)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_2)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_1)
		Me._fraOperReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperReamDwell.SetIndex(Me._fraOperReamDwell_1, CType(1, Short))
		Me._fraOperReamDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._fraOperReamDwell_1.Name = "_fraOperReamDwell_1"
		Me._fraOperReamDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperReamDwell_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperReamDwell_1.TabIndex = 419
		Me._fraOperReamDwell_1.TabStop = False
		Me._fraOperReamDwell_1.Text = "Ream/W Dwell - G89"
		Me._chkReamDwell_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_6, CType(6, Short))
		Me._chkReamDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkReamDwell_6.Name = "_chkReamDwell_6"
		Me._chkReamDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_6.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_6.TabIndex = 191
		Me._chkReamDwell_6.Text = "Y Tool Change Pos."
		Me._chkReamDwell_6.UseVisualStyleBackColor = False
		Me._chkReamDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_5, CType(5, Short))
		Me._chkReamDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReamDwell_5.Name = "_chkReamDwell_5"
		Me._chkReamDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_5.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_5.TabIndex = 190
		Me._chkReamDwell_5.Text = "X Tool Change Pos."
		Me._chkReamDwell_5.UseVisualStyleBackColor = False
		Me._chkReamDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_4, CType(4, Short))
		Me._chkReamDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReamDwell_4.Name = "_chkReamDwell_4"
		Me._chkReamDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_4.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_4.TabIndex = 189
		Me._chkReamDwell_4.Text = "Dwell"
		Me._chkReamDwell_4.UseVisualStyleBackColor = False
		Me._chkReamDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_3, CType(3, Short))
		Me._chkReamDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReamDwell_3.Name = "_chkReamDwell_3"
		Me._chkReamDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_3.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_3.TabIndex = 188
		Me._chkReamDwell_3.Text = "Coolant"
		Me._chkReamDwell_3.UseVisualStyleBackColor = False
		Me._chkReamDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_2, CType(2, Short))
		Me._chkReamDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReamDwell_2.Name = "_chkReamDwell_2"
		Me._chkReamDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_2.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_2.TabIndex = 187
		Me._chkReamDwell_2.Text = "Work Coordinate"
		Me._chkReamDwell_2.UseVisualStyleBackColor = False
		Me._chkReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(Me._chkReamDwell_1, CType(1, Short))
		Me._chkReamDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkReamDwell_1.Name = "_chkReamDwell_1"
		Me._chkReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkReamDwell_1.TabIndex = 186
		Me._chkReamDwell_1.Text = "Absolute or Incremental"
		Me._chkReamDwell_1.UseVisualStyleBackColor = False
		Me.fraboring.BackColor = System.Drawing.SystemColors.Control
		Me.fraboring.Controls.Add(_fraOperBackBore_1)
		Me.fraboring.Controls.Add(_fraOperBoreDwell_1)
		Me.fraboring.Controls.Add(_fraOperFineBore_1)
		Me.fraboring.Controls.Add(_fraOperBoring_1)
		Me.fraboring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraboring.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraboring.Location = New System.Drawing.Point(12, 46)
		Me.fraboring.Name = "fraboring"
		Me.fraboring.Padding = New System.Windows.Forms.Padding(0)
		Me.fraboring.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraboring.Size = New System.Drawing.Size(355, 253)
		Me.fraboring.TabIndex = 413
		Me.fraboring.TabStop = False
		Me.fraboring.Text = "Boring"
		Me._fraOperBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_6)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_5)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_4)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_3)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_2)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_1)
		Me._fraOperBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBackBore.SetIndex(Me._fraOperBackBore_1, CType(1, Short))
		Me._fraOperBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._fraOperBackBore_1.Name = "_fraOperBackBore_1"
		Me._fraOperBackBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBackBore_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBackBore_1.TabIndex = 417
		Me._fraOperBackBore_1.TabStop = False
		Me._fraOperBackBore_1.Text = "Back Boring - G87"
		Me._chkBackBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_6, CType(6, Short))
		Me._chkBackBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBackBore_6.Name = "_chkBackBore_6"
		Me._chkBackBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_6.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_6.TabIndex = 168
		Me._chkBackBore_6.Text = "Y Tool Change Pos."
		Me._chkBackBore_6.UseVisualStyleBackColor = False
		Me._chkBackBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_5, CType(5, Short))
		Me._chkBackBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBackBore_5.Name = "_chkBackBore_5"
		Me._chkBackBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_5.TabIndex = 167
		Me._chkBackBore_5.Text = "X Tool Change Pos."
		Me._chkBackBore_5.UseVisualStyleBackColor = False
		Me._chkBackBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_4, CType(4, Short))
		Me._chkBackBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBackBore_4.Name = "_chkBackBore_4"
		Me._chkBackBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_4.TabIndex = 166
		Me._chkBackBore_4.Text = "Shift Amount"
		Me._chkBackBore_4.UseVisualStyleBackColor = False
		Me._chkBackBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_3, CType(3, Short))
		Me._chkBackBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBackBore_3.Name = "_chkBackBore_3"
		Me._chkBackBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_3.TabIndex = 165
		Me._chkBackBore_3.Text = "Coolant"
		Me._chkBackBore_3.UseVisualStyleBackColor = False
		Me._chkBackBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_2, CType(2, Short))
		Me._chkBackBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBackBore_2.Name = "_chkBackBore_2"
		Me._chkBackBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_2.TabIndex = 164
		Me._chkBackBore_2.Text = "Work Coordinate"
		Me._chkBackBore_2.UseVisualStyleBackColor = False
		Me._chkBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me._chkBackBore_1, CType(1, Short))
		Me._chkBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBackBore_1.Name = "_chkBackBore_1"
		Me._chkBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBackBore_1.TabIndex = 163
		Me._chkBackBore_1.Text = "Absolute  or Incremantal"
		Me._chkBackBore_1.UseVisualStyleBackColor = False
		Me._fraOperBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_6)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_5)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_4)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_3)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_2)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_1)
		Me._fraOperBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoreDwell.SetIndex(Me._fraOperBoreDwell_1, CType(1, Short))
		Me._fraOperBoreDwell_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperBoreDwell_1.Name = "_fraOperBoreDwell_1"
		Me._fraOperBoreDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoreDwell_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBoreDwell_1.TabIndex = 416
		Me._fraOperBoreDwell_1.TabStop = False
		Me._fraOperBoreDwell_1.Text = "Bore/W Dwell - G88"
		Me._chkBoreDwell_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_6, CType(6, Short))
		Me._chkBoreDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBoreDwell_6.Name = "_chkBoreDwell_6"
		Me._chkBoreDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_6.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_6.TabIndex = 180
		Me._chkBoreDwell_6.Text = "Y Tool Change Pos."
		Me._chkBoreDwell_6.UseVisualStyleBackColor = False
		Me._chkBoreDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_5, CType(5, Short))
		Me._chkBoreDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBoreDwell_5.Name = "_chkBoreDwell_5"
		Me._chkBoreDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_5.TabIndex = 179
		Me._chkBoreDwell_5.Text = "X Tool Change Pos."
		Me._chkBoreDwell_5.UseVisualStyleBackColor = False
		Me._chkBoreDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_4, CType(4, Short))
		Me._chkBoreDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBoreDwell_4.Name = "_chkBoreDwell_4"
		Me._chkBoreDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_4.TabIndex = 178
		Me._chkBoreDwell_4.Text = "Dwell"
		Me._chkBoreDwell_4.UseVisualStyleBackColor = False
		Me._chkBoreDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_3, CType(3, Short))
		Me._chkBoreDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBoreDwell_3.Name = "_chkBoreDwell_3"
		Me._chkBoreDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_3.TabIndex = 177
		Me._chkBoreDwell_3.Text = "Coolant"
		Me._chkBoreDwell_3.UseVisualStyleBackColor = False
		Me._chkBoreDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_2, CType(2, Short))
		Me._chkBoreDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBoreDwell_2.Name = "_chkBoreDwell_2"
		Me._chkBoreDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_2.TabIndex = 176
		Me._chkBoreDwell_2.Text = "WorkCoordinate"
		Me._chkBoreDwell_2.UseVisualStyleBackColor = False
		Me._chkBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_1, CType(1, Short))
		Me._chkBoreDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBoreDwell_1.Name = "_chkBoreDwell_1"
		Me._chkBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBoreDwell_1.TabIndex = 175
		Me._chkBoreDwell_1.Text = "Absolute or Incremental"
		Me._chkBoreDwell_1.UseVisualStyleBackColor = False
		Me._fraOperFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_6)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_5)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_4)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_3)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_2)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_1)
		Me._fraOperFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperFineBore.SetIndex(Me._fraOperFineBore_1, CType(1, Short))
		Me._fraOperFineBore_1.Location = New System.Drawing.Point(12, 130)
		Me._fraOperFineBore_1.Name = "_fraOperFineBore_1"
		Me._fraOperFineBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperFineBore_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperFineBore_1.TabIndex = 415
		Me._fraOperFineBore_1.TabStop = False
		Me._fraOperFineBore_1.Text = "Fine Boring - G76"
		Me._chkFineBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_6, CType(6, Short))
		Me._chkFineBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkFineBore_6.Name = "_chkFineBore_6"
		Me._chkFineBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_6.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_6.TabIndex = 174
		Me._chkFineBore_6.Text = "Y Tool Change Pos."
		Me._chkFineBore_6.UseVisualStyleBackColor = False
		Me._chkFineBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_5, CType(5, Short))
		Me._chkFineBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkFineBore_5.Name = "_chkFineBore_5"
		Me._chkFineBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_5.TabIndex = 173
		Me._chkFineBore_5.Text = "X Tool Change Pos."
		Me._chkFineBore_5.UseVisualStyleBackColor = False
		Me._chkFineBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_4, CType(4, Short))
		Me._chkFineBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkFineBore_4.Name = "_chkFineBore_4"
		Me._chkFineBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_4.TabIndex = 172
		Me._chkFineBore_4.Text = "Shift Amount"
		Me._chkFineBore_4.UseVisualStyleBackColor = False
		Me._chkFineBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_3, CType(3, Short))
		Me._chkFineBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkFineBore_3.Name = "_chkFineBore_3"
		Me._chkFineBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_3.TabIndex = 171
		Me._chkFineBore_3.Text = "Coolant"
		Me._chkFineBore_3.UseVisualStyleBackColor = False
		Me._chkFineBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_2, CType(2, Short))
		Me._chkFineBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkFineBore_2.Name = "_chkFineBore_2"
		Me._chkFineBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_2.TabIndex = 170
		Me._chkFineBore_2.Text = "Work Coordinate"
		Me._chkFineBore_2.UseVisualStyleBackColor = False
		Me._chkFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me._chkFineBore_1, CType(1, Short))
		Me._chkFineBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkFineBore_1.Name = "_chkFineBore_1"
		Me._chkFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkFineBore_1.TabIndex = 169
		Me._chkFineBore_1.Text = "Absolute or Incremental"
		Me._chkFineBore_1.UseVisualStyleBackColor = False
		Me._fraOperBoring_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoring_1.Controls.Add(_chkBore_5)
		Me._fraOperBoring_1.Controls.Add(_chkBore_4)
		Me._fraOperBoring_1.Controls.Add(_chkBore_3)
		Me._fraOperBoring_1.Controls.Add(_chkBore_2)
		Me._fraOperBoring_1.Controls.Add(_chkBore_1)
		Me._fraOperBoring_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoring_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoring.SetIndex(Me._fraOperBoring_1, CType(1, Short))
		Me._fraOperBoring_1.Location = New System.Drawing.Point(183, 130)
		Me._fraOperBoring_1.Name = "_fraOperBoring_1"
		Me._fraOperBoring_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoring_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoring_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBoring_1.TabIndex = 414
		Me._fraOperBoring_1.TabStop = False
		Me._fraOperBoring_1.Text = "Boring - G86"
		Me._chkBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me._chkBore_5, CType(5, Short))
		Me._chkBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBore_5.Name = "_chkBore_5"
		Me._chkBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_5.TabIndex = 185
		Me._chkBore_5.Text = "Y Tool Change Pos."
		Me._chkBore_5.UseVisualStyleBackColor = False
		Me._chkBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me._chkBore_4, CType(4, Short))
		Me._chkBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBore_4.Name = "_chkBore_4"
		Me._chkBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_4.TabIndex = 184
		Me._chkBore_4.Text = "X Tool Change Pos."
		Me._chkBore_4.UseVisualStyleBackColor = False
		Me._chkBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me._chkBore_3, CType(3, Short))
		Me._chkBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBore_3.Name = "_chkBore_3"
		Me._chkBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_3.TabIndex = 183
		Me._chkBore_3.Text = "Coolant"
		Me._chkBore_3.UseVisualStyleBackColor = False
		Me._chkBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me._chkBore_2, CType(2, Short))
		Me._chkBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBore_2.Name = "_chkBore_2"
		Me._chkBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_2.TabIndex = 182
		Me._chkBore_2.Text = "Work Coordinate"
		Me._chkBore_2.UseVisualStyleBackColor = False
		Me._chkBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me._chkBore_1, CType(1, Short))
		Me._chkBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBore_1.Name = "_chkBore_1"
		Me._chkBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBore_1.TabIndex = 181
		Me._chkBore_1.Text = "Absolute or Incremental"
		Me._chkBore_1.UseVisualStyleBackColor = False
		Me.lblBoreCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblBoreCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoreCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBoreCode.Location = New System.Drawing.Point(12, 317)
		Me.lblBoreCode.Name = "lblBoreCode"
		Me.lblBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBoreCode.Size = New System.Drawing.Size(169, 12)
		Me.lblBoreCode.TabIndex = 422
		Me.lblBoreCode.Text = "Bore, Ream Code:"
		Me._SSTab1_TabPage7.Controls.Add(lblSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_4)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_1)
		Me._SSTab1_TabPage7.Controls.Add(txtSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_5)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_6)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_7)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_8)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_9)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_10)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_11)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_12)
		Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
		Me._SSTab1_TabPage7.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage7.TabIndex = 7
		Me._SSTab1_TabPage7.Text = "Setup"
		Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetupCode.Location = New System.Drawing.Point(12, 245)
		Me.lblSetupCode.Name = "lblSetupCode"
		Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSetupCode.Size = New System.Drawing.Size(165, 16)
		Me.lblSetupCode.TabIndex = 412
		Me.lblSetupCode.Text = "Setup Code:"
		Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(txtSetupThickDefault)
		Me._fraSetup_4.Controls.Add(chkSetupThick)
		Me._fraSetup_4.Controls.Add(_lblSetup_4)
		Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(Me._fraSetup_4, CType(4, Short))
		Me._fraSetup_4.Location = New System.Drawing.Point(264, 26)
		Me._fraSetup_4.Name = "_fraSetup_4"
		Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_4.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_4.TabIndex = 405
		Me._fraSetup_4.TabStop = False
		Me._fraSetup_4.Text = "Material Thickness"
		Me.txtSetupThickDefault.AcceptsReturn = True
		Me.txtSetupThickDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupThickDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupThickDefault.Enabled = False
		Me.txtSetupThickDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupThickDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupThickDefault.Location = New System.Drawing.Point(151, 33)
		Me.txtSetupThickDefault.MaxLength = 0
		Me.txtSetupThickDefault.Name = "txtSetupThickDefault"
		Me.txtSetupThickDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupThickDefault.Size = New System.Drawing.Size(90, 20)
		Me.txtSetupThickDefault.TabIndex = 204
		Me.chkSetupThick.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupThick.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupThick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupThick.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupThick.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupThick.Name = "chkSetupThick"
		Me.chkSetupThick.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupThick.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupThick.TabIndex = 203
		Me.chkSetupThick.Text = "Prompt For"
		Me.chkSetupThick.UseVisualStyleBackColor = False
		Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(Me._lblSetup_4, CType(4, Short))
		Me._lblSetup_4.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_4.Name = "_lblSetup_4"
		Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_4.Size = New System.Drawing.Size(140, 16)
		Me._lblSetup_4.TabIndex = 406
		Me._lblSetup_4.Text = "Default Material Thickness"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
		Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(Me._fraSetup_3, CType(3, Short))
		Me._fraSetup_3.Location = New System.Drawing.Point(12, 167)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(241, 60)
		Me._fraSetup_3.TabIndex = 407
		Me._fraSetup_3.TabStop = False
		Me._fraSetup_3.Text = "Material Type"
		Me.txtSetupMatDefault.AcceptsReturn = True
		Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupMatDefault.Enabled = False
		Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupMatDefault.Location = New System.Drawing.Point(140, 33)
		Me.txtSetupMatDefault.MaxLength = 0
		Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
		Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupMatDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupMatDefault.TabIndex = 202
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupMat.TabIndex = 201
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
	End Sub
#End Region 
End Class
