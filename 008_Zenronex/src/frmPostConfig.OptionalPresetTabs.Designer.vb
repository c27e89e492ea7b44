Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
		Me._SSTab1_TabPage5.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage5.TabIndex = 5
		Me._SSTab1_TabPage5.Text = "Optional"
		Me._cmdUnSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(_cmdUnSelect_3, CType(3, Short))
		Me._cmdUnSelect_3.Location = New System.Drawing.Point(712, 53)
		Me._cmdUnSelect_3.Name = "_cmdUnSelect_3"
		Me._cmdUnSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_3.Size = New System.Drawing.Size(90, 25)
		Me._cmdUnSelect_3.TabIndex = 403
		Me._cmdUnSelect_3.TabStop = False
		Me._cmdUnSelect_3.Text = "UnSelect"
		Me._cmdUnSelect_3.UseVisualStyleBackColor = False
		Me._cmdSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(_cmdSelect_3, CType(3, Short))
		Me._cmdSelect_3.Location = New System.Drawing.Point(712, 30)
		Me._cmdSelect_3.Name = "_cmdSelect_3"
		Me._cmdSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_3.Size = New System.Drawing.Size(90, 25)
		Me._cmdSelect_3.TabIndex = 401
		Me._cmdSelect_3.TabStop = False
		Me._cmdSelect_3.Text = "Select All"
		Me._cmdSelect_3.UseVisualStyleBackColor = False
		Me.txtOptionalCode.AcceptsReturn = True
		Me.txtOptionalCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtOptionalCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOptionalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOptionalCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOptionalCode.Location = New System.Drawing.Point(12, 438)
		Me.txtOptionalCode.MaxLength = 0
		Me.txtOptionalCode.Multiline = True
		Me.txtOptionalCode.Name = "txtOptionalCode"
		Me.txtOptionalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOptionalCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtOptionalCode.Size = New System.Drawing.Size(425, 142)
		Me.txtOptionalCode.TabIndex = 387
		Me.txtOptionalCode.TabStop = False
		Me.txtOptionalCode.WordWrap = False
		Me.fraOptional.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptional.Controls.Add(fraTailstock)
		Me.fraOptional.Controls.Add(fraBarPuller)
		Me.fraOptional.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOptional.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOptional.Location = New System.Drawing.Point(12, 26)
		Me.fraOptional.Name = "fraOptional"
		Me.fraOptional.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOptional.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOptional.Size = New System.Drawing.Size(665, 373)
		Me.fraOptional.TabIndex = 385
		Me.fraOptional.TabStop = False
		Me.fraOptional.Text = "Optional Operations"
		Me.fraTailstock.BackColor = System.Drawing.SystemColors.Control
		Me.fraTailstock.Controls.Add(Me._chkTail_1)
		Me.fraTailstock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTailstock.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTailstock.Location = New System.Drawing.Point(260, 19)
		Me.fraTailstock.Name = "fraTailstock"
		Me.fraTailstock.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTailstock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTailstock.Size = New System.Drawing.Size(230, 331)
		Me.fraTailstock.TabIndex = 436
		Me.fraTailstock.TabStop = False
		Me.fraTailstock.Text = "Tail Stock"
		Me._chkTail_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTail_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTail_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTail_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTail.SetIndex(_chkTail_1, CType(1, Short))
		Me._chkTail_1.Location = New System.Drawing.Point(12, 25)
		Me._chkTail_1.Name = "_chkTail_1"
		Me._chkTail_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTail_1.Size = New System.Drawing.Size(210, 21)
		Me._chkTail_1.TabIndex = 184
		Me._chkTail_1.Text = "Tail Stock"
		Me._chkTail_1.UseVisualStyleBackColor = False
		Me.fraBarPuller.BackColor = System.Drawing.SystemColors.Control
		Me.fraBarPuller.Controls.Add(Me._chkBar_11)
		Me.fraBarPuller.Controls.Add(Me._chkBar_10)
		Me.fraBarPuller.Controls.Add(Me._chkBar_15)
		Me.fraBarPuller.Controls.Add(Me._chkBar_14)
		Me.fraBarPuller.Controls.Add(Me._chkBar_9)
		Me.fraBarPuller.Controls.Add(Me._chkBar_8)
		Me.fraBarPuller.Controls.Add(Me._chkBar_7)
		Me.fraBarPuller.Controls.Add(Me._chkBar_6)
		Me.fraBarPuller.Controls.Add(Me._chkBar_5)
		Me.fraBarPuller.Controls.Add(Me._chkBar_3)
		Me.fraBarPuller.Controls.Add(Me._chkBar_2)
		Me.fraBarPuller.Controls.Add(Me._chkBar_1)
		Me.fraBarPuller.Controls.Add(Me._chkBar_13)
		Me.fraBarPuller.Controls.Add(Me._chkBar_12)
		Me.fraBarPuller.Controls.Add(Me._chkBar_4)
		Me.fraBarPuller.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBarPuller.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBarPuller.Location = New System.Drawing.Point(12, 19)
		Me.fraBarPuller.Name = "fraBarPuller"
		Me.fraBarPuller.Padding = New System.Windows.Forms.Padding(0)
		Me.fraBarPuller.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBarPuller.Size = New System.Drawing.Size(230, 331)
		Me.fraBarPuller.TabIndex = 386
		Me.fraBarPuller.TabStop = False
		Me.fraBarPuller.Text = "Bar Puller"
		Me._chkBar_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_11, CType(11, Short))
		Me._chkBar_11.Location = New System.Drawing.Point(8, 206)
		Me._chkBar_11.Name = "_chkBar_11"
		Me._chkBar_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_11.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_11.TabIndex = 179
		Me._chkBar_11.Text = "Chuck Pressure"
		Me._chkBar_11.UseVisualStyleBackColor = False
		Me._chkBar_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_10, CType(10, Short))
		Me._chkBar_10.Location = New System.Drawing.Point(8, 188)
		Me._chkBar_10.Name = "_chkBar_10"
		Me._chkBar_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_10.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_10.TabIndex = 178
		Me._chkBar_10.Text = "Turret Rotation"
		Me._chkBar_10.UseVisualStyleBackColor = False
		Me._chkBar_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_15, CType(15, Short))
		Me._chkBar_15.Location = New System.Drawing.Point(8, 279)
		Me._chkBar_15.Name = "_chkBar_15"
		Me._chkBar_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_15.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_15.TabIndex = 183
		Me._chkBar_15.Text = "X Guage Length"
		Me._chkBar_15.UseVisualStyleBackColor = False
		Me._chkBar_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_14, CType(14, Short))
		Me._chkBar_14.Location = New System.Drawing.Point(8, 261)
		Me._chkBar_14.Name = "_chkBar_14"
		Me._chkBar_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_14.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_14.TabIndex = 182
		Me._chkBar_14.Text = "Z Guage Length"
		Me._chkBar_14.UseVisualStyleBackColor = False
		Me._chkBar_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_9, CType(9, Short))
		Me._chkBar_9.Location = New System.Drawing.Point(8, 170)
		Me._chkBar_9.Name = "_chkBar_9"
		Me._chkBar_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_9.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_9.TabIndex = 177
		Me._chkBar_9.Text = "Bar Type"
		Me._chkBar_9.UseVisualStyleBackColor = False
		Me._chkBar_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_8, CType(8, Short))
		Me._chkBar_8.Location = New System.Drawing.Point(8, 152)
		Me._chkBar_8.Name = "_chkBar_8"
		Me._chkBar_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_8.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_8.TabIndex = 176
		Me._chkBar_8.Text = "Bar Dwell"
		Me._chkBar_8.UseVisualStyleBackColor = False
		Me._chkBar_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_7, CType(7, Short))
		Me._chkBar_7.Location = New System.Drawing.Point(8, 134)
		Me._chkBar_7.Name = "_chkBar_7"
		Me._chkBar_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_7.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_7.TabIndex = 175
		Me._chkBar_7.Text = "Bar Tool"
		Me._chkBar_7.UseVisualStyleBackColor = False
		Me._chkBar_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_6, CType(6, Short))
		Me._chkBar_6.Location = New System.Drawing.Point(8, 116)
		Me._chkBar_6.Name = "_chkBar_6"
		Me._chkBar_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_6.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_6.TabIndex = 174
		Me._chkBar_6.Text = "Bar feed"
		Me._chkBar_6.UseVisualStyleBackColor = False
		Me._chkBar_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_5, CType(5, Short))
		Me._chkBar_5.Location = New System.Drawing.Point(8, 98)
		Me._chkBar_5.Name = "_chkBar_5"
		Me._chkBar_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_5.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_5.TabIndex = 173
		Me._chkBar_5.Text = "Bar Z Pullout"
		Me._chkBar_5.UseVisualStyleBackColor = False
		Me._chkBar_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_3, CType(3, Short))
		Me._chkBar_3.Location = New System.Drawing.Point(8, 61)
		Me._chkBar_3.Name = "_chkBar_3"
		Me._chkBar_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_3.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_3.TabIndex = 171
		Me._chkBar_3.Text = "Bar Z Rapid"
		Me._chkBar_3.UseVisualStyleBackColor = False
		Me._chkBar_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_2, CType(2, Short))
		Me._chkBar_2.Location = New System.Drawing.Point(8, 43)
		Me._chkBar_2.Name = "_chkBar_2"
		Me._chkBar_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_2.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_2.TabIndex = 170
		Me._chkBar_2.Text = "Bar X Depth"
		Me._chkBar_2.UseVisualStyleBackColor = False
		Me._chkBar_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_1, CType(1, Short))
		Me._chkBar_1.Location = New System.Drawing.Point(8, 25)
		Me._chkBar_1.Name = "_chkBar_1"
		Me._chkBar_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_1.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_1.TabIndex = 169
		Me._chkBar_1.Text = "Bar X Rapid"
		Me._chkBar_1.UseVisualStyleBackColor = False
		Me._chkBar_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_13, CType(13, Short))
		Me._chkBar_13.Location = New System.Drawing.Point(8, 243)
		Me._chkBar_13.Name = "_chkBar_13"
		Me._chkBar_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_13.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_13.TabIndex = 181
		Me._chkBar_13.Text = "X Tool Change Pos."
		Me._chkBar_13.UseVisualStyleBackColor = False
		Me._chkBar_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_12, CType(12, Short))
		Me._chkBar_12.Location = New System.Drawing.Point(8, 225)
		Me._chkBar_12.Name = "_chkBar_12"
		Me._chkBar_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_12.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_12.TabIndex = 180
		Me._chkBar_12.Text = "Z Tool Change Pos."
		Me._chkBar_12.UseVisualStyleBackColor = False
		Me._chkBar_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(_chkBar_4, CType(4, Short))
		Me._chkBar_4.Location = New System.Drawing.Point(8, 80)
		Me._chkBar_4.Name = "_chkBar_4"
		Me._chkBar_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_4.Size = New System.Drawing.Size(210, 21)
		Me._chkBar_4.TabIndex = 172
		Me._chkBar_4.Text = "Bar Z Depth"
		Me._chkBar_4.UseVisualStyleBackColor = False
		Me.lblOptionalCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalCode.Location = New System.Drawing.Point(12, 418)
		Me.lblOptionalCode.Name = "lblOptionalCode"
		Me.lblOptionalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalCode.Size = New System.Drawing.Size(189, 21)
		Me.lblOptionalCode.TabIndex = 388
		Me.lblOptionalCode.Text = "Optional Operations Code:"
		Me._SSTab1_TabPage6.Controls.Add(fraFront2Setup)
		Me._SSTab1_TabPage6.Controls.Add(fraFront1Setup)
		Me._SSTab1_TabPage6.Controls.Add(fraRear2Setup)
		Me._SSTab1_TabPage6.Controls.Add(fraRear1Setup)
		Me._SSTab1_TabPage6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Absolute Preset Questions"
		Me.fraFront2Setup.Controls.Add(fraFront2SubSpindle)
		Me.fraFront2Setup.Controls.Add(fraFront2MainSpindle)
		Me.fraFront2Setup.Enabled = False
		Me.fraFront2Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFront2Setup.Location = New System.Drawing.Point(380, 376)
		Me.fraFront2Setup.Name = "fraFront2Setup"
		Me.fraFront2Setup.Size = New System.Drawing.Size(337, 337)
		Me.fraFront2Setup.TabIndex = 387
		Me.fraFront2Setup.TabStop = False
		Me.fraFront2Setup.Text = "Front 2 X and Z Preset"
		Me.fraFront2SubSpindle.Controls.Add(txtFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(lblFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(chkFront2SubXPreset)
		Me.fraFront2SubSpindle.Controls.Add(txtFront2SubZPreset)
		Me.fraFront2SubSpindle.Controls.Add(lblFront2SubZPreset)
		Me.fraFront2SubSpindle.Controls.Add(chkFront2SubZPreset)
		Me.fraFront2SubSpindle.Enabled = False
		Me.fraFront2SubSpindle.Location = New System.Drawing.Point(16, 170)
		Me.fraFront2SubSpindle.Name = "fraFront2SubSpindle"
		Me.fraFront2SubSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraFront2SubSpindle.TabIndex = 6
		Me.fraFront2SubSpindle.TabStop = False
		Me.fraFront2SubSpindle.Text = " Sub Spindle"
		Me.txtFront2SubXPreset.Enabled = False
		Me.txtFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2SubXPreset.Location = New System.Drawing.Point(173, 106)
		Me.txtFront2SubXPreset.Name = "txtFront2SubXPreset"
		Me.txtFront2SubXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront2SubXPreset.TabIndex = 5
		Me.lblFront2SubXPreset.AutoSize = True
		Me.lblFront2SubXPreset.Enabled = False
		Me.lblFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2SubXPreset.Location = New System.Drawing.Point(49, 109)
		Me.lblFront2SubXPreset.Name = "lblFront2SubXPreset"
		Me.lblFront2SubXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblFront2SubXPreset.TabIndex = 4
		Me.lblFront2SubXPreset.Text = "Default X Preset"
		Me.chkFront2SubXPreset.AutoSize = True
		Me.chkFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2SubXPreset.Location = New System.Drawing.Point(18, 83)
		Me.chkFront2SubXPreset.Name = "chkFront2SubXPreset"
		Me.chkFront2SubXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkFront2SubXPreset.TabIndex = 3
		Me.chkFront2SubXPreset.Text = "Prompt For X Preset"
		Me.chkFront2SubXPreset.UseVisualStyleBackColor = True
		Me.txtFront2SubZPreset.Enabled = False
		Me.txtFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2SubZPreset.Location = New System.Drawing.Point(173, 47)
		Me.txtFront2SubZPreset.Name = "txtFront2SubZPreset"
		Me.txtFront2SubZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront2SubZPreset.TabIndex = 2
		Me.lblFront2SubZPreset.AutoSize = True
		Me.lblFront2SubZPreset.Enabled = False
		Me.lblFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2SubZPreset.Location = New System.Drawing.Point(50, 50)
		Me.lblFront2SubZPreset.Name = "lblFront2SubZPreset"
		Me.lblFront2SubZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblFront2SubZPreset.TabIndex = 1
		Me.lblFront2SubZPreset.Text = "Default Z Preset"
		Me.chkFront2SubZPreset.AutoSize = True
		Me.chkFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2SubZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkFront2SubZPreset.Name = "chkFront2SubZPreset"
		Me.chkFront2SubZPreset.Size = New System.Drawing.Size(166, 22)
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
		Me.fraFront2MainSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraFront2MainSpindle.TabIndex = 0
		Me.fraFront2MainSpindle.TabStop = False
		Me.fraFront2MainSpindle.Text = "Main Spindle"
		Me.txtFront2MainXPreset.Enabled = False
		Me.txtFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2MainXPreset.Location = New System.Drawing.Point(175, 107)
		Me.txtFront2MainXPreset.Name = "txtFront2MainXPreset"
		Me.txtFront2MainXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront2MainXPreset.TabIndex = 5
		Me.lblFront2MainXPreset.AutoSize = True
		Me.lblFront2MainXPreset.Enabled = False
		Me.lblFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2MainXPreset.Location = New System.Drawing.Point(49, 110)
		Me.lblFront2MainXPreset.Name = "lblFront2MainXPreset"
		Me.lblFront2MainXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblFront2MainXPreset.TabIndex = 4
		Me.lblFront2MainXPreset.Text = "Default X Preset"
		Me.chkFront2MainXPreset.AutoSize = True
		Me.chkFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2MainXPreset.Location = New System.Drawing.Point(18, 84)
		Me.chkFront2MainXPreset.Name = "chkFront2MainXPreset"
		Me.chkFront2MainXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkFront2MainXPreset.TabIndex = 3
		Me.chkFront2MainXPreset.Text = "Prompt For X Preset"
		Me.chkFront2MainXPreset.UseVisualStyleBackColor = True
		Me.txtFront2MainZPreset.Enabled = False
		Me.txtFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront2MainZPreset.Location = New System.Drawing.Point(175, 47)
		Me.txtFront2MainZPreset.Name = "txtFront2MainZPreset"
		Me.txtFront2MainZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront2MainZPreset.TabIndex = 2
		Me.lblFront2MainZPreset.AutoSize = True
		Me.lblFront2MainZPreset.Enabled = False
		Me.lblFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront2MainZPreset.Location = New System.Drawing.Point(50, 50)
		Me.lblFront2MainZPreset.Name = "lblFront2MainZPreset"
		Me.lblFront2MainZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblFront2MainZPreset.TabIndex = 1
		Me.lblFront2MainZPreset.Text = "Default Z Preset"
		Me.chkFront2MainZPreset.AutoSize = True
		Me.chkFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront2MainZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkFront2MainZPreset.Name = "chkFront2MainZPreset"
		Me.chkFront2MainZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkFront2MainZPreset.TabIndex = 0
		Me.chkFront2MainZPreset.Text = "Prompt For Z Preset"
		Me.chkFront2MainZPreset.UseVisualStyleBackColor = True
		Me.fraFront1Setup.Controls.Add(fraFront1SubSpindle)
		Me.fraFront1Setup.Controls.Add(fraFront1MainSpindle)
		Me.fraFront1Setup.Enabled = False
		Me.fraFront1Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFront1Setup.Location = New System.Drawing.Point(28, 376)
		Me.fraFront1Setup.Name = "fraFront1Setup"
		Me.fraFront1Setup.Size = New System.Drawing.Size(337, 337)
		Me.fraFront1Setup.TabIndex = 386
		Me.fraFront1Setup.TabStop = False
		Me.fraFront1Setup.Text = "Front 1 X and Z Preset"
		Me.fraFront1SubSpindle.Controls.Add(txtFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(lblFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(chkFront1SubXPreset)
		Me.fraFront1SubSpindle.Controls.Add(txtFront1SubZPreset)
		Me.fraFront1SubSpindle.Controls.Add(lblFront1SubZPreset)
		Me.fraFront1SubSpindle.Controls.Add(chkFront1SubZPreset)
		Me.fraFront1SubSpindle.Enabled = False
		Me.fraFront1SubSpindle.Location = New System.Drawing.Point(16, 173)
		Me.fraFront1SubSpindle.Name = "fraFront1SubSpindle"
		Me.fraFront1SubSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraFront1SubSpindle.TabIndex = 6
		Me.fraFront1SubSpindle.TabStop = False
		Me.fraFront1SubSpindle.Text = " Sub Spindle"
		Me.txtFront1SubXPreset.Enabled = False
		Me.txtFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1SubXPreset.Location = New System.Drawing.Point(172, 108)
		Me.txtFront1SubXPreset.Name = "txtFront1SubXPreset"
		Me.txtFront1SubXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront1SubXPreset.TabIndex = 5
		Me.lblFront1SubXPreset.AutoSize = True
		Me.lblFront1SubXPreset.Enabled = False
		Me.lblFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1SubXPreset.Location = New System.Drawing.Point(49, 111)
		Me.lblFront1SubXPreset.Name = "lblFront1SubXPreset"
		Me.lblFront1SubXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblFront1SubXPreset.TabIndex = 4
		Me.lblFront1SubXPreset.Text = "Default X Preset"
		Me.chkFront1SubXPreset.AutoSize = True
		Me.chkFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1SubXPreset.Location = New System.Drawing.Point(18, 85)
		Me.chkFront1SubXPreset.Name = "chkFront1SubXPreset"
		Me.chkFront1SubXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkFront1SubXPreset.TabIndex = 3
		Me.chkFront1SubXPreset.Text = "Prompt For X Preset"
		Me.chkFront1SubXPreset.UseVisualStyleBackColor = True
		Me.txtFront1SubZPreset.Enabled = False
		Me.txtFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1SubZPreset.Location = New System.Drawing.Point(172, 47)
		Me.txtFront1SubZPreset.Name = "txtFront1SubZPreset"
		Me.txtFront1SubZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront1SubZPreset.TabIndex = 2
		Me.lblFront1SubZPreset.AutoSize = True
		Me.lblFront1SubZPreset.Enabled = False
		Me.lblFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1SubZPreset.Location = New System.Drawing.Point(50, 50)
		Me.lblFront1SubZPreset.Name = "lblFront1SubZPreset"
		Me.lblFront1SubZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblFront1SubZPreset.TabIndex = 1
		Me.lblFront1SubZPreset.Text = "Default Z Preset"
		Me.chkFront1SubZPreset.AutoSize = True
		Me.chkFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1SubZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkFront1SubZPreset.Name = "chkFront1SubZPreset"
		Me.chkFront1SubZPreset.Size = New System.Drawing.Size(166, 22)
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
		Me.fraFront1MainSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraFront1MainSpindle.TabIndex = 0
		Me.fraFront1MainSpindle.TabStop = False
		Me.fraFront1MainSpindle.Text = "Main Spindle"
		Me.txtFront1MainXPreset.Enabled = False
		Me.txtFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1MainXPreset.Location = New System.Drawing.Point(173, 107)
		Me.txtFront1MainXPreset.Name = "txtFront1MainXPreset"
		Me.txtFront1MainXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront1MainXPreset.TabIndex = 5
		Me.lblFront1MainXPreset.AutoSize = True
		Me.lblFront1MainXPreset.Enabled = False
		Me.lblFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1MainXPreset.Location = New System.Drawing.Point(49, 110)
		Me.lblFront1MainXPreset.Name = "lblFront1MainXPreset"
		Me.lblFront1MainXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblFront1MainXPreset.TabIndex = 4
		Me.lblFront1MainXPreset.Text = "Default X Preset"
		Me.chkFront1MainXPreset.AutoSize = True
		Me.chkFront1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1MainXPreset.Location = New System.Drawing.Point(18, 81)
		Me.chkFront1MainXPreset.Name = "chkFront1MainXPreset"
		Me.chkFront1MainXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkFront1MainXPreset.TabIndex = 3
		Me.chkFront1MainXPreset.Text = "Prompt For X Preset"
		Me.chkFront1MainXPreset.UseVisualStyleBackColor = True
		Me.txtFront1MainZPreset.Enabled = False
		Me.txtFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFront1MainZPreset.Location = New System.Drawing.Point(173, 48)
		Me.txtFront1MainZPreset.Name = "txtFront1MainZPreset"
		Me.txtFront1MainZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtFront1MainZPreset.TabIndex = 2
		Me.lblFront1MainZPreset.AutoSize = True
		Me.lblFront1MainZPreset.Enabled = False
		Me.lblFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFront1MainZPreset.Location = New System.Drawing.Point(50, 51)
		Me.lblFront1MainZPreset.Name = "lblFront1MainZPreset"
		Me.lblFront1MainZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblFront1MainZPreset.TabIndex = 1
		Me.lblFront1MainZPreset.Text = "Default Z Preset"
		Me.chkFront1MainZPreset.AutoSize = True
		Me.chkFront1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFront1MainZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkFront1MainZPreset.Name = "chkFront1MainZPreset"
		Me.chkFront1MainZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkFront1MainZPreset.TabIndex = 0
		Me.chkFront1MainZPreset.Text = "Prompt For Z Preset"
		Me.chkFront1MainZPreset.UseVisualStyleBackColor = True
		Me.fraRear2Setup.Controls.Add(fraRear2SubSpindle)
		Me.fraRear2Setup.Controls.Add(fraRear2MainSpindle)
		Me.fraRear2Setup.Enabled = False
		Me.fraRear2Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRear2Setup.Location = New System.Drawing.Point(379, 17)
		Me.fraRear2Setup.Name = "fraRear2Setup"
		Me.fraRear2Setup.Size = New System.Drawing.Size(337, 337)
		Me.fraRear2Setup.TabIndex = 386
		Me.fraRear2Setup.TabStop = False
		Me.fraRear2Setup.Text = "Rear 2 X and Z Preset"
		Me.fraRear2SubSpindle.Controls.Add(txtRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(lblRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(chkRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(txtRear2SubZPreset)
		Me.fraRear2SubSpindle.Controls.Add(lblRear2SubZPreset)
		Me.fraRear2SubSpindle.Controls.Add(chkRear2SubZPreset)
		Me.fraRear2SubSpindle.Enabled = False
		Me.fraRear2SubSpindle.Location = New System.Drawing.Point(16, 169)
		Me.fraRear2SubSpindle.Name = "fraRear2SubSpindle"
		Me.fraRear2SubSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraRear2SubSpindle.TabIndex = 6
		Me.fraRear2SubSpindle.TabStop = False
		Me.fraRear2SubSpindle.Text = " Sub Spindle"
		Me.txtRear2SubXPreset.Enabled = False
		Me.txtRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2SubXPreset.Location = New System.Drawing.Point(174, 104)
		Me.txtRear2SubXPreset.Name = "txtRear2SubXPreset"
		Me.txtRear2SubXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear2SubXPreset.TabIndex = 5
		Me.lblRear2SubXPreset.AutoSize = True
		Me.lblRear2SubXPreset.Enabled = False
		Me.lblRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2SubXPreset.Location = New System.Drawing.Point(49, 107)
		Me.lblRear2SubXPreset.Name = "lblRear2SubXPreset"
		Me.lblRear2SubXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblRear2SubXPreset.TabIndex = 4
		Me.lblRear2SubXPreset.Text = "Default X Preset"
		Me.chkRear2SubXPreset.AutoSize = True
		Me.chkRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2SubXPreset.Location = New System.Drawing.Point(18, 81)
		Me.chkRear2SubXPreset.Name = "chkRear2SubXPreset"
		Me.chkRear2SubXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkRear2SubXPreset.TabIndex = 3
		Me.chkRear2SubXPreset.Text = "Prompt For X Preset"
		Me.chkRear2SubXPreset.UseVisualStyleBackColor = True
		Me.txtRear2SubZPreset.Enabled = False
		Me.txtRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2SubZPreset.Location = New System.Drawing.Point(174, 47)
		Me.txtRear2SubZPreset.Name = "txtRear2SubZPreset"
		Me.txtRear2SubZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear2SubZPreset.TabIndex = 2
		Me.lblRear2SubZPreset.AutoSize = True
		Me.lblRear2SubZPreset.Enabled = False
		Me.lblRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2SubZPreset.Location = New System.Drawing.Point(50, 50)
		Me.lblRear2SubZPreset.Name = "lblRear2SubZPreset"
		Me.lblRear2SubZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblRear2SubZPreset.TabIndex = 1
		Me.lblRear2SubZPreset.Text = "Default Z Preset"
		Me.chkRear2SubZPreset.AutoSize = True
		Me.chkRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2SubZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkRear2SubZPreset.Name = "chkRear2SubZPreset"
		Me.chkRear2SubZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkRear2SubZPreset.TabIndex = 0
		Me.chkRear2SubZPreset.Text = "Prompt For Z Preset"
		Me.chkRear2SubZPreset.UseVisualStyleBackColor = True
		Me.fraRear2MainSpindle.Controls.Add(txtRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(lblRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(chkRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(txtRear2MainZPreset)
		Me.fraRear2MainSpindle.Controls.Add(lblRear2MainZPreset)
		Me.fraRear2MainSpindle.Controls.Add(chkRear2MainZPreset)
		Me.fraRear2MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraRear2MainSpindle.Name = "fraRear2MainSpindle"
		Me.fraRear2MainSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraRear2MainSpindle.TabIndex = 0
		Me.fraRear2MainSpindle.TabStop = False
		Me.fraRear2MainSpindle.Text = "Main Spindle"
		Me.txtRear2MainXPreset.Enabled = False
		Me.txtRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2MainXPreset.Location = New System.Drawing.Point(173, 107)
		Me.txtRear2MainXPreset.Name = "txtRear2MainXPreset"
		Me.txtRear2MainXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear2MainXPreset.TabIndex = 5
		Me.lblRear2MainXPreset.AutoSize = True
		Me.lblRear2MainXPreset.Enabled = False
		Me.lblRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2MainXPreset.Location = New System.Drawing.Point(49, 109)
		Me.lblRear2MainXPreset.Name = "lblRear2MainXPreset"
		Me.lblRear2MainXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblRear2MainXPreset.TabIndex = 4
		Me.lblRear2MainXPreset.Text = "Default X Preset"
		Me.chkRear2MainXPreset.AutoSize = True
		Me.chkRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2MainXPreset.Location = New System.Drawing.Point(18, 85)
		Me.chkRear2MainXPreset.Name = "chkRear2MainXPreset"
		Me.chkRear2MainXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkRear2MainXPreset.TabIndex = 3
		Me.chkRear2MainXPreset.Text = "Prompt For X Preset"
		Me.chkRear2MainXPreset.UseVisualStyleBackColor = True
		Me.txtRear2MainZPreset.Enabled = False
		Me.txtRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2MainZPreset.Location = New System.Drawing.Point(173, 46)
		Me.txtRear2MainZPreset.Name = "txtRear2MainZPreset"
		Me.txtRear2MainZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear2MainZPreset.TabIndex = 2
		Me.lblRear2MainZPreset.AutoSize = True
		Me.lblRear2MainZPreset.Enabled = False
		Me.lblRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2MainZPreset.Location = New System.Drawing.Point(50, 48)
		Me.lblRear2MainZPreset.Name = "lblRear2MainZPreset"
		Me.lblRear2MainZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblRear2MainZPreset.TabIndex = 1
		Me.lblRear2MainZPreset.Text = "Default Z Preset"
		Me.chkRear2MainZPreset.AutoSize = True
		Me.chkRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2MainZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkRear2MainZPreset.Name = "chkRear2MainZPreset"
		Me.chkRear2MainZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkRear2MainZPreset.TabIndex = 0
		Me.chkRear2MainZPreset.Text = "Prompt For Z Preset"
		Me.chkRear2MainZPreset.UseVisualStyleBackColor = True
		Me.fraRear1Setup.Controls.Add(fraRear1SubSpindle)
		Me.fraRear1Setup.Controls.Add(fraRear1MainSpindle)
		Me.fraRear1Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRear1Setup.Location = New System.Drawing.Point(28, 17)
		Me.fraRear1Setup.Name = "fraRear1Setup"
		Me.fraRear1Setup.Size = New System.Drawing.Size(337, 337)
		Me.fraRear1Setup.TabIndex = 385
		Me.fraRear1Setup.TabStop = False
		Me.fraRear1Setup.Text = "Rear 1 X and Z Preset"
		Me.fraRear1SubSpindle.Controls.Add(txtRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(lblRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(chkRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(txtRear1SubZPreset)
		Me.fraRear1SubSpindle.Controls.Add(lblRear1SubZPreset)
		Me.fraRear1SubSpindle.Controls.Add(chkRear1SubZPreset)
		Me.fraRear1SubSpindle.Enabled = False
		Me.fraRear1SubSpindle.Location = New System.Drawing.Point(16, 170)
		Me.fraRear1SubSpindle.Name = "fraRear1SubSpindle"
		Me.fraRear1SubSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraRear1SubSpindle.TabIndex = 6
		Me.fraRear1SubSpindle.TabStop = False
		Me.fraRear1SubSpindle.Text = " Sub Spindle"
		Me.txtRear1SubXPreset.Enabled = False
		Me.txtRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1SubXPreset.Location = New System.Drawing.Point(173, 108)
		Me.txtRear1SubXPreset.Name = "txtRear1SubXPreset"
		Me.txtRear1SubXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear1SubXPreset.TabIndex = 5
		Me.lblRear1SubXPreset.AutoSize = True
		Me.lblRear1SubXPreset.Enabled = False
		Me.lblRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1SubXPreset.Location = New System.Drawing.Point(49, 111)
		Me.lblRear1SubXPreset.Name = "lblRear1SubXPreset"
		Me.lblRear1SubXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblRear1SubXPreset.TabIndex = 4
		Me.lblRear1SubXPreset.Text = "Default X Preset"
		Me.chkRear1SubXPreset.AutoSize = True
		Me.chkRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1SubXPreset.Location = New System.Drawing.Point(18, 84)
		Me.chkRear1SubXPreset.Name = "chkRear1SubXPreset"
		Me.chkRear1SubXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkRear1SubXPreset.TabIndex = 3
		Me.chkRear1SubXPreset.Text = "Prompt For X Preset"
		Me.chkRear1SubXPreset.UseVisualStyleBackColor = True
		Me.txtRear1SubZPreset.Enabled = False
		Me.txtRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1SubZPreset.Location = New System.Drawing.Point(173, 49)
		Me.txtRear1SubZPreset.Name = "txtRear1SubZPreset"
		Me.txtRear1SubZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear1SubZPreset.TabIndex = 2
		Me.lblRear1SubZPreset.AutoSize = True
		Me.lblRear1SubZPreset.Enabled = False
		Me.lblRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1SubZPreset.Location = New System.Drawing.Point(50, 52)
		Me.lblRear1SubZPreset.Name = "lblRear1SubZPreset"
		Me.lblRear1SubZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblRear1SubZPreset.TabIndex = 1
		Me.lblRear1SubZPreset.Text = "Default Z Preset"
		Me.chkRear1SubZPreset.AutoSize = True
		Me.chkRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1SubZPreset.Location = New System.Drawing.Point(18, 25)
		Me.chkRear1SubZPreset.Name = "chkRear1SubZPreset"
		Me.chkRear1SubZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkRear1SubZPreset.TabIndex = 0
		Me.chkRear1SubZPreset.Text = "Prompt For Z Preset"
		Me.chkRear1SubZPreset.UseVisualStyleBackColor = True
		Me.fraRear1MainSpindle.Controls.Add(txtRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(lblRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(chkRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(txtRear1MainZPreset)
		Me.fraRear1MainSpindle.Controls.Add(lblRear1MainZPreset)
		Me.fraRear1MainSpindle.Controls.Add(chkRear1MainZPreset)
		Me.fraRear1MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraRear1MainSpindle.Name = "fraRear1MainSpindle"
		Me.fraRear1MainSpindle.Size = New System.Drawing.Size(304, 148)
		Me.fraRear1MainSpindle.TabIndex = 0
		Me.fraRear1MainSpindle.TabStop = False
		Me.fraRear1MainSpindle.Text = "Main Spindle"
		Me.txtRear1MainXPreset.Enabled = False
		Me.txtRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1MainXPreset.Location = New System.Drawing.Point(175, 105)
		Me.txtRear1MainXPreset.Name = "txtRear1MainXPreset"
		Me.txtRear1MainXPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear1MainXPreset.TabIndex = 5
		Me.lblRear1MainXPreset.AutoSize = True
		Me.lblRear1MainXPreset.Enabled = False
		Me.lblRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1MainXPreset.Location = New System.Drawing.Point(49, 105)
		Me.lblRear1MainXPreset.Name = "lblRear1MainXPreset"
		Me.lblRear1MainXPreset.Size = New System.Drawing.Size(115, 18)
		Me.lblRear1MainXPreset.TabIndex = 4
		Me.lblRear1MainXPreset.Text = "Default X Preset"
		Me.chkRear1MainXPreset.AutoSize = True
		Me.chkRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1MainXPreset.Location = New System.Drawing.Point(18, 81)
		Me.chkRear1MainXPreset.Name = "chkRear1MainXPreset"
		Me.chkRear1MainXPreset.Size = New System.Drawing.Size(167, 22)
		Me.chkRear1MainXPreset.TabIndex = 3
		Me.chkRear1MainXPreset.Text = "Prompt For X Preset"
		Me.chkRear1MainXPreset.UseVisualStyleBackColor = True
		Me.txtRear1MainZPreset.Enabled = False
		Me.txtRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1MainZPreset.Location = New System.Drawing.Point(175, 48)
		Me.txtRear1MainZPreset.Name = "txtRear1MainZPreset"
		Me.txtRear1MainZPreset.Size = New System.Drawing.Size(115, 23)
		Me.txtRear1MainZPreset.TabIndex = 2
		Me.lblRear1MainZPreset.AutoSize = True
		Me.lblRear1MainZPreset.Enabled = False
		Me.lblRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1MainZPreset.Location = New System.Drawing.Point(50, 48)
		Me.lblRear1MainZPreset.Name = "lblRear1MainZPreset"
		Me.lblRear1MainZPreset.Size = New System.Drawing.Size(114, 18)
		Me.lblRear1MainZPreset.TabIndex = 1
		Me.lblRear1MainZPreset.Text = "Default Z Preset"
		Me.chkRear1MainZPreset.AutoSize = True
		Me.chkRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1MainZPreset.Location = New System.Drawing.Point(18, 24)
		Me.chkRear1MainZPreset.Name = "chkRear1MainZPreset"
		Me.chkRear1MainZPreset.Size = New System.Drawing.Size(166, 22)
		Me.chkRear1MainZPreset.TabIndex = 0
		Me.chkRear1MainZPreset.Text = "Prompt For Z Preset"
		Me.chkRear1MainZPreset.UseVisualStyleBackColor = True
		Me._SSTab1_TabPage7.Controls.Add(lblSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_1)
		Me._SSTab1_TabPage7.Controls.Add(txtSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_10)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_11)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_12)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_13)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_14)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_15)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_9)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_4)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_17)
	End Sub
#End Region 
End Class
