Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me._fraOperFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_7)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_6)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_5)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_4)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_3)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_2)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_1)
		Me._fraOperFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperFineBore.SetIndex(_fraOperFineBore_1, CType(1, Short))
		Me._fraOperFineBore_1.Location = New System.Drawing.Point(12, 130)
		Me._fraOperFineBore_1.Name = "_fraOperFineBore_1"
		Me._fraOperFineBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperFineBore_1.Size = New System.Drawing.Size(160, 123)
		Me._fraOperFineBore_1.TabIndex = 415
		Me._fraOperFineBore_1.TabStop = False
		Me._fraOperFineBore_1.Text = "Fine Boring - G76"
		Me._chkFineBore_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_7, CType(7, Short))
		Me._chkFineBore_7.Location = New System.Drawing.Point(12, 104)
		Me._chkFineBore_7.Name = "_chkFineBore_7"
		Me._chkFineBore_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_7.Size = New System.Drawing.Size(137, 16)
		Me._chkFineBore_7.TabIndex = 499
		Me._chkFineBore_7.Text = "Dwell"
		Me._chkFineBore_7.UseVisualStyleBackColor = False
		Me._chkFineBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_6, CType(6, Short))
		Me._chkFineBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkFineBore_6.Name = "_chkFineBore_6"
		Me._chkFineBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_6.Size = New System.Drawing.Size(133, 16)
		Me._chkFineBore_6.TabIndex = 174
		Me._chkFineBore_6.Text = "Y Tool Change Pos."
		Me._chkFineBore_6.UseVisualStyleBackColor = False
		Me._chkFineBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_5, CType(5, Short))
		Me._chkFineBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkFineBore_5.Name = "_chkFineBore_5"
		Me._chkFineBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_5.Size = New System.Drawing.Size(121, 16)
		Me._chkFineBore_5.TabIndex = 173
		Me._chkFineBore_5.Text = "X Tool Change Pos."
		Me._chkFineBore_5.UseVisualStyleBackColor = False
		Me._chkFineBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_4, CType(4, Short))
		Me._chkFineBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkFineBore_4.Name = "_chkFineBore_4"
		Me._chkFineBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_4.Size = New System.Drawing.Size(133, 16)
		Me._chkFineBore_4.TabIndex = 172
		Me._chkFineBore_4.Text = "Shift Amount"
		Me._chkFineBore_4.UseVisualStyleBackColor = False
		Me._chkFineBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_3, CType(3, Short))
		Me._chkFineBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkFineBore_3.Name = "_chkFineBore_3"
		Me._chkFineBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_3.Size = New System.Drawing.Size(133, 16)
		Me._chkFineBore_3.TabIndex = 171
		Me._chkFineBore_3.Text = "Coolant"
		Me._chkFineBore_3.UseVisualStyleBackColor = False
		Me._chkFineBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_2, CType(2, Short))
		Me._chkFineBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkFineBore_2.Name = "_chkFineBore_2"
		Me._chkFineBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_2.Size = New System.Drawing.Size(133, 16)
		Me._chkFineBore_2.TabIndex = 170
		Me._chkFineBore_2.Text = "Work Coordinate"
		Me._chkFineBore_2.UseVisualStyleBackColor = False
		Me._chkFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_1, CType(1, Short))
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
		Me.fraOperBoring.SetIndex(_fraOperBoring_1, CType(1, Short))
		Me._fraOperBoring_1.Location = New System.Drawing.Point(183, 130)
		Me._fraOperBoring_1.Name = "_fraOperBoring_1"
		Me._fraOperBoring_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoring_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoring_1.Size = New System.Drawing.Size(160, 123)
		Me._fraOperBoring_1.TabIndex = 414
		Me._fraOperBoring_1.TabStop = False
		Me._fraOperBoring_1.Text = "Boring - G86"
		Me._chkBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_5, CType(5, Short))
		Me._chkBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBore_5.Name = "_chkBore_5"
		Me._chkBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_5.Size = New System.Drawing.Size(129, 16)
		Me._chkBore_5.TabIndex = 185
		Me._chkBore_5.Text = "Y Tool Change Pos."
		Me._chkBore_5.UseVisualStyleBackColor = False
		Me._chkBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_4, CType(4, Short))
		Me._chkBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBore_4.Name = "_chkBore_4"
		Me._chkBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_4.Size = New System.Drawing.Size(129, 16)
		Me._chkBore_4.TabIndex = 184
		Me._chkBore_4.Text = "X Tool Change Pos."
		Me._chkBore_4.UseVisualStyleBackColor = False
		Me._chkBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_3, CType(3, Short))
		Me._chkBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBore_3.Name = "_chkBore_3"
		Me._chkBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_3.Size = New System.Drawing.Size(129, 16)
		Me._chkBore_3.TabIndex = 183
		Me._chkBore_3.Text = "Coolant"
		Me._chkBore_3.UseVisualStyleBackColor = False
		Me._chkBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_2, CType(2, Short))
		Me._chkBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBore_2.Name = "_chkBore_2"
		Me._chkBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_2.Size = New System.Drawing.Size(133, 16)
		Me._chkBore_2.TabIndex = 182
		Me._chkBore_2.Text = "Work Coordinate"
		Me._chkBore_2.UseVisualStyleBackColor = False
		Me._chkBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_1, CType(1, Short))
		Me._chkBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBore_1.Name = "_chkBore_1"
		Me._chkBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBore_1.TabIndex = 181
		Me._chkBore_1.Text = "Absolute or Incremental"
		Me._chkBore_1.UseVisualStyleBackColor = False
		Me.fraReaming.BackColor = System.Drawing.SystemColors.Control
		Me.fraReaming.Controls.Add(_fraOperReam_1)
		Me.fraReaming.Controls.Add(_fraOperReamDwell_1)
		Me.fraReaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraReaming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraReaming.Location = New System.Drawing.Point(379, 46)
		Me.fraReaming.Name = "fraReaming"
		Me.fraReaming.Padding = New System.Windows.Forms.Padding(0)
		Me.fraReaming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraReaming.Size = New System.Drawing.Size(377, 265)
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
		Me.fraOperReam.SetIndex(_fraOperReam_1, CType(1, Short))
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
		Me.chkReam.SetIndex(_chkReam_5, CType(5, Short))
		Me._chkReam_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReam_5.Name = "_chkReam_5"
		Me._chkReam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_5.Size = New System.Drawing.Size(137, 16)
		Me._chkReam_5.TabIndex = 196
		Me._chkReam_5.Text = "Y Tool Change Pos."
		Me._chkReam_5.UseVisualStyleBackColor = False
		Me._chkReam_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_4, CType(4, Short))
		Me._chkReam_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReam_4.Name = "_chkReam_4"
		Me._chkReam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_4.Size = New System.Drawing.Size(129, 16)
		Me._chkReam_4.TabIndex = 195
		Me._chkReam_4.Text = "X Tool Change Pos."
		Me._chkReam_4.UseVisualStyleBackColor = False
		Me._chkReam_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_3, CType(3, Short))
		Me._chkReam_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReam_3.Name = "_chkReam_3"
		Me._chkReam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_3.Size = New System.Drawing.Size(129, 16)
		Me._chkReam_3.TabIndex = 194
		Me._chkReam_3.Text = "Coolant"
		Me._chkReam_3.UseVisualStyleBackColor = False
		Me._chkReam_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_2, CType(2, Short))
		Me._chkReam_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReam_2.Name = "_chkReam_2"
		Me._chkReam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_2.Size = New System.Drawing.Size(133, 16)
		Me._chkReam_2.TabIndex = 193
		Me._chkReam_2.Text = "Work Coordinate"
		Me._chkReam_2.UseVisualStyleBackColor = False
		Me._chkReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_1, CType(1, Short))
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
		Me.fraOperReamDwell.SetIndex(_fraOperReamDwell_1, CType(1, Short))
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
		Me.chkReamDwell.SetIndex(_chkReamDwell_6, CType(6, Short))
		Me._chkReamDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkReamDwell_6.Name = "_chkReamDwell_6"
		Me._chkReamDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_6.Size = New System.Drawing.Size(129, 16)
		Me._chkReamDwell_6.TabIndex = 191
		Me._chkReamDwell_6.Text = "Y Tool Change Pos."
		Me._chkReamDwell_6.UseVisualStyleBackColor = False
		Me._chkReamDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_5, CType(5, Short))
		Me._chkReamDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReamDwell_5.Name = "_chkReamDwell_5"
		Me._chkReamDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_5.Size = New System.Drawing.Size(133, 16)
		Me._chkReamDwell_5.TabIndex = 190
		Me._chkReamDwell_5.Text = "X Tool Change Pos."
		Me._chkReamDwell_5.UseVisualStyleBackColor = False
		Me._chkReamDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_4, CType(4, Short))
		Me._chkReamDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReamDwell_4.Name = "_chkReamDwell_4"
		Me._chkReamDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_4.Size = New System.Drawing.Size(133, 16)
		Me._chkReamDwell_4.TabIndex = 189
		Me._chkReamDwell_4.Text = "Dwell"
		Me._chkReamDwell_4.UseVisualStyleBackColor = False
		Me._chkReamDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_3, CType(3, Short))
		Me._chkReamDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReamDwell_3.Name = "_chkReamDwell_3"
		Me._chkReamDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_3.Size = New System.Drawing.Size(133, 16)
		Me._chkReamDwell_3.TabIndex = 188
		Me._chkReamDwell_3.Text = "Coolant"
		Me._chkReamDwell_3.UseVisualStyleBackColor = False
		Me._chkReamDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_2, CType(2, Short))
		Me._chkReamDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReamDwell_2.Name = "_chkReamDwell_2"
		Me._chkReamDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_2.Size = New System.Drawing.Size(133, 16)
		Me._chkReamDwell_2.TabIndex = 187
		Me._chkReamDwell_2.Text = "Work Coordinate"
		Me._chkReamDwell_2.UseVisualStyleBackColor = False
		Me._chkReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_1, CType(1, Short))
		Me._chkReamDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkReamDwell_1.Name = "_chkReamDwell_1"
		Me._chkReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkReamDwell_1.TabIndex = 186
		Me._chkReamDwell_1.Text = "Absolute or Incremental"
		Me._chkReamDwell_1.UseVisualStyleBackColor = False
		Me.txtBoreCode.AcceptsReturn = True
		Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBoreCode.Location = New System.Drawing.Point(12, 342)
		Me.txtBoreCode.MaxLength = 0
		Me.txtBoreCode.Multiline = True
		Me.txtBoreCode.Name = "txtBoreCode"
		Me.txtBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBoreCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtBoreCode.Size = New System.Drawing.Size(744, 383)
		Me.txtBoreCode.TabIndex = 421
		Me.txtBoreCode.TabStop = False
		Me.txtBoreCode.WordWrap = False
		Me._cmdSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(_cmdSelect_4, CType(4, Short))
		Me._cmdSelect_4.Location = New System.Drawing.Point(588, 20)
		Me._cmdSelect_4.Name = "_cmdSelect_4"
		Me._cmdSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_4.TabIndex = 460
		Me._cmdSelect_4.TabStop = False
		Me._cmdSelect_4.Text = "Select All"
		Me._cmdSelect_4.UseVisualStyleBackColor = False
		Me._cmdUnSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(_cmdUnSelect_4, CType(4, Short))
		Me._cmdUnSelect_4.Location = New System.Drawing.Point(664, 20)
		Me._cmdUnSelect_4.Name = "_cmdUnSelect_4"
		Me._cmdUnSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_4.TabIndex = 463
		Me._cmdUnSelect_4.TabStop = False
		Me._cmdUnSelect_4.Text = "UnSelect"
		Me._cmdUnSelect_4.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage7.Controls.Add(fraMaxArcDeviation)
		Me._SSTab1_TabPage7.Controls.Add(fraHeadLength)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_12)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_11)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_10)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_9)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_8)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_7)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_6)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_5)
		Me._SSTab1_TabPage7.Controls.Add(txtSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_1)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_4)
		Me._SSTab1_TabPage7.Controls.Add(lblSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(lblSectionName)
		Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
		Me._SSTab1_TabPage7.Size = New System.Drawing.Size(1642, 912)
		Me._SSTab1_TabPage7.TabIndex = 7
		Me._SSTab1_TabPage7.Text = "Setup"
		Me.fraMaxArcDeviation.Controls.Add(Me.txtMaxArcDeviation)
		Me.fraMaxArcDeviation.Controls.Add(Me.lblMaxArcDeviation)
		Me.fraMaxArcDeviation.Controls.Add(Me.chkMaxArcDeviation)
		Me.fraMaxArcDeviation.Enabled = False
		Me.fraMaxArcDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMaxArcDeviation.Location = New System.Drawing.Point(942, 11)
		Me.fraMaxArcDeviation.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMaxArcDeviation.Name = "fraMaxArcDeviation"
		Me.fraMaxArcDeviation.Padding = New System.Windows.Forms.Padding(2)
		Me.fraMaxArcDeviation.Size = New System.Drawing.Size(221, 60)
		Me.fraMaxArcDeviation.TabIndex = 515
		Me.fraMaxArcDeviation.TabStop = False
		Me.fraMaxArcDeviation.Text = "Max Arc Deviation"
		Me.txtMaxArcDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxArcDeviation.Location = New System.Drawing.Point(149, 31)
		Me.txtMaxArcDeviation.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMaxArcDeviation.Name = "txtMaxArcDeviation"
		Me.txtMaxArcDeviation.Size = New System.Drawing.Size(65, 20)
		Me.txtMaxArcDeviation.TabIndex = 2
		Me.txtMaxArcDeviation.Text = ".001"
		Me.lblMaxArcDeviation.AutoSize = True
		Me.lblMaxArcDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxArcDeviation.Location = New System.Drawing.Point(10, 34)
		Me.lblMaxArcDeviation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMaxArcDeviation.Name = "lblMaxArcDeviation"
		Me.lblMaxArcDeviation.Size = New System.Drawing.Size(94, 13)
		Me.lblMaxArcDeviation.TabIndex = 1
		Me.lblMaxArcDeviation.Text = "Max Arc Deviation"
		Me.chkMaxArcDeviation.AutoSize = True
		Me.chkMaxArcDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMaxArcDeviation.Location = New System.Drawing.Point(13, 15)
		Me.chkMaxArcDeviation.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMaxArcDeviation.Name = "chkMaxArcDeviation"
		Me.chkMaxArcDeviation.Size = New System.Drawing.Size(77, 17)
		Me.chkMaxArcDeviation.TabIndex = 0
		Me.chkMaxArcDeviation.Text = "Prompt For"
		Me.chkMaxArcDeviation.UseVisualStyleBackColor = True
		Me.fraHeadLength.Controls.Add(Me.txtHeadLength)
		Me.fraHeadLength.Controls.Add(Me.lblHeadLength)
		Me.fraHeadLength.Controls.Add(Me.chkHeadLength)
		Me.fraHeadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraHeadLength.Location = New System.Drawing.Point(709, 11)
		Me.fraHeadLength.Margin = New System.Windows.Forms.Padding(2)
		Me.fraHeadLength.Name = "fraHeadLength"
		Me.fraHeadLength.Padding = New System.Windows.Forms.Padding(2)
		Me.fraHeadLength.Size = New System.Drawing.Size(221, 60)
		Me.fraHeadLength.TabIndex = 514
		Me.fraHeadLength.TabStop = False
		Me.fraHeadLength.Text = "Head Length"
		Me.txtHeadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeadLength.Location = New System.Drawing.Point(149, 31)
		Me.txtHeadLength.Margin = New System.Windows.Forms.Padding(2)
		Me.txtHeadLength.Name = "txtHeadLength"
		Me.txtHeadLength.Size = New System.Drawing.Size(65, 20)
		Me.txtHeadLength.TabIndex = 2
		Me.lblHeadLength.AutoSize = True
		Me.lblHeadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeadLength.Location = New System.Drawing.Point(10, 34)
		Me.lblHeadLength.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblHeadLength.Name = "lblHeadLength"
		Me.lblHeadLength.Size = New System.Drawing.Size(106, 13)
		Me.lblHeadLength.TabIndex = 1
		Me.lblHeadLength.Text = "Default Head Length"
		Me.chkHeadLength.AutoSize = True
		Me.chkHeadLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkHeadLength.Location = New System.Drawing.Point(13, 15)
		Me.chkHeadLength.Margin = New System.Windows.Forms.Padding(2)
		Me.chkHeadLength.Name = "chkHeadLength"
		Me.chkHeadLength.Size = New System.Drawing.Size(77, 17)
		Me.chkHeadLength.TabIndex = 0
		Me.chkHeadLength.Text = "Prompt For"
		Me.chkHeadLength.UseVisualStyleBackColor = True
		Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(Me.chkRevision)
		Me._fraSetup_12.Controls.Add(Me.txtRevision)
		Me._fraSetup_12.Controls.Add(Me._lblSetup_12)
		Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
		Me._fraSetup_12.Location = New System.Drawing.Point(709, 152)
		Me._fraSetup_12.Name = "_fraSetup_12"
		Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_12.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_12.TabIndex = 513
		Me._fraSetup_12.TabStop = False
		Me._fraSetup_12.Text = "Revision"
		Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
		Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevision.Location = New System.Drawing.Point(12, 19)
		Me.chkRevision.Name = "chkRevision"
		Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRevision.Size = New System.Drawing.Size(101, 16)
		Me.chkRevision.TabIndex = 515
		Me.chkRevision.Text = "Prompt For"
		Me.chkRevision.UseVisualStyleBackColor = False
		Me.txtRevision.AcceptsReturn = True
		Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
		Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRevision.Location = New System.Drawing.Point(144, 33)
		Me.txtRevision.MaxLength = 0
		Me.txtRevision.Name = "txtRevision"
		Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRevision.Size = New System.Drawing.Size(65, 20)
		Me.txtRevision.TabIndex = 514
		Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
		Me._lblSetup_12.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_12.Name = "_lblSetup_12"
		Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_12.Size = New System.Drawing.Size(125, 12)
		Me._lblSetup_12.TabIndex = 516
		Me._lblSetup_12.Text = "Default Revision"
		Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(Me.chkDate)
		Me._fraSetup_11.Controls.Add(Me.txtDate)
		Me._fraSetup_11.Controls.Add(Me._lblSetup_11)
		Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
		Me._fraSetup_11.Location = New System.Drawing.Point(942, 82)
		Me._fraSetup_11.Name = "_fraSetup_11"
		Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_11.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_11.TabIndex = 476
		Me._fraSetup_11.TabStop = False
		Me._fraSetup_11.Text = "Date"
		Me.chkDate.BackColor = System.Drawing.SystemColors.Control
		Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDate.Location = New System.Drawing.Point(8, 15)
		Me.chkDate.Name = "chkDate"
		Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDate.Size = New System.Drawing.Size(137, 16)
		Me.chkDate.TabIndex = 217
		Me.chkDate.Text = "Prompt For"
		Me.chkDate.UseVisualStyleBackColor = False
		Me.txtDate.AcceptsReturn = True
		Me.txtDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDate.Enabled = False
		Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDate.Location = New System.Drawing.Point(149, 33)
		Me.txtDate.MaxLength = 0
		Me.txtDate.Name = "txtDate"
		Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDate.Size = New System.Drawing.Size(65, 20)
		Me.txtDate.TabIndex = 218
		Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
		Me._lblSetup_11.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_11.Name = "_lblSetup_11"
		Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_11.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_11.TabIndex = 482
		Me._lblSetup_11.Text = "Default Date"
		Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(Me.chkOperationNumber)
		Me._fraSetup_10.Controls.Add(Me.txtOperationNumber)
		Me._fraSetup_10.Controls.Add(Me._lblSetup_10)
		Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
		Me._fraSetup_10.Location = New System.Drawing.Point(709, 82)
		Me._fraSetup_10.Name = "_fraSetup_10"
		Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_10.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_10.TabIndex = 475
		Me._fraSetup_10.TabStop = False
		Me._fraSetup_10.Text = "Operation Number"
		Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperationNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkOperationNumber.Name = "chkOperationNumber"
		Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperationNumber.Size = New System.Drawing.Size(137, 16)
		Me.chkOperationNumber.TabIndex = 215
		Me.chkOperationNumber.Text = "Prompt For"
		Me.chkOperationNumber.UseVisualStyleBackColor = False
		Me.txtOperationNumber.AcceptsReturn = True
		Me.txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOperationNumber.Enabled = False
		Me.txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOperationNumber.Location = New System.Drawing.Point(148, 33)
		Me.txtOperationNumber.MaxLength = 0
		Me.txtOperationNumber.Name = "txtOperationNumber"
		Me.txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOperationNumber.Size = New System.Drawing.Size(65, 20)
		Me.txtOperationNumber.TabIndex = 216
		Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
		Me._lblSetup_10.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_10.Name = "_lblSetup_10"
		Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_10.Size = New System.Drawing.Size(140, 12)
		Me._lblSetup_10.TabIndex = 481
		Me._lblSetup_10.Text = "Default Operation Number"
		Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(Me.chkProgrammer)
		Me._fraSetup_9.Controls.Add(Me.txtProgrammer)
		Me._fraSetup_9.Controls.Add(Me._lblSetup_9)
		Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
		Me._fraSetup_9.Location = New System.Drawing.Point(476, 152)
		Me._fraSetup_9.Name = "_fraSetup_9"
		Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_9.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_9.TabIndex = 474
		Me._fraSetup_9.TabStop = False
		Me._fraSetup_9.Text = "Programmer"
		Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgrammer.Location = New System.Drawing.Point(12, 15)
		Me.chkProgrammer.Name = "chkProgrammer"
		Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgrammer.Size = New System.Drawing.Size(141, 16)
		Me.chkProgrammer.TabIndex = 213
		Me.chkProgrammer.Text = "Prompt For"
		Me.chkProgrammer.UseVisualStyleBackColor = False
		Me.txtProgrammer.AcceptsReturn = True
		Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProgrammer.Enabled = False
		Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgrammer.Location = New System.Drawing.Point(146, 33)
		Me.txtProgrammer.MaxLength = 0
		Me.txtProgrammer.Name = "txtProgrammer"
		Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgrammer.Size = New System.Drawing.Size(65, 20)
		Me.txtProgrammer.TabIndex = 214
		Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
		Me._lblSetup_9.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_9.Name = "_lblSetup_9"
		Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_9.Size = New System.Drawing.Size(141, 12)
		Me._lblSetup_9.TabIndex = 480
		Me._lblSetup_9.Text = "Default Programmer"
		Me._fraSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_8.Controls.Add(Me.chkCustomerName)
		Me._fraSetup_8.Controls.Add(Me.txtCustomerName)
		Me._fraSetup_8.Controls.Add(Me._lblSetup_8)
		Me._fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_8, CType(8, Short))
		Me._fraSetup_8.Location = New System.Drawing.Point(476, 82)
		Me._fraSetup_8.Name = "_fraSetup_8"
		Me._fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_8.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_8.TabIndex = 473
		Me._fraSetup_8.TabStop = False
		Me._fraSetup_8.Text = "Customer Name"
		Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
		Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCustomerName.Location = New System.Drawing.Point(8, 15)
		Me.chkCustomerName.Name = "chkCustomerName"
		Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCustomerName.Size = New System.Drawing.Size(145, 16)
		Me.chkCustomerName.TabIndex = 211
		Me.chkCustomerName.Text = "Prompt For"
		Me.chkCustomerName.UseVisualStyleBackColor = False
		Me.txtCustomerName.AcceptsReturn = True
		Me.txtCustomerName.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustomerName.Enabled = False
		Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCustomerName.Location = New System.Drawing.Point(146, 33)
		Me.txtCustomerName.MaxLength = 0
		Me.txtCustomerName.Name = "txtCustomerName"
		Me.txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustomerName.Size = New System.Drawing.Size(65, 20)
		Me.txtCustomerName.TabIndex = 212
		Me._lblSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_8, CType(8, Short))
		Me._lblSetup_8.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_8.Name = "_lblSetup_8"
		Me._lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_8.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_8.TabIndex = 479
		Me._lblSetup_8.Text = "Default Customer Name"
		Me._fraSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_7.Controls.Add(Me.txtPartName)
		Me._fraSetup_7.Controls.Add(Me.chkPartName)
		Me._fraSetup_7.Controls.Add(Me._lblSetup_7)
		Me._fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_7, CType(7, Short))
		Me._fraSetup_7.Location = New System.Drawing.Point(476, 11)
		Me._fraSetup_7.Name = "_fraSetup_7"
		Me._fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_7.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_7.TabIndex = 472
		Me._fraSetup_7.TabStop = False
		Me._fraSetup_7.Text = "Part Name"
		Me.txtPartName.AcceptsReturn = True
		Me.txtPartName.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartName.Enabled = False
		Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartName.Location = New System.Drawing.Point(146, 33)
		Me.txtPartName.MaxLength = 0
		Me.txtPartName.Name = "txtPartName"
		Me.txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartName.Size = New System.Drawing.Size(65, 20)
		Me.txtPartName.TabIndex = 210
		Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartName.Location = New System.Drawing.Point(8, 15)
		Me.chkPartName.Name = "chkPartName"
		Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartName.Size = New System.Drawing.Size(145, 16)
		Me.chkPartName.TabIndex = 209
		Me.chkPartName.Text = "Prompt For"
		Me.chkPartName.UseVisualStyleBackColor = False
		Me._lblSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_7, CType(7, Short))
		Me._lblSetup_7.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_7.Name = "_lblSetup_7"
		Me._lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_7.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_7.TabIndex = 478
		Me._lblSetup_7.Text = "Default Part Name"
		Me._fraSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_6.Controls.Add(Me.txtPartNumber)
		Me._fraSetup_6.Controls.Add(Me.chkPartNumber)
		Me._fraSetup_6.Controls.Add(Me._lblSetup_6)
		Me._fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_6, CType(6, Short))
		Me._fraSetup_6.Location = New System.Drawing.Point(244, 152)
		Me._fraSetup_6.Name = "_fraSetup_6"
		Me._fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_6.Size = New System.Drawing.Size(221, 60)
		Me._fraSetup_6.TabIndex = 471
		Me._fraSetup_6.TabStop = False
		Me._fraSetup_6.Text = "Part Number"
		Me.txtPartNumber.AcceptsReturn = True
		Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartNumber.Enabled = False
		Me.txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartNumber.Location = New System.Drawing.Point(148, 33)
		Me.txtPartNumber.MaxLength = 0
		Me.txtPartNumber.Name = "txtPartNumber"
		Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartNumber.Size = New System.Drawing.Size(65, 20)
		Me.txtPartNumber.TabIndex = 208
		Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkPartNumber.Name = "chkPartNumber"
	End Sub
#End Region 
End Class
