Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
		Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_1, CType(1, Short))
		Me._lblSetup_1.Location = New System.Drawing.Point(4, 34)
		Me._lblSetup_1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me._lblSetup_1.Name = "_lblSetup_1"
		Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_1.Size = New System.Drawing.Size(129, 15)
		Me._lblSetup_1.TabIndex = 410
		Me._lblSetup_1.Text = "Default Program Number"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
		Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_3, CType(3, Short))
		Me._fraSetup_3.Location = New System.Drawing.Point(9, 135)
		Me._fraSetup_3.Margin = New System.Windows.Forms.Padding(2)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(221, 57)
		Me._fraSetup_3.TabIndex = 407
		Me._fraSetup_3.TabStop = False
		Me._fraSetup_3.Text = "Material Type"
		Me.txtSetupMatDefault.AcceptsReturn = True
		Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupMatDefault.Enabled = False
		Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupMatDefault.Location = New System.Drawing.Point(142, 30)
		Me.txtSetupMatDefault.Margin = New System.Windows.Forms.Padding(2)
		Me.txtSetupMatDefault.MaxLength = 0
		Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
		Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupMatDefault.Size = New System.Drawing.Size(71, 20)
		Me.txtSetupMatDefault.TabIndex = 202
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(6, 15)
		Me.chkSetupMat.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(97, 15)
		Me.chkSetupMat.TabIndex = 201
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
		Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
		Me._lblSetup_3.Location = New System.Drawing.Point(9, 32)
		Me._lblSetup_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me._lblSetup_3.Name = "_lblSetup_3"
		Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_3.Size = New System.Drawing.Size(124, 15)
		Me._lblSetup_3.TabIndex = 408
		Me._lblSetup_3.Text = "Default Material type"
		Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(txtSetupThickDefault)
		Me._fraSetup_4.Controls.Add(chkSetupThick)
		Me._fraSetup_4.Controls.Add(_lblSetup_4)
		Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_4, CType(4, Short))
		Me._fraSetup_4.Location = New System.Drawing.Point(242, 9)
		Me._fraSetup_4.Margin = New System.Windows.Forms.Padding(2)
		Me._fraSetup_4.Name = "_fraSetup_4"
		Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_4.Size = New System.Drawing.Size(221, 57)
		Me._fraSetup_4.TabIndex = 405
		Me._fraSetup_4.TabStop = False
		Me._fraSetup_4.Text = "Material Thickness"
		Me.txtSetupThickDefault.AcceptsReturn = True
		Me.txtSetupThickDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupThickDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupThickDefault.Enabled = False
		Me.txtSetupThickDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupThickDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupThickDefault.Location = New System.Drawing.Point(146, 28)
		Me.txtSetupThickDefault.Margin = New System.Windows.Forms.Padding(2)
		Me.txtSetupThickDefault.MaxLength = 0
		Me.txtSetupThickDefault.Name = "txtSetupThickDefault"
		Me.txtSetupThickDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupThickDefault.Size = New System.Drawing.Size(68, 20)
		Me.txtSetupThickDefault.TabIndex = 204
		Me.chkSetupThick.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupThick.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupThick.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupThick.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupThick.Location = New System.Drawing.Point(6, 15)
		Me.chkSetupThick.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSetupThick.Name = "chkSetupThick"
		Me.chkSetupThick.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupThick.Size = New System.Drawing.Size(100, 15)
		Me.chkSetupThick.TabIndex = 203
		Me.chkSetupThick.Text = "Prompt For"
		Me.chkSetupThick.UseVisualStyleBackColor = False
		Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_4, CType(4, Short))
		Me._lblSetup_4.Location = New System.Drawing.Point(5, 31)
		Me._lblSetup_4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me._lblSetup_4.Name = "_lblSetup_4"
		Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_4.Size = New System.Drawing.Size(136, 15)
		Me._lblSetup_4.TabIndex = 406
		Me._lblSetup_4.Text = "Default Material Thickness"
		Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetupCode.Location = New System.Drawing.Point(8, 210)
		Me.lblSetupCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSetupCode.Name = "lblSetupCode"
		Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSetupCode.Size = New System.Drawing.Size(124, 15)
		Me.lblSetupCode.TabIndex = 412
		Me.lblSetupCode.Text = "Setup Code:"
		Me.lblSectionName.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionName.Location = New System.Drawing.Point(126, 25)
		Me.lblSectionName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSectionName.Name = "lblSectionName"
		Me.lblSectionName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionName.Size = New System.Drawing.Size(199, 9)
		Me.lblSectionName.TabIndex = 274
		Me._SSTab1_TabPage8.Controls.Add(cmdPostOpUnselect)
		Me._SSTab1_TabPage8.Controls.Add(cmdPostOpSelect)
		Me._SSTab1_TabPage8.Controls.Add(fraProgramOptionalStop)
		Me._SSTab1_TabPage8.Controls.Add(fraMillOperSetup)
		Me._SSTab1_TabPage8.Controls.Add(lblAttachCode)
		Me._SSTab1_TabPage8.Controls.Add(txtAttachCode)
		Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage8.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
		Me._SSTab1_TabPage8.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage8.TabIndex = 8
		Me._SSTab1_TabPage8.Text = "Post Operations"
		Me.cmdPostOpUnselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPostOpUnselect.Location = New System.Drawing.Point(483, 46)
		Me.cmdPostOpUnselect.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdPostOpUnselect.Name = "cmdPostOpUnselect"
		Me.cmdPostOpUnselect.Size = New System.Drawing.Size(68, 19)
		Me.cmdPostOpUnselect.TabIndex = 496
		Me.cmdPostOpUnselect.Text = "UnSelect All"
		Me.cmdPostOpUnselect.UseVisualStyleBackColor = True
		Me.cmdPostOpSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPostOpSelect.Location = New System.Drawing.Point(483, 22)
		Me.cmdPostOpSelect.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdPostOpSelect.Name = "cmdPostOpSelect"
		Me.cmdPostOpSelect.Size = New System.Drawing.Size(68, 19)
		Me.cmdPostOpSelect.TabIndex = 495
		Me.cmdPostOpSelect.Text = "Select All"
		Me.cmdPostOpSelect.UseVisualStyleBackColor = True
		Me.fraProgramOptionalStop.Controls.Add(fraProStop)
		Me.fraProgramOptionalStop.Controls.Add(fraOptStop)
		Me.fraProgramOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProgramOptionalStop.Location = New System.Drawing.Point(233, 22)
		Me.fraProgramOptionalStop.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProgramOptionalStop.Name = "fraProgramOptionalStop"
		Me.fraProgramOptionalStop.Padding = New System.Windows.Forms.Padding(2)
		Me.fraProgramOptionalStop.Size = New System.Drawing.Size(237, 161)
		Me.fraProgramOptionalStop.TabIndex = 494
		Me.fraProgramOptionalStop.TabStop = False
		Me.fraProgramOptionalStop.Text = "Program and Optional Stop"
		Me.fraProStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraProStop.Controls.Add(_chkOperCW_1)
		Me.fraProStop.Controls.Add(lblProgramStop)
		Me.fraProStop.Controls.Add(lblProStop)
		Me.fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraProStop.Location = New System.Drawing.Point(12, 15)
		Me.fraProStop.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProStop.Name = "fraProStop"
		Me.fraProStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraProStop.Size = New System.Drawing.Size(209, 63)
		Me.fraProStop.TabIndex = 395
		Me.fraProStop.TabStop = False
		Me.fraProStop.Text = "Program Stop"
		Me._chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_1, CType(1, Short))
		Me._chkOperCW_1.Location = New System.Drawing.Point(18, 16)
		Me._chkOperCW_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkOperCW_1.Name = "_chkOperCW_1"
		Me._chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkOperCW_1.Size = New System.Drawing.Size(164, 16)
		Me._chkOperCW_1.TabIndex = 508
		Me._chkOperCW_1.Text = "Make Available in CAMWorks"
		Me._chkOperCW_1.UseVisualStyleBackColor = False
		Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProgramStop.Location = New System.Drawing.Point(31, 33)
		Me.lblProgramStop.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblProgramStop.Name = "lblProgramStop"
		Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProgramStop.Size = New System.Drawing.Size(79, 15)
		Me.lblProgramStop.TabIndex = 397
		Me.lblProgramStop.Text = "Program Stop Code"
		Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblProStop.Location = New System.Drawing.Point(112, 33)
		Me.lblProStop.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblProStop.Name = "lblProStop"
		Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProStop.Size = New System.Drawing.Size(82, 15)
		Me.lblProStop.TabIndex = 396
		Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptStop.Controls.Add(_chkOperCW_2)
		Me.fraOptStop.Controls.Add(txtMachineCode)
		Me.fraOptStop.Controls.Add(cmdMachineCancel)
		Me.fraOptStop.Controls.Add(lblOptionalStop)
		Me.fraOptStop.Controls.Add(lblOptStop)
		Me.fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOptStop.Location = New System.Drawing.Point(12, 86)
		Me.fraOptStop.Margin = New System.Windows.Forms.Padding(2)
		Me.fraOptStop.Name = "fraOptStop"
		Me.fraOptStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOptStop.Size = New System.Drawing.Size(209, 62)
		Me.fraOptStop.TabIndex = 399
		Me.fraOptStop.TabStop = False
		Me.fraOptStop.Text = "Optional Stop"
		Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_2, CType(2, Short))
		Me._chkOperCW_2.Location = New System.Drawing.Point(18, 17)
		Me._chkOperCW_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkOperCW_2.Name = "_chkOperCW_2"
		Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkOperCW_2.Size = New System.Drawing.Size(151, 15)
		Me._chkOperCW_2.TabIndex = 509
		Me._chkOperCW_2.Text = "Make Available in CAMWorks"
		Me._chkOperCW_2.UseVisualStyleBackColor = False
		Me.txtMachineCode.AcceptsReturn = True
		Me.txtMachineCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachineCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachineCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachineCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachineCode.Location = New System.Drawing.Point(-3732, 255)
		Me.txtMachineCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMachineCode.MaxLength = 0
		Me.txtMachineCode.Multiline = True
		Me.txtMachineCode.Name = "txtMachineCode"
		Me.txtMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachineCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMachineCode.Size = New System.Drawing.Size(284, 178)
		Me.txtMachineCode.TabIndex = 401
		Me.txtMachineCode.TabStop = False
		Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMachineCancel.Location = New System.Drawing.Point(-3288, 114)
		Me.cmdMachineCancel.Margin = New System.Windows.Forms.Padding(2)
		Me.cmdMachineCancel.Name = "cmdMachineCancel"
		Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMachineCancel.Size = New System.Drawing.Size(67, 18)
		Me.cmdMachineCancel.TabIndex = 400
		Me.cmdMachineCancel.TabStop = False
		Me.cmdMachineCancel.Text = "Cancel"
		Me.cmdMachineCancel.UseVisualStyleBackColor = False
		Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalStop.Location = New System.Drawing.Point(31, 34)
		Me.lblOptionalStop.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblOptionalStop.Name = "lblOptionalStop"
		Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalStop.Size = New System.Drawing.Size(79, 15)
		Me.lblOptionalStop.TabIndex = 403
		Me.lblOptionalStop.Text = "Optional Stop Code"
		Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblOptStop.Location = New System.Drawing.Point(112, 34)
		Me.lblOptStop.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblOptStop.Name = "lblOptStop"
		Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptStop.Size = New System.Drawing.Size(82, 15)
		Me.lblOptStop.TabIndex = 402
		Me.fraMillOperSetup.Controls.Add(chkMillOperCoolant)
		Me.fraMillOperSetup.Controls.Add(chkMillOperSubCoord)
		Me.fraMillOperSetup.Controls.Add(chkMillOperCoord)
		Me.fraMillOperSetup.Controls.Add(chkMillOperAbsInc)
		Me.fraMillOperSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMillOperSetup.Location = New System.Drawing.Point(20, 22)
		Me.fraMillOperSetup.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMillOperSetup.Name = "fraMillOperSetup"
		Me.fraMillOperSetup.Padding = New System.Windows.Forms.Padding(2)
		Me.fraMillOperSetup.Size = New System.Drawing.Size(162, 161)
		Me.fraMillOperSetup.TabIndex = 493
		Me.fraMillOperSetup.TabStop = False
		Me.fraMillOperSetup.Text = "Mill Setup Parameters"
		Me.chkMillOperCoolant.AutoSize = True
		Me.chkMillOperCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillOperCoolant.Location = New System.Drawing.Point(10, 58)
		Me.chkMillOperCoolant.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMillOperCoolant.Name = "chkMillOperCoolant"
		Me.chkMillOperCoolant.Size = New System.Drawing.Size(62, 17)
		Me.chkMillOperCoolant.TabIndex = 3
		Me.chkMillOperCoolant.Text = "Coolant"
		Me.chkMillOperCoolant.UseVisualStyleBackColor = True
		Me.chkMillOperSubCoord.AutoSize = True
		Me.chkMillOperSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillOperSubCoord.Location = New System.Drawing.Point(10, 44)
		Me.chkMillOperSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMillOperSubCoord.Name = "chkMillOperSubCoord"
		Me.chkMillOperSubCoord.Size = New System.Drawing.Size(128, 17)
		Me.chkMillOperSubCoord.TabIndex = 2
		Me.chkMillOperSubCoord.Text = "Sub Work Coordinate"
		Me.chkMillOperSubCoord.UseVisualStyleBackColor = True
		Me.chkMillOperCoord.AutoSize = True
		Me.chkMillOperCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillOperCoord.Location = New System.Drawing.Point(10, 29)
		Me.chkMillOperCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMillOperCoord.Name = "chkMillOperCoord"
		Me.chkMillOperCoord.Size = New System.Drawing.Size(106, 17)
		Me.chkMillOperCoord.TabIndex = 1
		Me.chkMillOperCoord.Text = "Work Coordinate"
		Me.chkMillOperCoord.UseVisualStyleBackColor = True
		Me.chkMillOperAbsInc.AutoSize = True
		Me.chkMillOperAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillOperAbsInc.Location = New System.Drawing.Point(10, 15)
		Me.chkMillOperAbsInc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMillOperAbsInc.Name = "chkMillOperAbsInc"
		Me.chkMillOperAbsInc.Size = New System.Drawing.Size(137, 17)
		Me.chkMillOperAbsInc.TabIndex = 0
		Me.chkMillOperAbsInc.Text = "Absolute or Incremental"
		Me.chkMillOperAbsInc.UseVisualStyleBackColor = True
		Me.lblAttachCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAttachCode.Location = New System.Drawing.Point(9, 193)
		Me.lblAttachCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblAttachCode.Name = "lblAttachCode"
		Me.lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAttachCode.Size = New System.Drawing.Size(130, 15)
		Me.lblAttachCode.TabIndex = 404
		Me.lblAttachCode.Text = "Attribute Code:"
		Me.txtAttachCode.AcceptsReturn = True
		Me.txtAttachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAttachCode.Location = New System.Drawing.Point(9, 210)
		Me.txtAttachCode.Margin = New System.Windows.Forms.Padding(2)
		Me.txtAttachCode.MaxLength = 0
		Me.txtAttachCode.Multiline = True
		Me.txtAttachCode.Name = "txtAttachCode"
		Me.txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtAttachCode.Size = New System.Drawing.Size(462, 383)
		Me.txtAttachCode.TabIndex = 398
		Me.txtAttachCode.TabStop = False
		Me.txtAttachCode.WordWrap = False
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_124)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_123)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_122)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_121)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_120)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_118)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_119)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_117)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_116)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_115)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_4)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_16)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_3)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_114)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_113)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_92)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_102)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_101)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_100)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_104)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_105)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_103)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_106)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_95)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_94)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_98)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_97)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_99)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_96)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_91)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_90)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_89)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_88)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_87)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_86)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_85)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_83)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_82)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_81)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_80)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_79)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_78)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_77)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_76)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_75)
		Me._SSTab1_TabPage9.Controls.Add(txtCode)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_74)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_66)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_65)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_72)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_71)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_70)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_69)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_68)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_67)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_64)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_63)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_62)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_61)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_60)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_59)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_58)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_57)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_56)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_55)
		Me._SSTab1_TabPage9.Controls.Add(frmModal)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_84)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_93)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_73)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_107)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_108)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_109)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_110)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_111)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_112)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_7)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_6)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_8)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_54)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_18)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_17)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_48)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_52)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_53)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_51)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_46)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_45)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_44)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_43)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_42)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_41)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_40)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_39)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_38)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_36)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_35)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_34)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_33)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_32)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_31)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_30)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_29)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_28)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_24)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_23)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_22)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_50)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_49)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_47)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_37)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_11)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_27)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_26)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_25)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_21)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_20)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_19)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_15)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_14)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_13)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_12)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_10)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_9)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_5)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_2)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_1)
		Me._SSTab1_TabPage9.Controls.Add(cmdCodeClear)
		Me._SSTab1_TabPage9.Controls.Add(txtWindow)
		Me._SSTab1_TabPage9.Controls.Add(fraMainSections)
		Me._SSTab1_TabPage9.Controls.Add(lstSectionList)
		Me._SSTab1_TabPage9.Controls.Add(lblSectionList)
		Me._SSTab1_TabPage9.Controls.Add(lblSection)
		Me._SSTab1_TabPage9.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage9.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage9.Name = "_SSTab1_TabPage9"
		Me._SSTab1_TabPage9.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage9.TabIndex = 9
		Me._SSTab1_TabPage9.Text = "Sections"
		Me._cmdCode_124.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_124.Enabled = False
		Me._cmdCode_124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_124, CType(124, Short))
		Me._cmdCode_124.Location = New System.Drawing.Point(900, 554)
		Me._cmdCode_124.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_124.Name = "_cmdCode_124"
		Me._cmdCode_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_124.Size = New System.Drawing.Size(238, 19)
		Me._cmdCode_124.TabIndex = 514
		Me._cmdCode_124.Text = "Revision"
		Me._cmdCode_124.UseVisualStyleBackColor = False
		Me._cmdCode_123.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_123, CType(123, Short))
		Me._cmdCode_123.Location = New System.Drawing.Point(1112, 417)
		Me._cmdCode_123.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_123.Name = "_cmdCode_123"
		Me._cmdCode_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_123.Size = New System.Drawing.Size(27, 19)
		Me._cmdCode_123.TabIndex = 499
		Me._cmdCode_123.Text = "FZ"
		Me._cmdCode_123.UseVisualStyleBackColor = False
		Me._cmdCode_122.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_122, CType(122, Short))
		Me._cmdCode_122.Location = New System.Drawing.Point(1084, 417)
		Me._cmdCode_122.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_122.Name = "_cmdCode_122"
		Me._cmdCode_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_122.Size = New System.Drawing.Size(27, 19)
		Me._cmdCode_122.TabIndex = 498
		Me._cmdCode_122.Text = "FY"
		Me._cmdCode_122.UseVisualStyleBackColor = False
		Me._cmdCode_121.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_121.Enabled = False
		Me._cmdCode_121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_121, CType(121, Short))
		Me._cmdCode_121.Location = New System.Drawing.Point(781, 516)
		Me._cmdCode_121.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_121.Name = "_cmdCode_121"
		Me._cmdCode_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_121.Size = New System.Drawing.Size(97, 19)
		Me._cmdCode_121.TabIndex = 488
		Me._cmdCode_121.TabStop = False
		Me._cmdCode_121.Text = "Date"
		Me._cmdCode_121.UseVisualStyleBackColor = False
		Me._cmdCode_120.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_120.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_120.Enabled = False
		Me._cmdCode_120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_120.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_120, CType(120, Short))
		Me._cmdCode_120.Location = New System.Drawing.Point(781, 496)
		Me._cmdCode_120.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_120.Name = "_cmdCode_120"
		Me._cmdCode_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_120.Size = New System.Drawing.Size(97, 19)
		Me._cmdCode_120.TabIndex = 487
		Me._cmdCode_120.TabStop = False
		Me._cmdCode_120.Text = "Oper. Number"
		Me._cmdCode_120.UseVisualStyleBackColor = False
		Me._cmdCode_118.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_118.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_118.Enabled = False
		Me._cmdCode_118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_118.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_118, CType(118, Short))
		Me._cmdCode_118.Location = New System.Drawing.Point(670, 496)
		Me._cmdCode_118.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_118.Name = "_cmdCode_118"
		Me._cmdCode_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_118.Size = New System.Drawing.Size(110, 19)
		Me._cmdCode_118.TabIndex = 486
		Me._cmdCode_118.TabStop = False
		Me._cmdCode_118.Text = "Customer Name"
		Me._cmdCode_118.UseVisualStyleBackColor = False
		Me._cmdCode_119.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_119.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_119.Enabled = False
		Me._cmdCode_119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_119.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_119, CType(119, Short))
		Me._cmdCode_119.Location = New System.Drawing.Point(670, 516)
		Me._cmdCode_119.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_119.Name = "_cmdCode_119"
		Me._cmdCode_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_119.Size = New System.Drawing.Size(110, 19)
		Me._cmdCode_119.TabIndex = 485
		Me._cmdCode_119.TabStop = False
		Me._cmdCode_119.Text = "Programmer"
		Me._cmdCode_119.UseVisualStyleBackColor = False
		Me._cmdCode_117.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_117.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_117.Enabled = False
		Me._cmdCode_117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_117.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_117, CType(117, Short))
		Me._cmdCode_117.Location = New System.Drawing.Point(770, 476)
		Me._cmdCode_117.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_117.Name = "_cmdCode_117"
		Me._cmdCode_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_117.Size = New System.Drawing.Size(109, 19)
		Me._cmdCode_117.TabIndex = 484
		Me._cmdCode_117.TabStop = False
		Me._cmdCode_117.Text = "Part Name"
		Me._cmdCode_117.UseVisualStyleBackColor = False
		Me._cmdCode_116.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_116.Enabled = False
		Me._cmdCode_116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_116.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_116, CType(116, Short))
		Me._cmdCode_116.Location = New System.Drawing.Point(670, 476)
		Me._cmdCode_116.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_116.Name = "_cmdCode_116"
		Me._cmdCode_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_116.Size = New System.Drawing.Size(98, 19)
		Me._cmdCode_116.TabIndex = 483
		Me._cmdCode_116.TabStop = False
		Me._cmdCode_116.Text = "Part Number"
		Me._cmdCode_116.UseVisualStyleBackColor = False
		Me._cmdCode_115.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_115.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_115.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_115, CType(115, Short))
		Me._cmdCode_115.Location = New System.Drawing.Point(826, 397)
		Me._cmdCode_115.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_115.Name = "_cmdCode_115"
		Me._cmdCode_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_115.Size = New System.Drawing.Size(52, 19)
		Me._cmdCode_115.TabIndex = 470
		Me._cmdCode_115.TabStop = False
		Me._cmdCode_115.Text = "Blank"
		Me._cmdCode_115.UseVisualStyleBackColor = False
		Me._cmdCode_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_4.Enabled = False
		Me._cmdCode_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_4, CType(4, Short))
		Me._cmdCode_4.Location = New System.Drawing.Point(670, 437)
		Me._cmdCode_4.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_4.Name = "_cmdCode_4"
		Me._cmdCode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_4.Size = New System.Drawing.Size(98, 19)
		Me._cmdCode_4.TabIndex = 283
		Me._cmdCode_4.TabStop = False
		Me._cmdCode_4.Text = "O Program No."
		Me._cmdCode_4.UseVisualStyleBackColor = False
		Me._cmdCode_16.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_16, CType(16, Short))
		Me._cmdCode_16.Location = New System.Drawing.Point(792, 572)
		Me._cmdCode_16.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_16.Name = "_cmdCode_16"
		Me._cmdCode_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_16.Size = New System.Drawing.Size(86, 19)
		Me._cmdCode_16.TabIndex = 282
		Me._cmdCode_16.TabStop = False
		Me._cmdCode_16.Text = "G20 or G21"
		Me._cmdCode_16.UseVisualStyleBackColor = False
		Me._cmdCode_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_3, CType(3, Short))
		Me._cmdCode_3.Location = New System.Drawing.Point(770, 397)
		Me._cmdCode_3.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_3.Name = "_cmdCode_3"
		Me._cmdCode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_3.Size = New System.Drawing.Size(56, 19)
		Me._cmdCode_3.TabIndex = 280
		Me._cmdCode_3.TabStop = False
		Me._cmdCode_3.Text = "EOL"
		Me._cmdCode_3.UseVisualStyleBackColor = False
		Me._cmdCode_114.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_114.Enabled = False
		Me._cmdCode_114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_114.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_114, CType(114, Short))
		Me._cmdCode_114.Location = New System.Drawing.Point(770, 417)
		Me._cmdCode_114.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_114.Name = "_cmdCode_114"
		Me._cmdCode_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_114.Size = New System.Drawing.Size(109, 19)
		Me._cmdCode_114.TabIndex = 452
		Me._cmdCode_114.TabStop = False
		Me._cmdCode_114.Text = "Program Name"
		Me._cmdCode_114.UseVisualStyleBackColor = False
		Me._cmdCode_113.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_113.Enabled = False
		Me._cmdCode_113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_113, CType(113, Short))
		Me._cmdCode_113.Location = New System.Drawing.Point(670, 417)
		Me._cmdCode_113.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_113.Name = "_cmdCode_113"
		Me._cmdCode_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_113.Size = New System.Drawing.Size(98, 19)
		Me._cmdCode_113.TabIndex = 444
		Me._cmdCode_113.TabStop = False
		Me._cmdCode_113.Text = "Tool Sequence"
		Me._cmdCode_113.UseVisualStyleBackColor = False
		Me._cmdCode_92.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_92, CType(92, Short))
		Me._cmdCode_92.Location = New System.Drawing.Point(1095, 397)
		Me._cmdCode_92.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_92.Name = "_cmdCode_92"
		Me._cmdCode_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_92.Size = New System.Drawing.Size(19, 19)
		Me._cmdCode_92.TabIndex = 394
		Me._cmdCode_92.TabStop = False
		Me._cmdCode_92.Text = "R"
		Me._cmdCode_92.UseVisualStyleBackColor = False
		Me._cmdCode_102.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_102, CType(102, Short))
		Me._cmdCode_102.Location = New System.Drawing.Point(1078, 457)
		Me._cmdCode_102.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_102.Name = "_cmdCode_102"
		Me._cmdCode_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_102.Size = New System.Drawing.Size(61, 19)
		Me._cmdCode_102.TabIndex = 393
		Me._cmdCode_102.TabStop = False
		Me._cmdCode_102.Text = "Z Offset"
		Me._cmdCode_102.UseVisualStyleBackColor = False
		Me._cmdCode_101.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_101, CType(101, Short))
		Me._cmdCode_101.Location = New System.Drawing.Point(1018, 457)
		Me._cmdCode_101.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_101.Name = "_cmdCode_101"
		Me._cmdCode_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_101.Size = New System.Drawing.Size(58, 19)
		Me._cmdCode_101.TabIndex = 392
		Me._cmdCode_101.TabStop = False
		Me._cmdCode_101.Text = "Y Offset"
		Me._cmdCode_101.UseVisualStyleBackColor = False
		Me._cmdCode_100.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_100, CType(100, Short))
		Me._cmdCode_100.Location = New System.Drawing.Point(959, 457)
		Me._cmdCode_100.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_100.Name = "_cmdCode_100"
		Me._cmdCode_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_100.Size = New System.Drawing.Size(58, 19)
		Me._cmdCode_100.TabIndex = 391
		Me._cmdCode_100.TabStop = False
		Me._cmdCode_100.Text = "X Offset"
		Me._cmdCode_100.UseVisualStyleBackColor = False
		Me._cmdCode_104.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCode_104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdCode_104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCode.SetIndex(_cmdCode_104, CType(104, Short))
		Me._cmdCode_104.Location = New System.Drawing.Point(900, 495)
		Me._cmdCode_104.Margin = New System.Windows.Forms.Padding(2)
		Me._cmdCode_104.Name = "_cmdCode_104"
		Me._cmdCode_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCode_104.Size = New System.Drawing.Size(118, 19)
		Me._cmdCode_104.TabIndex = 390
		Me._cmdCode_104.TabStop = False
		Me._cmdCode_104.Text = "Next Tool"
		Me._cmdCode_104.UseVisualStyleBackColor = False
		Me._cmdCode_105.BackColor = System.Drawing.SystemColors.Control
		Me._cmdCode_105.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
#End Region 
End Class
