Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
		Me.chkReamAbsInc.TabIndex = 192
		Me.chkReamAbsInc.Text = "Absolute or Incremental"
		Me.chkReamAbsInc.UseVisualStyleBackColor = False
		Me._fraOperReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellSubCoord)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellYToolPos)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellXToolPos)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellDwell)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellCoolant)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellWorkCoord)
		Me._fraOperReamDwell_1.Controls.Add(chkReamDwellAbsInc)
		Me._fraOperReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraOperReamDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._fraOperReamDwell_1.Name = "_fraOperReamDwell_1"
		Me._fraOperReamDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperReamDwell_1.Size = New System.Drawing.Size(160, 127)
		Me._fraOperReamDwell_1.TabIndex = 419
		Me._fraOperReamDwell_1.TabStop = False
		Me._fraOperReamDwell_1.Text = "Ream/W Dwell - G89"
		Me.chkReamDwellSubCoord.AutoSize = True
		Me.chkReamDwellSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellSubCoord.Location = New System.Drawing.Point(12, 45)
		Me.chkReamDwellSubCoord.Name = "chkReamDwellSubCoord"
		Me.chkReamDwellSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkReamDwellSubCoord.TabIndex = 192
		Me.chkReamDwellSubCoord.Text = "Sub Work Coodinate"
		Me.chkReamDwellSubCoord.UseVisualStyleBackColor = True
		Me.chkReamDwellYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellYToolPos.Location = New System.Drawing.Point(12, 105)
		Me.chkReamDwellYToolPos.Name = "chkReamDwellYToolPos"
		Me.chkReamDwellYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellYToolPos.Size = New System.Drawing.Size(133, 16)
		Me.chkReamDwellYToolPos.TabIndex = 191
		Me.chkReamDwellYToolPos.Text = "Y Tool Change Pos."
		Me.chkReamDwellYToolPos.UseVisualStyleBackColor = False
		Me.chkReamDwellXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellXToolPos.Location = New System.Drawing.Point(12, 90)
		Me.chkReamDwellXToolPos.Name = "chkReamDwellXToolPos"
		Me.chkReamDwellXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellXToolPos.Size = New System.Drawing.Size(133, 16)
		Me.chkReamDwellXToolPos.TabIndex = 190
		Me.chkReamDwellXToolPos.Text = "X Tool Change Pos."
		Me.chkReamDwellXToolPos.UseVisualStyleBackColor = False
		Me.chkReamDwellDwell.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellDwell.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellDwell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellDwell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellDwell.Location = New System.Drawing.Point(12, 75)
		Me.chkReamDwellDwell.Name = "chkReamDwellDwell"
		Me.chkReamDwellDwell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellDwell.Size = New System.Drawing.Size(133, 16)
		Me.chkReamDwellDwell.TabIndex = 189
		Me.chkReamDwellDwell.Text = "Dwell"
		Me.chkReamDwellDwell.UseVisualStyleBackColor = False
		Me.chkReamDwellCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellCoolant.Location = New System.Drawing.Point(12, 61)
		Me.chkReamDwellCoolant.Name = "chkReamDwellCoolant"
		Me.chkReamDwellCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellCoolant.Size = New System.Drawing.Size(133, 16)
		Me.chkReamDwellCoolant.TabIndex = 188
		Me.chkReamDwellCoolant.Text = "Coolant"
		Me.chkReamDwellCoolant.UseVisualStyleBackColor = False
		Me.chkReamDwellWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellWorkCoord.Location = New System.Drawing.Point(12, 30)
		Me.chkReamDwellWorkCoord.Name = "chkReamDwellWorkCoord"
		Me.chkReamDwellWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellWorkCoord.Size = New System.Drawing.Size(133, 16)
		Me.chkReamDwellWorkCoord.TabIndex = 187
		Me.chkReamDwellWorkCoord.Text = "Work Coordinate"
		Me.chkReamDwellWorkCoord.UseVisualStyleBackColor = False
		Me.chkReamDwellAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamDwellAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamDwellAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamDwellAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwellAbsInc.Location = New System.Drawing.Point(12, 15)
		Me.chkReamDwellAbsInc.Name = "chkReamDwellAbsInc"
		Me.chkReamDwellAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamDwellAbsInc.Size = New System.Drawing.Size(143, 16)
		Me.chkReamDwellAbsInc.TabIndex = 186
		Me.chkReamDwellAbsInc.Text = "Absolute or Incremental"
		Me.chkReamDwellAbsInc.UseVisualStyleBackColor = False
		Me.txtBoreCode.AcceptsReturn = True
		Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBoreCode.Location = New System.Drawing.Point(18, 362)
		Me.txtBoreCode.MaxLength = 0
		Me.txtBoreCode.Multiline = True
		Me.txtBoreCode.Name = "txtBoreCode"
		Me.txtBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBoreCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtBoreCode.Size = New System.Drawing.Size(433, 127)
		Me.txtBoreCode.TabIndex = 466
		Me.txtBoreCode.TabStop = False
		Me.txtBoreCode.WordWrap = False
		Me.cmdMillBoreReamSelect.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMillBoreReamSelect.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMillBoreReamSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMillBoreReamSelect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMillBoreReamSelect.Location = New System.Drawing.Point(558, 10)
		Me.cmdMillBoreReamSelect.Name = "cmdMillBoreReamSelect"
		Me.cmdMillBoreReamSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMillBoreReamSelect.Size = New System.Drawing.Size(70, 20)
		Me.cmdMillBoreReamSelect.TabIndex = 468
		Me.cmdMillBoreReamSelect.TabStop = False
		Me.cmdMillBoreReamSelect.Text = "Select All"
		Me.cmdMillBoreReamSelect.UseVisualStyleBackColor = False
		Me.cmdMillBoreReamUnSelect.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMillBoreReamUnSelect.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMillBoreReamUnSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMillBoreReamUnSelect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMillBoreReamUnSelect.Location = New System.Drawing.Point(641, 10)
		Me.cmdMillBoreReamUnSelect.Name = "cmdMillBoreReamUnSelect"
		Me.cmdMillBoreReamUnSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMillBoreReamUnSelect.Size = New System.Drawing.Size(70, 20)
		Me.cmdMillBoreReamUnSelect.TabIndex = 469
		Me.cmdMillBoreReamUnSelect.TabStop = False
		Me.cmdMillBoreReamUnSelect.Text = "UnSelect"
		Me.cmdMillBoreReamUnSelect.UseVisualStyleBackColor = False
		Me.PostOperations.BackColor = System.Drawing.SystemColors.Control
		Me.PostOperations.Controls.Add(cmdPostOpUnSelect)
		Me.PostOperations.Controls.Add(cmdPostOpSelect)
		Me.PostOperations.Controls.Add(txtOperationCode)
		Me.PostOperations.Controls.Add(fraPostOperations)
		Me.PostOperations.Controls.Add(lblOperationCode)
		Me.PostOperations.Location = New System.Drawing.Point(4, 22)
		Me.PostOperations.Name = "PostOperations"
		Me.PostOperations.Size = New System.Drawing.Size(830, 748)
		Me.PostOperations.TabIndex = 10
		Me.PostOperations.Text = "Post Operations"
		Me.cmdPostOpUnSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPostOpUnSelect.Location = New System.Drawing.Point(666, 13)
		Me.cmdPostOpUnSelect.Name = "cmdPostOpUnSelect"
		Me.cmdPostOpUnSelect.Size = New System.Drawing.Size(70, 20)
		Me.cmdPostOpUnSelect.TabIndex = 379
		Me.cmdPostOpUnSelect.Text = "UnSelect"
		Me.cmdPostOpUnSelect.UseVisualStyleBackColor = True
		Me.cmdPostOpSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPostOpSelect.Location = New System.Drawing.Point(586, 13)
		Me.cmdPostOpSelect.Name = "cmdPostOpSelect"
		Me.cmdPostOpSelect.Size = New System.Drawing.Size(70, 20)
		Me.cmdPostOpSelect.TabIndex = 378
		Me.cmdPostOpSelect.Text = "Select All"
		Me.cmdPostOpSelect.UseVisualStyleBackColor = True
		Me.txtOperationCode.AcceptsReturn = True
		Me.txtOperationCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtOperationCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOperationCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOperationCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOperationCode.Location = New System.Drawing.Point(39, 426)
		Me.txtOperationCode.MaxLength = 0
		Me.txtOperationCode.Multiline = True
		Me.txtOperationCode.Name = "txtOperationCode"
		Me.txtOperationCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOperationCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtOperationCode.Size = New System.Drawing.Size(505, 157)
		Me.txtOperationCode.TabIndex = 376
		Me.txtOperationCode.TabStop = False
		Me.txtOperationCode.WordWrap = False
		Me.fraPostOperations.Controls.Add(fraSubSpindleOperations)
		Me.fraPostOperations.Controls.Add(fraProgramOptionalStop)
		Me.fraPostOperations.Controls.Add(fraMillTurnSetupOperations)
		Me.fraPostOperations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostOperations.Location = New System.Drawing.Point(39, 42)
		Me.fraPostOperations.Name = "fraPostOperations"
		Me.fraPostOperations.Size = New System.Drawing.Size(698, 351)
		Me.fraPostOperations.TabIndex = 0
		Me.fraPostOperations.TabStop = False
		Me.fraPostOperations.Text = "Post Operations"
		Me.fraSubSpindleOperations.Controls.Add(fraTurnSubSpindleOperation)
		Me.fraSubSpindleOperations.Controls.Add(fraMillSubSpindleOperation)
		Me.fraSubSpindleOperations.Enabled = False
		Me.fraSubSpindleOperations.Location = New System.Drawing.Point(18, 212)
		Me.fraSubSpindleOperations.Name = "fraSubSpindleOperations"
		Me.fraSubSpindleOperations.Size = New System.Drawing.Size(361, 122)
		Me.fraSubSpindleOperations.TabIndex = 439
		Me.fraSubSpindleOperations.TabStop = False
		Me.fraSubSpindleOperations.Text = "Mill and Turn Sub Spindle Operations"
		Me.fraTurnSubSpindleOperation.Controls.Add(chkTurnSubSpindleSpindleDirection)
		Me.fraTurnSubSpindleOperation.Controls.Add(chkTurnSubSpindleCoolant)
		Me.fraTurnSubSpindleOperation.Controls.Add(chkTurnSubSpindleSubWork)
		Me.fraTurnSubSpindleOperation.Controls.Add(chkTurnSubSpindleWorkCoord)
		Me.fraTurnSubSpindleOperation.Location = New System.Drawing.Point(188, 19)
		Me.fraTurnSubSpindleOperation.Name = "fraTurnSubSpindleOperation"
		Me.fraTurnSubSpindleOperation.Size = New System.Drawing.Size(157, 92)
		Me.fraTurnSubSpindleOperation.TabIndex = 439
		Me.fraTurnSubSpindleOperation.TabStop = False
		Me.fraTurnSubSpindleOperation.Text = "Turn Sub Spindle Op."
		Me.chkTurnSubSpindleSpindleDirection.AutoSize = True
		Me.chkTurnSubSpindleSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSubSpindleSpindleDirection.Location = New System.Drawing.Point(11, 59)
		Me.chkTurnSubSpindleSpindleDirection.Name = "chkTurnSubSpindleSpindleDirection"
		Me.chkTurnSubSpindleSpindleDirection.Size = New System.Drawing.Size(106, 17)
		Me.chkTurnSubSpindleSpindleDirection.TabIndex = 5
		Me.chkTurnSubSpindleSpindleDirection.Text = "Spindle Direction"
		Me.chkTurnSubSpindleSpindleDirection.UseVisualStyleBackColor = True
		Me.chkTurnSubSpindleCoolant.AutoSize = True
		Me.chkTurnSubSpindleCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSubSpindleCoolant.Location = New System.Drawing.Point(11, 44)
		Me.chkTurnSubSpindleCoolant.Name = "chkTurnSubSpindleCoolant"
		Me.chkTurnSubSpindleCoolant.Size = New System.Drawing.Size(62, 17)
		Me.chkTurnSubSpindleCoolant.TabIndex = 4
		Me.chkTurnSubSpindleCoolant.Text = "Coolant"
		Me.chkTurnSubSpindleCoolant.UseVisualStyleBackColor = True
		Me.chkTurnSubSpindleSubWork.AutoSize = True
		Me.chkTurnSubSpindleSubWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSubSpindleSubWork.Location = New System.Drawing.Point(11, 29)
		Me.chkTurnSubSpindleSubWork.Name = "chkTurnSubSpindleSubWork"
		Me.chkTurnSubSpindleSubWork.Size = New System.Drawing.Size(128, 17)
		Me.chkTurnSubSpindleSubWork.TabIndex = 3
		Me.chkTurnSubSpindleSubWork.Text = "Sub Work Coordinate"
		Me.chkTurnSubSpindleSubWork.UseVisualStyleBackColor = True
		Me.chkTurnSubSpindleWorkCoord.AutoSize = True
		Me.chkTurnSubSpindleWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSubSpindleWorkCoord.Location = New System.Drawing.Point(11, 14)
		Me.chkTurnSubSpindleWorkCoord.Name = "chkTurnSubSpindleWorkCoord"
		Me.chkTurnSubSpindleWorkCoord.Size = New System.Drawing.Size(106, 17)
		Me.chkTurnSubSpindleWorkCoord.TabIndex = 2
		Me.chkTurnSubSpindleWorkCoord.Text = "Work Coordinate"
		Me.chkTurnSubSpindleWorkCoord.UseVisualStyleBackColor = True
		Me.fraMillSubSpindleOperation.Controls.Add(chkMillSubSpindleSpindleDirection)
		Me.fraMillSubSpindleOperation.Controls.Add(chkMillSubSpindleCoolant)
		Me.fraMillSubSpindleOperation.Controls.Add(chkMillSubSpindleSubWork)
		Me.fraMillSubSpindleOperation.Controls.Add(chkMillSubSpindleWorkCoord)
		Me.fraMillSubSpindleOperation.Location = New System.Drawing.Point(14, 19)
		Me.fraMillSubSpindleOperation.Name = "fraMillSubSpindleOperation"
		Me.fraMillSubSpindleOperation.Size = New System.Drawing.Size(157, 92)
		Me.fraMillSubSpindleOperation.TabIndex = 438
		Me.fraMillSubSpindleOperation.TabStop = False
		Me.fraMillSubSpindleOperation.Text = "Mill Sub Spindle Op."
		Me.chkMillSubSpindleSpindleDirection.AutoSize = True
		Me.chkMillSubSpindleSpindleDirection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSubSpindleSpindleDirection.Location = New System.Drawing.Point(11, 59)
		Me.chkMillSubSpindleSpindleDirection.Name = "chkMillSubSpindleSpindleDirection"
		Me.chkMillSubSpindleSpindleDirection.Size = New System.Drawing.Size(106, 17)
		Me.chkMillSubSpindleSpindleDirection.TabIndex = 5
		Me.chkMillSubSpindleSpindleDirection.Text = "Spindle Direction"
		Me.chkMillSubSpindleSpindleDirection.UseVisualStyleBackColor = True
		Me.chkMillSubSpindleCoolant.AutoSize = True
		Me.chkMillSubSpindleCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSubSpindleCoolant.Location = New System.Drawing.Point(11, 44)
		Me.chkMillSubSpindleCoolant.Name = "chkMillSubSpindleCoolant"
		Me.chkMillSubSpindleCoolant.Size = New System.Drawing.Size(62, 17)
		Me.chkMillSubSpindleCoolant.TabIndex = 4
		Me.chkMillSubSpindleCoolant.Text = "Coolant"
		Me.chkMillSubSpindleCoolant.UseVisualStyleBackColor = True
		Me.chkMillSubSpindleSubWork.AutoSize = True
		Me.chkMillSubSpindleSubWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSubSpindleSubWork.Location = New System.Drawing.Point(11, 29)
		Me.chkMillSubSpindleSubWork.Name = "chkMillSubSpindleSubWork"
		Me.chkMillSubSpindleSubWork.Size = New System.Drawing.Size(128, 17)
		Me.chkMillSubSpindleSubWork.TabIndex = 3
		Me.chkMillSubSpindleSubWork.Text = "Sub Work Coordinate"
		Me.chkMillSubSpindleSubWork.UseVisualStyleBackColor = True
		Me.chkMillSubSpindleWorkCoord.AutoSize = True
		Me.chkMillSubSpindleWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSubSpindleWorkCoord.Location = New System.Drawing.Point(11, 14)
		Me.chkMillSubSpindleWorkCoord.Name = "chkMillSubSpindleWorkCoord"
		Me.chkMillSubSpindleWorkCoord.Size = New System.Drawing.Size(106, 17)
		Me.chkMillSubSpindleWorkCoord.TabIndex = 2
		Me.chkMillSubSpindleWorkCoord.Text = "Work Coordinate"
		Me.chkMillSubSpindleWorkCoord.UseVisualStyleBackColor = True
		Me.fraProgramOptionalStop.Controls.Add(fraOptionalStop)
		Me.fraProgramOptionalStop.Controls.Add(fraProgramStop)
		Me.fraProgramOptionalStop.Location = New System.Drawing.Point(397, 26)
		Me.fraProgramOptionalStop.Name = "fraProgramOptionalStop"
		Me.fraProgramOptionalStop.Size = New System.Drawing.Size(290, 173)
		Me.fraProgramOptionalStop.TabIndex = 373
		Me.fraProgramOptionalStop.TabStop = False
		Me.fraProgramOptionalStop.Text = "Program and Optional Stop"
		Me.fraOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptionalStop.Controls.Add(chkOptionalStop)
		Me.fraOptionalStop.Controls.Add(TextBox3)
		Me.fraOptionalStop.Controls.Add(Button131)
		Me.fraOptionalStop.Controls.Add(lblOptionalStop)
		Me.fraOptionalStop.Controls.Add(txtOptionalStop)
		Me.fraOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOptionalStop.Location = New System.Drawing.Point(18, 90)
		Me.fraOptionalStop.Name = "fraOptionalStop"
		Me.fraOptionalStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOptionalStop.Size = New System.Drawing.Size(254, 68)
		Me.fraOptionalStop.TabIndex = 374
		Me.fraOptionalStop.TabStop = False
		Me.fraOptionalStop.Text = "Optional Stop"
		Me.chkOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.chkOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOptionalStop.Location = New System.Drawing.Point(24, 22)
		Me.chkOptionalStop.Name = "chkOptionalStop"
		Me.chkOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOptionalStop.Size = New System.Drawing.Size(221, 16)
		Me.chkOptionalStop.TabIndex = 486
		Me.chkOptionalStop.Text = "Make Available in CAMWorks"
		Me.chkOptionalStop.UseVisualStyleBackColor = False
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox3.Location = New System.Drawing.Point(-4976, 334)
		Me.TextBox3.MaxLength = 0
		Me.TextBox3.Multiline = True
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox3.Size = New System.Drawing.Size(377, 231)
		Me.TextBox3.TabIndex = 372
		Me.TextBox3.TabStop = False
		Me.Button131.BackColor = System.Drawing.SystemColors.Control
		Me.Button131.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button131.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button131.Location = New System.Drawing.Point(-4384, 149)
		Me.Button131.Name = "Button131"
		Me.Button131.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button131.Size = New System.Drawing.Size(89, 23)
		Me.Button131.TabIndex = 371
		Me.Button131.TabStop = False
		Me.Button131.Text = "Cancel"
		Me.Button131.UseVisualStyleBackColor = False
		Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalStop.Location = New System.Drawing.Point(21, 41)
		Me.lblOptionalStop.Name = "lblOptionalStop"
		Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
		Me.lblOptionalStop.TabIndex = 374
		Me.lblOptionalStop.Text = "Optional Stop Code"
		Me.txtOptionalStop.BackColor = System.Drawing.SystemColors.Window
		Me.txtOptionalStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOptionalStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOptionalStop.Location = New System.Drawing.Point(129, 41)
		Me.txtOptionalStop.Name = "txtOptionalStop"
		Me.txtOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOptionalStop.Size = New System.Drawing.Size(109, 16)
		Me.txtOptionalStop.TabIndex = 373
		Me.fraProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraProgramStop.Controls.Add(chkProgramStop)
		Me.fraProgramStop.Controls.Add(lblProgramStop)
		Me.fraProgramStop.Controls.Add(txtProgramStop)
		Me.fraProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraProgramStop.Location = New System.Drawing.Point(18, 16)
		Me.fraProgramStop.Name = "fraProgramStop"
		Me.fraProgramStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraProgramStop.Size = New System.Drawing.Size(254, 68)
		Me.fraProgramStop.TabIndex = 373
		Me.fraProgramStop.TabStop = False
		Me.fraProgramStop.Text = "Program Stop"
		Me.chkProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgramStop.Location = New System.Drawing.Point(24, 23)
		Me.chkProgramStop.Name = "chkProgramStop"
		Me.chkProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgramStop.Size = New System.Drawing.Size(225, 16)
		Me.chkProgramStop.TabIndex = 485
		Me.chkProgramStop.Text = "Make Available in CAMWorks"
		Me.chkProgramStop.UseVisualStyleBackColor = False
		Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProgramStop.Location = New System.Drawing.Point(21, 42)
		Me.lblProgramStop.Name = "lblProgramStop"
		Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProgramStop.Size = New System.Drawing.Size(105, 16)
		Me.lblProgramStop.TabIndex = 368
		Me.lblProgramStop.Text = "Program Stop Code"
		Me.txtProgramStop.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgramStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.txtProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgramStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgramStop.Location = New System.Drawing.Point(129, 42)
		Me.txtProgramStop.Name = "txtProgramStop"
		Me.txtProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgramStop.Size = New System.Drawing.Size(109, 16)
		Me.txtProgramStop.TabIndex = 367
		Me.fraMillTurnSetupOperations.Controls.Add(fraTurnSetupOperation)
		Me.fraMillTurnSetupOperations.Controls.Add(fraMillSetupOperation)
		Me.fraMillTurnSetupOperations.Enabled = False
		Me.fraMillTurnSetupOperations.Location = New System.Drawing.Point(16, 26)
		Me.fraMillTurnSetupOperations.Name = "fraMillTurnSetupOperations"
		Me.fraMillTurnSetupOperations.Size = New System.Drawing.Size(364, 173)
		Me.fraMillTurnSetupOperations.TabIndex = 0
		Me.fraMillTurnSetupOperations.TabStop = False
		Me.fraMillTurnSetupOperations.Text = "Mill and Turn Setup Operations"
		Me.fraTurnSetupOperation.Controls.Add(chkTurnSetupCoolant)
		Me.fraTurnSetupOperation.Controls.Add(chkTurnSetupSubCoord)
		Me.fraTurnSetupOperation.Controls.Add(chkTurnSetupWorkCoord)
		Me.fraTurnSetupOperation.Controls.Add(chkTurnSetupAbsInc)
		Me.fraTurnSetupOperation.Location = New System.Drawing.Point(190, 17)
		Me.fraTurnSetupOperation.Name = "fraTurnSetupOperation"
		Me.fraTurnSetupOperation.Size = New System.Drawing.Size(158, 141)
		Me.fraTurnSetupOperation.TabIndex = 494
		Me.fraTurnSetupOperation.TabStop = False
		Me.fraTurnSetupOperation.Text = "Turn Setup Operation"
		Me.chkTurnSetupCoolant.AutoSize = True
		Me.chkTurnSetupCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSetupCoolant.Location = New System.Drawing.Point(8, 59)
		Me.chkTurnSetupCoolant.Name = "chkTurnSetupCoolant"
		Me.chkTurnSetupCoolant.Size = New System.Drawing.Size(62, 17)
		Me.chkTurnSetupCoolant.TabIndex = 3
		Me.chkTurnSetupCoolant.Text = "Coolant"
		Me.chkTurnSetupCoolant.UseVisualStyleBackColor = True
		Me.chkTurnSetupSubCoord.AutoSize = True
		Me.chkTurnSetupSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSetupSubCoord.Location = New System.Drawing.Point(8, 44)
		Me.chkTurnSetupSubCoord.Name = "chkTurnSetupSubCoord"
		Me.chkTurnSetupSubCoord.Size = New System.Drawing.Size(128, 17)
		Me.chkTurnSetupSubCoord.TabIndex = 2
		Me.chkTurnSetupSubCoord.Text = "Sub Work Coordinate"
		Me.chkTurnSetupSubCoord.UseVisualStyleBackColor = True
		Me.chkTurnSetupWorkCoord.AutoSize = True
		Me.chkTurnSetupWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSetupWorkCoord.Location = New System.Drawing.Point(8, 29)
		Me.chkTurnSetupWorkCoord.Name = "chkTurnSetupWorkCoord"
		Me.chkTurnSetupWorkCoord.Size = New System.Drawing.Size(106, 17)
		Me.chkTurnSetupWorkCoord.TabIndex = 1
		Me.chkTurnSetupWorkCoord.Text = "Work Coordinate"
		Me.chkTurnSetupWorkCoord.UseVisualStyleBackColor = True
		Me.chkTurnSetupAbsInc.AutoSize = True
		Me.chkTurnSetupAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnSetupAbsInc.Location = New System.Drawing.Point(8, 14)
		Me.chkTurnSetupAbsInc.Name = "chkTurnSetupAbsInc"
		Me.chkTurnSetupAbsInc.Size = New System.Drawing.Size(137, 17)
		Me.chkTurnSetupAbsInc.TabIndex = 0
		Me.chkTurnSetupAbsInc.Text = "Absolute or Incremental"
		Me.chkTurnSetupAbsInc.UseVisualStyleBackColor = True
		Me.fraMillSetupOperation.Controls.Add(chkMillSetupCoolant)
		Me.fraMillSetupOperation.Controls.Add(chkMillSetupSubCoord)
		Me.fraMillSetupOperation.Controls.Add(chkMillSetupWorkCoord)
		Me.fraMillSetupOperation.Controls.Add(chkMillSetupAbsInc)
		Me.fraMillSetupOperation.Location = New System.Drawing.Point(15, 17)
		Me.fraMillSetupOperation.Name = "fraMillSetupOperation"
		Me.fraMillSetupOperation.Size = New System.Drawing.Size(158, 141)
		Me.fraMillSetupOperation.TabIndex = 493
		Me.fraMillSetupOperation.TabStop = False
		Me.fraMillSetupOperation.Text = "Mill Setup Operation"
		Me.chkMillSetupCoolant.AutoSize = True
		Me.chkMillSetupCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSetupCoolant.Location = New System.Drawing.Point(13, 59)
		Me.chkMillSetupCoolant.Name = "chkMillSetupCoolant"
		Me.chkMillSetupCoolant.Size = New System.Drawing.Size(62, 17)
		Me.chkMillSetupCoolant.TabIndex = 3
		Me.chkMillSetupCoolant.Text = "Coolant"
		Me.chkMillSetupCoolant.UseVisualStyleBackColor = True
		Me.chkMillSetupSubCoord.AutoSize = True
		Me.chkMillSetupSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSetupSubCoord.Location = New System.Drawing.Point(13, 44)
		Me.chkMillSetupSubCoord.Name = "chkMillSetupSubCoord"
		Me.chkMillSetupSubCoord.Size = New System.Drawing.Size(128, 17)
		Me.chkMillSetupSubCoord.TabIndex = 2
		Me.chkMillSetupSubCoord.Text = "Sub Work Coordinate"
		Me.chkMillSetupSubCoord.UseVisualStyleBackColor = True
		Me.chkMillSetupWorkCoord.AutoSize = True
		Me.chkMillSetupWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSetupWorkCoord.Location = New System.Drawing.Point(13, 29)
		Me.chkMillSetupWorkCoord.Name = "chkMillSetupWorkCoord"
		Me.chkMillSetupWorkCoord.Size = New System.Drawing.Size(106, 17)
		Me.chkMillSetupWorkCoord.TabIndex = 1
		Me.chkMillSetupWorkCoord.Text = "Work Coordinate"
		Me.chkMillSetupWorkCoord.UseVisualStyleBackColor = True
		Me.chkMillSetupAbsInc.AutoSize = True
		Me.chkMillSetupAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillSetupAbsInc.Location = New System.Drawing.Point(13, 14)
		Me.chkMillSetupAbsInc.Name = "chkMillSetupAbsInc"
		Me.chkMillSetupAbsInc.Size = New System.Drawing.Size(137, 17)
		Me.chkMillSetupAbsInc.TabIndex = 0
		Me.chkMillSetupAbsInc.Text = "Absolute or Incremental"
		Me.chkMillSetupAbsInc.UseVisualStyleBackColor = True
		Me.lblOperationCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblOperationCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOperationCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOperationCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOperationCode.Location = New System.Drawing.Point(39, 406)
		Me.lblOperationCode.Name = "lblOperationCode"
		Me.lblOperationCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOperationCode.Size = New System.Drawing.Size(173, 22)
		Me.lblOperationCode.TabIndex = 377
		Me.lblOperationCode.Text = "Post Operation Code:"
		Me.AbsolutePresetSetupQuestions.BackColor = System.Drawing.SystemColors.Control
		Me.AbsolutePresetSetupQuestions.Controls.Add(lblAbsolutePreset)
		Me.AbsolutePresetSetupQuestions.Controls.Add(txtAbsolutePreset)
		Me.AbsolutePresetSetupQuestions.Controls.Add(fraFront2Setup)
		Me.AbsolutePresetSetupQuestions.Controls.Add(fraFront1Setup)
		Me.AbsolutePresetSetupQuestions.Controls.Add(fraRear2Setup)
		Me.AbsolutePresetSetupQuestions.Controls.Add(fraRear1Setup)
		Me.AbsolutePresetSetupQuestions.Location = New System.Drawing.Point(4, 22)
		Me.AbsolutePresetSetupQuestions.Name = "AbsolutePresetSetupQuestions"
		Me.AbsolutePresetSetupQuestions.Size = New System.Drawing.Size(830, 748)
		Me.AbsolutePresetSetupQuestions.TabIndex = 13
		Me.AbsolutePresetSetupQuestions.Text = "Absolute Preset"
		Me.lblAbsolutePreset.AutoSize = True
		Me.lblAbsolutePreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAbsolutePreset.Location = New System.Drawing.Point(20, 509)
		Me.lblAbsolutePreset.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblAbsolutePreset.Name = "lblAbsolutePreset"
		Me.lblAbsolutePreset.Size = New System.Drawing.Size(133, 13)
		Me.lblAbsolutePreset.TabIndex = 393
		Me.lblAbsolutePreset.Text = "Absolute Preset Code:"
		Me.txtAbsolutePreset.Location = New System.Drawing.Point(18, 529)
		Me.txtAbsolutePreset.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.txtAbsolutePreset.Multiline = True
		Me.txtAbsolutePreset.Name = "txtAbsolutePreset"
		Me.txtAbsolutePreset.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtAbsolutePreset.Size = New System.Drawing.Size(618, 138)
		Me.txtAbsolutePreset.TabIndex = 392
		Me.txtAbsolutePreset.WordWrap = False
		Me.fraFront2Setup.BackColor = System.Drawing.SystemColors.Control
		Me.fraFront2Setup.Controls.Add(fraFront2SubSpindle)
		Me.fraFront2Setup.Controls.Add(fraFront2MainSpindle)
		Me.fraFront2Setup.Enabled = False
		Me.fraFront2Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFront2Setup.Location = New System.Drawing.Point(336, 254)
		Me.fraFront2Setup.Name = "fraFront2Setup"
		Me.fraFront2Setup.Size = New System.Drawing.Size(299, 236)
		Me.fraFront2Setup.TabIndex = 391
		Me.fraFront2Setup.TabStop = False
		Me.fraFront2Setup.Text = "Front 2 X and Z Preset"
		Me.fraFront2SubSpindle.Controls.Add(txtFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(lblFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(chkFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(txtFront2SubZPreset)
		Me.fraFront2SubSpindle.Controls.Add(lblFront2SubZPreset)
		Me.fraFront2SubSpindle.Controls.Add(chkFront2SubZPreset)
		Me.fraFront2SubSpindle.Enabled = False
		Me.fraFront2SubSpindle.Location = New System.Drawing.Point(16, 123)
		Me.fraFront2SubSpindle.Name = "fraFront2SubSpindle"
		Me.fraFront2SubSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraFront2SubSpindle.TabIndex = 6
		Me.fraFront2SubSpindle.TabStop = False
		Me.fraFront2SubSpindle.Text = " Sub Spindle"
		Me.txtFront2SubXPreset.Enabled = False
		Me.txtFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2SubXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtFront2SubXPreset.Name = "txtFront2SubXPreset"
		Me.txtFront2SubXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront2SubXPreset.TabIndex = 5
		Me.lblFront2SubXPreset.AutoSize = True
		Me.lblFront2SubXPreset.Enabled = False
		Me.lblFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2SubXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblFront2SubXPreset.Name = "lblFront2SubXPreset"
		Me.lblFront2SubXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront2SubXPreset.TabIndex = 4
		Me.lblFront2SubXPreset.Text = "Default X Preset"
		Me.chkFront2SubXPreset.AutoSize = True
		Me.chkFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2SubXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkFront2SubXPreset.Name = "chkFront2SubXPreset"
		Me.chkFront2SubXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront2SubXPreset.TabIndex = 3
		Me.chkFront2SubXPreset.Text = "Prompt For X Preset"
		Me.chkFront2SubXPreset.UseVisualStyleBackColor = True
		Me.txtFront2SubZPreset.Enabled = False
		Me.txtFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2SubZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtFront2SubZPreset.Name = "txtFront2SubZPreset"
		Me.txtFront2SubZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront2SubZPreset.TabIndex = 2
		Me.lblFront2SubZPreset.AutoSize = True
		Me.lblFront2SubZPreset.Enabled = False
		Me.lblFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2SubZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblFront2SubZPreset.Name = "lblFront2SubZPreset"
		Me.lblFront2SubZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront2SubZPreset.TabIndex = 1
		Me.lblFront2SubZPreset.Text = "Default Z Preset"
		Me.chkFront2SubZPreset.AutoSize = True
		Me.chkFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2SubZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkFront2SubZPreset.Name = "chkFront2SubZPreset"
		Me.chkFront2SubZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront2SubZPreset.TabIndex = 0
		Me.chkFront2SubZPreset.Text = "Prompt For Z Preset"
		Me.chkFront2SubZPreset.UseVisualStyleBackColor = True
		Me.fraFront2MainSpindle.Controls.Add(txtFront2MainXPreset)
		Me.fraFront2MainSpindle.Controls.Add(lblFront2MainXPreset)
		Me.fraFront2MainSpindle.Controls.Add(chkFront2MainXPreset)
		Me.fraFront2MainSpindle.Controls.Add(txtFront2MainZPreset)
		Me.fraFront2MainSpindle.Controls.Add(lblFront2MainZPreset)
		Me.fraFront2MainSpindle.Controls.Add(chkFront2MainZPreset)
		Me.fraFront2MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraFront2MainSpindle.Name = "fraFront2MainSpindle"
		Me.fraFront2MainSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraFront2MainSpindle.TabIndex = 0
		Me.fraFront2MainSpindle.TabStop = False
		Me.fraFront2MainSpindle.Text = "Main Spindle"
		Me.txtFront2MainXPreset.Enabled = False
		Me.txtFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2MainXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtFront2MainXPreset.Name = "txtFront2MainXPreset"
		Me.txtFront2MainXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront2MainXPreset.TabIndex = 5
		Me.lblFront2MainXPreset.AutoSize = True
		Me.lblFront2MainXPreset.Enabled = False
		Me.lblFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2MainXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblFront2MainXPreset.Name = "lblFront2MainXPreset"
		Me.lblFront2MainXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront2MainXPreset.TabIndex = 4
		Me.lblFront2MainXPreset.Text = "Default X Preset"
		Me.chkFront2MainXPreset.AutoSize = True
		Me.chkFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2MainXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkFront2MainXPreset.Name = "chkFront2MainXPreset"
		Me.chkFront2MainXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront2MainXPreset.TabIndex = 3
		Me.chkFront2MainXPreset.Text = "Prompt For X Preset"
		Me.chkFront2MainXPreset.UseVisualStyleBackColor = True
		Me.txtFront2MainZPreset.Enabled = False
		Me.txtFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2MainZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtFront2MainZPreset.Name = "txtFront2MainZPreset"
		Me.txtFront2MainZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront2MainZPreset.TabIndex = 2
		Me.lblFront2MainZPreset.AutoSize = True
		Me.lblFront2MainZPreset.Enabled = False
		Me.lblFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2MainZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblFront2MainZPreset.Name = "lblFront2MainZPreset"
		Me.lblFront2MainZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront2MainZPreset.TabIndex = 1
		Me.lblFront2MainZPreset.Text = "Default Z Preset"
		Me.chkFront2MainZPreset.AutoSize = True
		Me.chkFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2MainZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkFront2MainZPreset.Name = "chkFront2MainZPreset"
		Me.chkFront2MainZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront2MainZPreset.TabIndex = 0
		Me.chkFront2MainZPreset.Text = "Prompt For Z Preset"
		Me.chkFront2MainZPreset.UseVisualStyleBackColor = True
		Me.fraFront1Setup.BackColor = System.Drawing.SystemColors.Control
		Me.fraFront1Setup.Controls.Add(fraFront1SubSpindle)
		Me.fraFront1Setup.Controls.Add(fraFront1MainSpindle)
		Me.fraFront1Setup.Enabled = False
		Me.fraFront1Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFront1Setup.Location = New System.Drawing.Point(18, 254)
		Me.fraFront1Setup.Name = "fraFront1Setup"
		Me.fraFront1Setup.Size = New System.Drawing.Size(299, 236)
		Me.fraFront1Setup.TabIndex = 389
		Me.fraFront1Setup.TabStop = False
		Me.fraFront1Setup.Text = "Front 1 X and Z Preset"
		Me.fraFront1SubSpindle.Controls.Add(txtFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(lblFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(chkFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(txtFront1SubZPreset)
		Me.fraFront1SubSpindle.Controls.Add(lblFront1SubZPreset)
		Me.fraFront1SubSpindle.Controls.Add(chkFront1SubZPreset)
		Me.fraFront1SubSpindle.Enabled = False
		Me.fraFront1SubSpindle.Location = New System.Drawing.Point(16, 123)
		Me.fraFront1SubSpindle.Name = "fraFront1SubSpindle"
		Me.fraFront1SubSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraFront1SubSpindle.TabIndex = 6
		Me.fraFront1SubSpindle.TabStop = False
		Me.fraFront1SubSpindle.Text = " Sub Spindle"
		Me.txtFront1SubXPreset.Enabled = False
		Me.txtFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1SubXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtFront1SubXPreset.Name = "txtFront1SubXPreset"
		Me.txtFront1SubXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront1SubXPreset.TabIndex = 5
		Me.lblFront1SubXPreset.AutoSize = True
		Me.lblFront1SubXPreset.Enabled = False
		Me.lblFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1SubXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblFront1SubXPreset.Name = "lblFront1SubXPreset"
		Me.lblFront1SubXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront1SubXPreset.TabIndex = 4
		Me.lblFront1SubXPreset.Text = "Default X Preset"
		Me.chkFront1SubXPreset.AutoSize = True
		Me.chkFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1SubXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkFront1SubXPreset.Name = "chkFront1SubXPreset"
		Me.chkFront1SubXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront1SubXPreset.TabIndex = 3
		Me.chkFront1SubXPreset.Text = "Prompt For X Preset"
		Me.chkFront1SubXPreset.UseVisualStyleBackColor = True
		Me.txtFront1SubZPreset.Enabled = False
		Me.txtFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1SubZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtFront1SubZPreset.Name = "txtFront1SubZPreset"
		Me.txtFront1SubZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront1SubZPreset.TabIndex = 2
		Me.lblFront1SubZPreset.AutoSize = True
		Me.lblFront1SubZPreset.Enabled = False
		Me.lblFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1SubZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblFront1SubZPreset.Name = "lblFront1SubZPreset"
		Me.lblFront1SubZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront1SubZPreset.TabIndex = 1
		Me.lblFront1SubZPreset.Text = "Default Z Preset"
		Me.chkFront1SubZPreset.AutoSize = True
		Me.chkFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1SubZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkFront1SubZPreset.Name = "chkFront1SubZPreset"
		Me.chkFront1SubZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront1SubZPreset.TabIndex = 0
		Me.chkFront1SubZPreset.Text = "Prompt For Z Preset"
		Me.chkFront1SubZPreset.UseVisualStyleBackColor = True
		Me.fraFront1MainSpindle.Controls.Add(txtFront1MainXPreset)
		Me.fraFront1MainSpindle.Controls.Add(lblFront1MainXPreset)
		Me.fraFront1MainSpindle.Controls.Add(chkFront1MainXPreset)
		Me.fraFront1MainSpindle.Controls.Add(txtFront1MainZPreset)
		Me.fraFront1MainSpindle.Controls.Add(lblFront1MainZPreset)
		Me.fraFront1MainSpindle.Controls.Add(chkFront1MainZPreset)
		Me.fraFront1MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraFront1MainSpindle.Name = "fraFront1MainSpindle"
		Me.fraFront1MainSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraFront1MainSpindle.TabIndex = 0
		Me.fraFront1MainSpindle.TabStop = False
		Me.fraFront1MainSpindle.Text = "Main Spindle"
		Me.txtFront1MainXPreset.Enabled = False
		Me.txtFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1MainXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtFront1MainXPreset.Name = "txtFront1MainXPreset"
		Me.txtFront1MainXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront1MainXPreset.TabIndex = 5
		Me.lblFront1MainXPreset.AutoSize = True
		Me.lblFront1MainXPreset.Enabled = False
		Me.lblFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1MainXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblFront1MainXPreset.Name = "lblFront1MainXPreset"
		Me.lblFront1MainXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront1MainXPreset.TabIndex = 4
		Me.lblFront1MainXPreset.Text = "Default X Preset"
		Me.chkFront1MainXPreset.AutoSize = True
		Me.chkFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1MainXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkFront1MainXPreset.Name = "chkFront1MainXPreset"
		Me.chkFront1MainXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront1MainXPreset.TabIndex = 3
		Me.chkFront1MainXPreset.Text = "Prompt For X Preset"
		Me.chkFront1MainXPreset.UseVisualStyleBackColor = True
		Me.txtFront1MainZPreset.Enabled = False
		Me.txtFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1MainZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtFront1MainZPreset.Name = "txtFront1MainZPreset"
		Me.txtFront1MainZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtFront1MainZPreset.TabIndex = 2
		Me.lblFront1MainZPreset.AutoSize = True
		Me.lblFront1MainZPreset.Enabled = False
		Me.lblFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1MainZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblFront1MainZPreset.Name = "lblFront1MainZPreset"
		Me.lblFront1MainZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblFront1MainZPreset.TabIndex = 1
		Me.lblFront1MainZPreset.Text = "Default Z Preset"
		Me.chkFront1MainZPreset.AutoSize = True
		Me.chkFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1MainZPreset.Location = New System.Drawing.Point(18, 14)

	End Sub

#End Region
End Class
