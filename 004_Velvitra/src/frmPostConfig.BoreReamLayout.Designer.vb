Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me._chkRevTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRevTap_5.Name = "_chkRevTap_5"
		Me._chkRevTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_5.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_5.TabIndex = 146
		Me._chkRevTap_5.Text = "Y Tool Change Pos."
		Me._chkRevTap_5.UseVisualStyleBackColor = False
		Me._chkRevTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_4, CType(4, Short))
		Me._chkRevTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRevTap_4.Name = "_chkRevTap_4"
		Me._chkRevTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_4.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_4.TabIndex = 145
		Me._chkRevTap_4.Text = "X Tool Change Pos."
		Me._chkRevTap_4.UseVisualStyleBackColor = False
		Me._chkRevTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_3, CType(3, Short))
		Me._chkRevTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRevTap_3.Name = "_chkRevTap_3"
		Me._chkRevTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_3.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_3.TabIndex = 144
		Me._chkRevTap_3.Text = "Coolant"
		Me._chkRevTap_3.UseVisualStyleBackColor = False
		Me._chkRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(Me._chkRevTap_1, CType(1, Short))
        Me._chkRevTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRevTap_1.Name = "_chkRevTap_1"
		Me._chkRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRevTap_1.TabIndex = 142
		Me._chkRevTap_1.Text = "Absolute or Incremental"
		Me._chkRevTap_1.UseVisualStyleBackColor = False
		Me.fraOperTap.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperTap.Controls.Add(Me._chkTap_2)
		Me.fraOperTap.Controls.Add(Me._chkTap_6)
		Me.fraOperTap.Controls.Add(Me._chkTap_5)
		Me.fraOperTap.Controls.Add(Me._chkTap_4)
		Me.fraOperTap.Controls.Add(Me._chkTap_1)
		Me.fraOperTap.Controls.Add(Me._chkTap_3)
		Me.fraOperTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperTap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperTap.Location = New System.Drawing.Point(12, 15)
		Me.fraOperTap.Name = "fraOperTap"
		Me.fraOperTap.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperTap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperTap.Size = New System.Drawing.Size(160, 109)
		Me.fraOperTap.TabIndex = 434
		Me.fraOperTap.TabStop = False
		Me.fraOperTap.Text = "Tapping - G84"
		Me._chkTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_2, CType(2, Short))
		Me._chkTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkTap_2.Name = "_chkTap_2"
		Me._chkTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_2.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_2.TabIndex = 131
		Me._chkTap_2.Text = "Plane Selection"
		Me._chkTap_2.UseVisualStyleBackColor = False
		Me._chkTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(Me._chkTap_6, CType(6, Short))
		Me._chkTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkTap_6.Name = "_chkTap_6"
		Me._chkTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTap_6.Size = New System.Drawing.Size(140, 16)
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
        Me._chkTap_5.Size = New System.Drawing.Size(140, 16)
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
        Me._chkTap_4.Size = New System.Drawing.Size(140, 16)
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
        Me._chkTap_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkTap_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkTap_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTap.SetIndex(Me._chkTap_3, CType(3, Short))
        Me._chkTap_3.Location = New System.Drawing.Point(12, 45)
        Me._chkTap_3.Name = "_chkTap_3"
        Me._chkTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkTap_3.Size = New System.Drawing.Size(140, 16)
        Me._chkTap_3.TabIndex = 132
        Me._chkTap_3.Text = "Coolant"
        Me._chkTap_3.UseVisualStyleBackColor = False
        Me._lblMachineCode_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblMachineCode_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMachineCode_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMachineCode_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachineCode.SetIndex(Me._lblMachineCode_6, CType(6, Short))
        Me._lblMachineCode_6.Location = New System.Drawing.Point(12, 339)
        Me._lblMachineCode_6.Name = "_lblMachineCode_6"
        Me._lblMachineCode_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMachineCode_6.Size = New System.Drawing.Size(189, 12)
        Me._lblMachineCode_6.TabIndex = 440
        Me._lblMachineCode_6.Text = "Drill Operations Code:"
        Me._SSTab1_TabPage6.Controls.Add(Me._cmdUnSelect_4)
        Me._SSTab1_TabPage6.Controls.Add(Me._cmdSelect_4)
        Me._SSTab1_TabPage6.Controls.Add(Me.txtBoreCode)
        Me._SSTab1_TabPage6.Controls.Add(Me.fraReaming)
        Me._SSTab1_TabPage6.Controls.Add(Me.fraboring)
        Me._SSTab1_TabPage6.Controls.Add(Me._lblMachineCode_7)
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
        Me._cmdUnSelect_4.TabIndex = 473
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
        Me._cmdSelect_4.TabIndex = 470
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
        Me.txtBoreCode.Size = New System.Drawing.Size(425, 127)
        Me.txtBoreCode.TabIndex = 431
        Me.txtBoreCode.TabStop = False
        Me.txtBoreCode.WordWrap = False
        Me.fraReaming.BackColor = System.Drawing.SystemColors.Control
        Me.fraReaming.Controls.Add(Me._fraOperReam_1)
        Me.fraReaming.Controls.Add(Me._fraOperReamDwell_1)
        Me.fraReaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraReaming.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraReaming.Location = New System.Drawing.Point(378, 46)
        Me.fraReaming.Name = "fraReaming"
        Me.fraReaming.Padding = New System.Windows.Forms.Padding(0)
        Me.fraReaming.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraReaming.Size = New System.Drawing.Size(355, 253)
        Me.fraReaming.TabIndex = 428
        Me.fraReaming.TabStop = False
        Me.fraReaming.Text = "Reaming"
        Me._fraOperReam_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperReam_1.Controls.Add(Me._chkReam_2)
        Me._fraOperReam_1.Controls.Add(Me._chkReam_5)
        Me._fraOperReam_1.Controls.Add(Me._chkReam_4)
        Me._fraOperReam_1.Controls.Add(Me._chkReam_3)
        Me._fraOperReam_1.Controls.Add(Me._chkReam_1)
        Me._fraOperReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperReam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperReam.SetIndex(Me._fraOperReam_1, CType(1, Short))
        Me._fraOperReam_1.Location = New System.Drawing.Point(183, 15)
        Me._fraOperReam_1.Name = "_fraOperReam_1"
        Me._fraOperReam_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperReam_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperReam_1.TabIndex = 430
        Me._fraOperReam_1.TabStop = False
        Me._fraOperReam_1.Text = "Reaming - G85"
        Me._chkReam_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkReam_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReam_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReam_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me._chkReam_2, CType(2, Short))
        Me._chkReam_2.Location = New System.Drawing.Point(12, 30)
        Me._chkReam_2.Name = "_chkReam_2"
        Me._chkReam_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReam_2.Size = New System.Drawing.Size(140, 16)
        Me._chkReam_2.TabIndex = 191
        Me._chkReam_2.Text = "Plane Selection"
        Me._chkReam_2.UseVisualStyleBackColor = False
        Me._chkReam_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkReam_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReam_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReam_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me._chkReam_5, CType(5, Short))
        Me._chkReam_5.Location = New System.Drawing.Point(12, 74)
        Me._chkReam_5.Name = "_chkReam_5"
        Me._chkReam_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReam_5.Size = New System.Drawing.Size(140, 16)
        Me._chkReam_5.TabIndex = 194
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
        Me._chkReam_4.TabIndex = 193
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
        Me._chkReam_3.TabIndex = 192
        Me._chkReam_3.Text = "Coolant"
        Me._chkReam_3.UseVisualStyleBackColor = False
        Me._chkReam_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkReam_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReam_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me._chkReam_1, CType(1, Short))
        Me._chkReam_1.Location = New System.Drawing.Point(12, 15)
        Me._chkReam_1.Name = "_chkReam_1"
        Me._chkReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReam_1.Size = New System.Drawing.Size(143, 16)
        Me._chkReam_1.TabIndex = 190
        Me._chkReam_1.Text = "Absolute or Incremental"
        Me._chkReam_1.UseVisualStyleBackColor = False
        Me._fraOperReamDwell_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_2)
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_6)
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_5)
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_4)
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_3)
        Me._fraOperReamDwell_1.Controls.Add(Me._chkReamDwell_1)
        Me._fraOperReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperReamDwell.SetIndex(Me._fraOperReamDwell_1, CType(1, Short))
        Me._fraOperReamDwell_1.Location = New System.Drawing.Point(12, 15)
        Me._fraOperReamDwell_1.Name = "_fraOperReamDwell_1"
        Me._fraOperReamDwell_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperReamDwell_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperReamDwell_1.TabIndex = 429
        Me._fraOperReamDwell_1.TabStop = False
        Me._fraOperReamDwell_1.Text = "Ream/W Dwell - G89"
        Me._chkReamDwell_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkReamDwell_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReamDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReamDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me._chkReamDwell_2, CType(2, Short))
        Me._chkReamDwell_2.Location = New System.Drawing.Point(12, 30)
        Me._chkReamDwell_2.Name = "_chkReamDwell_2"
        Me._chkReamDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReamDwell_2.Size = New System.Drawing.Size(140, 16)
        Me._chkReamDwell_2.TabIndex = 185
        Me._chkReamDwell_2.Text = "Plane Selection"
        Me._chkReamDwell_2.UseVisualStyleBackColor = False
        Me._chkReamDwell_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkReamDwell_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReamDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReamDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me._chkReamDwell_6, CType(6, Short))
        Me._chkReamDwell_6.Location = New System.Drawing.Point(12, 89)
        Me._chkReamDwell_6.Name = "_chkReamDwell_6"
        Me._chkReamDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReamDwell_6.Size = New System.Drawing.Size(140, 16)
        Me._chkReamDwell_6.TabIndex = 189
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
        Me._chkReamDwell_5.TabIndex = 188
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
        Me._chkReamDwell_4.TabIndex = 187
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
        Me._chkReamDwell_3.TabIndex = 186
        Me._chkReamDwell_3.Text = "Coolant"
        Me._chkReamDwell_3.UseVisualStyleBackColor = False
        Me._chkReamDwell_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkReamDwell_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me._chkReamDwell_1, CType(1, Short))
        Me._chkReamDwell_1.Location = New System.Drawing.Point(12, 15)
        Me._chkReamDwell_1.Name = "_chkReamDwell_1"
        Me._chkReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkReamDwell_1.Size = New System.Drawing.Size(143, 16)
        Me._chkReamDwell_1.TabIndex = 184
        Me._chkReamDwell_1.Text = "Absolute or Incremental"
        Me._chkReamDwell_1.UseVisualStyleBackColor = False
        Me.fraboring.BackColor = System.Drawing.SystemColors.Control
        Me.fraboring.Controls.Add(Me._fraOperBackBore_1)
        Me.fraboring.Controls.Add(Me._fraOperBoreDwell_1)
        Me.fraboring.Controls.Add(Me._fraOperFineBore_1)
        Me.fraboring.Controls.Add(Me._fraOperBoring_1)
        Me.fraboring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraboring.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraboring.Location = New System.Drawing.Point(12, 46)
        Me.fraboring.Name = "fraboring"
        Me.fraboring.Padding = New System.Windows.Forms.Padding(0)
        Me.fraboring.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraboring.Size = New System.Drawing.Size(355, 253)
        Me.fraboring.TabIndex = 423
        Me.fraboring.TabStop = False
        Me.fraboring.Text = "Boring"
        Me._fraOperBackBore_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperBackBore_1.Controls.Add(Me._chkBackBore_2)
        Me._fraOperBackBore_1.Controls.Add(Me._chkBackBore_6)
        Me._fraOperBackBore_1.Controls.Add(Me._chkBackBore_5)
        Me._fraOperBackBore_1.Controls.Add(Me._chkBackBore_3)
        Me._fraOperBackBore_1.Controls.Add(Me._chkBackBore_1)
        Me._fraOperBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperBackBore.SetIndex(Me._fraOperBackBore_1, CType(1, Short))
        Me._fraOperBackBore_1.Location = New System.Drawing.Point(12, 15)
        Me._fraOperBackBore_1.Name = "_fraOperBackBore_1"
        Me._fraOperBackBore_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperBackBore_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperBackBore_1.TabIndex = 427
        Me._fraOperBackBore_1.TabStop = False
        Me._fraOperBackBore_1.Text = "Back Boring - G87"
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
        Me._chkBackBore_2.Text = "Plane Selection"
        Me._chkBackBore_2.UseVisualStyleBackColor = False
        Me._chkBackBore_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkBackBore_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBackBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBackBore_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBackBore.SetIndex(Me._chkBackBore_6, CType(6, Short))
        Me._chkBackBore_6.Location = New System.Drawing.Point(12, 74)
        Me._chkBackBore_6.Name = "_chkBackBore_6"
        Me._chkBackBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBackBore_6.Size = New System.Drawing.Size(140, 16)
        Me._chkBackBore_6.TabIndex = 167
        Me._chkBackBore_6.Text = "Y Tool Change Pos."
        Me._chkBackBore_6.UseVisualStyleBackColor = False
        Me._chkBackBore_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkBackBore_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBackBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBackBore_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBackBore.SetIndex(Me._chkBackBore_5, CType(5, Short))
        Me._chkBackBore_5.Location = New System.Drawing.Point(12, 59)
        Me._chkBackBore_5.Name = "_chkBackBore_5"
        Me._chkBackBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBackBore_5.Size = New System.Drawing.Size(140, 16)
        Me._chkBackBore_5.TabIndex = 166
        Me._chkBackBore_5.Text = "X Tool Change Pos."
        Me._chkBackBore_5.UseVisualStyleBackColor = False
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
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_2)
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_6)
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_5)
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_4)
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_3)
        Me._fraOperBoreDwell_1.Controls.Add(Me._chkBoreDwell_1)
        Me._fraOperBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperBoreDwell.SetIndex(Me._fraOperBoreDwell_1, CType(1, Short))
        Me._fraOperBoreDwell_1.Location = New System.Drawing.Point(183, 15)
        Me._fraOperBoreDwell_1.Name = "_fraOperBoreDwell_1"
        Me._fraOperBoreDwell_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperBoreDwell_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperBoreDwell_1.TabIndex = 426
        Me._fraOperBoreDwell_1.TabStop = False
        Me._fraOperBoreDwell_1.Text = "Bore/W Dwell - G88"
        Me._chkBoreDwell_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkBoreDwell_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBoreDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBoreDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_2, CType(2, Short))
        Me._chkBoreDwell_2.Location = New System.Drawing.Point(12, 30)
        Me._chkBoreDwell_2.Name = "_chkBoreDwell_2"
        Me._chkBoreDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBoreDwell_2.Size = New System.Drawing.Size(140, 16)
        Me._chkBoreDwell_2.TabIndex = 174
        Me._chkBoreDwell_2.Text = "Plane Selection"
        Me._chkBoreDwell_2.UseVisualStyleBackColor = False
        Me._chkBoreDwell_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkBoreDwell_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBoreDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBoreDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_6, CType(6, Short))
        Me._chkBoreDwell_6.Location = New System.Drawing.Point(12, 89)
        Me._chkBoreDwell_6.Name = "_chkBoreDwell_6"
        Me._chkBoreDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBoreDwell_6.Size = New System.Drawing.Size(140, 16)
        Me._chkBoreDwell_6.TabIndex = 178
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
        Me._chkBoreDwell_5.TabIndex = 177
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
        Me._chkBoreDwell_4.TabIndex = 176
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
        Me._chkBoreDwell_3.TabIndex = 175
        Me._chkBoreDwell_3.Text = "Coolant"
        Me._chkBoreDwell_3.UseVisualStyleBackColor = False
        Me._chkBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkBoreDwell_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBoreDwell.SetIndex(Me._chkBoreDwell_1, CType(1, Short))
        Me._chkBoreDwell_1.Location = New System.Drawing.Point(12, 15)
        Me._chkBoreDwell_1.Name = "_chkBoreDwell_1"
        Me._chkBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBoreDwell_1.Size = New System.Drawing.Size(143, 16)
        Me._chkBoreDwell_1.TabIndex = 173
        Me._chkBoreDwell_1.Text = "Absolute or Incremental"
        Me._chkBoreDwell_1.UseVisualStyleBackColor = False
        Me._fraOperFineBore_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperFineBore_1.Controls.Add(Me._chkFineBore_2)
        Me._fraOperFineBore_1.Controls.Add(Me._chkFineBore_6)
        Me._fraOperFineBore_1.Controls.Add(Me._chkFineBore_5)
        Me._fraOperFineBore_1.Controls.Add(Me._chkFineBore_3)
        Me._fraOperFineBore_1.Controls.Add(Me._chkFineBore_1)
        Me._fraOperFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperFineBore.SetIndex(Me._fraOperFineBore_1, CType(1, Short))
        Me._fraOperFineBore_1.Location = New System.Drawing.Point(12, 130)
        Me._fraOperFineBore_1.Name = "_fraOperFineBore_1"
        Me._fraOperFineBore_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperFineBore_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperFineBore_1.TabIndex = 425
        Me._fraOperFineBore_1.TabStop = False
        Me._fraOperFineBore_1.Text = "Fine Boring - G76"
        Me._chkFineBore_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkFineBore_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFineBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFineBore_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFineBore.SetIndex(Me._chkFineBore_2, CType(2, Short))
        Me._chkFineBore_2.Location = New System.Drawing.Point(12, 30)
        Me._chkFineBore_2.Name = "_chkFineBore_2"
        Me._chkFineBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFineBore_2.Size = New System.Drawing.Size(140, 16)
        Me._chkFineBore_2.TabIndex = 169
        Me._chkFineBore_2.Text = "Plane Selection"
        Me._chkFineBore_2.UseVisualStyleBackColor = False
        Me._chkFineBore_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkFineBore_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFineBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFineBore_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFineBore.SetIndex(Me._chkFineBore_6, CType(6, Short))
        Me._chkFineBore_6.Location = New System.Drawing.Point(12, 74)
        Me._chkFineBore_6.Name = "_chkFineBore_6"
        Me._chkFineBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFineBore_6.Size = New System.Drawing.Size(140, 16)
        Me._chkFineBore_6.TabIndex = 172
        Me._chkFineBore_6.Text = "Y Tool Change Pos."
        Me._chkFineBore_6.UseVisualStyleBackColor = False
        Me._chkFineBore_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkFineBore_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFineBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFineBore_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFineBore.SetIndex(Me._chkFineBore_5, CType(5, Short))
        Me._chkFineBore_5.Location = New System.Drawing.Point(12, 59)
        Me._chkFineBore_5.Name = "_chkFineBore_5"
        Me._chkFineBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFineBore_5.Size = New System.Drawing.Size(140, 16)
        Me._chkFineBore_5.TabIndex = 171
        Me._chkFineBore_5.Text = "X Tool Change Pos."
        Me._chkFineBore_5.UseVisualStyleBackColor = False
        Me._chkFineBore_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkFineBore_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFineBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFineBore_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFineBore.SetIndex(Me._chkFineBore_3, CType(3, Short))
        Me._chkFineBore_3.Location = New System.Drawing.Point(12, 45)
        Me._chkFineBore_3.Name = "_chkFineBore_3"
        Me._chkFineBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFineBore_3.Size = New System.Drawing.Size(140, 16)
        Me._chkFineBore_3.TabIndex = 170
        Me._chkFineBore_3.Text = "Coolant"
        Me._chkFineBore_3.UseVisualStyleBackColor = False
        Me._chkFineBore_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkFineBore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFineBore.SetIndex(Me._chkFineBore_1, CType(1, Short))
        Me._chkFineBore_1.Location = New System.Drawing.Point(12, 15)
        Me._chkFineBore_1.Name = "_chkFineBore_1"
        Me._chkFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkFineBore_1.Size = New System.Drawing.Size(143, 16)
        Me._chkFineBore_1.TabIndex = 168
        Me._chkFineBore_1.Text = "Absolute or Incremental"
        Me._chkFineBore_1.UseVisualStyleBackColor = False
        Me._fraOperBoring_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperBoring_1.Controls.Add(Me._chkBore_2)
        Me._fraOperBoring_1.Controls.Add(Me._chkBore_5)
        Me._fraOperBoring_1.Controls.Add(Me._chkBore_4)
        Me._fraOperBoring_1.Controls.Add(Me._chkBore_3)
        Me._fraOperBoring_1.Controls.Add(Me._chkBore_1)
        Me._fraOperBoring_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperBoring_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperBoring.SetIndex(Me._fraOperBoring_1, CType(1, Short))
        Me._fraOperBoring_1.Location = New System.Drawing.Point(183, 130)
        Me._fraOperBoring_1.Name = "_fraOperBoring_1"
        Me._fraOperBoring_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperBoring_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperBoring_1.Size = New System.Drawing.Size(160, 109)
        Me._fraOperBoring_1.TabIndex = 424
        Me._fraOperBoring_1.TabStop = False
        Me._fraOperBoring_1.Text = "Boring - G86"
        Me._chkBore_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkBore_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBore_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBore.SetIndex(Me._chkBore_2, CType(2, Short))
        Me._chkBore_2.Location = New System.Drawing.Point(12, 30)
        Me._chkBore_2.Name = "_chkBore_2"
        Me._chkBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBore_2.Size = New System.Drawing.Size(140, 16)
        Me._chkBore_2.TabIndex = 180
        Me._chkBore_2.Text = "Plane Selection"
        Me._chkBore_2.UseVisualStyleBackColor = False
        Me._chkBore_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkBore_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBore_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBore.SetIndex(Me._chkBore_5, CType(5, Short))
        Me._chkBore_5.Location = New System.Drawing.Point(12, 74)
        Me._chkBore_5.Name = "_chkBore_5"
        Me._chkBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBore_5.Size = New System.Drawing.Size(140, 16)
        Me._chkBore_5.TabIndex = 183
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
        Me._chkBore_4.TabIndex = 182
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
        Me._chkBore_3.TabIndex = 181
        Me._chkBore_3.Text = "Coolant"
        Me._chkBore_3.UseVisualStyleBackColor = False
        Me._chkBore_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkBore_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkBore_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBore.SetIndex(Me._chkBore_1, CType(1, Short))
        Me._chkBore_1.Location = New System.Drawing.Point(12, 15)
        Me._chkBore_1.Name = "_chkBore_1"
        Me._chkBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkBore_1.Size = New System.Drawing.Size(143, 16)
        Me._chkBore_1.TabIndex = 179
        Me._chkBore_1.Text = "Absolute or Incremental"
        Me._chkBore_1.UseVisualStyleBackColor = False
        Me._lblMachineCode_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblMachineCode_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMachineCode_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMachineCode_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachineCode.SetIndex(Me._lblMachineCode_7, CType(7, Short))
        Me._lblMachineCode_7.Location = New System.Drawing.Point(12, 317)
        Me._lblMachineCode_7.Name = "_lblMachineCode_7"
        Me._lblMachineCode_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMachineCode_7.Size = New System.Drawing.Size(169, 12)
        Me._lblMachineCode_7.TabIndex = 432
        Me._lblMachineCode_7.Text = "Bore, Ream Code:"
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_18)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_17)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_16)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_15)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_14)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_13)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_12)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_11)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_10)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_9)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_8)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_7)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_6)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_2)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_5)
        Me._SSTab1_TabPage7.Controls.Add(Me.txtSetupCode)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_1)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_3)
        Me._SSTab1_TabPage7.Controls.Add(Me._fraSetup_4)
        Me._SSTab1_TabPage7.Controls.Add(Me._lblMachineCode_8)
        Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
        Me._SSTab1_TabPage7.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage7.TabIndex = 7
        Me._SSTab1_TabPage7.Text = "Setup"
        Me._fraSetup_18.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_18.Controls.Add(Me.chkRevision)
        Me._fraSetup_18.Controls.Add(Me.txtRevision)
        Me._fraSetup_18.Controls.Add(Me._lblSetup_18)
        Me._fraSetup_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_18, CType(18, Short))
        Me._fraSetup_18.Location = New System.Drawing.Point(528, 390)
        Me._fraSetup_18.Name = "_fraSetup_18"
        Me._fraSetup_18.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_18.Size = New System.Drawing.Size(253, 53)
        Me._fraSetup_18.TabIndex = 535
        Me._fraSetup_18.TabStop = False
        Me._fraSetup_18.Text = "Revision"
        Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
        Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRevision.Location = New System.Drawing.Point(12, 19)
        Me.chkRevision.Name = "chkRevision"
        Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRevision.Size = New System.Drawing.Size(129, 16)
        Me.chkRevision.TabIndex = 537
        Me.chkRevision.Text = "Prompt For"
        Me.chkRevision.UseVisualStyleBackColor = False
        Me.txtRevision.AcceptsReturn = True
        Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
        Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRevision.Location = New System.Drawing.Point(152, 30)
        Me.txtRevision.MaxLength = 0
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRevision.Size = New System.Drawing.Size(93, 20)
        Me.txtRevision.TabIndex = 536
        Me._lblSetup_18.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_18, CType(18, Short))
        Me._lblSetup_18.Location = New System.Drawing.Point(12, 33)
        Me._lblSetup_18.Name = "_lblSetup_18"
        Me._lblSetup_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_18.Size = New System.Drawing.Size(125, 12)
        Me._lblSetup_18.TabIndex = 538
        Me._lblSetup_18.Text = "Default Revision"
        Me._fraSetup_17.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_17.Controls.Add(Me.txtZMax)
        Me._fraSetup_17.Controls.Add(Me._chkMinMax_6)
        Me._fraSetup_17.Controls.Add(Me._lblSetup_17)
        Me._fraSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_17, CType(17, Short))
        Me._fraSetup_17.Location = New System.Drawing.Point(528, 338)
        Me._fraSetup_17.Name = "_fraSetup_17"
        Me._fraSetup_17.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_17.Size = New System.Drawing.Size(253, 49)
        Me._fraSetup_17.TabIndex = 513
        Me._fraSetup_17.TabStop = False
        Me._fraSetup_17.Text = "Z Maximum"
        Me.txtZMax.AcceptsReturn = True
        Me.txtZMax.BackColor = System.Drawing.SystemColors.Window
        Me.txtZMax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZMax.Enabled = False
        Me.txtZMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region
End Class
