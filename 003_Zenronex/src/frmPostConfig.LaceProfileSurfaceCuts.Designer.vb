Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._chkPocket_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_2.Size = New System.Drawing.Size(100, 16)
		Me._chkPocket_2.TabIndex = 67
		Me._chkPocket_2.Text = "Work Coordinate"
		Me._chkPocket_2.UseVisualStyleBackColor = False
		Me._chkPocket_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPocket.SetIndex(Me._chkPocket_3, CType(3, Short))
		Me._chkPocket_3.Location = New System.Drawing.Point(9, 59)
		Me._chkPocket_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPocket_3.Name = "_chkPocket_3"
		Me._chkPocket_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_3.Size = New System.Drawing.Size(100, 16)
		Me._chkPocket_3.TabIndex = 68
		Me._chkPocket_3.Text = "Coolant"
		Me._chkPocket_3.UseVisualStyleBackColor = False
		Me._fra2Axis_3.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_3.Controls.Add(chkLaceSubCoord)
		Me._fra2Axis_3.Controls.Add(Me._chkLace_5)
		Me._fra2Axis_3.Controls.Add(Me._chkLace_4)
		Me._fra2Axis_3.Controls.Add(Me._chkLace_1)
		Me._fra2Axis_3.Controls.Add(Me._chkLace_2)
		Me._fra2Axis_3.Controls.Add(Me._chkLace_3)
		Me._fra2Axis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2Axis.SetIndex(Me._fra2Axis_3, CType(3, Short))
		Me._fra2Axis_3.Location = New System.Drawing.Point(185, 15)
		Me._fra2Axis_3.Margin = New System.Windows.Forms.Padding(2)
		Me._fra2Axis_3.Name = "_fra2Axis_3"
		Me._fra2Axis_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_3.Size = New System.Drawing.Size(162, 112)
		Me._fra2Axis_3.TabIndex = 247
		Me._fra2Axis_3.TabStop = False
		Me._fra2Axis_3.Text = "Lace"
		Me.chkLaceSubCoord.AutoSize = True
		Me.chkLaceSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLaceSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkLaceSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkLaceSubCoord.Name = "chkLaceSubCoord"
		Me.chkLaceSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkLaceSubCoord.TabIndex = 83
		Me.chkLaceSubCoord.Text = "Sub Work Coodinate"
		Me.chkLaceSubCoord.UseVisualStyleBackColor = True
		Me._chkLace_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLace.SetIndex(Me._chkLace_5, CType(5, Short))
		Me._chkLace_5.Location = New System.Drawing.Point(9, 89)
		Me._chkLace_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkLace_5.Name = "_chkLace_5"
		Me._chkLace_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_5.Size = New System.Drawing.Size(142, 16)
		Me._chkLace_5.TabIndex = 82
		Me._chkLace_5.Text = "Y Tool Change Pos."
		Me._chkLace_5.UseVisualStyleBackColor = False
		Me._chkLace_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLace.SetIndex(Me._chkLace_4, CType(4, Short))
		Me._chkLace_4.Location = New System.Drawing.Point(9, 74)
		Me._chkLace_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkLace_4.Name = "_chkLace_4"
		Me._chkLace_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_4.Size = New System.Drawing.Size(142, 16)
		Me._chkLace_4.TabIndex = 81
		Me._chkLace_4.Text = "X Tool Change Pos."
		Me._chkLace_4.UseVisualStyleBackColor = False
		Me._chkLace_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLace.SetIndex(Me._chkLace_1, CType(1, Short))
		Me._chkLace_1.Location = New System.Drawing.Point(9, 15)
		Me._chkLace_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkLace_1.Name = "_chkLace_1"
		Me._chkLace_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_1.Size = New System.Drawing.Size(142, 16)
		Me._chkLace_1.TabIndex = 78
		Me._chkLace_1.Text = "Absolute  or Incremental"
		Me._chkLace_1.UseVisualStyleBackColor = False
		Me._chkLace_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLace.SetIndex(Me._chkLace_2, CType(2, Short))
		Me._chkLace_2.Location = New System.Drawing.Point(9, 30)
		Me._chkLace_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkLace_2.Name = "_chkLace_2"
		Me._chkLace_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_2.Size = New System.Drawing.Size(142, 16)
		Me._chkLace_2.TabIndex = 79
		Me._chkLace_2.Text = "Work Coordinate"
		Me._chkLace_2.UseVisualStyleBackColor = False
		Me._chkLace_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLace.SetIndex(Me._chkLace_3, CType(3, Short))
		Me._chkLace_3.Location = New System.Drawing.Point(9, 60)
		Me._chkLace_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkLace_3.Name = "_chkLace_3"
		Me._chkLace_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_3.Size = New System.Drawing.Size(142, 16)
		Me._chkLace_3.TabIndex = 80
		Me._chkLace_3.Text = "Coolant"
		Me._chkLace_3.UseVisualStyleBackColor = False
		Me._fra2Axis_2.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_2.Controls.Add(chkProfileSubCoord)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_7)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_6)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_1)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_2)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_3)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_4)
		Me._fra2Axis_2.Controls.Add(Me._chkProfile_5)
		Me._fra2Axis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2Axis.SetIndex(Me._fra2Axis_2, CType(2, Short))
		Me._fra2Axis_2.Location = New System.Drawing.Point(9, 140)
		Me._fra2Axis_2.Margin = New System.Windows.Forms.Padding(2)
		Me._fra2Axis_2.Name = "_fra2Axis_2"
		Me._fra2Axis_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_2.Size = New System.Drawing.Size(162, 141)
		Me._fra2Axis_2.TabIndex = 246
		Me._fra2Axis_2.TabStop = False
		Me._fra2Axis_2.Text = "Profile"
		Me.chkProfileSubCoord.AutoSize = True
		Me.chkProfileSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProfileSubCoord.Location = New System.Drawing.Point(9, 73)
		Me.chkProfileSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkProfileSubCoord.Name = "chkProfileSubCoord"
		Me.chkProfileSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkProfileSubCoord.TabIndex = 78
		Me.chkProfileSubCoord.Text = "Sub Work Coodinate"
		Me.chkProfileSubCoord.UseVisualStyleBackColor = True
		Me._chkProfile_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_7, CType(7, Short))
		Me._chkProfile_7.Location = New System.Drawing.Point(9, 117)
		Me._chkProfile_7.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_7.Name = "_chkProfile_7"
		Me._chkProfile_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_7.Size = New System.Drawing.Size(100, 16)
		Me._chkProfile_7.TabIndex = 77
		Me._chkProfile_7.Text = "Y Tool Change Pos."
		Me._chkProfile_7.UseVisualStyleBackColor = False
		Me._chkProfile_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_6, CType(6, Short))
		Me._chkProfile_6.Location = New System.Drawing.Point(9, 103)
		Me._chkProfile_6.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_6.Name = "_chkProfile_6"
		Me._chkProfile_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_6.Size = New System.Drawing.Size(100, 16)
		Me._chkProfile_6.TabIndex = 76
		Me._chkProfile_6.Text = "X Tool Change Pos."
		Me._chkProfile_6.UseVisualStyleBackColor = False
		Me._chkProfile_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_1, CType(1, Short))
		Me._chkProfile_1.Location = New System.Drawing.Point(9, 15)
		Me._chkProfile_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_1.Name = "_chkProfile_1"
		Me._chkProfile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_1.Size = New System.Drawing.Size(107, 16)
		Me._chkProfile_1.TabIndex = 71
		Me._chkProfile_1.Text = "Machine Compensation"
		Me._chkProfile_1.UseVisualStyleBackColor = False
		Me._chkProfile_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_2, CType(2, Short))
		Me._chkProfile_2.Location = New System.Drawing.Point(9, 30)
		Me._chkProfile_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_2.Name = "_chkProfile_2"
		Me._chkProfile_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_2.Size = New System.Drawing.Size(100, 16)
		Me._chkProfile_2.TabIndex = 72
		Me._chkProfile_2.Text = "Display Tool Offset"
		Me._chkProfile_2.UseVisualStyleBackColor = False
		Me._chkProfile_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_3, CType(3, Short))
		Me._chkProfile_3.Location = New System.Drawing.Point(9, 44)
		Me._chkProfile_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_3.Name = "_chkProfile_3"
		Me._chkProfile_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_3.Size = New System.Drawing.Size(107, 16)
		Me._chkProfile_3.TabIndex = 73
		Me._chkProfile_3.Text = "Absolute or Incremental"
		Me._chkProfile_3.UseVisualStyleBackColor = False
		Me._chkProfile_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_4, CType(4, Short))
		Me._chkProfile_4.Location = New System.Drawing.Point(9, 59)
		Me._chkProfile_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_4.Name = "_chkProfile_4"
		Me._chkProfile_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_4.Size = New System.Drawing.Size(100, 16)
		Me._chkProfile_4.TabIndex = 74
		Me._chkProfile_4.Text = "Work Coordinate"
		Me._chkProfile_4.UseVisualStyleBackColor = False
		Me._chkProfile_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProfile.SetIndex(Me._chkProfile_5, CType(5, Short))
		Me._chkProfile_5.Location = New System.Drawing.Point(9, 89)
		Me._chkProfile_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkProfile_5.Name = "_chkProfile_5"
		Me._chkProfile_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_5.Size = New System.Drawing.Size(100, 16)
		Me._chkProfile_5.TabIndex = 75
		Me._chkProfile_5.Text = "Coolant"
		Me._chkProfile_5.UseVisualStyleBackColor = False
		Me.txtMillCode.AcceptsReturn = True
		Me.txtMillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMillCode.Location = New System.Drawing.Point(7, 366)
		Me.txtMillCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMillCode.MaxLength = 0
		Me.txtMillCode.Multiline = True
		Me.txtMillCode.Name = "txtMillCode"
		Me.txtMillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMillCode.Size = New System.Drawing.Size(564, 383)
		Me.txtMillCode.TabIndex = 248
		Me.txtMillCode.TabStop = False
		Me.txtMillCode.WordWrap = False
		Me._cmdSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_1, CType(1, Short))
		Me._cmdSelect_1.Location = New System.Drawing.Point(430, 15)
		Me._cmdSelect_1.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdSelect_1.Name = "_cmdSelect_1"
		Me._cmdSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_1.Size = New System.Drawing.Size(68, 19)
		Me._cmdSelect_1.TabIndex = 456
		Me._cmdSelect_1.TabStop = False
		Me._cmdSelect_1.Text = "Select All"
		Me._cmdSelect_1.UseVisualStyleBackColor = False
		Me._cmdUnSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_1, CType(1, Short))
		Me._cmdUnSelect_1.Location = New System.Drawing.Point(502, 15)
		Me._cmdUnSelect_1.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdUnSelect_1.Name = "_cmdUnSelect_1"
		Me._cmdUnSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_1.Size = New System.Drawing.Size(68, 19)
		Me._cmdUnSelect_1.TabIndex = 457
		Me._cmdUnSelect_1.TabStop = False
		Me._cmdUnSelect_1.Text = "UnSelect"
		Me._cmdUnSelect_1.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage4.Controls.Add(Me._cmdUnSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(Me._cmdSelect_2)
		Me._SSTab1_TabPage4.Controls.Add(Me.txtMill3DCode)
		Me._SSTab1_TabPage4.Controls.Add(Me.fraSurface)
		Me._SSTab1_TabPage4.Controls.Add(Me.lblMill3DCode)
		Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage4.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
		Me._SSTab1_TabPage4.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage4.TabIndex = 4
		Me._SSTab1_TabPage4.Text = "Mill 3D"
		Me._cmdUnSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_2, CType(2, Short))
		Me._cmdUnSelect_2.Location = New System.Drawing.Point(650, 11)
		Me._cmdUnSelect_2.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdUnSelect_2.Name = "_cmdUnSelect_2"
		Me._cmdUnSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_2.Size = New System.Drawing.Size(68, 19)
		Me._cmdUnSelect_2.TabIndex = 461
		Me._cmdUnSelect_2.TabStop = False
		Me._cmdUnSelect_2.Text = "UnSelect"
		Me._cmdUnSelect_2.UseVisualStyleBackColor = False
		Me._cmdSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_2, CType(2, Short))
		Me._cmdSelect_2.Location = New System.Drawing.Point(574, 11)
		Me._cmdSelect_2.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdSelect_2.Name = "_cmdSelect_2"
		Me._cmdSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_2.Size = New System.Drawing.Size(68, 19)
		Me._cmdSelect_2.TabIndex = 458
		Me._cmdSelect_2.TabStop = False
		Me._cmdSelect_2.Text = "Select All"
		Me._cmdSelect_2.UseVisualStyleBackColor = False
		Me.txtMill3DCode.AcceptsReturn = True
		Me.txtMill3DCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMill3DCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMill3DCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMill3DCode.Location = New System.Drawing.Point(7, 363)
		Me.txtMill3DCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMill3DCode.MaxLength = 0
		Me.txtMill3DCode.Multiline = True
		Me.txtMill3DCode.Name = "txtMill3DCode"
		Me.txtMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMill3DCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMill3DCode.Size = New System.Drawing.Size(711, 383)
		Me.txtMill3DCode.TabIndex = 442
		Me.txtMill3DCode.TabStop = False
		Me.txtMill3DCode.WordWrap = False
		Me.fraSurface.BackColor = System.Drawing.SystemColors.Control
		Me.fraSurface.Controls.Add(Me.fraPencilCut)
		Me.fraSurface.Controls.Add(Me._fraMillFree_1)
		Me.fraSurface.Controls.Add(Me._fraMillCurve_1)
		Me.fraSurface.Controls.Add(Me._fraMillTopo_1)
		Me.fraSurface.Controls.Add(Me._fraMillRough_1)
		Me.fraSurface.Controls.Add(Me._fraMillUV_1)
		Me.fraSurface.Controls.Add(Me._fraMillSlice_1)
		Me.fraSurface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSurface.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSurface.Location = New System.Drawing.Point(9, 35)
		Me.fraSurface.Margin = New System.Windows.Forms.Padding(2)
		Me.fraSurface.Name = "fraSurface"
		Me.fraSurface.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSurface.Size = New System.Drawing.Size(708, 288)
		Me.fraSurface.TabIndex = 435
		Me.fraSurface.TabStop = False
		Me.fraSurface.Text = "Surface Operations"
		Me.fraPencilCut.BackColor = System.Drawing.SystemColors.Control
		Me.fraPencilCut.Controls.Add(Me.chkPencilSubCoord)
		Me.fraPencilCut.Controls.Add(Me._chkPencil_5)
		Me.fraPencilCut.Controls.Add(Me._chkPencil_4)
		Me.fraPencilCut.Controls.Add(Me._chkPencil_3)
		Me.fraPencilCut.Controls.Add(Me._chkPencil_2)
		Me.fraPencilCut.Controls.Add(Me._chkPencil_1)
		Me.fraPencilCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPencilCut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPencilCut.Location = New System.Drawing.Point(357, 149)
		Me.fraPencilCut.Margin = New System.Windows.Forms.Padding(2)
		Me.fraPencilCut.Name = "fraPencilCut"
		Me.fraPencilCut.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPencilCut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPencilCut.Size = New System.Drawing.Size(162, 126)
		Me.fraPencilCut.TabIndex = 500
		Me.fraPencilCut.TabStop = False
		Me.fraPencilCut.Text = "Pencil Cut"
		Me.chkPencilSubCoord.AutoSize = True
		Me.chkPencilSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPencilSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkPencilSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkPencilSubCoord.Name = "chkPencilSubCoord"
		Me.chkPencilSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkPencilSubCoord.TabIndex = 120
		Me.chkPencilSubCoord.Text = "Sub Work Coodinate"
		Me.chkPencilSubCoord.UseVisualStyleBackColor = True
		Me._chkPencil_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_5, CType(5, Short))
		Me._chkPencil_5.Location = New System.Drawing.Point(9, 89)
		Me._chkPencil_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPencil_5.Name = "_chkPencil_5"
		Me._chkPencil_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_5.Size = New System.Drawing.Size(142, 16)
		Me._chkPencil_5.TabIndex = 119
		Me._chkPencil_5.Text = "Y Tool Change Pos."
		Me._chkPencil_5.UseVisualStyleBackColor = False
		Me._chkPencil_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_4, CType(4, Short))
		Me._chkPencil_4.Location = New System.Drawing.Point(9, 74)
		Me._chkPencil_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPencil_4.Name = "_chkPencil_4"
		Me._chkPencil_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_4.Size = New System.Drawing.Size(142, 16)
		Me._chkPencil_4.TabIndex = 118
		Me._chkPencil_4.Text = "X Tool Change Pos."
		Me._chkPencil_4.UseVisualStyleBackColor = False
		Me._chkPencil_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_3, CType(3, Short))
		Me._chkPencil_3.Location = New System.Drawing.Point(9, 60)
		Me._chkPencil_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPencil_3.Name = "_chkPencil_3"
		Me._chkPencil_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_3.Size = New System.Drawing.Size(142, 16)
		Me._chkPencil_3.TabIndex = 117
		Me._chkPencil_3.Text = "Coolant"
		Me._chkPencil_3.UseVisualStyleBackColor = False
		Me._chkPencil_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_2, CType(2, Short))
		Me._chkPencil_2.Location = New System.Drawing.Point(9, 30)
		Me._chkPencil_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPencil_2.Name = "_chkPencil_2"
		Me._chkPencil_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_2.Size = New System.Drawing.Size(142, 16)
		Me._chkPencil_2.TabIndex = 116
		Me._chkPencil_2.Text = "Work Coordinate"
		Me._chkPencil_2.UseVisualStyleBackColor = False
		Me._chkPencil_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPencil_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPencil_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPencil_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPencil.SetIndex(Me._chkPencil_1, CType(1, Short))
		Me._chkPencil_1.Location = New System.Drawing.Point(9, 15)
		Me._chkPencil_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPencil_1.Name = "_chkPencil_1"
		Me._chkPencil_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPencil_1.Size = New System.Drawing.Size(142, 16)
		Me._chkPencil_1.TabIndex = 115
		Me._chkPencil_1.Text = "Absolute or Incremental"
		Me._chkPencil_1.UseVisualStyleBackColor = False
		Me._fraMillFree_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillFree_1.Controls.Add(Me.chkFreeformSubCoord)
		Me._fraMillFree_1.Controls.Add(Me._chkFree_5)
		Me._fraMillFree_1.Controls.Add(Me._chkFree_4)
		Me._fraMillFree_1.Controls.Add(Me._chkFree_3)
		Me._fraMillFree_1.Controls.Add(Me._chkFree_2)
		Me._fraMillFree_1.Controls.Add(Me._chkFree_1)
		Me._fraMillFree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillFree_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillFree.SetIndex(Me._fraMillFree_1, CType(1, Short))
		Me._fraMillFree_1.Location = New System.Drawing.Point(532, 15)
		Me._fraMillFree_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillFree_1.Name = "_fraMillFree_1"
		Me._fraMillFree_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillFree_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillFree_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillFree_1.TabIndex = 441
		Me._fraMillFree_1.TabStop = False
		Me._fraMillFree_1.Text = "Freeform Cut"
		Me.chkFreeformSubCoord.AutoSize = True
		Me.chkFreeformSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFreeformSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkFreeformSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFreeformSubCoord.Name = "chkFreeformSubCoord"
		Me.chkFreeformSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkFreeformSubCoord.TabIndex = 125
		Me.chkFreeformSubCoord.Text = "Sub Work Coodinate"
		Me.chkFreeformSubCoord.UseVisualStyleBackColor = True
		Me._chkFree_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_5, CType(5, Short))
		Me._chkFree_5.Location = New System.Drawing.Point(9, 89)
		Me._chkFree_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkFree_5.Name = "_chkFree_5"
		Me._chkFree_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_5.Size = New System.Drawing.Size(137, 16)
		Me._chkFree_5.TabIndex = 124
		Me._chkFree_5.Text = "Y Tool Change Pos."
		Me._chkFree_5.UseVisualStyleBackColor = False
		Me._chkFree_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_4, CType(4, Short))
		Me._chkFree_4.Location = New System.Drawing.Point(9, 74)
		Me._chkFree_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkFree_4.Name = "_chkFree_4"
		Me._chkFree_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_4.Size = New System.Drawing.Size(137, 16)
		Me._chkFree_4.TabIndex = 123
		Me._chkFree_4.Text = "X Tool Change Pos."
		Me._chkFree_4.UseVisualStyleBackColor = False
		Me._chkFree_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_3, CType(3, Short))
		Me._chkFree_3.Location = New System.Drawing.Point(9, 60)
		Me._chkFree_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkFree_3.Name = "_chkFree_3"
		Me._chkFree_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_3.Size = New System.Drawing.Size(137, 16)
		Me._chkFree_3.TabIndex = 122
		Me._chkFree_3.Text = "Coolant"
		Me._chkFree_3.UseVisualStyleBackColor = False
		Me._chkFree_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_2, CType(2, Short))
		Me._chkFree_2.Location = New System.Drawing.Point(9, 30)
		Me._chkFree_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkFree_2.Name = "_chkFree_2"
		Me._chkFree_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_2.Size = New System.Drawing.Size(137, 16)
		Me._chkFree_2.TabIndex = 121
		Me._chkFree_2.Text = "Work Coordinate"
		Me._chkFree_2.UseVisualStyleBackColor = False
		Me._chkFree_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFree_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFree_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFree.SetIndex(Me._chkFree_1, CType(1, Short))
		Me._chkFree_1.Location = New System.Drawing.Point(9, 15)
		Me._chkFree_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkFree_1.Name = "_chkFree_1"
		Me._chkFree_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFree_1.Size = New System.Drawing.Size(137, 16)
		Me._chkFree_1.TabIndex = 120
		Me._chkFree_1.Text = "Absolute or Incremental"
		Me._chkFree_1.UseVisualStyleBackColor = False
		Me._fraMillCurve_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillCurve_1.Controls.Add(Me.chkCurveSubCoord)
		Me._fraMillCurve_1.Controls.Add(Me._chkCurve_5)
		Me._fraMillCurve_1.Controls.Add(Me._chkCurve_4)
		Me._fraMillCurve_1.Controls.Add(Me._chkCurve_3)
		Me._fraMillCurve_1.Controls.Add(Me._chkCurve_2)
		Me._fraMillCurve_1.Controls.Add(Me._chkCurve_1)
		Me._fraMillCurve_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillCurve.SetIndex(Me._fraMillCurve_1, CType(1, Short))
		Me._fraMillCurve_1.Location = New System.Drawing.Point(357, 15)
		Me._fraMillCurve_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillCurve_1.Name = "_fraMillCurve_1"
		Me._fraMillCurve_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillCurve_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillCurve_1.TabIndex = 440
		Me._fraMillCurve_1.TabStop = False
		Me._fraMillCurve_1.Text = "Curve Cut"
		Me.chkCurveSubCoord.AutoSize = True
		Me.chkCurveSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCurveSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkCurveSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkCurveSubCoord.Name = "chkCurveSubCoord"
		Me.chkCurveSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkCurveSubCoord.TabIndex = 115
		Me.chkCurveSubCoord.Text = "Sub Work Coodinate"
		Me.chkCurveSubCoord.UseVisualStyleBackColor = True
		Me._chkCurve_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_5, CType(5, Short))
		Me._chkCurve_5.Location = New System.Drawing.Point(9, 87)
		Me._chkCurve_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkCurve_5.Name = "_chkCurve_5"
		Me._chkCurve_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_5.Size = New System.Drawing.Size(142, 16)
		Me._chkCurve_5.TabIndex = 114
		Me._chkCurve_5.Text = "Y Tool Change Pos."
		Me._chkCurve_5.UseVisualStyleBackColor = False
		Me._chkCurve_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_4, CType(4, Short))
		Me._chkCurve_4.Location = New System.Drawing.Point(9, 73)
		Me._chkCurve_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkCurve_4.Name = "_chkCurve_4"
		Me._chkCurve_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_4.Size = New System.Drawing.Size(142, 16)
		Me._chkCurve_4.TabIndex = 113
		Me._chkCurve_4.Text = "X Tool Change Pos."
		Me._chkCurve_4.UseVisualStyleBackColor = False
		Me._chkCurve_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_3, CType(3, Short))
		Me._chkCurve_3.Location = New System.Drawing.Point(9, 60)
		Me._chkCurve_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkCurve_3.Name = "_chkCurve_3"
		Me._chkCurve_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_3.Size = New System.Drawing.Size(142, 16)
		Me._chkCurve_3.TabIndex = 112
		Me._chkCurve_3.Text = "Coolant"
		Me._chkCurve_3.UseVisualStyleBackColor = False
		Me._chkCurve_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_2, CType(2, Short))
		Me._chkCurve_2.Location = New System.Drawing.Point(9, 30)
		Me._chkCurve_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkCurve_2.Name = "_chkCurve_2"
		Me._chkCurve_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_2.Size = New System.Drawing.Size(142, 16)
		Me._chkCurve_2.TabIndex = 111
		Me._chkCurve_2.Text = "Work Coordinate"
		Me._chkCurve_2.UseVisualStyleBackColor = False
		Me._chkCurve_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkCurve_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkCurve_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkCurve_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCurve.SetIndex(Me._chkCurve_1, CType(1, Short))
		Me._chkCurve_1.Location = New System.Drawing.Point(9, 15)
		Me._chkCurve_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkCurve_1.Name = "_chkCurve_1"
		Me._chkCurve_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkCurve_1.Size = New System.Drawing.Size(142, 16)
		Me._chkCurve_1.TabIndex = 110
		Me._chkCurve_1.Text = "Absolute or Incremental"
		Me._chkCurve_1.UseVisualStyleBackColor = False
		Me._fraMillTopo_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillTopo_1.Controls.Add(Me.chkTopoSubCoord)
		Me._fraMillTopo_1.Controls.Add(Me._chkTopo_5)
		Me._fraMillTopo_1.Controls.Add(Me._chkTopo_4)
		Me._fraMillTopo_1.Controls.Add(Me._chkTopo_3)
		Me._fraMillTopo_1.Controls.Add(Me._chkTopo_2)
		Me._fraMillTopo_1.Controls.Add(Me._chkTopo_1)
		Me._fraMillTopo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillTopo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillTopo.SetIndex(Me._fraMillTopo_1, CType(1, Short))
		Me._fraMillTopo_1.Location = New System.Drawing.Point(182, 148)
		Me._fraMillTopo_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillTopo_1.Name = "_fraMillTopo_1"
		Me._fraMillTopo_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillTopo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillTopo_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillTopo_1.TabIndex = 439
		Me._fraMillTopo_1.TabStop = False
		Me._fraMillTopo_1.Text = "Topographic Cut"
		Me.chkTopoSubCoord.AutoSize = True
		Me.chkTopoSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTopoSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkTopoSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkTopoSubCoord.Name = "chkTopoSubCoord"
		Me.chkTopoSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkTopoSubCoord.TabIndex = 110
		Me.chkTopoSubCoord.Text = "Sub Work Coodinate"
		Me.chkTopoSubCoord.UseVisualStyleBackColor = True
		Me._chkTopo_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_5, CType(5, Short))
		Me._chkTopo_5.Location = New System.Drawing.Point(9, 89)
		Me._chkTopo_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTopo_5.Name = "_chkTopo_5"
		Me._chkTopo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_5.Size = New System.Drawing.Size(137, 16)
		Me._chkTopo_5.TabIndex = 109
		Me._chkTopo_5.Text = "Y Tool Change Pos."
		Me._chkTopo_5.UseVisualStyleBackColor = False
		Me._chkTopo_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_4, CType(4, Short))
		Me._chkTopo_4.Location = New System.Drawing.Point(9, 74)
		Me._chkTopo_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTopo_4.Name = "_chkTopo_4"
		Me._chkTopo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_4.Size = New System.Drawing.Size(137, 16)
		Me._chkTopo_4.TabIndex = 108
		Me._chkTopo_4.Text = "X Tool Change Pos."
		Me._chkTopo_4.UseVisualStyleBackColor = False
		Me._chkTopo_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_3, CType(3, Short))
		Me._chkTopo_3.Location = New System.Drawing.Point(9, 60)
		Me._chkTopo_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTopo_3.Name = "_chkTopo_3"
		Me._chkTopo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_3.Size = New System.Drawing.Size(137, 16)
		Me._chkTopo_3.TabIndex = 107
		Me._chkTopo_3.Text = "Coolant"
		Me._chkTopo_3.UseVisualStyleBackColor = False
		Me._chkTopo_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_2, CType(2, Short))
		Me._chkTopo_2.Location = New System.Drawing.Point(9, 30)
		Me._chkTopo_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTopo_2.Name = "_chkTopo_2"
		Me._chkTopo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_2.Size = New System.Drawing.Size(137, 16)
		Me._chkTopo_2.TabIndex = 106
		Me._chkTopo_2.Text = "Work Coordinate"
		Me._chkTopo_2.UseVisualStyleBackColor = False
		Me._chkTopo_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTopo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTopo_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTopo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTopo.SetIndex(Me._chkTopo_1, CType(1, Short))
		Me._chkTopo_1.Location = New System.Drawing.Point(9, 15)
		Me._chkTopo_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkTopo_1.Name = "_chkTopo_1"
		Me._chkTopo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTopo_1.Size = New System.Drawing.Size(137, 16)
		Me._chkTopo_1.TabIndex = 105
		Me._chkTopo_1.Text = "Absolute or Incremental"
		Me._chkTopo_1.UseVisualStyleBackColor = False
		Me._fraMillRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillRough_1.Controls.Add(Me.chkRoughSubCoord)
		Me._fraMillRough_1.Controls.Add(Me._chkRough_5)
		Me._fraMillRough_1.Controls.Add(Me._chkRough_4)
		Me._fraMillRough_1.Controls.Add(Me._chkRough_3)
		Me._fraMillRough_1.Controls.Add(Me._chkRough_2)
		Me._fraMillRough_1.Controls.Add(Me._chkRough_1)
		Me._fraMillRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillRough.SetIndex(Me._fraMillRough_1, CType(1, Short))
		Me._fraMillRough_1.Location = New System.Drawing.Point(9, 148)
		Me._fraMillRough_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillRough_1.Name = "_fraMillRough_1"
		Me._fraMillRough_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillRough_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillRough_1.TabIndex = 438
		Me._fraMillRough_1.TabStop = False
		Me._fraMillRough_1.Text = "Rough Cut"
		Me.chkRoughSubCoord.AutoSize = True
		Me.chkRoughSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRoughSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkRoughSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkRoughSubCoord.Name = "chkRoughSubCoord"
		Me.chkRoughSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkRoughSubCoord.TabIndex = 100
		Me.chkRoughSubCoord.Text = "Sub Work Coodinate"
		Me.chkRoughSubCoord.UseVisualStyleBackColor = True
		Me._chkRough_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_5, CType(5, Short))
		Me._chkRough_5.Location = New System.Drawing.Point(9, 89)
		Me._chkRough_5.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkRough.SetIndex(Me._chkRough_4, CType(4, Short))
		Me._chkRough_4.Location = New System.Drawing.Point(9, 74)
		Me._chkRough_4.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkRough.SetIndex(Me._chkRough_3, CType(3, Short))
		Me._chkRough_3.Location = New System.Drawing.Point(9, 60)
		Me._chkRough_3.Margin = New System.Windows.Forms.Padding(2)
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
		Me.chkRough.SetIndex(Me._chkRough_2, CType(2, Short))
		Me._chkRough_2.Location = New System.Drawing.Point(9, 29)
		Me._chkRough_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRough_2.Name = "_chkRough_2"
		Me._chkRough_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_2.Size = New System.Drawing.Size(140, 16)
		Me._chkRough_2.TabIndex = 96
		Me._chkRough_2.Text = "Work Coordinate"
		Me._chkRough_2.UseVisualStyleBackColor = False
		Me._chkRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_1, CType(1, Short))
		Me._chkRough_1.Location = New System.Drawing.Point(9, 15)
		Me._chkRough_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkRough_1.Name = "_chkRough_1"
		Me._chkRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_1.Size = New System.Drawing.Size(140, 15)
		Me._chkRough_1.TabIndex = 95
		Me._chkRough_1.Text = "Absolute or Incremental"
		Me._chkRough_1.UseVisualStyleBackColor = False
		Me._fraMillUV_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraMillUV_1.Controls.Add(Me.chkMultiaxisSubCoord)
		Me._fraMillUV_1.Controls.Add(Me._chkUV_5)
		Me._fraMillUV_1.Controls.Add(Me._chkUV_4)
		Me._fraMillUV_1.Controls.Add(Me._chkUV_3)
		Me._fraMillUV_1.Controls.Add(Me._chkUV_2)
		Me._fraMillUV_1.Controls.Add(Me._chkUV_1)
		Me._fraMillUV_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMillUV_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMillUV.SetIndex(Me._fraMillUV_1, CType(1, Short))
		Me._fraMillUV_1.Location = New System.Drawing.Point(182, 15)
		Me._fraMillUV_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraMillUV_1.Name = "_fraMillUV_1"
		Me._fraMillUV_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMillUV_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMillUV_1.Size = New System.Drawing.Size(162, 126)
		Me._fraMillUV_1.TabIndex = 437
		Me._fraMillUV_1.TabStop = False
		Me._fraMillUV_1.Text = "Multiaxis"
		Me.chkMultiaxisSubCoord.AutoSize = True
		Me.chkMultiaxisSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMultiaxisSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkMultiaxisSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMultiaxisSubCoord.Name = "chkMultiaxisSubCoord"
		Me.chkMultiaxisSubCoord.Size = New System.Drawing.Size(125, 17)
	End Sub
#End Region 
End Class
