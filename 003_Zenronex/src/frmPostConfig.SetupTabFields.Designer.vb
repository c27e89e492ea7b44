Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.chkReamXToolPos.TabIndex = 195
        Me.chkReamXToolPos.Text = "X Tool Change Pos."
        Me.chkReamXToolPos.UseVisualStyleBackColor = False
        Me.chkReamCoolant.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamCoolant.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamCoolant.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me.chkReamCoolant, CType(3, Short))
        Me.chkReamCoolant.Location = New System.Drawing.Point(9, 60)
        Me.chkReamCoolant.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamCoolant.Name = "chkReamCoolant"
        Me.chkReamCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamCoolant.Size = New System.Drawing.Size(140, 16)
        Me.chkReamCoolant.TabIndex = 194
        Me.chkReamCoolant.Text = "Coolant"
        Me.chkReamCoolant.UseVisualStyleBackColor = False
        Me.chkReamWorkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me.chkReamWorkCoord, CType(2, Short))
        Me.chkReamWorkCoord.Location = New System.Drawing.Point(9, 30)
        Me.chkReamWorkCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamWorkCoord.Name = "chkReamWorkCoord"
        Me.chkReamWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamWorkCoord.Size = New System.Drawing.Size(140, 16)
        Me.chkReamWorkCoord.TabIndex = 193
        Me.chkReamWorkCoord.Text = "Work Coordinate"
        Me.chkReamWorkCoord.UseVisualStyleBackColor = False
        Me.chkReamAbsInc.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamAbsInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReam.SetIndex(Me.chkReamAbsInc, CType(1, Short))
        Me.chkReamAbsInc.Location = New System.Drawing.Point(9, 15)
        Me.chkReamAbsInc.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamAbsInc.Name = "chkReamAbsInc"
        Me.chkReamAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamAbsInc.Size = New System.Drawing.Size(140, 16)
        Me.chkReamAbsInc.TabIndex = 192
        Me.chkReamAbsInc.Text = "Absolute or Incremental"
        Me.chkReamAbsInc.UseVisualStyleBackColor = False
        Me._fraOperReamDwell_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellSubCoord)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellYToolPos)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellXToolPos)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellDwell)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellCoolant)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellWorkCoord)
        Me._fraOperReamDwell_1.Controls.Add(Me.chkReamDwellAbsInc)
        Me._fraOperReamDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraOperReamDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOperReamDwell.SetIndex(Me._fraOperReamDwell_1, CType(1, Short))
        Me._fraOperReamDwell_1.Location = New System.Drawing.Point(9, 15)
        Me._fraOperReamDwell_1.Margin = New System.Windows.Forms.Padding(2)
        Me._fraOperReamDwell_1.Name = "_fraOperReamDwell_1"
        Me._fraOperReamDwell_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraOperReamDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraOperReamDwell_1.Size = New System.Drawing.Size(162, 126)
        Me._fraOperReamDwell_1.TabIndex = 419
        Me._fraOperReamDwell_1.TabStop = False
        Me._fraOperReamDwell_1.Text = "Ream/W Dwell - G89"
        Me.chkReamDwellSubCoord.AutoSize = True
        Me.chkReamDwellSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellSubCoord.Location = New System.Drawing.Point(9, 44)
        Me.chkReamDwellSubCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellSubCoord.Name = "chkReamDwellSubCoord"
        Me.chkReamDwellSubCoord.Size = New System.Drawing.Size(125, 17)
        Me.chkReamDwellSubCoord.TabIndex = 192
        Me.chkReamDwellSubCoord.Text = "Sub Work Coodinate"
        Me.chkReamDwellSubCoord.UseVisualStyleBackColor = True
        Me.chkReamDwellYToolPos.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellYToolPos.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellYToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellYToolPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellYToolPos, CType(6, Short))
        Me.chkReamDwellYToolPos.Location = New System.Drawing.Point(9, 103)
        Me.chkReamDwellYToolPos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellYToolPos.Name = "chkReamDwellYToolPos"
        Me.chkReamDwellYToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellYToolPos.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellYToolPos.TabIndex = 191
        Me.chkReamDwellYToolPos.Text = "Y Tool Change Pos."
        Me.chkReamDwellYToolPos.UseVisualStyleBackColor = False
        Me.chkReamDwellXToolPos.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellXToolPos.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellXToolPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellXToolPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellXToolPos, CType(5, Short))
        Me.chkReamDwellXToolPos.Location = New System.Drawing.Point(9, 89)
        Me.chkReamDwellXToolPos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellXToolPos.Name = "chkReamDwellXToolPos"
        Me.chkReamDwellXToolPos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellXToolPos.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellXToolPos.TabIndex = 190
        Me.chkReamDwellXToolPos.Text = "X Tool Change Pos."
        Me.chkReamDwellXToolPos.UseVisualStyleBackColor = False
        Me.chkReamDwellDwell.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellDwell.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellDwell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellDwell.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellDwell, CType(4, Short))
        Me.chkReamDwellDwell.Location = New System.Drawing.Point(9, 74)
        Me.chkReamDwellDwell.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellDwell.Name = "chkReamDwellDwell"
        Me.chkReamDwellDwell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellDwell.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellDwell.TabIndex = 189
        Me.chkReamDwellDwell.Text = "Dwell"
        Me.chkReamDwellDwell.UseVisualStyleBackColor = False
        Me.chkReamDwellCoolant.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellCoolant.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellCoolant.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellCoolant, CType(3, Short))
        Me.chkReamDwellCoolant.Location = New System.Drawing.Point(9, 60)
        Me.chkReamDwellCoolant.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellCoolant.Name = "chkReamDwellCoolant"
        Me.chkReamDwellCoolant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellCoolant.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellCoolant.TabIndex = 188
        Me.chkReamDwellCoolant.Text = "Coolant"
        Me.chkReamDwellCoolant.UseVisualStyleBackColor = False
        Me.chkReamDwellWorkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellWorkCoord, CType(2, Short))
        Me.chkReamDwellWorkCoord.Location = New System.Drawing.Point(9, 30)
        Me.chkReamDwellWorkCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellWorkCoord.Name = "chkReamDwellWorkCoord"
        Me.chkReamDwellWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellWorkCoord.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellWorkCoord.TabIndex = 187
        Me.chkReamDwellWorkCoord.Text = "Work Coordinate"
        Me.chkReamDwellWorkCoord.UseVisualStyleBackColor = False
        Me.chkReamDwellAbsInc.BackColor = System.Drawing.SystemColors.Control
        Me.chkReamDwellAbsInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReamDwellAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReamDwellAbsInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkReamDwell.SetIndex(Me.chkReamDwellAbsInc, CType(1, Short))
        Me.chkReamDwellAbsInc.Location = New System.Drawing.Point(9, 15)
        Me.chkReamDwellAbsInc.Margin = New System.Windows.Forms.Padding(2)
        Me.chkReamDwellAbsInc.Name = "chkReamDwellAbsInc"
        Me.chkReamDwellAbsInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkReamDwellAbsInc.Size = New System.Drawing.Size(138, 16)
        Me.chkReamDwellAbsInc.TabIndex = 186
        Me.chkReamDwellAbsInc.Text = "Absolute or Incremental"
        Me.chkReamDwellAbsInc.UseVisualStyleBackColor = False
        Me.txtBoreCode.AcceptsReturn = True
        Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBoreCode.Location = New System.Drawing.Point(7, 361)
        Me.txtBoreCode.Margin = New System.Windows.Forms.Padding(2)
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
        Me.cmdSelect.SetIndex(Me._cmdSelect_4, CType(4, Short))
        Me._cmdSelect_4.Location = New System.Drawing.Point(610, 11)
        Me._cmdSelect_4.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSelect_4.Name = "_cmdSelect_4"
        Me._cmdSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSelect_4.Size = New System.Drawing.Size(68, 19)
        Me._cmdSelect_4.TabIndex = 460
        Me._cmdSelect_4.TabStop = False
        Me._cmdSelect_4.Text = "Select All"
        Me._cmdSelect_4.UseVisualStyleBackColor = False
        Me._cmdUnSelect_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdUnSelect_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdUnSelect_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdUnSelect_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_4, CType(4, Short))
        Me._cmdUnSelect_4.Location = New System.Drawing.Point(682, 11)
        Me._cmdUnSelect_4.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdUnSelect_4.Name = "_cmdUnSelect_4"
        Me._cmdUnSelect_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdUnSelect_4.Size = New System.Drawing.Size(68, 19)
        Me._cmdUnSelect_4.TabIndex = 463
        Me._cmdUnSelect_4.TabStop = False
        Me._cmdUnSelect_4.Text = "UnSelect"
        Me._cmdUnSelect_4.UseVisualStyleBackColor = False
        Me._SSTab1_TabPage7.Controls.Add(Me.fraMaxArcDeviation)
        Me._SSTab1_TabPage7.Controls.Add(Me.fraHeadLength)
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
        Me._SSTab1_TabPage7.Controls.Add(Me.lblSetupCode)
        Me._SSTab1_TabPage7.Controls.Add(Me.lblSectionName)
        Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage7.Margin = New System.Windows.Forms.Padding(2)
        Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
        Me._SSTab1_TabPage7.Size = New System.Drawing.Size(1642, 874)
        Me._SSTab1_TabPage7.TabIndex = 7
        Me._SSTab1_TabPage7.Text = "Setup"
        Me.fraMaxArcDeviation.Controls.Add(Me.txtMaxArcDeviation)
        Me.fraMaxArcDeviation.Controls.Add(Me.lblMaxArcDeviation)
        Me.fraMaxArcDeviation.Controls.Add(Me.chkMaxArcDeviation)
        Me.fraMaxArcDeviation.Enabled = False
        Me.fraMaxArcDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMaxArcDeviation.Location = New System.Drawing.Point(940, 9)
        Me.fraMaxArcDeviation.Margin = New System.Windows.Forms.Padding(2)
        Me.fraMaxArcDeviation.Name = "fraMaxArcDeviation"
        Me.fraMaxArcDeviation.Padding = New System.Windows.Forms.Padding(2)
        Me.fraMaxArcDeviation.Size = New System.Drawing.Size(221, 57)
        Me.fraMaxArcDeviation.TabIndex = 512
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
        Me.fraHeadLength.Location = New System.Drawing.Point(707, 9)
        Me.fraHeadLength.Margin = New System.Windows.Forms.Padding(2)
        Me.fraHeadLength.Name = "fraHeadLength"
        Me.fraHeadLength.Padding = New System.Windows.Forms.Padding(2)
        Me.fraHeadLength.Size = New System.Drawing.Size(221, 57)
        Me.fraHeadLength.TabIndex = 511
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
        Me._fraSetup_12.Controls.Add(Me.txtRevision)
        Me._fraSetup_12.Controls.Add(Me.chkRevision)
        Me._fraSetup_12.Controls.Add(Me._lblSetup_12)
        Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_12, CType(12, Short))
        Me._fraSetup_12.Location = New System.Drawing.Point(707, 135)
        Me._fraSetup_12.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_12.Name = "_fraSetup_12"
        Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_12.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_12.TabIndex = 510
        Me._fraSetup_12.TabStop = False
        Me._fraSetup_12.Text = "Revision"
        Me.txtRevision.AcceptsReturn = True
        Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
        Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRevision.Enabled = False
        Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRevision.Location = New System.Drawing.Point(149, 28)
        Me.txtRevision.Margin = New System.Windows.Forms.Padding(2)
        Me.txtRevision.MaxLength = 0
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRevision.Size = New System.Drawing.Size(65, 20)
        Me.txtRevision.TabIndex = 513
        Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
        Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRevision.Location = New System.Drawing.Point(9, 15)
        Me.chkRevision.Margin = New System.Windows.Forms.Padding(2)
        Me.chkRevision.Name = "chkRevision"
        Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRevision.Size = New System.Drawing.Size(109, 15)
        Me.chkRevision.TabIndex = 512
        Me.chkRevision.Text = "Prompt For"
        Me.chkRevision.UseVisualStyleBackColor = False
        Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_12, CType(12, Short))
        Me._lblSetup_12.Location = New System.Drawing.Point(9, 32)
        Me._lblSetup_12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_12.Name = "_lblSetup_12"
        Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_12.Size = New System.Drawing.Size(126, 15)
        Me._lblSetup_12.TabIndex = 511
        Me._lblSetup_12.Text = "Default Revision"
        Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_11.Controls.Add(Me.chkDate)
        Me._fraSetup_11.Controls.Add(Me.txtDate)
        Me._fraSetup_11.Controls.Add(Me._lblSetup_11)
        Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_11, CType(11, Short))
        Me._fraSetup_11.Location = New System.Drawing.Point(940, 71)
        Me._fraSetup_11.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_11.Name = "_fraSetup_11"
        Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_11.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_11.TabIndex = 476
        Me._fraSetup_11.TabStop = False
        Me._fraSetup_11.Text = "Date"
        Me.chkDate.BackColor = System.Drawing.SystemColors.Control
        Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDate.Location = New System.Drawing.Point(9, 15)
        Me.chkDate.Margin = New System.Windows.Forms.Padding(2)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDate.Size = New System.Drawing.Size(109, 15)
        Me.chkDate.TabIndex = 217
        Me.chkDate.Text = "Prompt For"
        Me.chkDate.UseVisualStyleBackColor = False
        Me.txtDate.AcceptsReturn = True
        Me.txtDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDate.Location = New System.Drawing.Point(140, 28)
        Me.txtDate.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDate.MaxLength = 0
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDate.Size = New System.Drawing.Size(74, 20)
        Me.txtDate.TabIndex = 218
        Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_11, CType(11, Short))
        Me._lblSetup_11.Location = New System.Drawing.Point(9, 32)
        Me._lblSetup_11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_11.Name = "_lblSetup_11"
        Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_11.Size = New System.Drawing.Size(122, 15)
        Me._lblSetup_11.TabIndex = 482
        Me._lblSetup_11.Text = "Default Date"
        Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_10.Controls.Add(Me.chkOperationNumber)
        Me._fraSetup_10.Controls.Add(Me.txtOperationNumber)
        Me._fraSetup_10.Controls.Add(Me._lblSetup_10)
        Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_10, CType(10, Short))
        Me._fraSetup_10.Location = New System.Drawing.Point(707, 70)
        Me._fraSetup_10.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_10.Name = "_fraSetup_10"
        Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_10.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_10.TabIndex = 475
        Me._fraSetup_10.TabStop = False
        Me._fraSetup_10.Text = "Operation Number"
        Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
        Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperationNumber.Location = New System.Drawing.Point(5, 15)
        Me.chkOperationNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.chkOperationNumber.Name = "chkOperationNumber"
        Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkOperationNumber.Size = New System.Drawing.Size(109, 15)
        Me.chkOperationNumber.TabIndex = 215
        Me.chkOperationNumber.Text = "Prompt For"
        Me.chkOperationNumber.UseVisualStyleBackColor = False
        Me.txtOperationNumber.AcceptsReturn = True
        Me.txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOperationNumber.Enabled = False
        Me.txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOperationNumber.Location = New System.Drawing.Point(140, 29)
        Me.txtOperationNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOperationNumber.MaxLength = 0
        Me.txtOperationNumber.Name = "txtOperationNumber"
        Me.txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOperationNumber.Size = New System.Drawing.Size(71, 20)
        Me.txtOperationNumber.TabIndex = 216
        Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_10, CType(10, Short))
        Me._lblSetup_10.Location = New System.Drawing.Point(4, 32)
        Me._lblSetup_10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_10.Name = "_lblSetup_10"
        Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_10.Size = New System.Drawing.Size(133, 15)
        Me._lblSetup_10.TabIndex = 481
        Me._lblSetup_10.Text = "Default Operation Number"
        Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_9.Controls.Add(Me.chkProgrammer)
        Me._fraSetup_9.Controls.Add(Me.txtProgrammer)
        Me._fraSetup_9.Controls.Add(Me._lblSetup_9)
        Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_9, CType(9, Short))
        Me._fraSetup_9.Location = New System.Drawing.Point(476, 135)
        Me._fraSetup_9.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_9.Name = "_fraSetup_9"
        Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_9.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_9.TabIndex = 474
        Me._fraSetup_9.TabStop = False
        Me._fraSetup_9.Text = "Programmer"
        Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
        Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProgrammer.Location = New System.Drawing.Point(9, 15)
        Me.chkProgrammer.Margin = New System.Windows.Forms.Padding(2)
        Me.chkProgrammer.Name = "chkProgrammer"
        Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProgrammer.Size = New System.Drawing.Size(109, 15)
        Me.chkProgrammer.TabIndex = 213
        Me.chkProgrammer.Text = "Prompt For"
        Me.chkProgrammer.UseVisualStyleBackColor = False
        Me.txtProgrammer.AcceptsReturn = True
        Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
        Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProgrammer.Enabled = False
        Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProgrammer.Location = New System.Drawing.Point(149, 30)
        Me.txtProgrammer.Margin = New System.Windows.Forms.Padding(2)
        Me.txtProgrammer.MaxLength = 0
        Me.txtProgrammer.Name = "txtProgrammer"
        Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProgrammer.Size = New System.Drawing.Size(65, 20)
        Me.txtProgrammer.TabIndex = 214
        Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_9, CType(9, Short))
        Me._lblSetup_9.Location = New System.Drawing.Point(9, 32)
        Me._lblSetup_9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_9.Name = "_lblSetup_9"
        Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_9.Size = New System.Drawing.Size(136, 15)
        Me._lblSetup_9.TabIndex = 480
        Me._lblSetup_9.Text = "Default Programmer"
        Me._fraSetup_8.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_8.Controls.Add(Me.chkCustomerName)
        Me._fraSetup_8.Controls.Add(Me.txtCustomerName)
        Me._fraSetup_8.Controls.Add(Me._lblSetup_8)
        Me._fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_8, CType(8, Short))
        Me._fraSetup_8.Location = New System.Drawing.Point(476, 71)
        Me._fraSetup_8.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_8.Name = "_fraSetup_8"
        Me._fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_8.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_8.TabIndex = 473
        Me._fraSetup_8.TabStop = False
        Me._fraSetup_8.Text = "Customer Name"
        Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
        Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCustomerName.Location = New System.Drawing.Point(6, 15)
        Me.chkCustomerName.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCustomerName.Name = "chkCustomerName"
        Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCustomerName.Size = New System.Drawing.Size(109, 15)
        Me.chkCustomerName.TabIndex = 211
        Me.chkCustomerName.Text = "Prompt For"
        Me.chkCustomerName.UseVisualStyleBackColor = False
        Me.txtCustomerName.AcceptsReturn = True
        Me.txtCustomerName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomerName.Enabled = False
        Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCustomerName.Location = New System.Drawing.Point(149, 30)
        Me.txtCustomerName.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCustomerName.MaxLength = 0
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomerName.Size = New System.Drawing.Size(65, 20)
        Me.txtCustomerName.TabIndex = 212
        Me._lblSetup_8.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_8, CType(8, Short))
        Me._lblSetup_8.Location = New System.Drawing.Point(6, 32)
        Me._lblSetup_8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_8.Name = "_lblSetup_8"
        Me._lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_8.Size = New System.Drawing.Size(129, 15)
        Me._lblSetup_8.TabIndex = 479
        Me._lblSetup_8.Text = "Default Customer Name"
        Me._fraSetup_7.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_7.Controls.Add(Me.txtPartName)
        Me._fraSetup_7.Controls.Add(Me.chkPartName)
        Me._fraSetup_7.Controls.Add(Me._lblSetup_7)
        Me._fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_7, CType(7, Short))
        Me._fraSetup_7.Location = New System.Drawing.Point(476, 9)
        Me._fraSetup_7.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_7.Name = "_fraSetup_7"
        Me._fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_7.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_7.TabIndex = 472
        Me._fraSetup_7.TabStop = False
        Me._fraSetup_7.Text = "Part Name"
        Me.txtPartName.AcceptsReturn = True
        Me.txtPartName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPartName.Enabled = False
        Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPartName.Location = New System.Drawing.Point(149, 30)
        Me.txtPartName.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPartName.MaxLength = 0
        Me.txtPartName.Name = "txtPartName"
        Me.txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPartName.Size = New System.Drawing.Size(65, 20)
        Me.txtPartName.TabIndex = 210
        Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
        Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPartName.Location = New System.Drawing.Point(6, 15)
        Me.chkPartName.Margin = New System.Windows.Forms.Padding(2)
        Me.chkPartName.Name = "chkPartName"
        Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPartName.Size = New System.Drawing.Size(109, 15)
        Me.chkPartName.TabIndex = 209
        Me.chkPartName.Text = "Prompt For"
        Me.chkPartName.UseVisualStyleBackColor = False
        Me._lblSetup_7.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_7, CType(7, Short))
        Me._lblSetup_7.Location = New System.Drawing.Point(6, 32)
        Me._lblSetup_7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_7.Name = "_lblSetup_7"
        Me._lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_7.Size = New System.Drawing.Size(129, 15)
        Me._lblSetup_7.TabIndex = 478
        Me._lblSetup_7.Text = "Default Part Name"
        Me._fraSetup_6.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_6.Controls.Add(Me.txtPartNumber)
        Me._fraSetup_6.Controls.Add(Me.chkPartNumber)
        Me._fraSetup_6.Controls.Add(Me._lblSetup_6)
        Me._fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_6, CType(6, Short))
        Me._fraSetup_6.Location = New System.Drawing.Point(242, 135)
        Me._fraSetup_6.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_6.Name = "_fraSetup_6"
        Me._fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_6.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_6.TabIndex = 471
        Me._fraSetup_6.TabStop = False
        Me._fraSetup_6.Text = "Part Number"
        Me.txtPartNumber.AcceptsReturn = True
        Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPartNumber.Enabled = False
        Me.txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPartNumber.Location = New System.Drawing.Point(143, 30)
        Me.txtPartNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.txtPartNumber.MaxLength = 0
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPartNumber.Size = New System.Drawing.Size(71, 20)
        Me.txtPartNumber.TabIndex = 208
        Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
        Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPartNumber.Location = New System.Drawing.Point(6, 15)
        Me.chkPartNumber.Margin = New System.Windows.Forms.Padding(2)
        Me.chkPartNumber.Name = "chkPartNumber"
        Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPartNumber.Size = New System.Drawing.Size(103, 15)
        Me.chkPartNumber.TabIndex = 207
        Me.chkPartNumber.Text = "Prompt For"
        Me.chkPartNumber.UseVisualStyleBackColor = False
        Me._lblSetup_6.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_6, CType(6, Short))
        Me._lblSetup_6.Location = New System.Drawing.Point(6, 32)
        Me._lblSetup_6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_6.Name = "_lblSetup_6"
        Me._lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_6.Size = New System.Drawing.Size(124, 15)
        Me._lblSetup_6.TabIndex = 477
        Me._lblSetup_6.Text = "Default Part Number"
        Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_2.Controls.Add(Me.txtProName)
        Me._fraSetup_2.Controls.Add(Me.chkProName)
        Me._fraSetup_2.Controls.Add(Me._lblSetup_2)
        Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_2, CType(2, Short))
        Me._fraSetup_2.Location = New System.Drawing.Point(9, 71)
        Me._fraSetup_2.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_2.Name = "_fraSetup_2"
        Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_2.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_2.TabIndex = 453
        Me._fraSetup_2.TabStop = False
        Me._fraSetup_2.Text = "Program Name"
        Me.txtProName.AcceptsReturn = True
        Me.txtProName.BackColor = System.Drawing.SystemColors.Window
        Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProName.Enabled = False
        Me.txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProName.Location = New System.Drawing.Point(142, 30)
        Me.txtProName.Margin = New System.Windows.Forms.Padding(2)
        Me.txtProName.MaxLength = 0
        Me.txtProName.Name = "txtProName"
        Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProName.Size = New System.Drawing.Size(71, 20)
        Me.txtProName.TabIndex = 200
        Me.chkProName.BackColor = System.Drawing.SystemColors.Control
        Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProName.Location = New System.Drawing.Point(6, 15)
        Me.chkProName.Margin = New System.Windows.Forms.Padding(2)
        Me.chkProName.Name = "chkProName"
        Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProName.Size = New System.Drawing.Size(97, 15)
        Me.chkProName.TabIndex = 199
        Me.chkProName.Text = "Prompt For"
        Me.chkProName.UseVisualStyleBackColor = False
        Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_2, CType(2, Short))
        Me._lblSetup_2.Location = New System.Drawing.Point(6, 32)
        Me._lblSetup_2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_2.Name = "_lblSetup_2"
        Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_2.Size = New System.Drawing.Size(118, 15)
        Me._lblSetup_2.TabIndex = 454
        Me._lblSetup_2.Text = "Default Program Name"
        Me._fraSetup_5.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_5.Controls.Add(Me.txtCoord)
        Me._fraSetup_5.Controls.Add(Me.chkCoord)
        Me._fraSetup_5.Controls.Add(Me._lblSetup_5)
        Me._fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_5, CType(5, Short))
        Me._fraSetup_5.Location = New System.Drawing.Point(242, 71)
        Me._fraSetup_5.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_5.Name = "_fraSetup_5"
        Me._fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_5.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_5.TabIndex = 445
        Me._fraSetup_5.TabStop = False
        Me._fraSetup_5.Text = "Coord Distance"
        Me.txtCoord.AcceptsReturn = True
        Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoord.Enabled = False
        Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.Location = New System.Drawing.Point(143, 30)
        Me.txtCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCoord.MaxLength = 0
        Me.txtCoord.Name = "txtCoord"
        Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoord.Size = New System.Drawing.Size(71, 20)
        Me.txtCoord.TabIndex = 206
        Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCoord.Enabled = False
        Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCoord.Location = New System.Drawing.Point(6, 15)
        Me.chkCoord.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCoord.Name = "chkCoord"
        Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCoord.Size = New System.Drawing.Size(103, 15)
        Me.chkCoord.TabIndex = 205
        Me.chkCoord.Text = "Prompt For"
        Me.chkCoord.UseVisualStyleBackColor = False
        Me._lblSetup_5.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetup.SetIndex(Me._lblSetup_5, CType(5, Short))
        Me._lblSetup_5.Location = New System.Drawing.Point(6, 32)
        Me._lblSetup_5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSetup_5.Name = "_lblSetup_5"
        Me._lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_5.Size = New System.Drawing.Size(124, 15)
        Me._lblSetup_5.TabIndex = 446
        Me._lblSetup_5.Text = "Default Coord Distance"
        Me.txtSetupCode.AcceptsReturn = True
        Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupCode.Location = New System.Drawing.Point(10, 228)
        Me.txtSetupCode.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSetupCode.MaxLength = 0
        Me.txtSetupCode.Multiline = True
        Me.txtSetupCode.Name = "txtSetupCode"
        Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSetupCode.Size = New System.Drawing.Size(688, 666)
        Me.txtSetupCode.TabIndex = 411
        Me.txtSetupCode.TabStop = False
        Me.txtSetupCode.WordWrap = False
        Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraSetup_1.Controls.Add(Me.txtSetupProDefault)
        Me._fraSetup_1.Controls.Add(Me.chkSetupProNum)
        Me._fraSetup_1.Controls.Add(Me._lblSetup_1)
        Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSetup.SetIndex(Me._fraSetup_1, CType(1, Short))
        Me._fraSetup_1.Location = New System.Drawing.Point(9, 9)
        Me._fraSetup_1.Margin = New System.Windows.Forms.Padding(2)
        Me._fraSetup_1.Name = "_fraSetup_1"
        Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_1.Size = New System.Drawing.Size(221, 57)
        Me._fraSetup_1.TabIndex = 409
        Me._fraSetup_1.TabStop = False
        Me._fraSetup_1.Text = "Program Number"
        Me.txtSetupProDefault.AcceptsReturn = True
        Me.txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupProDefault.Enabled = False
        Me.txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupProDefault.Location = New System.Drawing.Point(142, 32)
        Me.txtSetupProDefault.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSetupProDefault.MaxLength = 0
        Me.txtSetupProDefault.Name = "txtSetupProDefault"
        Me.txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupProDefault.Size = New System.Drawing.Size(71, 20)
        Me.txtSetupProDefault.TabIndex = 198
        Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupProNum.Location = New System.Drawing.Point(6, 16)
        Me.chkSetupProNum.Margin = New System.Windows.Forms.Padding(2)
        Me.chkSetupProNum.Name = "chkSetupProNum"
        Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupProNum.Size = New System.Drawing.Size(82, 15)
        Me.chkSetupProNum.TabIndex = 197
        Me.chkSetupProNum.Text = "Prompt For"
        Me.chkSetupProNum.UseVisualStyleBackColor = False
    End Sub
#End Region 
End Class
