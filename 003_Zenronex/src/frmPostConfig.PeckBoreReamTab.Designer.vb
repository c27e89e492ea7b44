Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		'
		'_chkVarPeck_4
		'
		Me._chkVarPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(Me._chkVarPeck_4, CType(4, Short))
		Me._chkVarPeck_4.Location = New System.Drawing.Point(9, 77)
		Me._chkVarPeck_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkVarPeck_4.Name = "_chkVarPeck_4"
		Me._chkVarPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_4.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_4.TabIndex = 156
		Me._chkVarPeck_4.Text = "X Tool Change Pos."
		Me._chkVarPeck_4.UseVisualStyleBackColor = False
		'
		'_chkVarPeck_1
		'
		Me._chkVarPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(Me._chkVarPeck_1, CType(1, Short))
		Me._chkVarPeck_1.Location = New System.Drawing.Point(9, 16)
		Me._chkVarPeck_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkVarPeck_1.Name = "_chkVarPeck_1"
		Me._chkVarPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_1.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_1.TabIndex = 153
		Me._chkVarPeck_1.Text = "Absolute or Incremental"
		Me._chkVarPeck_1.UseVisualStyleBackColor = False
		'
		'_chkVarPeck_2
		'
		Me._chkVarPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(Me._chkVarPeck_2, CType(2, Short))
		Me._chkVarPeck_2.Location = New System.Drawing.Point(9, 31)
		Me._chkVarPeck_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkVarPeck_2.Name = "_chkVarPeck_2"
		Me._chkVarPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_2.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_2.TabIndex = 154
		Me._chkVarPeck_2.Text = "Work Coordinate"
		Me._chkVarPeck_2.UseVisualStyleBackColor = False
		'
		'_chkVarPeck_3
		'
		Me._chkVarPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(Me._chkVarPeck_3, CType(3, Short))
		Me._chkVarPeck_3.Location = New System.Drawing.Point(9, 63)
		Me._chkVarPeck_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkVarPeck_3.Name = "_chkVarPeck_3"
		Me._chkVarPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_3.Size = New System.Drawing.Size(140, 16)
		Me._chkVarPeck_3.TabIndex = 155
		Me._chkVarPeck_3.Text = "Coolant"
		Me._chkVarPeck_3.UseVisualStyleBackColor = False
		'
		'fraOperPeckDrill
		'
		Me.fraOperPeckDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperPeckDrill.Controls.Add(Me.chkPeckSubCoord)
		Me.fraOperPeckDrill.Controls.Add(Me._chkPeckDrill_5)
		Me.fraOperPeckDrill.Controls.Add(Me._chkPeckDrill_4)
		Me.fraOperPeckDrill.Controls.Add(Me._chkPeckDrill_1)
		Me.fraOperPeckDrill.Controls.Add(Me._chkPeckDrill_2)
		Me.fraOperPeckDrill.Controls.Add(Me._chkPeckDrill_3)
		Me.fraOperPeckDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperPeckDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperPeckDrill.Location = New System.Drawing.Point(9, 15)
		Me.fraOperPeckDrill.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOperPeckDrill.Name = "fraOperPeckDrill"
		Me.fraOperPeckDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperPeckDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperPeckDrill.Size = New System.Drawing.Size(162, 126)
		Me.fraOperPeckDrill.TabIndex = 433
		Me.fraOperPeckDrill.TabStop = False
		Me.fraOperPeckDrill.Text = "Peck Drilling - G83"
		'
		'chkPeckSubCoord
		'
		Me.chkPeckSubCoord.AutoSize = True
		Me.chkPeckSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPeckSubCoord.Location = New System.Drawing.Point(9, 45)
		Me.chkPeckSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkPeckSubCoord.Name = "chkPeckSubCoord"
		Me.chkPeckSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkPeckSubCoord.TabIndex = 153
		Me.chkPeckSubCoord.Text = "Sub Work Coodinate"
		Me.chkPeckSubCoord.UseVisualStyleBackColor = True
		'
		'_chkPeckDrill_5
		'
		Me._chkPeckDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(Me._chkPeckDrill_5, CType(5, Short))
		Me._chkPeckDrill_5.Location = New System.Drawing.Point(9, 91)
		Me._chkPeckDrill_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPeckDrill_5.Name = "_chkPeckDrill_5"
		Me._chkPeckDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_5.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_5.TabIndex = 152
		Me._chkPeckDrill_5.Text = "Y Tool Change Pos."
		Me._chkPeckDrill_5.UseVisualStyleBackColor = False
		'
		'_chkPeckDrill_4
		'
		Me._chkPeckDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(Me._chkPeckDrill_4, CType(4, Short))
		Me._chkPeckDrill_4.Location = New System.Drawing.Point(9, 76)
		Me._chkPeckDrill_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPeckDrill_4.Name = "_chkPeckDrill_4"
		Me._chkPeckDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_4.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_4.TabIndex = 151
		Me._chkPeckDrill_4.Text = "X Tool Change Pos."
		Me._chkPeckDrill_4.UseVisualStyleBackColor = False
		'
		'_chkPeckDrill_1
		'
		Me._chkPeckDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(Me._chkPeckDrill_1, CType(1, Short))
		Me._chkPeckDrill_1.Location = New System.Drawing.Point(9, 15)
		Me._chkPeckDrill_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPeckDrill_1.Name = "_chkPeckDrill_1"
		Me._chkPeckDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_1.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_1.TabIndex = 148
		Me._chkPeckDrill_1.Text = "Absolute or Incremental"
		Me._chkPeckDrill_1.UseVisualStyleBackColor = False
		'
		'_chkPeckDrill_2
		'
		Me._chkPeckDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(Me._chkPeckDrill_2, CType(2, Short))
		Me._chkPeckDrill_2.Location = New System.Drawing.Point(9, 31)
		Me._chkPeckDrill_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPeckDrill_2.Name = "_chkPeckDrill_2"
		Me._chkPeckDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_2.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_2.TabIndex = 149
		Me._chkPeckDrill_2.Text = "Work Coordinate"
		Me._chkPeckDrill_2.UseVisualStyleBackColor = False
		'
		'_chkPeckDrill_3
		'
		Me._chkPeckDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(Me._chkPeckDrill_3, CType(3, Short))
		Me._chkPeckDrill_3.Location = New System.Drawing.Point(9, 61)
		Me._chkPeckDrill_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPeckDrill_3.Name = "_chkPeckDrill_3"
		Me._chkPeckDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_3.Size = New System.Drawing.Size(140, 16)
		Me._chkPeckDrill_3.TabIndex = 150
		Me._chkPeckDrill_3.Text = "Coolant"
		Me._chkPeckDrill_3.UseVisualStyleBackColor = False
		'
		'fraOperSpeedPeck
		'
		Me.fraOperSpeedPeck.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpeedPeck.Controls.Add(Me.chkHighSpeedPeckSubCoord)
		Me.fraOperSpeedPeck.Controls.Add(Me._chkSpeedPeck_1)
		Me.fraOperSpeedPeck.Controls.Add(Me._chkSpeedPeck_2)
		Me.fraOperSpeedPeck.Controls.Add(Me._chkSpeedPeck_3)
		Me.fraOperSpeedPeck.Controls.Add(Me._chkSpeedPeck_4)
		Me.fraOperSpeedPeck.Controls.Add(Me._chkSpeedPeck_5)
		Me.fraOperSpeedPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpeedPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpeedPeck.Location = New System.Drawing.Point(201, 15)
		Me.fraOperSpeedPeck.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOperSpeedPeck.Name = "fraOperSpeedPeck"
		Me.fraOperSpeedPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpeedPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpeedPeck.Size = New System.Drawing.Size(162, 126)
		Me.fraOperSpeedPeck.TabIndex = 432
		Me.fraOperSpeedPeck.TabStop = False
		Me.fraOperSpeedPeck.Text = "High Spd Peck - G73"
		'
		'chkHighSpeedPeckSubCoord
		'
		Me.chkHighSpeedPeckSubCoord.AutoSize = True
		Me.chkHighSpeedPeckSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkHighSpeedPeckSubCoord.Location = New System.Drawing.Point(9, 46)
		Me.chkHighSpeedPeckSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkHighSpeedPeckSubCoord.Name = "chkHighSpeedPeckSubCoord"
		Me.chkHighSpeedPeckSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkHighSpeedPeckSubCoord.TabIndex = 163
		Me.chkHighSpeedPeckSubCoord.Text = "Sub Work Coodinate"
		Me.chkHighSpeedPeckSubCoord.UseVisualStyleBackColor = True
		'
		'_chkSpeedPeck_1
		'
		Me._chkSpeedPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(Me._chkSpeedPeck_1, CType(1, Short))
		Me._chkSpeedPeck_1.Location = New System.Drawing.Point(9, 15)
		Me._chkSpeedPeck_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpeedPeck_1.Name = "_chkSpeedPeck_1"
		Me._chkSpeedPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_1.Size = New System.Drawing.Size(138, 16)
		Me._chkSpeedPeck_1.TabIndex = 158
		Me._chkSpeedPeck_1.Text = "Absolute or Incremental"
		Me._chkSpeedPeck_1.UseVisualStyleBackColor = False
		'
		'_chkSpeedPeck_2
		'
		Me._chkSpeedPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(Me._chkSpeedPeck_2, CType(2, Short))
		Me._chkSpeedPeck_2.Location = New System.Drawing.Point(9, 31)
		Me._chkSpeedPeck_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpeedPeck_2.Name = "_chkSpeedPeck_2"
		Me._chkSpeedPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_2.Size = New System.Drawing.Size(138, 16)
		Me._chkSpeedPeck_2.TabIndex = 159
		Me._chkSpeedPeck_2.Text = "Work Coordinate"
		Me._chkSpeedPeck_2.UseVisualStyleBackColor = False
		'
		'_chkSpeedPeck_3
		'
		Me._chkSpeedPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(Me._chkSpeedPeck_3, CType(3, Short))
		Me._chkSpeedPeck_3.Location = New System.Drawing.Point(9, 62)
		Me._chkSpeedPeck_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpeedPeck_3.Name = "_chkSpeedPeck_3"
		Me._chkSpeedPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_3.Size = New System.Drawing.Size(138, 16)
		Me._chkSpeedPeck_3.TabIndex = 160
		Me._chkSpeedPeck_3.Text = "Coolant"
		Me._chkSpeedPeck_3.UseVisualStyleBackColor = False
		'
		'_chkSpeedPeck_4
		'
		Me._chkSpeedPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(Me._chkSpeedPeck_4, CType(4, Short))
		Me._chkSpeedPeck_4.Location = New System.Drawing.Point(9, 77)
		Me._chkSpeedPeck_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpeedPeck_4.Name = "_chkSpeedPeck_4"
		Me._chkSpeedPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_4.Size = New System.Drawing.Size(138, 16)
		Me._chkSpeedPeck_4.TabIndex = 161
		Me._chkSpeedPeck_4.Text = "X Tool Change Pos."
		Me._chkSpeedPeck_4.UseVisualStyleBackColor = False
		'
		'_chkSpeedPeck_5
		'
		Me._chkSpeedPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(Me._chkSpeedPeck_5, CType(5, Short))
		Me._chkSpeedPeck_5.Location = New System.Drawing.Point(9, 92)
		Me._chkSpeedPeck_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkSpeedPeck_5.Name = "_chkSpeedPeck_5"
		Me._chkSpeedPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_5.Size = New System.Drawing.Size(138, 16)
		Me._chkSpeedPeck_5.TabIndex = 162
		Me._chkSpeedPeck_5.Text = "Y Tool Change Pos."
		Me._chkSpeedPeck_5.UseVisualStyleBackColor = False
		'
		'_cmdSelect_3
		'
		Me._cmdSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_3, CType(3, Short))
		Me._cmdSelect_3.Location = New System.Drawing.Point(636, 11)
		Me._cmdSelect_3.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdSelect_3.Name = "_cmdSelect_3"
		Me._cmdSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_3.Size = New System.Drawing.Size(68, 19)
		Me._cmdSelect_3.TabIndex = 459
		Me._cmdSelect_3.TabStop = False
		Me._cmdSelect_3.Text = "Select All"
		Me._cmdSelect_3.UseVisualStyleBackColor = False
		'
		'_cmdUnSelect_3
		'
		Me._cmdUnSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_3, CType(3, Short))
		Me._cmdUnSelect_3.Location = New System.Drawing.Point(708, 11)
		Me._cmdUnSelect_3.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdUnSelect_3.Name = "_cmdUnSelect_3"
		Me._cmdUnSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_3.Size = New System.Drawing.Size(68, 19)
		Me._cmdUnSelect_3.TabIndex = 462
		Me._cmdUnSelect_3.TabStop = False
		Me._cmdUnSelect_3.Text = "UnSelect"
		Me._cmdUnSelect_3.UseVisualStyleBackColor = False
		'
		'_SSTab1_TabPage6
		'
		Me._SSTab1_TabPage6.Controls.Add(Me.lblBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.fraboring)
		Me._SSTab1_TabPage6.Controls.Add(Me.fraReaming)
		Me._SSTab1_TabPage6.Controls.Add(Me.txtBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(Me._cmdSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(Me._cmdUnSelect_4)
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Bore, Ream"
		'
		'lblBoreCode
		'
		Me.lblBoreCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblBoreCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoreCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBoreCode.Location = New System.Drawing.Point(7, 343)
		Me.lblBoreCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblBoreCode.Name = "lblBoreCode"
		Me.lblBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBoreCode.Size = New System.Drawing.Size(127, 15)
		Me.lblBoreCode.TabIndex = 422
		Me.lblBoreCode.Text = "Bore, Ream Code:"
		'
		'fraboring
		'
		Me.fraboring.BackColor = System.Drawing.SystemColors.Control
		Me.fraboring.Controls.Add(Me._fraOperBackBore_1)
		Me.fraboring.Controls.Add(Me._fraOperBoreDwell_1)
		Me.fraboring.Controls.Add(Me._fraOperFineBore_1)
		Me.fraboring.Controls.Add(Me._fraOperBoring_1)
		Me.fraboring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraboring.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraboring.Location = New System.Drawing.Point(9, 35)
		Me.fraboring.Margin = New System.Windows.Forms.Padding(2)
		Me.fraboring.Name = "fraboring"
		Me.fraboring.Padding = New System.Windows.Forms.Padding(0)
		Me.fraboring.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraboring.Size = New System.Drawing.Size(362, 297)
		Me.fraboring.TabIndex = 413
		Me.fraboring.TabStop = False
		Me.fraboring.Text = "Boring"
		'
		'_fraOperBackBore_1
		'
		Me._fraOperBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreSubCoord)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreYToolPos)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreXToolPos)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreShift)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreCoolant)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreWorkCoord)
		Me._fraOperBackBore_1.Controls.Add(Me.chkBackBoreAbsInc)
		Me._fraOperBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBackBore.SetIndex(Me._fraOperBackBore_1, CType(1, Short))
		Me._fraOperBackBore_1.Location = New System.Drawing.Point(9, 15)
		Me._fraOperBackBore_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperBackBore_1.Name = "_fraOperBackBore_1"
		Me._fraOperBackBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBackBore_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperBackBore_1.TabIndex = 417
		Me._fraOperBackBore_1.TabStop = False
		Me._fraOperBackBore_1.Text = "Back Boring - G87"
		'
		'chkBackBoreSubCoord
		'
		Me.chkBackBoreSubCoord.AutoSize = True
		Me.chkBackBoreSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkBackBoreSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreSubCoord.Name = "chkBackBoreSubCoord"
		Me.chkBackBoreSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkBackBoreSubCoord.TabIndex = 169
		Me.chkBackBoreSubCoord.Text = "Sub Work Coodinate"
		Me.chkBackBoreSubCoord.UseVisualStyleBackColor = True
		'
		'chkBackBoreYToolPos
		'
		Me.chkBackBoreYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreYToolPos, CType(6, Short))
		Me.chkBackBoreYToolPos.Location = New System.Drawing.Point(9, 103)
		Me.chkBackBoreYToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreYToolPos.Name = "chkBackBoreYToolPos"
		Me.chkBackBoreYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreYToolPos.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreYToolPos.TabIndex = 168
		Me.chkBackBoreYToolPos.Text = "Y Tool Change Pos."
		Me.chkBackBoreYToolPos.UseVisualStyleBackColor = False
		'
		'chkBackBoreXToolPos
		'
		Me.chkBackBoreXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreXToolPos, CType(5, Short))
		Me.chkBackBoreXToolPos.Location = New System.Drawing.Point(9, 89)
		Me.chkBackBoreXToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreXToolPos.Name = "chkBackBoreXToolPos"
		Me.chkBackBoreXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreXToolPos.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreXToolPos.TabIndex = 167
		Me.chkBackBoreXToolPos.Text = "X Tool Change Pos."
		Me.chkBackBoreXToolPos.UseVisualStyleBackColor = False
		'
		'chkBackBoreShift
		'
		Me.chkBackBoreShift.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreShift.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreShift.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreShift, CType(4, Short))
		Me.chkBackBoreShift.Location = New System.Drawing.Point(9, 74)
		Me.chkBackBoreShift.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreShift.Name = "chkBackBoreShift"
		Me.chkBackBoreShift.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreShift.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreShift.TabIndex = 166
		Me.chkBackBoreShift.Text = "Shift Amount"
		Me.chkBackBoreShift.UseVisualStyleBackColor = False
		'
		'chkBackBoreCoolant
		'
		Me.chkBackBoreCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreCoolant, CType(3, Short))
		Me.chkBackBoreCoolant.Location = New System.Drawing.Point(9, 60)
		Me.chkBackBoreCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreCoolant.Name = "chkBackBoreCoolant"
		Me.chkBackBoreCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreCoolant.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreCoolant.TabIndex = 165
		Me.chkBackBoreCoolant.Text = "Coolant"
		Me.chkBackBoreCoolant.UseVisualStyleBackColor = False
		'
		'chkBackBoreWorkCoord
		'
		Me.chkBackBoreWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreWorkCoord, CType(2, Short))
		Me.chkBackBoreWorkCoord.Location = New System.Drawing.Point(9, 30)
		Me.chkBackBoreWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreWorkCoord.Name = "chkBackBoreWorkCoord"
		Me.chkBackBoreWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreWorkCoord.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreWorkCoord.TabIndex = 164
		Me.chkBackBoreWorkCoord.Text = "Work Coordinate"
		Me.chkBackBoreWorkCoord.UseVisualStyleBackColor = False
		'
		'chkBackBoreAbsInc
		'
		Me.chkBackBoreAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkBackBoreAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBackBoreAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBackBoreAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(Me.chkBackBoreAbsInc, CType(1, Short))
		Me.chkBackBoreAbsInc.Location = New System.Drawing.Point(9, 15)
		Me.chkBackBoreAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBackBoreAbsInc.Name = "chkBackBoreAbsInc"
		Me.chkBackBoreAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBackBoreAbsInc.Size = New System.Drawing.Size(138, 16)
		Me.chkBackBoreAbsInc.TabIndex = 163
		Me.chkBackBoreAbsInc.Text = "Absolute  or Incremantal"
		Me.chkBackBoreAbsInc.UseVisualStyleBackColor = False
		'
		'_fraOperBoreDwell_1
		'
		Me._fraOperBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellSubCoord)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellYToolPos)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellXToolPos)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellDwell)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellCoolant)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellWorkCoord)
		Me._fraOperBoreDwell_1.Controls.Add(Me.chkBoreDwellAbsInc)
		Me._fraOperBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoreDwell.SetIndex(Me._fraOperBoreDwell_1, CType(1, Short))
		Me._fraOperBoreDwell_1.Location = New System.Drawing.Point(184, 15)
		Me._fraOperBoreDwell_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperBoreDwell_1.Name = "_fraOperBoreDwell_1"
		Me._fraOperBoreDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoreDwell_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperBoreDwell_1.TabIndex = 416
		Me._fraOperBoreDwell_1.TabStop = False
		Me._fraOperBoreDwell_1.Text = "Bore/W Dwell - G88"
		'
		'chkBoreDwellSubCoord
		'
		Me.chkBoreDwellSubCoord.AutoSize = True
		Me.chkBoreDwellSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkBoreDwellSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellSubCoord.Name = "chkBoreDwellSubCoord"
		Me.chkBoreDwellSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkBoreDwellSubCoord.TabIndex = 181
		Me.chkBoreDwellSubCoord.Text = "Sub Work Coodinate"
		Me.chkBoreDwellSubCoord.UseVisualStyleBackColor = True
		'
		'chkBoreDwellYToolPos
		'
		Me.chkBoreDwellYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellYToolPos, CType(6, Short))
		Me.chkBoreDwellYToolPos.Location = New System.Drawing.Point(9, 104)
		Me.chkBoreDwellYToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellYToolPos.Name = "chkBoreDwellYToolPos"
		Me.chkBoreDwellYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellYToolPos.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellYToolPos.TabIndex = 180
		Me.chkBoreDwellYToolPos.Text = "Y Tool Change Pos."
		Me.chkBoreDwellYToolPos.UseVisualStyleBackColor = False
		'
		'chkBoreDwellXToolPos
		'
		Me.chkBoreDwellXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellXToolPos, CType(5, Short))
		Me.chkBoreDwellXToolPos.Location = New System.Drawing.Point(9, 89)
		Me.chkBoreDwellXToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellXToolPos.Name = "chkBoreDwellXToolPos"
		Me.chkBoreDwellXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellXToolPos.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellXToolPos.TabIndex = 179
		Me.chkBoreDwellXToolPos.Text = "X Tool Change Pos."
		Me.chkBoreDwellXToolPos.UseVisualStyleBackColor = False
		'
		'chkBoreDwellDwell
		'
		Me.chkBoreDwellDwell.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellDwell.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellDwell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellDwell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellDwell, CType(4, Short))
		Me.chkBoreDwellDwell.Location = New System.Drawing.Point(9, 75)
		Me.chkBoreDwellDwell.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellDwell.Name = "chkBoreDwellDwell"
		Me.chkBoreDwellDwell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellDwell.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellDwell.TabIndex = 178
		Me.chkBoreDwellDwell.Text = "Dwell"
		Me.chkBoreDwellDwell.UseVisualStyleBackColor = False
		'
		'chkBoreDwellCoolant
		'
		Me.chkBoreDwellCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellCoolant, CType(3, Short))
		Me.chkBoreDwellCoolant.Location = New System.Drawing.Point(9, 60)
		Me.chkBoreDwellCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellCoolant.Name = "chkBoreDwellCoolant"
		Me.chkBoreDwellCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellCoolant.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellCoolant.TabIndex = 177
		Me.chkBoreDwellCoolant.Text = "Coolant"
		Me.chkBoreDwellCoolant.UseVisualStyleBackColor = False
		'
		'chkBoreDwellWorkCoord
		'
		Me.chkBoreDwellWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellWorkCoord, CType(2, Short))
		Me.chkBoreDwellWorkCoord.Location = New System.Drawing.Point(9, 30)
		Me.chkBoreDwellWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellWorkCoord.Name = "chkBoreDwellWorkCoord"
		Me.chkBoreDwellWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellWorkCoord.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellWorkCoord.TabIndex = 176
		Me.chkBoreDwellWorkCoord.Text = "WorkCoordinate"
		Me.chkBoreDwellWorkCoord.UseVisualStyleBackColor = False
		'
		'chkBoreDwellAbsInc
		'
		Me.chkBoreDwellAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreDwellAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreDwellAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreDwellAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(Me.chkBoreDwellAbsInc, CType(1, Short))
		Me.chkBoreDwellAbsInc.Location = New System.Drawing.Point(9, 15)
		Me.chkBoreDwellAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreDwellAbsInc.Name = "chkBoreDwellAbsInc"
		Me.chkBoreDwellAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreDwellAbsInc.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreDwellAbsInc.TabIndex = 175
		Me.chkBoreDwellAbsInc.Text = "Absolute or Incremental"
		Me.chkBoreDwellAbsInc.UseVisualStyleBackColor = False
		'
		'_fraOperFineBore_1
		'
		Me._fraOperFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreSubCoord)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreYToolPos)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreXToolPos)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreShift)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreCoolant)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreWorkCoord)
		Me._fraOperFineBore_1.Controls.Add(Me.chkFineBoreAbsInc)
		Me._fraOperFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperFineBore.SetIndex(Me._fraOperFineBore_1, CType(1, Short))
		Me._fraOperFineBore_1.Location = New System.Drawing.Point(9, 158)
		Me._fraOperFineBore_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperFineBore_1.Name = "_fraOperFineBore_1"
		Me._fraOperFineBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperFineBore_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperFineBore_1.TabIndex = 415
		Me._fraOperFineBore_1.TabStop = False
		Me._fraOperFineBore_1.Text = "Fine Boring - G76"
		'
		'chkFineBoreSubCoord
		'
		Me.chkFineBoreSubCoord.AutoSize = True
		Me.chkFineBoreSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkFineBoreSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreSubCoord.Name = "chkFineBoreSubCoord"
		Me.chkFineBoreSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkFineBoreSubCoord.TabIndex = 175
		Me.chkFineBoreSubCoord.Text = "Sub Work Coodinate"
		Me.chkFineBoreSubCoord.UseVisualStyleBackColor = True
		'
		'chkFineBoreYToolPos
		'
		Me.chkFineBoreYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreYToolPos, CType(6, Short))
		Me.chkFineBoreYToolPos.Location = New System.Drawing.Point(9, 104)
		Me.chkFineBoreYToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreYToolPos.Name = "chkFineBoreYToolPos"
		Me.chkFineBoreYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreYToolPos.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreYToolPos.TabIndex = 174
		Me.chkFineBoreYToolPos.Text = "Y Tool Change Pos."
		Me.chkFineBoreYToolPos.UseVisualStyleBackColor = False
		'
		'chkFineBoreXToolPos
		'
		Me.chkFineBoreXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreXToolPos, CType(5, Short))
		Me.chkFineBoreXToolPos.Location = New System.Drawing.Point(9, 89)
		Me.chkFineBoreXToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreXToolPos.Name = "chkFineBoreXToolPos"
		Me.chkFineBoreXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreXToolPos.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreXToolPos.TabIndex = 173
		Me.chkFineBoreXToolPos.Text = "X Tool Change Pos."
		Me.chkFineBoreXToolPos.UseVisualStyleBackColor = False
		'
		'chkFineBoreShift
		'
		Me.chkFineBoreShift.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreShift.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreShift.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreShift, CType(4, Short))
		Me.chkFineBoreShift.Location = New System.Drawing.Point(9, 75)
		Me.chkFineBoreShift.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreShift.Name = "chkFineBoreShift"
		Me.chkFineBoreShift.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreShift.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreShift.TabIndex = 172
		Me.chkFineBoreShift.Text = "Shift Amount"
		Me.chkFineBoreShift.UseVisualStyleBackColor = False
		'
		'chkFineBoreCoolant
		'
		Me.chkFineBoreCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreCoolant, CType(3, Short))
		Me.chkFineBoreCoolant.Location = New System.Drawing.Point(9, 60)
		Me.chkFineBoreCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreCoolant.Name = "chkFineBoreCoolant"
		Me.chkFineBoreCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreCoolant.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreCoolant.TabIndex = 171
		Me.chkFineBoreCoolant.Text = "Coolant"
		Me.chkFineBoreCoolant.UseVisualStyleBackColor = False
		'
		'chkFineBoreWorkCoord
		'
		Me.chkFineBoreWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreWorkCoord, CType(2, Short))
		Me.chkFineBoreWorkCoord.Location = New System.Drawing.Point(9, 30)
		Me.chkFineBoreWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreWorkCoord.Name = "chkFineBoreWorkCoord"
		Me.chkFineBoreWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreWorkCoord.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreWorkCoord.TabIndex = 170
		Me.chkFineBoreWorkCoord.Text = "Work Coordinate"
		Me.chkFineBoreWorkCoord.UseVisualStyleBackColor = False
		'
		'chkFineBoreAbsInc
		'
		Me.chkFineBoreAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkFineBoreAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFineBoreAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFineBoreAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(Me.chkFineBoreAbsInc, CType(1, Short))
		Me.chkFineBoreAbsInc.Location = New System.Drawing.Point(9, 15)
		Me.chkFineBoreAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkFineBoreAbsInc.Name = "chkFineBoreAbsInc"
		Me.chkFineBoreAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFineBoreAbsInc.Size = New System.Drawing.Size(138, 16)
		Me.chkFineBoreAbsInc.TabIndex = 169
		Me.chkFineBoreAbsInc.Text = "Absolute or Incremental"
		Me.chkFineBoreAbsInc.UseVisualStyleBackColor = False
		'
		'_fraOperBoring_1
		'
		Me._fraOperBoring_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreSubCoord)
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreYToolPos)
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreXToolPos)
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreCoolant)
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreWorkCoord)
		Me._fraOperBoring_1.Controls.Add(Me.chkBoreAbsInc)
		Me._fraOperBoring_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoring_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoring.SetIndex(Me._fraOperBoring_1, CType(1, Short))
		Me._fraOperBoring_1.Location = New System.Drawing.Point(184, 158)
		Me._fraOperBoring_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperBoring_1.Name = "_fraOperBoring_1"
		Me._fraOperBoring_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoring_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoring_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperBoring_1.TabIndex = 414
		Me._fraOperBoring_1.TabStop = False
		Me._fraOperBoring_1.Text = "Boring - G86"
		'
		'chkBoreSubCoord
		'
		Me.chkBoreSubCoord.AutoSize = True
		Me.chkBoreSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkBoreSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreSubCoord.Name = "chkBoreSubCoord"
		Me.chkBoreSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkBoreSubCoord.TabIndex = 186
		Me.chkBoreSubCoord.Text = "Sub Work Coodinate"
		Me.chkBoreSubCoord.UseVisualStyleBackColor = True
		'
		'chkBoreYToolPos
		'
		Me.chkBoreYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me.chkBoreYToolPos, CType(5, Short))
		Me.chkBoreYToolPos.Location = New System.Drawing.Point(9, 89)
		Me.chkBoreYToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreYToolPos.Name = "chkBoreYToolPos"
		Me.chkBoreYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreYToolPos.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreYToolPos.TabIndex = 185
		Me.chkBoreYToolPos.Text = "Y Tool Change Pos."
		Me.chkBoreYToolPos.UseVisualStyleBackColor = False
		'
		'chkBoreXToolPos
		'
		Me.chkBoreXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me.chkBoreXToolPos, CType(4, Short))
		Me.chkBoreXToolPos.Location = New System.Drawing.Point(9, 74)
		Me.chkBoreXToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreXToolPos.Name = "chkBoreXToolPos"
		Me.chkBoreXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreXToolPos.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreXToolPos.TabIndex = 184
		Me.chkBoreXToolPos.Text = "X Tool Change Pos."
		Me.chkBoreXToolPos.UseVisualStyleBackColor = False
		'
		'chkBoreCoolant
		'
		Me.chkBoreCoolant.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreCoolant.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreCoolant.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me.chkBoreCoolant, CType(3, Short))
		Me.chkBoreCoolant.Location = New System.Drawing.Point(9, 60)
		Me.chkBoreCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreCoolant.Name = "chkBoreCoolant"
		Me.chkBoreCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreCoolant.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreCoolant.TabIndex = 183
		Me.chkBoreCoolant.Text = "Coolant"
		Me.chkBoreCoolant.UseVisualStyleBackColor = False
		'
		'chkBoreWorkCoord
		'
		Me.chkBoreWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me.chkBoreWorkCoord, CType(2, Short))
		Me.chkBoreWorkCoord.Location = New System.Drawing.Point(9, 30)
		Me.chkBoreWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreWorkCoord.Name = "chkBoreWorkCoord"
		Me.chkBoreWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreWorkCoord.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreWorkCoord.TabIndex = 182
		Me.chkBoreWorkCoord.Text = "Work Coordinate"
		Me.chkBoreWorkCoord.UseVisualStyleBackColor = False
		'
		'chkBoreAbsInc
		'
		Me.chkBoreAbsInc.BackColor = System.Drawing.SystemColors.Control
		Me.chkBoreAbsInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkBoreAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkBoreAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(Me.chkBoreAbsInc, CType(1, Short))
		Me.chkBoreAbsInc.Location = New System.Drawing.Point(9, 15)
		Me.chkBoreAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkBoreAbsInc.Name = "chkBoreAbsInc"
		Me.chkBoreAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkBoreAbsInc.Size = New System.Drawing.Size(137, 16)
		Me.chkBoreAbsInc.TabIndex = 181
		Me.chkBoreAbsInc.Text = "Absolute or Incremental"
		Me.chkBoreAbsInc.UseVisualStyleBackColor = False
		'
		'fraReaming
		'
		Me.fraReaming.BackColor = System.Drawing.SystemColors.Control
		Me.fraReaming.Controls.Add(Me._fraOperReam_1)
		Me.fraReaming.Controls.Add(Me._fraOperReamDwell_1)
		Me.fraReaming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraReaming.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraReaming.Location = New System.Drawing.Point(388, 35)
		Me.fraReaming.Margin = New System.Windows.Forms.Padding(2)
		Me.fraReaming.Name = "fraReaming"
		Me.fraReaming.Padding = New System.Windows.Forms.Padding(0)
		Me.fraReaming.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraReaming.Size = New System.Drawing.Size(362, 297)
		Me.fraReaming.TabIndex = 418
		Me.fraReaming.TabStop = False
		Me.fraReaming.Text = "Reaming"
		'
		'_fraOperReam_1
		'
		Me._fraOperReam_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperReam_1.Controls.Add(Me.chkReamSubCoord)
		Me._fraOperReam_1.Controls.Add(Me.chkReamYToolPos)
		Me._fraOperReam_1.Controls.Add(Me.chkReamXToolPos)
		Me._fraOperReam_1.Controls.Add(Me.chkReamCoolant)
		Me._fraOperReam_1.Controls.Add(Me.chkReamWorkCoord)
		Me._fraOperReam_1.Controls.Add(Me.chkReamAbsInc)
		Me._fraOperReam_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperReam_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperReam.SetIndex(Me._fraOperReam_1, CType(1, Short))
		Me._fraOperReam_1.Location = New System.Drawing.Point(185, 15)
		Me._fraOperReam_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraOperReam_1.Name = "_fraOperReam_1"
		Me._fraOperReam_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperReam_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperReam_1.Size = New System.Drawing.Size(162, 126)
		Me._fraOperReam_1.TabIndex = 420
		Me._fraOperReam_1.TabStop = False
		Me._fraOperReam_1.Text = "Reaming - G85"
		'
		'chkReamSubCoord
		'
		Me.chkReamSubCoord.AutoSize = True
		Me.chkReamSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkReamSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkReamSubCoord.Name = "chkReamSubCoord"
		Me.chkReamSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkReamSubCoord.TabIndex = 197
		Me.chkReamSubCoord.Text = "Sub Work Coodinate"
		Me.chkReamSubCoord.UseVisualStyleBackColor = True
		'
		'chkReamYToolPos
		'
		Me.chkReamYToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamYToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me.chkReamYToolPos, CType(5, Short))
		Me.chkReamYToolPos.Location = New System.Drawing.Point(9, 89)
		Me.chkReamYToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkReamYToolPos.Name = "chkReamYToolPos"
		Me.chkReamYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamYToolPos.Size = New System.Drawing.Size(140, 16)
		Me.chkReamYToolPos.TabIndex = 196
		Me.chkReamYToolPos.Text = "Y Tool Change Pos."
		Me.chkReamYToolPos.UseVisualStyleBackColor = False
		'
		'chkReamXToolPos
		'
		Me.chkReamXToolPos.BackColor = System.Drawing.SystemColors.Control
		Me.chkReamXToolPos.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkReamXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkReamXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkReam.SetIndex(Me.chkReamXToolPos, CType(4, Short))
		Me.chkReamXToolPos.Location = New System.Drawing.Point(9, 74)
		Me.chkReamXToolPos.Margin = New System.Windows.Forms.Padding(2)
		Me.chkReamXToolPos.Name = "chkReamXToolPos"
		Me.chkReamXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkReamXToolPos.Size = New System.Drawing.Size(140, 16)
	End Sub
#End Region
End Class
