Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me.chkMultiaxisSubCoord.TabIndex = 105
		Me.chkMultiaxisSubCoord.Text = "Sub Work Coodinate"
		Me.chkMultiaxisSubCoord.UseVisualStyleBackColor = True
		Me._chkUV_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_5, CType(5, Short))
		Me._chkUV_5.Location = New System.Drawing.Point(9, 88)
		Me._chkUV_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkUV_5.Name = "_chkUV_5"
		Me._chkUV_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_5.Size = New System.Drawing.Size(137, 16)
		Me._chkUV_5.TabIndex = 104
		Me._chkUV_5.Text = "Y Tool Change Pos."
		Me._chkUV_5.UseVisualStyleBackColor = False
		Me._chkUV_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_4, CType(4, Short))
		Me._chkUV_4.Location = New System.Drawing.Point(9, 73)
		Me._chkUV_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkUV_4.Name = "_chkUV_4"
		Me._chkUV_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_4.Size = New System.Drawing.Size(137, 16)
		Me._chkUV_4.TabIndex = 103
		Me._chkUV_4.Text = "X Tool Change Pos."
		Me._chkUV_4.UseVisualStyleBackColor = False
		Me._chkUV_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_3, CType(3, Short))
		Me._chkUV_3.Location = New System.Drawing.Point(9, 60)
		Me._chkUV_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkUV_3.Name = "_chkUV_3"
		Me._chkUV_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_3.Size = New System.Drawing.Size(130, 16)
		Me._chkUV_3.TabIndex = 102
		Me._chkUV_3.Text = "Coolant"
		Me._chkUV_3.UseVisualStyleBackColor = False
		Me._chkUV_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_2, CType(2, Short))
		Me._chkUV_2.Location = New System.Drawing.Point(9, 30)
		Me._chkUV_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkUV_2.Name = "_chkUV_2"
		Me._chkUV_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_2.Size = New System.Drawing.Size(130, 16)
		Me._chkUV_2.TabIndex = 101
		Me._chkUV_2.Text = "Work Coordinate"
		Me._chkUV_2.UseVisualStyleBackColor = False
		Me._chkUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkUV_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUV.SetIndex(_chkUV_1, CType(1, Short))
		Me._chkUV_1.Location = New System.Drawing.Point(9, 15)
		Me._chkUV_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkUV_1.Name = "_chkUV_1"
		Me._chkUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkUV_1.Size = New System.Drawing.Size(137, 16)
		Me._chkUV_1.TabIndex = 100
		Me._chkUV_1.Text = "Absolute or Incremental"
		Me._chkUV_1.UseVisualStyleBackColor = False
		Me._fraMillSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillSlice_1.Controls.Add(chkSliceSubCoord)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_5)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_4)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_3)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_2)
		Me._fraMillSlice_1.Controls.Add(_chkSlice_1)
		Me._fraMillSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillSlice.SetIndex(_fraMillSlice_1, CType(1, Short))
		Me._fraMillSlice_1.Location = New System.Drawing.Point(9, 15)
		Me._fraMillSlice_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillSlice_1.Name = "_fraMillSlice_1"
		Me._fraMillSlice_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillSlice_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillSlice_1.TabIndex = 436
		Me._fraMillSlice_1.TabStop = False
		Me._fraMillSlice_1.Text = "Slice Cut"
		Me.chkSliceSubCoord.AutoSize = True
		Me.chkSliceSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSliceSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkSliceSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSliceSubCoord.Name = "chkSliceSubCoord"
		Me.chkSliceSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkSliceSubCoord.TabIndex = 95
		Me.chkSliceSubCoord.Text = "Sub Work Coodinate"
		Me.chkSliceSubCoord.UseVisualStyleBackColor = True
		Me._chkSlice_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_5, CType(5, Short))
		Me._chkSlice_5.Location = New System.Drawing.Point(9, 88)
		Me._chkSlice_5.Margin = New System.Windows.Forms.Padding(2)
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
		Me._chkSlice_4.Location = New System.Drawing.Point(9, 73)
		Me._chkSlice_4.Margin = New System.Windows.Forms.Padding(2)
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
		Me._chkSlice_3.Location = New System.Drawing.Point(9, 60)
		Me._chkSlice_3.Margin = New System.Windows.Forms.Padding(2)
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
		Me._chkSlice_2.Location = New System.Drawing.Point(9, 30)
		Me._chkSlice_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSlice_2.Name = "_chkSlice_2"
		Me._chkSlice_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_2.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_2.TabIndex = 91
		Me._chkSlice_2.Text = "Work Coordinate"
		Me._chkSlice_2.UseVisualStyleBackColor = False
		Me._chkSlice_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSlice_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSlice_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSlice_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSlice.SetIndex(_chkSlice_1, CType(1, Short))
		Me._chkSlice_1.Location = New System.Drawing.Point(9, 15)
		Me._chkSlice_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSlice_1.Name = "_chkSlice_1"
		Me._chkSlice_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSlice_1.Size = New System.Drawing.Size(140, 16)
		Me._chkSlice_1.TabIndex = 90
		Me._chkSlice_1.Text = "Absolute or Incremental"
		Me._chkSlice_1.UseVisualStyleBackColor = False
		Me.lblMill3DCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMill3DCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMill3DCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMill3DCode.Location = New System.Drawing.Point(7, 345)
		Me.lblMill3DCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMill3DCode.Name = "lblMill3DCode"
		Me.lblMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMill3DCode.Size = New System.Drawing.Size(149, 16)
		Me.lblMill3DCode.TabIndex = 443
		Me.lblMill3DCode.Text = "Mill 3D Operation Code:"
		Me._SSTab1_TabPage5.Controls.Add(fraGunDrilling)
		Me._SSTab1_TabPage5.Controls.Add(lblDrillCode)
		Me._SSTab1_TabPage5.Controls.Add(fraTapping)
		Me._SSTab1_TabPage5.Controls.Add(fradrilling)
		Me._SSTab1_TabPage5.Controls.Add(txtDrillCode)
		Me._SSTab1_TabPage5.Controls.Add(fraPecking)
		Me._SSTab1_TabPage5.Controls.Add(_cmdSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(_cmdUnSelect_3)
		Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage5.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
		Me._SSTab1_TabPage5.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage5.TabIndex = 5
		Me._SSTab1_TabPage5.Text = "Drill, Tap"
		Me.fraGunDrilling.Controls.Add(fraGunDrillingSupport)
		Me.fraGunDrilling.Controls.Add(chkGunSubCoord)
		Me.fraGunDrilling.Controls.Add(chkGunYToolChangePos)
		Me.fraGunDrilling.Controls.Add(chkGunXToolChangePos)
		Me.fraGunDrilling.Controls.Add(chkGunAbsInc)
		Me.fraGunDrilling.Controls.Add(chkGunWorkCoord)
		Me.fraGunDrilling.Controls.Add(chkGunCoolant)
		Me.fraGunDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGunDrilling.Location = New System.Drawing.Point(9, 372)
		Me.fraGunDrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.fraGunDrilling.Name = "fraGunDrilling"
		Me.fraGunDrilling.Padding = New System.Windows.Forms.Padding(2)
		Me.fraGunDrilling.Size = New System.Drawing.Size(765, 110)
		Me.fraGunDrilling.TabIndex = 463
		Me.fraGunDrilling.TabStop = False
		Me.fraGunDrilling.Text = "Gun Drilling"
		Me.fraGunDrillingSupport.Controls.Add(chkGunLongCode)
		Me.fraGunDrillingSupport.Controls.Add(chkGunCannedCycle)
		Me.fraGunDrillingSupport.Location = New System.Drawing.Point(211, 17)
		Me.fraGunDrillingSupport.Margin = New System.Windows.Forms.Padding(2)
		Me.fraGunDrillingSupport.Name = "fraGunDrillingSupport"
		Me.fraGunDrillingSupport.Padding = New System.Windows.Forms.Padding(2)
		Me.fraGunDrillingSupport.Size = New System.Drawing.Size(162, 82)
		Me.fraGunDrillingSupport.TabIndex = 167
		Me.fraGunDrillingSupport.TabStop = False
		Me.fraGunDrillingSupport.Text = "Gun Drilling Options"
		Me.chkGunLongCode.AutoSize = True
		Me.chkGunLongCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunLongCode.Location = New System.Drawing.Point(4, 17)
		Me.chkGunLongCode.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunLongCode.Name = "chkGunLongCode"
		Me.chkGunLongCode.Size = New System.Drawing.Size(134, 17)
		Me.chkGunLongCode.TabIndex = 165
		Me.chkGunLongCode.Text = "Long code Gun Drilling"
		Me.chkGunLongCode.UseVisualStyleBackColor = True
		Me.chkGunCannedCycle.AutoSize = True
		Me.chkGunCannedCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunCannedCycle.Location = New System.Drawing.Point(4, 32)
		Me.chkGunCannedCycle.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunCannedCycle.Name = "chkGunCannedCycle"
		Me.chkGunCannedCycle.Size = New System.Drawing.Size(120, 17)
		Me.chkGunCannedCycle.TabIndex = 166
		Me.chkGunCannedCycle.Text = "Canned Gun Drilling"
		Me.chkGunCannedCycle.UseVisualStyleBackColor = True
		Me.chkGunSubCoord.AutoSize = True
		Me.chkGunSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunSubCoord.Location = New System.Drawing.Point(8, 45)
		Me.chkGunSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunSubCoord.Name = "chkGunSubCoord"
		Me.chkGunSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkGunSubCoord.TabIndex = 164
		Me.chkGunSubCoord.Text = "Sub Work Coodinate"
		Me.chkGunSubCoord.UseVisualStyleBackColor = True
		Me.chkGunYToolChangePos.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunYToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunYToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunYToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunYToolChangePos.Location = New System.Drawing.Point(8, 90)
		Me.chkGunYToolChangePos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunYToolChangePos.Name = "chkGunYToolChangePos"
		Me.chkGunYToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunYToolChangePos.Size = New System.Drawing.Size(145, 16)
		Me.chkGunYToolChangePos.TabIndex = 163
		Me.chkGunYToolChangePos.Text = "Y Tool Change Pos."
		Me.chkGunYToolChangePos.UseVisualStyleBackColor = False
		Me.chkGunXToolChangePos.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunXToolChangePos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunXToolChangePos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunXToolChangePos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunXToolChangePos.Location = New System.Drawing.Point(8, 76)
		Me.chkGunXToolChangePos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunXToolChangePos.Name = "chkGunXToolChangePos"
		Me.chkGunXToolChangePos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunXToolChangePos.Size = New System.Drawing.Size(145, 16)
		Me.chkGunXToolChangePos.TabIndex = 162
		Me.chkGunXToolChangePos.Text = "X Tool Change Pos."
		Me.chkGunXToolChangePos.UseVisualStyleBackColor = False
		Me.chkGunAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunAbsInc.Location = New System.Drawing.Point(8, 15)
		Me.chkGunAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunAbsInc.Name = "chkGunAbsInc"
		Me.chkGunAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunAbsInc.Size = New System.Drawing.Size(145, 16)
		Me.chkGunAbsInc.TabIndex = 159
		Me.chkGunAbsInc.Text = "Absolute or Incremental"
		Me.chkGunAbsInc.UseVisualStyleBackColor = False
		Me.chkGunWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunWorkCoord.Location = New System.Drawing.Point(8, 31)
		Me.chkGunWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunWorkCoord.Name = "chkGunWorkCoord"
		Me.chkGunWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunWorkCoord.Size = New System.Drawing.Size(145, 16)
		Me.chkGunWorkCoord.TabIndex = 160
		Me.chkGunWorkCoord.Text = "Work Coordinate"
		Me.chkGunWorkCoord.UseVisualStyleBackColor = False
		Me.chkGunCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunCoolant.Location = New System.Drawing.Point(8, 61)
		Me.chkGunCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkGunCoolant.Name = "chkGunCoolant"
		Me.chkGunCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunCoolant.Size = New System.Drawing.Size(145, 16)
		Me.chkGunCoolant.TabIndex = 161
		Me.chkGunCoolant.Text = "Coolant"
		Me.chkGunCoolant.UseVisualStyleBackColor = False
		Me.lblDrillCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblDrillCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDrillCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDrillCode.Location = New System.Drawing.Point(9, 493)
		Me.lblDrillCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblDrillCode.Name = "lblDrillCode"
		Me.lblDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDrillCode.Size = New System.Drawing.Size(142, 15)
		Me.lblDrillCode.TabIndex = 430
		Me.lblDrillCode.Text = "Drill Operations Code:"
		Me.fraTapping.BackColor = System.Drawing.SystemColors.Control
		Me.fraTapping.Controls.Add(_fraOperRevTap_1)
		Me.fraTapping.Controls.Add(fraOperTap)
		Me.fraTapping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTapping.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTapping.Location = New System.Drawing.Point(11, 202)
		Me.fraTapping.Margin = New System.Windows.Forms.Padding(2)
		Me.fraTapping.Name = "fraTapping"
		Me.fraTapping.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTapping.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTapping.Size = New System.Drawing.Size(362, 158)
		Me.fraTapping.TabIndex = 423
		Me.fraTapping.TabStop = False
		Me.fraTapping.Text = "Tapping"
		Me._fraOperRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperRevTap_1.Controls.Add(chkRevTappingSubCoord)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_6)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_5)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_4)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_3)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_2)
		Me._fraOperRevTap_1.Controls.Add(_chkRevTap_1)
		Me._fraOperRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperRevTap.SetIndex(_fraOperRevTap_1, CType(1, Short))
		Me._fraOperRevTap_1.Location = New System.Drawing.Point(181, 15)
		Me._fraOperRevTap_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperRevTap_1.Name = "_fraOperRevTap_1"
		Me._fraOperRevTap_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperRevTap_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperRevTap_1.TabIndex = 425
		Me._fraOperRevTap_1.TabStop = False
		Me._fraOperRevTap_1.Text = "Rev. Tapping - G74"
		Me.chkRevTappingSubCoord.AutoSize = True
		Me.chkRevTappingSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRevTappingSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkRevTappingSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkRevTappingSubCoord.Name = "chkRevTappingSubCoord"
		Me.chkRevTappingSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkRevTappingSubCoord.TabIndex = 148
		Me.chkRevTappingSubCoord.Text = "Sub Work Coodinate"
		Me.chkRevTappingSubCoord.UseVisualStyleBackColor = True
		Me._chkRevTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_6, CType(6, Short))
		Me._chkRevTap_6.Location = New System.Drawing.Point(9, 104)
		Me._chkRevTap_6.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRevTap_6.Name = "_chkRevTap_6"
		Me._chkRevTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_6.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_6.TabIndex = 147
		Me._chkRevTap_6.Text = "Rigid Tap"
		Me._chkRevTap_6.UseVisualStyleBackColor = False
		Me._chkRevTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_5, CType(5, Short))
		Me._chkRevTap_5.Location = New System.Drawing.Point(9, 89)
		Me._chkRevTap_5.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkRevTap.SetIndex(_chkRevTap_4, CType(4, Short))
		Me._chkRevTap_4.Location = New System.Drawing.Point(9, 75)
		Me._chkRevTap_4.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkRevTap.SetIndex(_chkRevTap_3, CType(3, Short))
		Me._chkRevTap_3.Location = New System.Drawing.Point(9, 60)
		Me._chkRevTap_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRevTap_3.Name = "_chkRevTap_3"
		Me._chkRevTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_3.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_3.TabIndex = 144
		Me._chkRevTap_3.Text = "Coolant"
		Me._chkRevTap_3.UseVisualStyleBackColor = False
		Me._chkRevTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_2, CType(2, Short))
		Me._chkRevTap_2.Location = New System.Drawing.Point(9, 30)
		Me._chkRevTap_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRevTap_2.Name = "_chkRevTap_2"
		Me._chkRevTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_2.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_2.TabIndex = 143
		Me._chkRevTap_2.Text = "Work Coordinate"
		Me._chkRevTap_2.UseVisualStyleBackColor = False
		Me._chkRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_1, CType(1, Short))
		Me._chkRevTap_1.Location = New System.Drawing.Point(9, 15)
		Me._chkRevTap_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRevTap_1.Name = "_chkRevTap_1"
		Me._chkRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_1.Size = New System.Drawing.Size(140, 16)
		Me._chkRevTap_1.TabIndex = 142
		Me._chkRevTap_1.Text = "Absolute or Incremental"
		Me._chkRevTap_1.UseVisualStyleBackColor = False
		Me.fraOperTap.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperTap.Controls.Add(chkTappingSubCoord)
		Me.fraOperTap.Controls.Add(_chkTap_6)
		Me.fraOperTap.Controls.Add(_chkTap_5)
		Me.fraOperTap.Controls.Add(_chkTap_4)
		Me.fraOperTap.Controls.Add(_chkTap_1)
		Me.fraOperTap.Controls.Add(_chkTap_2)
		Me.fraOperTap.Controls.Add(_chkTap_3)
		Me.fraOperTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperTap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperTap.Location = New System.Drawing.Point(9, 15)
		Me.fraOperTap.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOperTap.Name = "fraOperTap"
		Me.fraOperTap.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperTap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperTap.Size = New System.Drawing.Size(162, 126)
		Me.fraOperTap.TabIndex = 424
		Me.fraOperTap.TabStop = False
		Me.fraOperTap.Text = "Tapping - G84"
		Me.chkTappingSubCoord.AutoSize = True
		Me.chkTappingSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTappingSubCoord.Location = New System.Drawing.Point(9, 46)
		Me.chkTappingSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkTappingSubCoord.Name = "chkTappingSubCoord"
		Me.chkTappingSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkTappingSubCoord.TabIndex = 136
		Me.chkTappingSubCoord.Text = "Sub Work Coodinate"
		Me.chkTappingSubCoord.UseVisualStyleBackColor = True
		Me._chkTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_6, CType(6, Short))
		Me._chkTap_6.Location = New System.Drawing.Point(9, 106)
		Me._chkTap_6.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkTap.SetIndex(_chkTap_5, CType(5, Short))
		Me._chkTap_5.Location = New System.Drawing.Point(9, 91)
		Me._chkTap_5.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkTap.SetIndex(_chkTap_4, CType(4, Short))
		Me._chkTap_4.Location = New System.Drawing.Point(9, 76)
		Me._chkTap_4.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkTap.SetIndex(_chkTap_1, CType(1, Short))
		Me._chkTap_1.Location = New System.Drawing.Point(9, 15)
		Me._chkTap_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTap_1.Name = "_chkTap_1"
		Me._chkTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_1.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_1.TabIndex = 130
		Me._chkTap_1.Text = "Absolute or Incremental"
		Me._chkTap_1.UseVisualStyleBackColor = False
		Me._chkTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_2, CType(2, Short))
		Me._chkTap_2.Location = New System.Drawing.Point(9, 31)
		Me._chkTap_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTap_2.Name = "_chkTap_2"
		Me._chkTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_2.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_2.TabIndex = 131
		Me._chkTap_2.Text = "Work Coordinate"
		Me._chkTap_2.UseVisualStyleBackColor = False
		Me._chkTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_3, CType(3, Short))
		Me._chkTap_3.Location = New System.Drawing.Point(9, 62)
		Me._chkTap_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTap_3.Name = "_chkTap_3"
		Me._chkTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_3.Size = New System.Drawing.Size(140, 16)
		Me._chkTap_3.TabIndex = 132
		Me._chkTap_3.Text = "Coolant"
		Me._chkTap_3.UseVisualStyleBackColor = False
		Me.fradrilling.BackColor = System.Drawing.SystemColors.Control
		Me.fradrilling.Controls.Add(fraOperDrill)
		Me.fradrilling.Controls.Add(fraOperSpotDrill)
		Me.fradrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fradrilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fradrilling.Location = New System.Drawing.Point(9, 35)
		Me.fradrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.fradrilling.Name = "fradrilling"
		Me.fradrilling.Padding = New System.Windows.Forms.Padding(0)
		Me.fradrilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fradrilling.Size = New System.Drawing.Size(362, 158)
		Me.fradrilling.TabIndex = 426
		Me.fradrilling.TabStop = False
		Me.fradrilling.Text = "Drilling"
		Me.fraOperDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperDrill.Controls.Add(chkDrillSubCoord)
		Me.fraOperDrill.Controls.Add(_chkDrill_5)
		Me.fraOperDrill.Controls.Add(_chkDrill_4)
		Me.fraOperDrill.Controls.Add(_chkDrill_3)
		Me.fraOperDrill.Controls.Add(_chkDrill_2)
		Me.fraOperDrill.Controls.Add(_chkDrill_1)
		Me.fraOperDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperDrill.Location = New System.Drawing.Point(9, 15)
		Me.fraOperDrill.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOperDrill.Name = "fraOperDrill"
		Me.fraOperDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperDrill.Size = New System.Drawing.Size(162, 126)
		Me.fraOperDrill.TabIndex = 428
		Me.fraOperDrill.TabStop = False
		Me.fraOperDrill.Text = "Drilling - G81"
		Me.chkDrillSubCoord.AutoSize = True
		Me.chkDrillSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDrillSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkDrillSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkDrillSubCoord.Name = "chkDrillSubCoord"
		Me.chkDrillSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkDrillSubCoord.TabIndex = 130
		Me.chkDrillSubCoord.Text = "Sub Work Coodinate"
		Me.chkDrillSubCoord.UseVisualStyleBackColor = True
		Me._chkDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_5, CType(5, Short))
		Me._chkDrill_5.Location = New System.Drawing.Point(9, 89)
		Me._chkDrill_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkDrill_5.Name = "_chkDrill_5"
		Me._chkDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_5.Size = New System.Drawing.Size(142, 16)
		Me._chkDrill_5.TabIndex = 129
		Me._chkDrill_5.Text = "Y Tool Change Pos."
		Me._chkDrill_5.UseVisualStyleBackColor = False
		Me._chkDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_4, CType(4, Short))
		Me._chkDrill_4.Location = New System.Drawing.Point(9, 74)
		Me._chkDrill_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkDrill_4.Name = "_chkDrill_4"
		Me._chkDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_4.Size = New System.Drawing.Size(142, 16)
		Me._chkDrill_4.TabIndex = 128
		Me._chkDrill_4.Text = "X Tool Change Pos."
		Me._chkDrill_4.UseVisualStyleBackColor = False
		Me._chkDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_3, CType(3, Short))
		Me._chkDrill_3.Location = New System.Drawing.Point(9, 60)
		Me._chkDrill_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkDrill_3.Name = "_chkDrill_3"
		Me._chkDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_3.Size = New System.Drawing.Size(142, 16)
		Me._chkDrill_3.TabIndex = 127
		Me._chkDrill_3.Text = "Coolant"
		Me._chkDrill_3.UseVisualStyleBackColor = False
		Me._chkDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_2, CType(2, Short))
		Me._chkDrill_2.Location = New System.Drawing.Point(9, 30)
		Me._chkDrill_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkDrill_2.Name = "_chkDrill_2"
		Me._chkDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_2.Size = New System.Drawing.Size(142, 16)
		Me._chkDrill_2.TabIndex = 126
		Me._chkDrill_2.Text = "Work Coordinate"
		Me._chkDrill_2.UseVisualStyleBackColor = False
		Me._chkDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_1, CType(1, Short))
		Me._chkDrill_1.Location = New System.Drawing.Point(9, 15)
		Me._chkDrill_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkDrill_1.Name = "_chkDrill_1"
		Me._chkDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_1.Size = New System.Drawing.Size(142, 16)
		Me._chkDrill_1.TabIndex = 125
		Me._chkDrill_1.Text = "Absolute or Incremental"
		Me._chkDrill_1.UseVisualStyleBackColor = False
		Me.fraOperSpotDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpotDrill.Controls.Add(chkSpotDrillSubCoord)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_6)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_5)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_4)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_3)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_2)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_1)
		Me.fraOperSpotDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpotDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpotDrill.Location = New System.Drawing.Point(183, 15)
		Me.fraOperSpotDrill.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOperSpotDrill.Name = "fraOperSpotDrill"
		Me.fraOperSpotDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpotDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpotDrill.Size = New System.Drawing.Size(162, 126)
		Me.fraOperSpotDrill.TabIndex = 427
		Me.fraOperSpotDrill.TabStop = False
		Me.fraOperSpotDrill.Text = "Spot Drilling - G82"
		Me.chkSpotDrillSubCoord.AutoSize = True
		Me.chkSpotDrillSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpotDrillSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkSpotDrillSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSpotDrillSubCoord.Name = "chkSpotDrillSubCoord"
		Me.chkSpotDrillSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkSpotDrillSubCoord.TabIndex = 142
		Me.chkSpotDrillSubCoord.Text = "Sub Work Coodinate"
		Me.chkSpotDrillSubCoord.UseVisualStyleBackColor = True
		Me._chkSpotDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_6, CType(6, Short))
		Me._chkSpotDrill_6.Location = New System.Drawing.Point(9, 103)
		Me._chkSpotDrill_6.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_6.Name = "_chkSpotDrill_6"
		Me._chkSpotDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_6.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_6.TabIndex = 141
		Me._chkSpotDrill_6.Text = "Y Tool Change Pos."
		Me._chkSpotDrill_6.UseVisualStyleBackColor = False
		Me._chkSpotDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_5, CType(5, Short))
		Me._chkSpotDrill_5.Location = New System.Drawing.Point(9, 89)
		Me._chkSpotDrill_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_5.Name = "_chkSpotDrill_5"
		Me._chkSpotDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_5.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_5.TabIndex = 140
		Me._chkSpotDrill_5.Text = "X Tool Change Pos."
		Me._chkSpotDrill_5.UseVisualStyleBackColor = False
		Me._chkSpotDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_4, CType(4, Short))
		Me._chkSpotDrill_4.Location = New System.Drawing.Point(9, 74)
		Me._chkSpotDrill_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_4.Name = "_chkSpotDrill_4"
		Me._chkSpotDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_4.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_4.TabIndex = 139
		Me._chkSpotDrill_4.Text = "Dwell"
		Me._chkSpotDrill_4.UseVisualStyleBackColor = False
		Me._chkSpotDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_3, CType(3, Short))
		Me._chkSpotDrill_3.Location = New System.Drawing.Point(9, 60)
		Me._chkSpotDrill_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_3.Name = "_chkSpotDrill_3"
		Me._chkSpotDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_3.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_3.TabIndex = 138
		Me._chkSpotDrill_3.Text = "Coolant"
		Me._chkSpotDrill_3.UseVisualStyleBackColor = False
		Me._chkSpotDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_2, CType(2, Short))
		Me._chkSpotDrill_2.Location = New System.Drawing.Point(9, 30)
		Me._chkSpotDrill_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_2.Name = "_chkSpotDrill_2"
		Me._chkSpotDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_2.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_2.TabIndex = 137
		Me._chkSpotDrill_2.Text = "Work Coordinate"
		Me._chkSpotDrill_2.UseVisualStyleBackColor = False
		Me._chkSpotDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_1, CType(1, Short))
		Me._chkSpotDrill_1.Location = New System.Drawing.Point(9, 15)
		Me._chkSpotDrill_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpotDrill_1.Name = "_chkSpotDrill_1"
		Me._chkSpotDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_1.Size = New System.Drawing.Size(140, 16)
		Me._chkSpotDrill_1.TabIndex = 136
		Me._chkSpotDrill_1.Text = "Absolute or Incremental"
		Me._chkSpotDrill_1.UseVisualStyleBackColor = False
		Me.txtDrillCode.AcceptsReturn = True
		Me.txtDrillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtDrillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDrillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrillCode.Location = New System.Drawing.Point(11, 511)
		Me.txtDrillCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtDrillCode.MaxLength = 0
		Me.txtDrillCode.Multiline = True
		Me.txtDrillCode.Name = "txtDrillCode"
		Me.txtDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtDrillCode.Size = New System.Drawing.Size(764, 269)
		Me.txtDrillCode.TabIndex = 429
		Me.txtDrillCode.TabStop = False
		Me.txtDrillCode.WordWrap = False
		Me.fraPecking.BackColor = System.Drawing.SystemColors.Control
		Me.fraPecking.Controls.Add(FraOperVarPeck)
		Me.fraPecking.Controls.Add(fraOperPeckDrill)
		Me.fraPecking.Controls.Add(fraOperSpeedPeck)
		Me.fraPecking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPecking.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPecking.Location = New System.Drawing.Point(382, 35)
		Me.fraPecking.Margin = New System.Windows.Forms.Padding(2)
		Me.fraPecking.Name = "fraPecking"
		Me.fraPecking.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPecking.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPecking.Size = New System.Drawing.Size(392, 324)
		Me.fraPecking.TabIndex = 431
		Me.fraPecking.TabStop = False
		Me.fraPecking.Text = "Pecking"
		Me.FraOperVarPeck.BackColor = System.Drawing.SystemColors.Control
		Me.FraOperVarPeck.Controls.Add(chkVariablePeckSubCoord)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_5)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_4)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_1)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_2)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_3)
		Me.FraOperVarPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraOperVarPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraOperVarPeck.Location = New System.Drawing.Point(9, 167)
		Me.FraOperVarPeck.Margin = New System.Windows.Forms.Padding(2)
		Me.FraOperVarPeck.Name = "FraOperVarPeck"
		Me.FraOperVarPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.FraOperVarPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraOperVarPeck.Size = New System.Drawing.Size(162, 126)
		Me.FraOperVarPeck.TabIndex = 434
		Me.FraOperVarPeck.TabStop = False
		Me.FraOperVarPeck.Text = "Variable Peck - G83"
		Me.chkVariablePeckSubCoord.AutoSize = True
		Me.chkVariablePeckSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkVariablePeckSubCoord.Location = New System.Drawing.Point(9, 47)
		Me.chkVariablePeckSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkVariablePeckSubCoord.Name = "chkVariablePeckSubCoord"
		Me.chkVariablePeckSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkVariablePeckSubCoord.TabIndex = 158
		Me.chkVariablePeckSubCoord.Text = "Sub Work Coodinate"
		Me.chkVariablePeckSubCoord.UseVisualStyleBackColor = True
		Me._chkVarPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_5, CType(5, Short))
		Me._chkVarPeck_5.Location = New System.Drawing.Point(9, 93)
		Me._chkVarPeck_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkVarPeck_5.Name = "_chkVarPeck_5"
		Me._chkVarPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_5.Size = New System.Drawing.Size(142, 16)
		Me._chkVarPeck_5.TabIndex = 157
		Me._chkVarPeck_5.Text = "Y Tool Change Pos."
		Me._chkVarPeck_5.UseVisualStyleBackColor = False
		Me._chkVarPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_4.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region
End Class
