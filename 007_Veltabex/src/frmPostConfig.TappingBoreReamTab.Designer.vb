Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		'
		'fraTapping
		'
		Me.fraTapping.Size = New System.Drawing.Size(355, 168)
		Me.fraTapping.TabIndex = 423
		Me.fraTapping.TabStop = False
		Me.fraTapping.Text = "Tapping"
		'
		'_fraOperRevTap_1
		'
		Me._fraOperRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_8)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_4)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_3)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_7)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_6)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_5)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_2)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_1)
		Me._fraOperRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperRevTap.SetIndex(_fraOperRevTap_1, CType(1, Short))
		Me._fraOperRevTap_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperRevTap_1.Name = "_fraOperRevTap_1"
		Me._fraOperRevTap_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperRevTap_1.Size = New System.Drawing.Size(160, 142)
		Me._fraOperRevTap_1.TabIndex = 425
		Me._fraOperRevTap_1.TabStop = False
		Me._fraOperRevTap_1.Text = "Reverse Tapping - G74"
		'
		'_chkRevTap_8
		'
		Me._chkRevTap_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_8, CType(8, Short))
		Me._chkRevTap_8.Location = New System.Drawing.Point(12, 119)
		Me._chkRevTap_8.Name = "_chkRevTap_8"
		Me._chkRevTap_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_8.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_8.TabIndex = 172
		Me._chkRevTap_8.Text = "Retract Distance"
		Me._chkRevTap_8.UseVisualStyleBackColor = False
		'
		'_chkRevTap_4
		'
		Me._chkRevTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_4, CType(4, Short))
		Me._chkRevTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRevTap_4.Name = "_chkRevTap_4"
		Me._chkRevTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_4.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_4.TabIndex = 169
		Me._chkRevTap_4.Text = "Peck Amount"
		Me._chkRevTap_4.UseVisualStyleBackColor = False
		'
		'_chkRevTap_3
		'
		Me._chkRevTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_3, CType(3, Short))
		Me._chkRevTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRevTap_3.Name = "_chkRevTap_3"
		Me._chkRevTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_3.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_3.TabIndex = 168
		Me._chkRevTap_3.Text = "Rigid Tap"
		Me._chkRevTap_3.UseVisualStyleBackColor = False
		'
		'_chkRevTap_7
		'
		Me._chkRevTap_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_7, CType(7, Short))
		Me._chkRevTap_7.Location = New System.Drawing.Point(12, 104)
		Me._chkRevTap_7.Name = "_chkRevTap_7"
		Me._chkRevTap_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_7.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_7.TabIndex = 173
		Me._chkRevTap_7.Text = "Y Tool Change Pos."
		Me._chkRevTap_7.UseVisualStyleBackColor = False
		'
		'_chkRevTap_6
		'
		Me._chkRevTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_6, CType(6, Short))
		Me._chkRevTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkRevTap_6.Name = "_chkRevTap_6"
		Me._chkRevTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_6.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_6.TabIndex = 171
		Me._chkRevTap_6.Text = "X Tool Change Pos."
		Me._chkRevTap_6.UseVisualStyleBackColor = False
		'
		'_chkRevTap_5
		'
		Me._chkRevTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_5, CType(5, Short))
		Me._chkRevTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRevTap_5.Name = "_chkRevTap_5"
		Me._chkRevTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_5.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_5.TabIndex = 170
		Me._chkRevTap_5.Text = "Coolant"
		Me._chkRevTap_5.UseVisualStyleBackColor = False
		'
		'_chkRevTap_2
		'
		Me._chkRevTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_2, CType(2, Short))
		Me._chkRevTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkRevTap_2.Name = "_chkRevTap_2"
		Me._chkRevTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_2.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_2.TabIndex = 167
		Me._chkRevTap_2.Text = "Fixture Offset"
		Me._chkRevTap_2.UseVisualStyleBackColor = False
		'
		'_chkRevTap_1
		'
		Me._chkRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_1, CType(1, Short))
		Me._chkRevTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRevTap_1.Name = "_chkRevTap_1"
		Me._chkRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRevTap_1.TabIndex = 166
		Me._chkRevTap_1.Text = "Absolute or Incremental"
		Me._chkRevTap_1.UseVisualStyleBackColor = False
		'
		'fraOperTap
		'
		Me.fraOperTap.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperTap.Controls.Add(_chkTap_8)
		Me.fraOperTap.Controls.Add(_chkTap_4)
		Me.fraOperTap.Controls.Add(_chkTap_3)
		Me.fraOperTap.Controls.Add(_chkTap_7)
		Me.fraOperTap.Controls.Add(_chkTap_6)
		Me.fraOperTap.Controls.Add(_chkTap_1)
		Me.fraOperTap.Controls.Add(_chkTap_2)
		Me.fraOperTap.Controls.Add(_chkTap_5)
		Me.fraOperTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperTap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperTap.Location = New System.Drawing.Point(12, 15)
		Me.fraOperTap.Name = "fraOperTap"
		Me.fraOperTap.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperTap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperTap.Size = New System.Drawing.Size(160, 142)
		Me.fraOperTap.TabIndex = 424
		Me.fraOperTap.TabStop = False
		Me.fraOperTap.Text = "Tapping - G84"
		'
		'_chkTap_8
		'
		Me._chkTap_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_8, CType(8, Short))
		Me._chkTap_8.Location = New System.Drawing.Point(12, 119)
		Me._chkTap_8.Name = "_chkTap_8"
		Me._chkTap_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_8.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_8.TabIndex = 159
		Me._chkTap_8.Text = "Retract Distance"
		Me._chkTap_8.UseVisualStyleBackColor = False
		'
		'_chkTap_4
		'
		Me._chkTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_4, CType(4, Short))
		Me._chkTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkTap_4.Name = "_chkTap_4"
		Me._chkTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_4.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_4.TabIndex = 155
		Me._chkTap_4.Text = "Peck Amount"
		Me._chkTap_4.UseVisualStyleBackColor = False
		'
		'_chkTap_3
		'
		Me._chkTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_3, CType(3, Short))
		Me._chkTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkTap_3.Name = "_chkTap_3"
		Me._chkTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_3.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_3.TabIndex = 154
		Me._chkTap_3.Text = "Rigid Tap"
		Me._chkTap_3.UseVisualStyleBackColor = False
		'
		'_chkTap_7
		'
		Me._chkTap_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_7, CType(7, Short))
		Me._chkTap_7.Location = New System.Drawing.Point(12, 104)
		Me._chkTap_7.Name = "_chkTap_7"
		Me._chkTap_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_7.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_7.TabIndex = 158
		Me._chkTap_7.Text = "Y Tool Change Pos."
		Me._chkTap_7.UseVisualStyleBackColor = False
		'
		'_chkTap_6
		'
		Me._chkTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_6, CType(6, Short))
		Me._chkTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkTap_6.Name = "_chkTap_6"
		Me._chkTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_6.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_6.TabIndex = 157
		Me._chkTap_6.Text = "X Tool Change Pos."
		Me._chkTap_6.UseVisualStyleBackColor = False
		'
		'_chkTap_1
		'
		Me._chkTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_1, CType(1, Short))
		Me._chkTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkTap_1.Name = "_chkTap_1"
		Me._chkTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkTap_1.TabIndex = 152
		Me._chkTap_1.Text = "Absolute or Incremental"
		Me._chkTap_1.UseVisualStyleBackColor = False
		'
		'_chkTap_2
		'
		Me._chkTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_2, CType(2, Short))
		Me._chkTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkTap_2.Name = "_chkTap_2"
		Me._chkTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_2.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_2.TabIndex = 153
		Me._chkTap_2.Text = "Fixture Offset"
		Me._chkTap_2.UseVisualStyleBackColor = False
		'
		'_chkTap_5
		'
		Me._chkTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_5, CType(5, Short))
		Me._chkTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkTap_5.Name = "_chkTap_5"
		Me._chkTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_5.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_5.TabIndex = 156
		Me._chkTap_5.Text = "Coolant"
		Me._chkTap_5.UseVisualStyleBackColor = False
		'
		'lblDrillCode
		'
		Me.lblDrillCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblDrillCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDrillCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDrillCode.Location = New System.Drawing.Point(12, 391)
		Me.lblDrillCode.Name = "lblDrillCode"
		Me.lblDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDrillCode.Size = New System.Drawing.Size(337, 12)
		Me.lblDrillCode.TabIndex = 430
		Me.lblDrillCode.Text = "Drill Operations Code:"
		'
		'_SSTab1_TabPage6
		'
		Me._SSTab1_TabPage6.Controls.Add(_cmdUnSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(_cmdSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(Me.txtBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.fraReaming)
		Me._SSTab1_TabPage6.Controls.Add(Me.fraboring)
		Me._SSTab1_TabPage6.Controls.Add(Me.lblBoreCode)
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Bore, Ream"
		'
		'_cmdUnSelect_4
		'
		Me._cmdUnSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(_cmdUnSelect_4, CType(4, Short))
		Me._cmdUnSelect_4.Location = New System.Drawing.Point(667, 20)
		Me._cmdUnSelect_4.Name = "_cmdUnSelect_4"
		Me._cmdUnSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_4.TabIndex = 463
		Me._cmdUnSelect_4.TabStop = False
		Me._cmdUnSelect_4.Text = "UnSelect"
		Me._cmdUnSelect_4.UseVisualStyleBackColor = False
		'
		'_cmdSelect_4
		'
		Me._cmdSelect_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(_cmdSelect_4, CType(4, Short))
		Me._cmdSelect_4.Location = New System.Drawing.Point(591, 20)
		Me._cmdSelect_4.Name = "_cmdSelect_4"
		Me._cmdSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_4.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_4.TabIndex = 460
		Me._cmdSelect_4.TabStop = False
		Me._cmdSelect_4.Text = "Select All"
		Me._cmdSelect_4.UseVisualStyleBackColor = False
		'
		'txtBoreCode
		'
		Me.txtBoreCode.AcceptsReturn = True
		Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBoreCode.Location = New System.Drawing.Point(12, 375)
		Me.txtBoreCode.MaxLength = 0
		Me.txtBoreCode.Multiline = True
		Me.txtBoreCode.Name = "txtBoreCode"
		Me.txtBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBoreCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtBoreCode.Size = New System.Drawing.Size(425, 127)
		Me.txtBoreCode.TabIndex = 421
		Me.txtBoreCode.TabStop = False
		Me.txtBoreCode.WordWrap = False
		'
		'fraReaming
		'
		Me.fraReaming.BackColor = System.Drawing.SystemColors.Control
		Me.fraReaming.Controls.Add(_fraOperReam_1)
		Me.fraReaming.Controls.Add(_fraOperReamDwell_1)
		Me.fraReaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraReaming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraReaming.Location = New System.Drawing.Point(12, 46)
		Me.fraReaming.Name = "fraReaming"
		Me.fraReaming.Padding = New System.Windows.Forms.Padding(0)
		Me.fraReaming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraReaming.Size = New System.Drawing.Size(355, 168)
		Me.fraReaming.TabIndex = 419
		Me.fraReaming.TabStop = False
		Me.fraReaming.Text = "Reaming"
		'
		'_fraOperReam_1
		'
		Me._fraOperReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReam_1.Controls.Add(_chkReam_6)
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
		Me._fraOperReam_1.Size = New System.Drawing.Size(160, 127)
		Me._fraOperReam_1.TabIndex = 249
		Me._fraOperReam_1.TabStop = False
		Me._fraOperReam_1.Text = "Reaming - G85"
		'
		'_chkReam_6
		'
		Me._chkReam_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_6, CType(6, Short))
		Me._chkReam_6.Location = New System.Drawing.Point(12, 89)
		Me._chkReam_6.Name = "_chkReam_6"
		Me._chkReam_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_6.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_6.TabIndex = 186
		Me._chkReam_6.Text = "Retract Distance"
		Me._chkReam_6.UseVisualStyleBackColor = False
		'
		'_chkReam_5
		'
		Me._chkReam_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_5, CType(5, Short))
		Me._chkReam_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReam_5.Name = "_chkReam_5"
		Me._chkReam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_5.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_5.TabIndex = 185
		Me._chkReam_5.Text = "Y Tool Change Pos."
		Me._chkReam_5.UseVisualStyleBackColor = False
		'
		'_chkReam_4
		'
		Me._chkReam_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_4, CType(4, Short))
		Me._chkReam_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReam_4.Name = "_chkReam_4"
		Me._chkReam_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_4.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_4.TabIndex = 184
		Me._chkReam_4.Text = "X Tool Change Pos."
		Me._chkReam_4.UseVisualStyleBackColor = False
		'
		'_chkReam_3
		'
		Me._chkReam_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_3, CType(3, Short))
		Me._chkReam_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReam_3.Name = "_chkReam_3"
		Me._chkReam_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_3.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_3.TabIndex = 183
		Me._chkReam_3.Text = "Coolant"
		Me._chkReam_3.UseVisualStyleBackColor = False
		'
		'_chkReam_2
		'
		Me._chkReam_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_2, CType(2, Short))
		Me._chkReam_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReam_2.Name = "_chkReam_2"
		Me._chkReam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_2.Size = New System.Drawing.Size(140, 16)
		Me._chkReam_2.TabIndex = 182
		Me._chkReam_2.Text = "Fixture Offset"
		Me._chkReam_2.UseVisualStyleBackColor = False
		'
		'_chkReam_1
		'
		Me._chkReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReam_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(_chkReam_1, CType(1, Short))
		Me._chkReam_1.Location = New System.Drawing.Point(12, 15)
		Me._chkReam_1.Name = "_chkReam_1"
		Me._chkReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReam_1.Size = New System.Drawing.Size(143, 16)
		Me._chkReam_1.TabIndex = 181
		Me._chkReam_1.Text = "Absolute or Incremental"
		Me._chkReam_1.UseVisualStyleBackColor = False
		'
		'_fraOperReamDwell_1
		'
		Me._fraOperReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_7)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_4)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_6)
		Me._fraOperReamDwell_1.Controls.Add(_chkReamDwell_5)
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
		Me._fraOperReamDwell_1.Size = New System.Drawing.Size(160, 127)
		Me._fraOperReamDwell_1.TabIndex = 420
		Me._fraOperReamDwell_1.TabStop = False
		Me._fraOperReamDwell_1.Text = "Ream/W Dwell - G89"
		'
		'_chkReamDwell_7
		'
		Me._chkReamDwell_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_7, CType(7, Short))
		Me._chkReamDwell_7.Location = New System.Drawing.Point(12, 104)
		Me._chkReamDwell_7.Name = "_chkReamDwell_7"
		Me._chkReamDwell_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_7.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_7.TabIndex = 180
		Me._chkReamDwell_7.Text = "Retract Distance"
		Me._chkReamDwell_7.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_4
		'
		Me._chkReamDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_4, CType(4, Short))
		Me._chkReamDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkReamDwell_4.Name = "_chkReamDwell_4"
		Me._chkReamDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_4.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_4.TabIndex = 177
		Me._chkReamDwell_4.Text = "Dwell"
		Me._chkReamDwell_4.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_6
		'
		Me._chkReamDwell_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_6, CType(6, Short))
		Me._chkReamDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkReamDwell_6.Name = "_chkReamDwell_6"
		Me._chkReamDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_6.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_6.TabIndex = 179
		Me._chkReamDwell_6.Text = "Y Tool Change Pos."
		Me._chkReamDwell_6.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_5
		'
		Me._chkReamDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_5, CType(5, Short))
		Me._chkReamDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkReamDwell_5.Name = "_chkReamDwell_5"
		Me._chkReamDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_5.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_5.TabIndex = 178
		Me._chkReamDwell_5.Text = "X Tool Change Pos."
		Me._chkReamDwell_5.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_3
		'
		Me._chkReamDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_3, CType(3, Short))
		Me._chkReamDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkReamDwell_3.Name = "_chkReamDwell_3"
		Me._chkReamDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_3.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_3.TabIndex = 176
		Me._chkReamDwell_3.Text = "Coolant"
		Me._chkReamDwell_3.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_2
		'
		Me._chkReamDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_2, CType(2, Short))
		Me._chkReamDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkReamDwell_2.Name = "_chkReamDwell_2"
		Me._chkReamDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_2.Size = New System.Drawing.Size(140, 16)
		Me._chkReamDwell_2.TabIndex = 175
		Me._chkReamDwell_2.Text = "Fixture Offset"
		Me._chkReamDwell_2.UseVisualStyleBackColor = False
		'
		'_chkReamDwell_1
		'
		Me._chkReamDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkReamDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReamDwell.SetIndex(_chkReamDwell_1, CType(1, Short))
		Me._chkReamDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkReamDwell_1.Name = "_chkReamDwell_1"
		Me._chkReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkReamDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkReamDwell_1.TabIndex = 174
		Me._chkReamDwell_1.Text = "Absolute or Incremental"
		Me._chkReamDwell_1.UseVisualStyleBackColor = False
		'
		'fraboring
		'
		Me.fraboring.BackColor = System.Drawing.SystemColors.Control
		Me.fraboring.Controls.Add(_fraOperBackBore_1)
		Me.fraboring.Controls.Add(_fraOperBoreDwell_1)
		Me.fraboring.Controls.Add(_fraOperFineBore_1)
		Me.fraboring.Controls.Add(_fraOperBoring_1)
		Me.fraboring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraboring.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraboring.Location = New System.Drawing.Point(382, 46)
		Me.fraboring.Name = "fraboring"
		Me.fraboring.Padding = New System.Windows.Forms.Padding(0)
		Me.fraboring.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraboring.Size = New System.Drawing.Size(355, 302)
		Me.fraboring.TabIndex = 414
		Me.fraboring.TabStop = False
		Me.fraboring.Text = "Boring"
		'
		'_fraOperBackBore_1
		'
		Me._fraOperBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_9)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_8)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_7)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_6)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_5)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_4)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_3)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_2)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_1)
		Me._fraOperBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBackBore.SetIndex(_fraOperBackBore_1, CType(1, Short))
		Me._fraOperBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._fraOperBackBore_1.Name = "_fraOperBackBore_1"
		Me._fraOperBackBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBackBore_1.Size = New System.Drawing.Size(160, 153)
		Me._fraOperBackBore_1.TabIndex = 418
		Me._fraOperBackBore_1.TabStop = False
		Me._fraOperBackBore_1.Text = "Back Boring - G87"
		'
		'_chkBackBore_9
		'
		Me._chkBackBore_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_9, CType(9, Short))
		Me._chkBackBore_9.Location = New System.Drawing.Point(12, 134)
		Me._chkBackBore_9.Name = "_chkBackBore_9"
		Me._chkBackBore_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_9.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_9.TabIndex = 195
		Me._chkBackBore_9.Text = "Retract Distance"
		Me._chkBackBore_9.UseVisualStyleBackColor = False
		'
		'_chkBackBore_8
		'
		Me._chkBackBore_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_8, CType(8, Short))
		Me._chkBackBore_8.Location = New System.Drawing.Point(12, 119)
		Me._chkBackBore_8.Name = "_chkBackBore_8"
		Me._chkBackBore_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_8.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_8.TabIndex = 194
		Me._chkBackBore_8.Text = "Shift Amount"
		Me._chkBackBore_8.UseVisualStyleBackColor = False
		'
		'_chkBackBore_7
		'
		Me._chkBackBore_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_7, CType(7, Short))
		Me._chkBackBore_7.Location = New System.Drawing.Point(12, 104)
		Me._chkBackBore_7.Name = "_chkBackBore_7"
		Me._chkBackBore_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_7.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_7.TabIndex = 193
		Me._chkBackBore_7.Text = "Y Shift"
		Me._chkBackBore_7.UseVisualStyleBackColor = False
		'
		'_chkBackBore_6
		'
		Me._chkBackBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_6, CType(6, Short))
		Me._chkBackBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBackBore_6.Name = "_chkBackBore_6"
		Me._chkBackBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_6.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_6.TabIndex = 192
		Me._chkBackBore_6.Text = "X Shift"
		Me._chkBackBore_6.UseVisualStyleBackColor = False
		'
		'_chkBackBore_5
		'
		Me._chkBackBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_5, CType(5, Short))
		Me._chkBackBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBackBore_5.Name = "_chkBackBore_5"
		Me._chkBackBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_5.TabIndex = 191
		Me._chkBackBore_5.Text = "Y Tool Change Pos."
		Me._chkBackBore_5.UseVisualStyleBackColor = False
		'
		'_chkBackBore_4
		'
		Me._chkBackBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_4, CType(4, Short))
		Me._chkBackBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBackBore_4.Name = "_chkBackBore_4"
		Me._chkBackBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_4.TabIndex = 190
		Me._chkBackBore_4.Text = "X Tool Change Pos."
		Me._chkBackBore_4.UseVisualStyleBackColor = False
		'
		'_chkBackBore_3
		'
		Me._chkBackBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_3, CType(3, Short))
		Me._chkBackBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBackBore_3.Name = "_chkBackBore_3"
		Me._chkBackBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_3.TabIndex = 189
		Me._chkBackBore_3.Text = "Coolant"
		Me._chkBackBore_3.UseVisualStyleBackColor = False
		'
		'_chkBackBore_2
		'
		Me._chkBackBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_2, CType(2, Short))
		Me._chkBackBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBackBore_2.Name = "_chkBackBore_2"
		Me._chkBackBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBackBore_2.TabIndex = 188
		Me._chkBackBore_2.Text = "Fixture Offset"
		Me._chkBackBore_2.UseVisualStyleBackColor = False
		'
		'_chkBackBore_1
		'
		Me._chkBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_1, CType(1, Short))
		Me._chkBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBackBore_1.Name = "_chkBackBore_1"
		Me._chkBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBackBore_1.TabIndex = 187
		Me._chkBackBore_1.Text = "Absolute  or Incremantal"
		Me._chkBackBore_1.UseVisualStyleBackColor = False
		'
		'_fraOperBoreDwell_1
		'
		Me._fraOperBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_6)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_5)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_4)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_3)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_2)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_1)
		Me._fraOperBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoreDwell.SetIndex(_fraOperBoreDwell_1, CType(1, Short))
		Me._fraOperBoreDwell_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperBoreDwell_1.Name = "_fraOperBoreDwell_1"
		Me._fraOperBoreDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoreDwell_1.Size = New System.Drawing.Size(160, 153)
		Me._fraOperBoreDwell_1.TabIndex = 417
		Me._fraOperBoreDwell_1.TabStop = False
		Me._fraOperBoreDwell_1.Text = "Bore/W Dwell - G88"
		'
		'_chkBoreDwell_6
		'
		Me._chkBoreDwell_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_6, CType(6, Short))
		Me._chkBoreDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBoreDwell_6.Name = "_chkBoreDwell_6"
		Me._chkBoreDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_6.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_6.TabIndex = 207
		Me._chkBoreDwell_6.Text = "Retract Distance"
		Me._chkBoreDwell_6.UseVisualStyleBackColor = False
		'
		'_chkBoreDwell_5
		'
		Me._chkBoreDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_5, CType(5, Short))
		Me._chkBoreDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBoreDwell_5.Name = "_chkBoreDwell_5"
		Me._chkBoreDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_5.TabIndex = 206
		Me._chkBoreDwell_5.Text = "Y Tool Change Pos."
		Me._chkBoreDwell_5.UseVisualStyleBackColor = False
		'
		'_chkBoreDwell_4
		'
		Me._chkBoreDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_4, CType(4, Short))
		Me._chkBoreDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBoreDwell_4.Name = "_chkBoreDwell_4"
		Me._chkBoreDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_4.TabIndex = 205
		Me._chkBoreDwell_4.Text = "X Tool Change Pos."
		Me._chkBoreDwell_4.UseVisualStyleBackColor = False
		'
		'_chkBoreDwell_3
		'
		Me._chkBoreDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_3, CType(3, Short))
		Me._chkBoreDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBoreDwell_3.Name = "_chkBoreDwell_3"
		Me._chkBoreDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_3.TabIndex = 204
		Me._chkBoreDwell_3.Text = "Coolant"
		Me._chkBoreDwell_3.UseVisualStyleBackColor = False
		'
		'_chkBoreDwell_2
		'
		Me._chkBoreDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_2, CType(2, Short))
		Me._chkBoreDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBoreDwell_2.Name = "_chkBoreDwell_2"
		Me._chkBoreDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBoreDwell_2.TabIndex = 203
		Me._chkBoreDwell_2.Text = "Fixture Offset"
		Me._chkBoreDwell_2.UseVisualStyleBackColor = False
		'
		'_chkBoreDwell_1
		'
		Me._chkBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_1, CType(1, Short))
		Me._chkBoreDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBoreDwell_1.Name = "_chkBoreDwell_1"
		Me._chkBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBoreDwell_1.TabIndex = 202
		Me._chkBoreDwell_1.Text = "Absolute or Incremental"
		Me._chkBoreDwell_1.UseVisualStyleBackColor = False
		'
		'_fraOperFineBore_1
		'
		Me._fraOperFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_6)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_5)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_4)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_3)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_2)
		Me._fraOperFineBore_1.Controls.Add(_chkFineBore_1)
		Me._fraOperFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperFineBore.SetIndex(_fraOperFineBore_1, CType(1, Short))
		Me._fraOperFineBore_1.Location = New System.Drawing.Point(12, 178)
		Me._fraOperFineBore_1.Name = "_fraOperFineBore_1"
		Me._fraOperFineBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperFineBore_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperFineBore_1.TabIndex = 416
		Me._fraOperFineBore_1.TabStop = False
		Me._fraOperFineBore_1.Text = "Fine Boring - G76"
		'
		'_chkFineBore_6
		'
		Me._chkFineBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_6, CType(6, Short))
		Me._chkFineBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkFineBore_6.Name = "_chkFineBore_6"
		Me._chkFineBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_6.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_6.TabIndex = 201
		Me._chkFineBore_6.Text = "Retract Distance"
		Me._chkFineBore_6.UseVisualStyleBackColor = False
		'
		'_chkFineBore_5
		'
		Me._chkFineBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_5, CType(5, Short))
		Me._chkFineBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkFineBore_5.Name = "_chkFineBore_5"
		Me._chkFineBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_5.TabIndex = 200
		Me._chkFineBore_5.Text = "Y Tool Change Pos."
		Me._chkFineBore_5.UseVisualStyleBackColor = False
		'
		'_chkFineBore_4
		'
		Me._chkFineBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_4, CType(4, Short))
		Me._chkFineBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkFineBore_4.Name = "_chkFineBore_4"
		Me._chkFineBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_4.TabIndex = 199
		Me._chkFineBore_4.Text = "X Tool Change Pos."
		Me._chkFineBore_4.UseVisualStyleBackColor = False
		'
		'_chkFineBore_3
		'
		Me._chkFineBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_3, CType(3, Short))
		Me._chkFineBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkFineBore_3.Name = "_chkFineBore_3"
		Me._chkFineBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_3.TabIndex = 198
		Me._chkFineBore_3.Text = "Coolant"
		Me._chkFineBore_3.UseVisualStyleBackColor = False
		'
		'_chkFineBore_2
		'
		Me._chkFineBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_2, CType(2, Short))
		Me._chkFineBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkFineBore_2.Name = "_chkFineBore_2"
		Me._chkFineBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkFineBore_2.TabIndex = 197
		Me._chkFineBore_2.Text = "Fixture Offset"
		Me._chkFineBore_2.UseVisualStyleBackColor = False
	End Sub
#End Region 
End Class
