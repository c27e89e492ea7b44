Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me._chkFineBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkFineBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkFineBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkFineBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFineBore.SetIndex(_chkFineBore_1, CType(1, Short))
		Me._chkFineBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkFineBore_1.Name = "_chkFineBore_1"
		Me._chkFineBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkFineBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkFineBore_1.TabIndex = 196
		Me._chkFineBore_1.Text = "Absolute or Incremental"
		Me._chkFineBore_1.UseVisualStyleBackColor = False
		Me._fraOperBoring_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoring_1.Controls.Add(_chkBore_6)
		Me._fraOperBoring_1.Controls.Add(_chkBore_5)
		Me._fraOperBoring_1.Controls.Add(_chkBore_4)
		Me._fraOperBoring_1.Controls.Add(_chkBore_3)
		Me._fraOperBoring_1.Controls.Add(_chkBore_2)
		Me._fraOperBoring_1.Controls.Add(_chkBore_1)
		Me._fraOperBoring_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoring_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoring.SetIndex(_fraOperBoring_1, CType(1, Short))
		Me._fraOperBoring_1.Location = New System.Drawing.Point(183, 178)
		Me._fraOperBoring_1.Name = "_fraOperBoring_1"
		Me._fraOperBoring_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoring_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoring_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBoring_1.TabIndex = 415
		Me._fraOperBoring_1.TabStop = False
		Me._fraOperBoring_1.Text = "Boring - G86"
		Me._chkBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_6, CType(6, Short))
		Me._chkBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBore_6.Name = "_chkBore_6"
		Me._chkBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_6.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_6.TabIndex = 213
		Me._chkBore_6.Text = "Retract Distance"
		Me._chkBore_6.UseVisualStyleBackColor = False
		Me._chkBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBore.SetIndex(_chkBore_5, CType(5, Short))
		Me._chkBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBore_5.Name = "_chkBore_5"
		Me._chkBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBore_5.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_5.TabIndex = 212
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
		Me._chkBore_4.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_4.TabIndex = 211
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
		Me._chkBore_3.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_3.TabIndex = 210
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
		Me._chkBore_2.Size = New System.Drawing.Size(140, 16)
		Me._chkBore_2.TabIndex = 209
		Me._chkBore_2.Text = "Fixture Offset"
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
		Me._chkBore_1.TabIndex = 208
		Me._chkBore_1.Text = "Absolute or Incremental"
		Me._chkBore_1.UseVisualStyleBackColor = False
		Me.lblBoreCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblBoreCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoreCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBoreCode.Location = New System.Drawing.Point(12, 360)
		Me.lblBoreCode.Name = "lblBoreCode"
		Me.lblBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBoreCode.Size = New System.Drawing.Size(337, 12)
		Me.lblBoreCode.TabIndex = 422
		Me.lblBoreCode.Text = "Bore, Ream Code:"
		Me._SSTab1_TabPage7.Controls.Add(lblSectionName)
		Me._SSTab1_TabPage7.Controls.Add(lblSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_4)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_1)
		Me._SSTab1_TabPage7.Controls.Add(txtSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_5)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_11)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_10)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_9)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_8)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_7)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_6)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_12)
		Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
		Me._SSTab1_TabPage7.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage7.TabIndex = 7
		Me._SSTab1_TabPage7.Text = "Setup"
		Me.lblSectionName.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionName.Location = New System.Drawing.Point(213, 11)
		Me.lblSectionName.Name = "lblSectionName"
		Me.lblSectionName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionName.Size = New System.Drawing.Size(265, 12)
		Me.lblSectionName.TabIndex = 296
		Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetupCode.Location = New System.Drawing.Point(12, 245)
		Me.lblSetupCode.Name = "lblSetupCode"
		Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSetupCode.Size = New System.Drawing.Size(373, 16)
		Me.lblSetupCode.TabIndex = 413
		Me.lblSetupCode.Text = "Setup Code:"
		Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(txtSetupThickDefault)
		Me._fraSetup_4.Controls.Add(chkSetupThick)
		Me._fraSetup_4.Controls.Add(_lblSetup_4)
		Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_4, CType(4, Short))
		Me._fraSetup_4.Location = New System.Drawing.Point(268, 26)
		Me._fraSetup_4.Name = "_fraSetup_4"
		Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_4.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_4.TabIndex = 407
		Me._fraSetup_4.TabStop = False
		Me._fraSetup_4.Text = "Material Thickness"
		Me.txtSetupThickDefault.AcceptsReturn = True
		Me.txtSetupThickDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupThickDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupThickDefault.Enabled = False
		Me.txtSetupThickDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupThickDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupThickDefault.Location = New System.Drawing.Point(148, 33)
		Me.txtSetupThickDefault.MaxLength = 0
		Me.txtSetupThickDefault.Name = "txtSetupThickDefault"
		Me.txtSetupThickDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupThickDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupThickDefault.TabIndex = 221
		Me.chkSetupThick.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupThick.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupThick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupThick.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupThick.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupThick.Name = "chkSetupThick"
		Me.chkSetupThick.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupThick.Size = New System.Drawing.Size(141, 16)
		Me.chkSetupThick.TabIndex = 220
		Me.chkSetupThick.Text = "Prompt For"
		Me.chkSetupThick.UseVisualStyleBackColor = False
		Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_4, CType(4, Short))
		Me._lblSetup_4.Location = New System.Drawing.Point(8, 33)
		Me._lblSetup_4.Name = "_lblSetup_4"
		Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_4.Size = New System.Drawing.Size(140, 16)
		Me._lblSetup_4.TabIndex = 408
		Me._lblSetup_4.Text = "Default Material Thickness"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
		Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_3, CType(3, Short))
		Me._fraSetup_3.Location = New System.Drawing.Point(12, 167)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(245, 60)
		Me._fraSetup_3.TabIndex = 409
		Me._fraSetup_3.TabStop = False
		Me._fraSetup_3.Text = "Material Type"
		Me.txtSetupMatDefault.AcceptsReturn = True
		Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupMatDefault.Enabled = False
		Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupMatDefault.Location = New System.Drawing.Point(140, 33)
		Me.txtSetupMatDefault.MaxLength = 0
		Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
		Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupMatDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupMatDefault.TabIndex = 219
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupMat.TabIndex = 218
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
		Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
		Me._lblSetup_3.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_3.Name = "_lblSetup_3"
		Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_3.Size = New System.Drawing.Size(125, 16)
		Me._lblSetup_3.TabIndex = 410
		Me._lblSetup_3.Text = "Default Material type"
		Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_1.Controls.Add(txtSetupProDefault)
		Me._fraSetup_1.Controls.Add(chkSetupProNum)
		Me._fraSetup_1.Controls.Add(_lblSetup_1)
		Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_1, CType(1, Short))
		Me._fraSetup_1.Location = New System.Drawing.Point(12, 26)
		Me._fraSetup_1.Name = "_fraSetup_1"
		Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_1.Size = New System.Drawing.Size(245, 60)
		Me._fraSetup_1.TabIndex = 248
		Me._fraSetup_1.TabStop = False
		Me._fraSetup_1.Text = "Program Number"
		Me.txtSetupProDefault.AcceptsReturn = True
		Me.txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupProDefault.Enabled = False
		Me.txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupProDefault.Location = New System.Drawing.Point(143, 33)
		Me.txtSetupProDefault.MaxLength = 0
		Me.txtSetupProDefault.Name = "txtSetupProDefault"
		Me.txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupProDefault.Size = New System.Drawing.Size(90, 20)
		Me.txtSetupProDefault.TabIndex = 215
		Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupProNum.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupProNum.Name = "chkSetupProNum"
		Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupProNum.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupProNum.TabIndex = 214
		Me.chkSetupProNum.Text = "Prompt For"
		Me.chkSetupProNum.UseVisualStyleBackColor = False
		Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_1, CType(1, Short))
		Me._lblSetup_1.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_1.Name = "_lblSetup_1"
		Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_1.Size = New System.Drawing.Size(135, 12)
		Me._lblSetup_1.TabIndex = 411
		Me._lblSetup_1.Text = "Default Program Number"
		Me.txtSetupCode.AcceptsReturn = True
		Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupCode.Location = New System.Drawing.Point(12, 260)
		Me.txtSetupCode.MaxLength = 0
		Me.txtSetupCode.Multiline = True
		Me.txtSetupCode.Name = "txtSetupCode"
		Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSetupCode.Size = New System.Drawing.Size(509, 231)
		Me.txtSetupCode.TabIndex = 412
		Me.txtSetupCode.TabStop = False
		Me.txtSetupCode.WordWrap = False
		Me._fraSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_5.Controls.Add(txtCoord)
		Me._fraSetup_5.Controls.Add(chkCoord)
		Me._fraSetup_5.Controls.Add(_lblSetup_5)
		Me._fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_5, CType(5, Short))
		Me._fraSetup_5.Location = New System.Drawing.Point(268, 97)
		Me._fraSetup_5.Name = "_fraSetup_5"
		Me._fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_5.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_5.TabIndex = 445
		Me._fraSetup_5.TabStop = False
		Me._fraSetup_5.Text = "Coord Distance"
		Me.txtCoord.AcceptsReturn = True
		Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
		Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCoord.Enabled = False
		Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoord.Location = New System.Drawing.Point(148, 33)
		Me.txtCoord.MaxLength = 0
		Me.txtCoord.Name = "txtCoord"
		Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCoord.Size = New System.Drawing.Size(93, 20)
		Me.txtCoord.TabIndex = 223
		Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCoord.Enabled = False
		Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCoord.Location = New System.Drawing.Point(8, 15)
		Me.chkCoord.Name = "chkCoord"
		Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCoord.Size = New System.Drawing.Size(129, 16)
		Me.chkCoord.TabIndex = 222
		Me.chkCoord.Text = "Prompt For"
		Me.chkCoord.UseVisualStyleBackColor = False
		Me._lblSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_5, CType(5, Short))
		Me._lblSetup_5.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_5.Name = "_lblSetup_5"
		Me._lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_5.Size = New System.Drawing.Size(133, 12)
		Me._lblSetup_5.TabIndex = 446
		Me._lblSetup_5.Text = "Default Coord Distance"
		Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_2.Controls.Add(txtProName)
		Me._fraSetup_2.Controls.Add(chkProName)
		Me._fraSetup_2.Controls.Add(_lblSetup_2)
		Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_2, CType(2, Short))
		Me._fraSetup_2.Location = New System.Drawing.Point(12, 97)
		Me._fraSetup_2.Name = "_fraSetup_2"
		Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_2.Size = New System.Drawing.Size(245, 60)
		Me._fraSetup_2.TabIndex = 453
		Me._fraSetup_2.TabStop = False
		Me._fraSetup_2.Text = "Program Name"
		Me.txtProName.AcceptsReturn = True
		Me.txtProName.BackColor = System.Drawing.SystemColors.Window
		Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProName.Enabled = False
		Me.txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProName.Location = New System.Drawing.Point(140, 33)
		Me.txtProName.MaxLength = 0
		Me.txtProName.Name = "txtProName"
		Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProName.Size = New System.Drawing.Size(93, 20)
		Me.txtProName.TabIndex = 217
		Me.chkProName.BackColor = System.Drawing.SystemColors.Control
		Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProName.Location = New System.Drawing.Point(8, 15)
		Me.chkProName.Name = "chkProName"
		Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProName.Size = New System.Drawing.Size(129, 16)
		Me.chkProName.TabIndex = 216
		Me.chkProName.Text = "Prompt For"
		Me.chkProName.UseVisualStyleBackColor = False
		Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_2, CType(2, Short))
		Me._lblSetup_2.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_2.Name = "_lblSetup_2"
		Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_2.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_2.TabIndex = 454
		Me._lblSetup_2.Text = "Default Program Name"
		Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(txtDate)
		Me._fraSetup_11.Controls.Add(chkDate)
		Me._fraSetup_11.Controls.Add(_lblSetup_11)
		Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
		Me._fraSetup_11.Location = New System.Drawing.Point(532, 327)
		Me._fraSetup_11.Name = "_fraSetup_11"
		Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_11.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_11.TabIndex = 471
		Me._fraSetup_11.TabStop = False
		Me._fraSetup_11.Text = "Date"
		Me.txtDate.AcceptsReturn = True
		Me.txtDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDate.Enabled = False
		Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDate.Location = New System.Drawing.Point(144, 33)
		Me.txtDate.MaxLength = 0
		Me.txtDate.Name = "txtDate"
		Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDate.Size = New System.Drawing.Size(97, 20)
		Me.txtDate.TabIndex = 235
		Me.chkDate.BackColor = System.Drawing.SystemColors.Control
		Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDate.Location = New System.Drawing.Point(8, 15)
		Me.chkDate.Name = "chkDate"
		Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDate.Size = New System.Drawing.Size(129, 16)
		Me.chkDate.TabIndex = 234
		Me.chkDate.Text = "Prompt For"
		Me.chkDate.UseVisualStyleBackColor = False
		Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
		Me._lblSetup_11.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_11.Name = "_lblSetup_11"
		Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_11.Size = New System.Drawing.Size(133, 12)
		Me._lblSetup_11.TabIndex = 472
		Me._lblSetup_11.Text = "Default Date"
		Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(txtOperationNumber)
		Me._fraSetup_10.Controls.Add(chkOperationNumber)
		Me._fraSetup_10.Controls.Add(_lblSetup_10)
		Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
		Me._fraSetup_10.Location = New System.Drawing.Point(532, 253)
		Me._fraSetup_10.Name = "_fraSetup_10"
		Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_10.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_10.TabIndex = 473
		Me._fraSetup_10.TabStop = False
		Me._fraSetup_10.Text = "Operation Number"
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
		Me.txtOperationNumber.Size = New System.Drawing.Size(93, 20)
		Me.txtOperationNumber.TabIndex = 233
		Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperationNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkOperationNumber.Name = "chkOperationNumber"
		Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperationNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkOperationNumber.TabIndex = 232
		Me.chkOperationNumber.Text = "Prompt For"
		Me.chkOperationNumber.UseVisualStyleBackColor = False
		Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
		Me._lblSetup_10.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_10.Name = "_lblSetup_10"
		Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_10.Size = New System.Drawing.Size(138, 12)
		Me._lblSetup_10.TabIndex = 474
		Me._lblSetup_10.Text = "Default Operation Number"
		Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(txtProgrammer)
		Me._fraSetup_9.Controls.Add(chkProgrammer)
		Me._fraSetup_9.Controls.Add(_lblSetup_9)
		Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
		Me._fraSetup_9.Location = New System.Drawing.Point(532, 167)
		Me._fraSetup_9.Name = "_fraSetup_9"
		Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_9.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_9.TabIndex = 475
		Me._fraSetup_9.TabStop = False
		Me._fraSetup_9.Text = "Programmer"
		Me.txtProgrammer.AcceptsReturn = True
		Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProgrammer.Enabled = False
		Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgrammer.Location = New System.Drawing.Point(156, 33)
		Me.txtProgrammer.MaxLength = 0
		Me.txtProgrammer.Name = "txtProgrammer"
		Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgrammer.Size = New System.Drawing.Size(85, 20)
		Me.txtProgrammer.TabIndex = 231
		Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgrammer.Location = New System.Drawing.Point(8, 15)
		Me.chkProgrammer.Name = "chkProgrammer"
		Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgrammer.Size = New System.Drawing.Size(129, 16)
		Me.chkProgrammer.TabIndex = 230
		Me.chkProgrammer.Text = "Prompt For"
		Me.chkProgrammer.UseVisualStyleBackColor = False
		Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
		Me._lblSetup_9.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_9.Name = "_lblSetup_9"
		Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_9.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_9.TabIndex = 476
		Me._lblSetup_9.Text = "Default Programmer"
		Me._fraSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_8.Controls.Add(txtCustomerName)
		Me._fraSetup_8.Controls.Add(chkCustomerName)
		Me._fraSetup_8.Controls.Add(_lblSetup_8)
		Me._fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_8, CType(8, Short))
		Me._fraSetup_8.Location = New System.Drawing.Point(532, 97)
		Me._fraSetup_8.Name = "_fraSetup_8"
		Me._fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_8.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_8.TabIndex = 477
		Me._fraSetup_8.TabStop = False
		Me._fraSetup_8.Text = "Customer Name"
		Me.txtCustomerName.AcceptsReturn = True
		Me.txtCustomerName.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustomerName.Enabled = False
		Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCustomerName.Location = New System.Drawing.Point(156, 33)
		Me.txtCustomerName.MaxLength = 0
		Me.txtCustomerName.Name = "txtCustomerName"
		Me.txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustomerName.Size = New System.Drawing.Size(85, 20)
		Me.txtCustomerName.TabIndex = 229
		Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
		Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCustomerName.Location = New System.Drawing.Point(8, 15)
		Me.chkCustomerName.Name = "chkCustomerName"
		Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCustomerName.Size = New System.Drawing.Size(129, 16)
		Me.chkCustomerName.TabIndex = 228
		Me.chkCustomerName.Text = "Prompt For"
		Me.chkCustomerName.UseVisualStyleBackColor = False
		Me._lblSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_8, CType(8, Short))
		Me._lblSetup_8.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_8.Name = "_lblSetup_8"
		Me._lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_8.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_8.TabIndex = 478
		Me._lblSetup_8.Text = "Default Customer Name"
		Me._fraSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_7.Controls.Add(chkPartName)
		Me._fraSetup_7.Controls.Add(txtPartName)
		Me._fraSetup_7.Controls.Add(_lblSetup_7)
		Me._fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_7, CType(7, Short))
		Me._fraSetup_7.Location = New System.Drawing.Point(532, 26)
		Me._fraSetup_7.Name = "_fraSetup_7"
		Me._fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_7.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_7.TabIndex = 479
		Me._fraSetup_7.TabStop = False
		Me._fraSetup_7.Text = "Part Name"
		Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartName.Location = New System.Drawing.Point(8, 15)
		Me.chkPartName.Name = "chkPartName"
		Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartName.Size = New System.Drawing.Size(129, 16)
		Me.chkPartName.TabIndex = 226
		Me.chkPartName.Text = "Prompt For"
		Me.chkPartName.UseVisualStyleBackColor = False
		Me.txtPartName.AcceptsReturn = True
		Me.txtPartName.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartName.Enabled = False
		Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartName.Location = New System.Drawing.Point(156, 33)
		Me.txtPartName.MaxLength = 0
		Me.txtPartName.Name = "txtPartName"
		Me.txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartName.Size = New System.Drawing.Size(85, 20)
		Me.txtPartName.TabIndex = 227
		Me._lblSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_7, CType(7, Short))
		Me._lblSetup_7.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_7.Name = "_lblSetup_7"
		Me._lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_7.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_7.TabIndex = 480
		Me._lblSetup_7.Text = "Default Part Name"
		Me._fraSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_6.Controls.Add(chkPartNumber)
		Me._fraSetup_6.Controls.Add(txtPartNumber)
		Me._fraSetup_6.Controls.Add(_lblSetup_6)
		Me._fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_6, CType(6, Short))
		Me._fraSetup_6.Location = New System.Drawing.Point(268, 167)
		Me._fraSetup_6.Name = "_fraSetup_6"
		Me._fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_6.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_6.TabIndex = 481
		Me._fraSetup_6.TabStop = False
		Me._fraSetup_6.Text = "Part Number"
		Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkPartNumber.Name = "chkPartNumber"
		Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkPartNumber.TabIndex = 224
		Me.chkPartNumber.Text = "Prompt For"
		Me.chkPartNumber.UseVisualStyleBackColor = False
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
		Me.txtPartNumber.Size = New System.Drawing.Size(93, 20)
		Me.txtPartNumber.TabIndex = 225
		Me._lblSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_6, CType(6, Short))
		Me._lblSetup_6.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_6.Name = "_lblSetup_6"
		Me._lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_6.Size = New System.Drawing.Size(137, 12)
		Me._lblSetup_6.TabIndex = 482
		Me._lblSetup_6.Text = "Default Part Number"
		Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(chkRevision)
		Me._fraSetup_12.Controls.Add(txtRevision)
		Me._fraSetup_12.Controls.Add(_lblSetup_12)
		Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
		Me._fraSetup_12.Location = New System.Drawing.Point(532, 397)
		Me._fraSetup_12.Name = "_fraSetup_12"
		Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_12.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_12.TabIndex = 514
		Me._fraSetup_12.TabStop = False
		Me._fraSetup_12.Text = "Revision"
		Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
		Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevision.Location = New System.Drawing.Point(12, 19)
		Me.chkRevision.Name = "chkRevision"
		Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRevision.Size = New System.Drawing.Size(129, 16)
		Me.chkRevision.TabIndex = 516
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
		Me.txtRevision.Size = New System.Drawing.Size(97, 20)
		Me.txtRevision.TabIndex = 515
		Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
		Me._lblSetup_12.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_12.Name = "_lblSetup_12"
		Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_12.Size = New System.Drawing.Size(125, 12)
		Me._lblSetup_12.TabIndex = 517
		Me._lblSetup_12.Text = "Default Revision"
		Me._SSTab1_TabPage8.Controls.Add(lblAttachCode)
		Me._SSTab1_TabPage8.Controls.Add(fraProStop)
		Me._SSTab1_TabPage8.Controls.Add(txtAttachCode)
		Me._SSTab1_TabPage8.Controls.Add(fraOptStop)
		Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
		Me._SSTab1_TabPage8.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage8.TabIndex = 8
		Me._SSTab1_TabPage8.Text = "Attributes"
		Me.lblAttachCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAttachCode.Location = New System.Drawing.Point(12, 208)
		Me.lblAttachCode.Name = "lblAttachCode"
		Me.lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAttachCode.Size = New System.Drawing.Size(377, 16)
		Me.lblAttachCode.TabIndex = 406
		Me.lblAttachCode.Text = "Attribute Code:"
		Me.fraProStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraProStop.Controls.Add(_chkOperCW_1)
		Me.fraProStop.Controls.Add(chkProStop)
		Me.fraProStop.Controls.Add(lblProgramStop)
		Me.fraProStop.Controls.Add(lblProStop)
		Me.fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraProStop.Location = New System.Drawing.Point(12, 26)
		Me.fraProStop.Name = "fraProStop"
		Me.fraProStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraProStop.Size = New System.Drawing.Size(477, 79)
		Me.fraProStop.TabIndex = 399
		Me.fraProStop.TabStop = False
		Me.fraProStop.Text = "Program Stop"
		Me._chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_1, CType(1, Short))
		Me._chkOperCW_1.Location = New System.Drawing.Point(24, 45)
		Me._chkOperCW_1.Name = "_chkOperCW_1"
		Me._chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkOperCW_1.Size = New System.Drawing.Size(193, 16)
		Me._chkOperCW_1.TabIndex = 512
		Me._chkOperCW_1.Text = "Make Available in CAMWorks"
		Me._chkOperCW_1.UseVisualStyleBackColor = False
		Me.chkProStop.BackColor = System.Drawing.SystemColors.Control
		Me.chkProStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProStop.Location = New System.Drawing.Point(24, 22)
		Me.chkProStop.Name = "chkProStop"
		Me.chkProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProStop.Size = New System.Drawing.Size(213, 16)
		Me.chkProStop.TabIndex = 236
		Me.chkProStop.Text = "Make Available in CAM"
		Me.chkProStop.UseVisualStyleBackColor = False
		Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProgramStop.Location = New System.Drawing.Point(244, 45)
		Me.lblProgramStop.Name = "lblProgramStop"
		Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProgramStop.Size = New System.Drawing.Size(105, 16)
		Me.lblProgramStop.TabIndex = 400
		Me.lblProgramStop.Text = "Program Stop Code"
		Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblProStop.Location = New System.Drawing.Point(352, 45)
		Me.lblProStop.Name = "lblProStop"
		Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProStop.Size = New System.Drawing.Size(109, 16)
		Me.lblProStop.TabIndex = 237
	End Sub
#End Region 
End Class
