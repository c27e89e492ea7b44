Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._fraMillRough_1.Name = "_fraMillRough_1"
		Me._fraMillRough_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillRough_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillRough_1.TabIndex = 438
		Me._fraMillRough_1.TabStop = False
		Me._fraMillRough_1.Text = "Rough Cut"
		Me._chkRough_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_5, CType(5, Short))
		Me._chkRough_5.Location = New System.Drawing.Point(12, 74)
		Me._chkRough_5.Name = "_chkRough_5"
		Me._chkRough_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_5.Size = New System.Drawing.Size(140, 16)
		Me._chkRough_5.TabIndex = 99
		Me._chkRough_5.Text = "Y Tool Change Pos."
		Me._chkRough_5.UseVisualStyleBackColor = False
		Me._chkRough_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_4, CType(4, Short))
		Me._chkRough_4.Location = New System.Drawing.Point(12, 59)
		Me._chkRough_4.Name = "_chkRough_4"
		Me._chkRough_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_4.Size = New System.Drawing.Size(140, 16)
		Me._chkRough_4.TabIndex = 98
		Me._chkRough_4.Text = "X Tool Change Pos."
		Me._chkRough_4.UseVisualStyleBackColor = False
		Me._chkRough_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_3, CType(3, Short))
		Me._chkRough_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRough_3.Name = "_chkRough_3"
		Me._chkRough_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_3.Size = New System.Drawing.Size(140, 16)
		Me._chkRough_3.TabIndex = 97
		Me._chkRough_3.Text = "Coolant"
		Me._chkRough_3.UseVisualStyleBackColor = False
		Me._chkRough_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_2, CType(2, Short))
		Me._chkRough_2.Location = New System.Drawing.Point(12, 30)
		Me._chkRough_2.Name = "_chkRough_2"
		Me._chkRough_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_2.Size = New System.Drawing.Size(140, 16)
		Me._chkRough_2.TabIndex = 96
		Me._chkRough_2.Text = "Fixture Offset"
		Me._chkRough_2.UseVisualStyleBackColor = False
		Me._chkRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(_chkRough_1, CType(1, Short))
		Me._chkRough_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRough_1.Name = "_chkRough_1"
		Me._chkRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_1.TabIndex = 95
		Me._chkRough_1.Text = "Absolute or Incremental"
		Me._chkRough_1.UseVisualStyleBackColor = False
		Me._fraMillUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillUV_1.Controls.Add(_chkUV_5)
		Me._fraMillUV_1.Controls.Add(_chkUV_4)
		Me._fraMillUV_1.Controls.Add(_chkUV_3)
		Me._fraMillUV_1.Controls.Add(_chkUV_2)
		Me._fraMillUV_1.Controls.Add(_chkUV_1)
		Me._fraMillUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillUV.SetIndex(_fraMillUV_1, CType(1, Short))
		Me._fraMillUV_1.Location = New System.Drawing.Point(183, 15)
		Me._fraMillUV_1.Name = "_fraMillUV_1"
		Me._fraMillUV_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillUV_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillUV_1.TabIndex = 437
		Me._fraMillUV_1.TabStop = False
		Me._fraMillUV_1.Text = "UV Cut"
		Me._chkUV_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_5, CType(5, Short))
		Me._chkUV_5.Location = New System.Drawing.Point(12, 74)
		Me._chkUV_5.Name = "_chkUV_5"
		Me._chkUV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_5.Size = New System.Drawing.Size(140, 16)
		Me._chkUV_5.TabIndex = 104
		Me._chkUV_5.Text = "Y Tool Change Pos."
		Me._chkUV_5.UseVisualStyleBackColor = False
		Me._chkUV_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_4, CType(4, Short))
		Me._chkUV_4.Location = New System.Drawing.Point(12, 59)
		Me._chkUV_4.Name = "_chkUV_4"
		Me._chkUV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_4.Size = New System.Drawing.Size(140, 16)
		Me._chkUV_4.TabIndex = 103
		Me._chkUV_4.Text = "X Tool Change Pos."
		Me._chkUV_4.UseVisualStyleBackColor = False
		Me._chkUV_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_3, CType(3, Short))
		Me._chkUV_3.Location = New System.Drawing.Point(12, 45)
		Me._chkUV_3.Name = "_chkUV_3"
		Me._chkUV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_3.Size = New System.Drawing.Size(140, 16)
		Me._chkUV_3.TabIndex = 102
		Me._chkUV_3.Text = "Coolant"
		Me._chkUV_3.UseVisualStyleBackColor = False
		Me._chkUV_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_2, CType(2, Short))
		Me._chkUV_2.Location = New System.Drawing.Point(12, 30)
		Me._chkUV_2.Name = "_chkUV_2"
		Me._chkUV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_2.Size = New System.Drawing.Size(140, 16)
		Me._chkUV_2.TabIndex = 101
		Me._chkUV_2.Text = "Fixture Offset"
		Me._chkUV_2.UseVisualStyleBackColor = False
		Me._chkUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_1, CType(1, Short))
		Me._chkUV_1.Location = New System.Drawing.Point(12, 15)
		Me._chkUV_1.Name = "_chkUV_1"
		Me._chkUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_1.Size = New System.Drawing.Size(143, 16)
		Me._chkUV_1.TabIndex = 100
		Me._chkUV_1.Text = "Absolute or Incremental"
		Me._chkUV_1.UseVisualStyleBackColor = False
		Me._fraMillSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillSlice_1.Controls.Add(_chkSlice_5)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_4)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_3)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_2)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_1)
		Me._fraMillSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillSlice.SetIndex(_fraMillSlice_1, CType(1, Short))
		Me._fraMillSlice_1.Location = New System.Drawing.Point(12, 15)
		Me._fraMillSlice_1.Name = "_fraMillSlice_1"
		Me._fraMillSlice_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillSlice_1.Size = New System.Drawing.Size(160, 94)
		Me._fraMillSlice_1.TabIndex = 436
		Me._fraMillSlice_1.TabStop = False
		Me._fraMillSlice_1.Text = "Slice Cut"
		Me._chkSlice_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_5, CType(5, Short))
		Me._chkSlice_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSlice_5.Name = "_chkSlice_5"
		Me._chkSlice_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_5.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_5.TabIndex = 94
		Me._chkSlice_5.Text = "Y Tool Change Pos."
		Me._chkSlice_5.UseVisualStyleBackColor = False
		Me._chkSlice_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_4, CType(4, Short))
		Me._chkSlice_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSlice_4.Name = "_chkSlice_4"
		Me._chkSlice_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_4.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_4.TabIndex = 93
		Me._chkSlice_4.Text = "X Tool Change Pos."
		Me._chkSlice_4.UseVisualStyleBackColor = False
		Me._chkSlice_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_3, CType(3, Short))
		Me._chkSlice_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSlice_3.Name = "_chkSlice_3"
		Me._chkSlice_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_3.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_3.TabIndex = 92
		Me._chkSlice_3.Text = "Coolant"
		Me._chkSlice_3.UseVisualStyleBackColor = False
		Me._chkSlice_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_2, CType(2, Short))
		Me._chkSlice_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSlice_2.Name = "_chkSlice_2"
		Me._chkSlice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_2.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_2.TabIndex = 91
		Me._chkSlice_2.Text = "Fixture Offset"
		Me._chkSlice_2.UseVisualStyleBackColor = False
		Me._chkSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_1, CType(1, Short))
		Me._chkSlice_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSlice_1.Name = "_chkSlice_1"
		Me._chkSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSlice_1.TabIndex = 90
		Me._chkSlice_1.Text = "Absolute or Incremental"
		Me._chkSlice_1.UseVisualStyleBackColor = False
		Me.lblMill3DCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMill3DCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMill3DCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMill3DCode.Location = New System.Drawing.Point(16, 302)
		Me.lblMill3DCode.Name = "lblMill3DCode"
		Me.lblMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMill3DCode.Size = New System.Drawing.Size(329, 12)
		Me.lblMill3DCode.TabIndex = 443
		Me.lblMill3DCode.Text = "Mill 3D Operation Code:"
		Me._SSTab1_TabPage5.Controls.Add(_cmdUnSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(_cmdSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(fraPecking)
		Me._SSTab1_TabPage5.Controls.Add(txtDrillCode)
		Me._SSTab1_TabPage5.Controls.Add(fradrilling)
		Me._SSTab1_TabPage5.Controls.Add(fraTapping)
		Me._SSTab1_TabPage5.Controls.Add(lblDrillCode)
		Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
		Me._SSTab1_TabPage5.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage5.TabIndex = 5
		Me._SSTab1_TabPage5.Text = "Drill, Tap"
		Me._cmdUnSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(_cmdUnSelect_3, CType(3, Short))
		Me._cmdUnSelect_3.Location = New System.Drawing.Point(663, 20)
		Me._cmdUnSelect_3.Name = "_cmdUnSelect_3"
		Me._cmdUnSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_3.TabIndex = 462
		Me._cmdUnSelect_3.TabStop = False
		Me._cmdUnSelect_3.Text = "UnSelect"
		Me._cmdUnSelect_3.UseVisualStyleBackColor = False
		Me._cmdSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(_cmdSelect_3, CType(3, Short))
		Me._cmdSelect_3.Location = New System.Drawing.Point(587, 20)
		Me._cmdSelect_3.Name = "_cmdSelect_3"
		Me._cmdSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_3.TabIndex = 459
		Me._cmdSelect_3.TabStop = False
		Me._cmdSelect_3.Text = "Select All"
		Me._cmdSelect_3.UseVisualStyleBackColor = False
		Me.fraPecking.BackColor = System.Drawing.SystemColors.Control
		Me.fraPecking.Controls.Add(FraOperVarPeck)
		Me.fraPecking.Controls.Add(fraOperPeckDrill)
		Me.fraPecking.Controls.Add(fraOperSpeedPeck)
		Me.fraPecking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPecking.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPecking.Location = New System.Drawing.Point(12, 46)
		Me.fraPecking.Name = "fraPecking"
		Me.fraPecking.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPecking.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPecking.Size = New System.Drawing.Size(355, 294)
		Me.fraPecking.TabIndex = 431
		Me.fraPecking.TabStop = False
		Me.fraPecking.Text = "Pecking"
		Me.FraOperVarPeck.BackColor = System.Drawing.SystemColors.Control
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_7)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_3)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_6)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_5)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_1)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_2)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_4)
		Me.FraOperVarPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraOperVarPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraOperVarPeck.Location = New System.Drawing.Point(12, 156)
		Me.FraOperVarPeck.Name = "FraOperVarPeck"
		Me.FraOperVarPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.FraOperVarPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraOperVarPeck.Size = New System.Drawing.Size(160, 127)
		Me.FraOperVarPeck.TabIndex = 434
		Me.FraOperVarPeck.TabStop = False
		Me.FraOperVarPeck.Text = "Variable Peck - G83"
		Me._chkVarPeck_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_7, CType(7, Short))
		Me._chkVarPeck_7.Location = New System.Drawing.Point(12, 104)
		Me._chkVarPeck_7.Name = "_chkVarPeck_7"
		Me._chkVarPeck_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_7.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_7.TabIndex = 138
		Me._chkVarPeck_7.Text = "Retract Distance"
		Me._chkVarPeck_7.UseVisualStyleBackColor = False
		Me._chkVarPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_3, CType(3, Short))
		Me._chkVarPeck_3.Location = New System.Drawing.Point(12, 45)
		Me._chkVarPeck_3.Name = "_chkVarPeck_3"
		Me._chkVarPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_3.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_3.TabIndex = 134
		Me._chkVarPeck_3.Text = "Pecking Cycle"
		Me._chkVarPeck_3.UseVisualStyleBackColor = False
		Me._chkVarPeck_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_6, CType(6, Short))
		Me._chkVarPeck_6.Location = New System.Drawing.Point(12, 89)
		Me._chkVarPeck_6.Name = "_chkVarPeck_6"
		Me._chkVarPeck_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_6.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_6.TabIndex = 137
		Me._chkVarPeck_6.Text = "Y Tool Change Pos."
		Me._chkVarPeck_6.UseVisualStyleBackColor = False
		Me._chkVarPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_5, CType(5, Short))
		Me._chkVarPeck_5.Location = New System.Drawing.Point(12, 74)
		Me._chkVarPeck_5.Name = "_chkVarPeck_5"
		Me._chkVarPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_5.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_5.TabIndex = 136
		Me._chkVarPeck_5.Text = "X Tool Change Pos."
		Me._chkVarPeck_5.UseVisualStyleBackColor = False
		Me._chkVarPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_1, CType(1, Short))
		Me._chkVarPeck_1.Location = New System.Drawing.Point(12, 15)
		Me._chkVarPeck_1.Name = "_chkVarPeck_1"
		Me._chkVarPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_1.Size = New System.Drawing.Size(143, 16)
		Me._chkVarPeck_1.TabIndex = 132
		Me._chkVarPeck_1.Text = "Absolute or Incremental"
		Me._chkVarPeck_1.UseVisualStyleBackColor = False
		Me._chkVarPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_2, CType(2, Short))
		Me._chkVarPeck_2.Location = New System.Drawing.Point(12, 30)
		Me._chkVarPeck_2.Name = "_chkVarPeck_2"
		Me._chkVarPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_2.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_2.TabIndex = 133
		Me._chkVarPeck_2.Text = "Fixture Offset"
		Me._chkVarPeck_2.UseVisualStyleBackColor = False
		Me._chkVarPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_4, CType(4, Short))
		Me._chkVarPeck_4.Location = New System.Drawing.Point(12, 59)
		Me._chkVarPeck_4.Name = "_chkVarPeck_4"
		Me._chkVarPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_4.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_4.TabIndex = 135
		Me._chkVarPeck_4.Text = "Coolant"
		Me._chkVarPeck_4.UseVisualStyleBackColor = False
		Me.fraOperPeckDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_7)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_3)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_6)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_5)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_1)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_2)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_4)
		Me.fraOperPeckDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperPeckDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperPeckDrill.Location = New System.Drawing.Point(12, 15)
		Me.fraOperPeckDrill.Name = "fraOperPeckDrill"
		Me.fraOperPeckDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperPeckDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperPeckDrill.Size = New System.Drawing.Size(160, 127)
		Me.fraOperPeckDrill.TabIndex = 433
		Me.fraOperPeckDrill.TabStop = False
		Me.fraOperPeckDrill.Text = "Peck Drilling - G83"
		Me._chkPeckDrill_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_7, CType(7, Short))
		Me._chkPeckDrill_7.Location = New System.Drawing.Point(12, 104)
		Me._chkPeckDrill_7.Name = "_chkPeckDrill_7"
		Me._chkPeckDrill_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_7.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_7.TabIndex = 131
		Me._chkPeckDrill_7.Text = "Retract Distance"
		Me._chkPeckDrill_7.UseVisualStyleBackColor = False
		Me._chkPeckDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_3, CType(3, Short))
		Me._chkPeckDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkPeckDrill_3.Name = "_chkPeckDrill_3"
		Me._chkPeckDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_3.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_3.TabIndex = 127
		Me._chkPeckDrill_3.Text = "Pecking Cycle"
		Me._chkPeckDrill_3.UseVisualStyleBackColor = False
		Me._chkPeckDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_6, CType(6, Short))
		Me._chkPeckDrill_6.Location = New System.Drawing.Point(12, 89)
		Me._chkPeckDrill_6.Name = "_chkPeckDrill_6"
		Me._chkPeckDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_6.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_6.TabIndex = 130
		Me._chkPeckDrill_6.Text = "Y Tool Change Pos."
		Me._chkPeckDrill_6.UseVisualStyleBackColor = False
		Me._chkPeckDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_5, CType(5, Short))
		Me._chkPeckDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkPeckDrill_5.Name = "_chkPeckDrill_5"
		Me._chkPeckDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_5.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_5.TabIndex = 129
		Me._chkPeckDrill_5.Text = "X Tool Change Pos."
		Me._chkPeckDrill_5.UseVisualStyleBackColor = False
		Me._chkPeckDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_1, CType(1, Short))
		Me._chkPeckDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkPeckDrill_1.Name = "_chkPeckDrill_1"
		Me._chkPeckDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkPeckDrill_1.TabIndex = 125
		Me._chkPeckDrill_1.Text = "Absolute or Incremental"
		Me._chkPeckDrill_1.UseVisualStyleBackColor = False
		Me._chkPeckDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_2, CType(2, Short))
		Me._chkPeckDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkPeckDrill_2.Name = "_chkPeckDrill_2"
		Me._chkPeckDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_2.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_2.TabIndex = 126
		Me._chkPeckDrill_2.Text = "Fixture Offset"
		Me._chkPeckDrill_2.UseVisualStyleBackColor = False
		Me._chkPeckDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_4, CType(4, Short))
		Me._chkPeckDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkPeckDrill_4.Name = "_chkPeckDrill_4"
		Me._chkPeckDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_4.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_4.TabIndex = 128
		Me._chkPeckDrill_4.Text = "Coolant"
		Me._chkPeckDrill_4.UseVisualStyleBackColor = False
		Me.fraOperSpeedPeck.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_7)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_3)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_1)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_2)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_4)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_5)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_6)
		Me.fraOperSpeedPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpeedPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpeedPeck.Location = New System.Drawing.Point(183, 15)
		Me.fraOperSpeedPeck.Name = "fraOperSpeedPeck"
		Me.fraOperSpeedPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpeedPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpeedPeck.Size = New System.Drawing.Size(160, 127)
		Me.fraOperSpeedPeck.TabIndex = 432
		Me.fraOperSpeedPeck.TabStop = False
		Me.fraOperSpeedPeck.Text = "High Speed Peck - G73"
		Me._chkSpeedPeck_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_7, CType(7, Short))
		Me._chkSpeedPeck_7.Location = New System.Drawing.Point(12, 104)
		Me._chkSpeedPeck_7.Name = "_chkSpeedPeck_7"
		Me._chkSpeedPeck_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_7.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_7.TabIndex = 145
		Me._chkSpeedPeck_7.Text = "Retract Distance"
		Me._chkSpeedPeck_7.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_3, CType(3, Short))
		Me._chkSpeedPeck_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSpeedPeck_3.Name = "_chkSpeedPeck_3"
		Me._chkSpeedPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_3.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_3.TabIndex = 141
		Me._chkSpeedPeck_3.Text = "Pecking Cycle"
		Me._chkSpeedPeck_3.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_1, CType(1, Short))
		Me._chkSpeedPeck_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSpeedPeck_1.Name = "_chkSpeedPeck_1"
		Me._chkSpeedPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSpeedPeck_1.TabIndex = 139
		Me._chkSpeedPeck_1.Text = "Absolute or Incremental"
		Me._chkSpeedPeck_1.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_2, CType(2, Short))
		Me._chkSpeedPeck_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSpeedPeck_2.Name = "_chkSpeedPeck_2"
		Me._chkSpeedPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_2.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_2.TabIndex = 140
		Me._chkSpeedPeck_2.Text = "Fixture Offset"
		Me._chkSpeedPeck_2.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_4, CType(4, Short))
		Me._chkSpeedPeck_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSpeedPeck_4.Name = "_chkSpeedPeck_4"
		Me._chkSpeedPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_4.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_4.TabIndex = 142
		Me._chkSpeedPeck_4.Text = "Coolant"
		Me._chkSpeedPeck_4.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_5, CType(5, Short))
		Me._chkSpeedPeck_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSpeedPeck_5.Name = "_chkSpeedPeck_5"
		Me._chkSpeedPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_5.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_5.TabIndex = 143
		Me._chkSpeedPeck_5.Text = "X Tool Change Pos."
		Me._chkSpeedPeck_5.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_6, CType(6, Short))
		Me._chkSpeedPeck_6.Location = New System.Drawing.Point(12, 89)
		Me._chkSpeedPeck_6.Name = "_chkSpeedPeck_6"
		Me._chkSpeedPeck_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_6.Size = New System.Drawing.Size(140, 16)
		Me._chkSpeedPeck_6.TabIndex = 144
		Me._chkSpeedPeck_6.Text = "Y Tool Change Pos."
		Me._chkSpeedPeck_6.UseVisualStyleBackColor = False
		Me.txtDrillCode.AcceptsReturn = True
		Me.txtDrillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtDrillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDrillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrillCode.Location = New System.Drawing.Point(12, 406)
		Me.txtDrillCode.MaxLength = 0
		Me.txtDrillCode.Multiline = True
		Me.txtDrillCode.Name = "txtDrillCode"
		Me.txtDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtDrillCode.Size = New System.Drawing.Size(425, 87)
		Me.txtDrillCode.TabIndex = 429
		Me.txtDrillCode.TabStop = False
		Me.txtDrillCode.WordWrap = False
		Me.fradrilling.BackColor = System.Drawing.SystemColors.Control
		Me.fradrilling.Controls.Add(fraOperDrill)
		Me.fradrilling.Controls.Add(fraOperSpotDrill)
		Me.fradrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fradrilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fradrilling.Location = New System.Drawing.Point(378, 46)
		Me.fradrilling.Name = "fradrilling"
		Me.fradrilling.Padding = New System.Windows.Forms.Padding(0)
		Me.fradrilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fradrilling.Size = New System.Drawing.Size(355, 164)
		Me.fradrilling.TabIndex = 426
		Me.fradrilling.TabStop = False
		Me.fradrilling.Text = "Drilling"
		Me.fraOperDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperDrill.Controls.Add(_chkDrill_6)
		Me.fraOperDrill.Controls.Add(_chkDrill_5)
		Me.fraOperDrill.Controls.Add(_chkDrill_4)
		Me.fraOperDrill.Controls.Add(_chkDrill_3)
		Me.fraOperDrill.Controls.Add(_chkDrill_2)
		Me.fraOperDrill.Controls.Add(_chkDrill_1)
		Me.fraOperDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperDrill.Location = New System.Drawing.Point(12, 15)
		Me.fraOperDrill.Name = "fraOperDrill"
		Me.fraOperDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperDrill.Size = New System.Drawing.Size(160, 127)
		Me.fraOperDrill.TabIndex = 428
		Me.fraOperDrill.TabStop = False
		Me.fraOperDrill.Text = "Drilling - G81"
		Me._chkDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_6, CType(6, Short))
		Me._chkDrill_6.Location = New System.Drawing.Point(12, 89)
		Me._chkDrill_6.Name = "_chkDrill_6"
		Me._chkDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_6.Size = New System.Drawing.Size(140, 16)
		Me._chkDrill_6.TabIndex = 151
		Me._chkDrill_6.Text = "Retract Distance"
		Me._chkDrill_6.UseVisualStyleBackColor = False
		Me._chkDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_5, CType(5, Short))
		Me._chkDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkDrill_5.Name = "_chkDrill_5"
		Me._chkDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_5.Size = New System.Drawing.Size(140, 16)
		Me._chkDrill_5.TabIndex = 150
		Me._chkDrill_5.Text = "Y Tool Change Pos."
		Me._chkDrill_5.UseVisualStyleBackColor = False
		Me._chkDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_4, CType(4, Short))
		Me._chkDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkDrill_4.Name = "_chkDrill_4"
		Me._chkDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_4.Size = New System.Drawing.Size(140, 16)
		Me._chkDrill_4.TabIndex = 149
		Me._chkDrill_4.Text = "X Tool Change Pos."
		Me._chkDrill_4.UseVisualStyleBackColor = False
		Me._chkDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_3, CType(3, Short))
		Me._chkDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkDrill_3.Name = "_chkDrill_3"
		Me._chkDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_3.Size = New System.Drawing.Size(140, 16)
		Me._chkDrill_3.TabIndex = 148
		Me._chkDrill_3.Text = "Coolant"
		Me._chkDrill_3.UseVisualStyleBackColor = False
		Me._chkDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_2, CType(2, Short))
		Me._chkDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkDrill_2.Name = "_chkDrill_2"
		Me._chkDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_2.Size = New System.Drawing.Size(140, 16)
		Me._chkDrill_2.TabIndex = 147
		Me._chkDrill_2.Text = "Fixture Offset"
		Me._chkDrill_2.UseVisualStyleBackColor = False
		Me._chkDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_1, CType(1, Short))
		Me._chkDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkDrill_1.Name = "_chkDrill_1"
		Me._chkDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_1.TabIndex = 146
		Me._chkDrill_1.Text = "Absolute or Incremental"
		Me._chkDrill_1.UseVisualStyleBackColor = False
		Me.fraOperSpotDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_7)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_6)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_5)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_4)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_3)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_2)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_1)
		Me.fraOperSpotDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpotDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpotDrill.Location = New System.Drawing.Point(183, 15)
		Me.fraOperSpotDrill.Name = "fraOperSpotDrill"
		Me.fraOperSpotDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpotDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpotDrill.Size = New System.Drawing.Size(160, 127)
		Me.fraOperSpotDrill.TabIndex = 427
		Me.fraOperSpotDrill.TabStop = False
		Me.fraOperSpotDrill.Text = "Spot Drilling - G82"
		Me._chkSpotDrill_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_7, CType(7, Short))
		Me._chkSpotDrill_7.Location = New System.Drawing.Point(12, 104)
		Me._chkSpotDrill_7.Name = "_chkSpotDrill_7"
		Me._chkSpotDrill_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_7.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_7.TabIndex = 165
		Me._chkSpotDrill_7.Text = "Retract Distance"
		Me._chkSpotDrill_7.UseVisualStyleBackColor = False
		Me._chkSpotDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_6, CType(6, Short))
		Me._chkSpotDrill_6.Location = New System.Drawing.Point(12, 89)
		Me._chkSpotDrill_6.Name = "_chkSpotDrill_6"
		Me._chkSpotDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_6.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_6.TabIndex = 250
		Me._chkSpotDrill_6.Text = "Y Tool Change Pos."
		Me._chkSpotDrill_6.UseVisualStyleBackColor = False
		Me._chkSpotDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_5, CType(5, Short))
		Me._chkSpotDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSpotDrill_5.Name = "_chkSpotDrill_5"
		Me._chkSpotDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_5.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_5.TabIndex = 164
		Me._chkSpotDrill_5.Text = "X Tool Change Pos."
		Me._chkSpotDrill_5.UseVisualStyleBackColor = False
		Me._chkSpotDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_4, CType(4, Short))
		Me._chkSpotDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSpotDrill_4.Name = "_chkSpotDrill_4"
		Me._chkSpotDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_4.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_4.TabIndex = 163
		Me._chkSpotDrill_4.Text = "Coolant"
		Me._chkSpotDrill_4.UseVisualStyleBackColor = False
		Me._chkSpotDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_3, CType(3, Short))
		Me._chkSpotDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSpotDrill_3.Name = "_chkSpotDrill_3"
		Me._chkSpotDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_3.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_3.TabIndex = 162
		Me._chkSpotDrill_3.Text = "Dwell"
		Me._chkSpotDrill_3.UseVisualStyleBackColor = False
		Me._chkSpotDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_2, CType(2, Short))
		Me._chkSpotDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSpotDrill_2.Name = "_chkSpotDrill_2"
		Me._chkSpotDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_2.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_2.TabIndex = 161
		Me._chkSpotDrill_2.Text = "Fixture Offset"
		Me._chkSpotDrill_2.UseVisualStyleBackColor = False
		Me._chkSpotDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_1, CType(1, Short))
		Me._chkSpotDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSpotDrill_1.Name = "_chkSpotDrill_1"
		Me._chkSpotDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSpotDrill_1.TabIndex = 160
		Me._chkSpotDrill_1.Text = "Absolute or Incremental"
		Me._chkSpotDrill_1.UseVisualStyleBackColor = False
		Me.fraTapping.BackColor = System.Drawing.SystemColors.Control
		Me.fraTapping.Controls.Add(_fraOperRevTap_1)
		Me.fraTapping.Controls.Add(fraOperTap)
		Me.fraTapping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTapping.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTapping.Location = New System.Drawing.Point(378, 217)
		Me.fraTapping.Name = "fraTapping"
		Me.fraTapping.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTapping.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
