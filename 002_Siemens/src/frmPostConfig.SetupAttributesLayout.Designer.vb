Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		_lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
		_lblSetup_3.Location = New System.Drawing.Point(12, 37)
		_lblSetup_3.Name = "_lblSetup_3"
		_lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_3.Size = New System.Drawing.Size(121, 16)
		_lblSetup_3.TabIndex = 408
		_lblSetup_3.Text = "Default Material type"
		_fraSetup_1.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_1.Controls.Add(txtSetupProDefault)
		_fraSetup_1.Controls.Add(chkSetupProNum)
		_fraSetup_1.Controls.Add(_lblSetup_1)
		_fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_1, CType(1, Short))
		_fraSetup_1.Location = New System.Drawing.Point(12, 26)
		_fraSetup_1.Name = "_fraSetup_1"
		_fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_1.Size = New System.Drawing.Size(241, 60)
		_fraSetup_1.TabIndex = 409
		_fraSetup_1.TabStop = False
		_fraSetup_1.Text = "Program Number"
		txtSetupProDefault.AcceptsReturn = True
		txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
		txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		txtSetupProDefault.Enabled = False
		txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
		txtSetupProDefault.Location = New System.Drawing.Point(143, 33)
		txtSetupProDefault.MaxLength = 0
		txtSetupProDefault.Name = "txtSetupProDefault"
		txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtSetupProDefault.Size = New System.Drawing.Size(90, 20)
		txtSetupProDefault.TabIndex = 198
		chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
		chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
		chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
		chkSetupProNum.Location = New System.Drawing.Point(8, 11)
		chkSetupProNum.Name = "chkSetupProNum"
		chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkSetupProNum.Size = New System.Drawing.Size(129, 16)
		chkSetupProNum.TabIndex = 197
		chkSetupProNum.Text = "Prompt For"
		chkSetupProNum.UseVisualStyleBackColor = False
		_lblSetup_1.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_1, CType(1, Short))
		_lblSetup_1.Location = New System.Drawing.Point(8, 37)
		_lblSetup_1.Name = "_lblSetup_1"
		_lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_1.Size = New System.Drawing.Size(135, 12)
		_lblSetup_1.TabIndex = 410
		_lblSetup_1.Text = "Default Program Number"
		txtSetupCode.AcceptsReturn = True
		txtSetupCode.BackColor = System.Drawing.SystemColors.Window
		txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
		txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
		txtSetupCode.Location = New System.Drawing.Point(12, 260)
		txtSetupCode.MaxLength = 0
		txtSetupCode.Multiline = True
		txtSetupCode.Name = "txtSetupCode"
		txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		txtSetupCode.Size = New System.Drawing.Size(505, 231)
		txtSetupCode.TabIndex = 411
		txtSetupCode.TabStop = False
		txtSetupCode.WordWrap = False
		_fraSetup_5.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_5.Controls.Add(txtCoord)
		_fraSetup_5.Controls.Add(chkCoord)
		_fraSetup_5.Controls.Add(_lblSetup_5)
		_fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_5, CType(5, Short))
		_fraSetup_5.Location = New System.Drawing.Point(264, 97)
		_fraSetup_5.Name = "_fraSetup_5"
		_fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_5.Size = New System.Drawing.Size(253, 60)
		_fraSetup_5.TabIndex = 445
		_fraSetup_5.TabStop = False
		_fraSetup_5.Text = "Coord Distance"
		txtCoord.AcceptsReturn = True
		txtCoord.BackColor = System.Drawing.SystemColors.Window
		txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
		txtCoord.Enabled = False
		txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
		txtCoord.Location = New System.Drawing.Point(148, 33)
		txtCoord.MaxLength = 0
		txtCoord.Name = "txtCoord"
		txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtCoord.Size = New System.Drawing.Size(93, 20)
		txtCoord.TabIndex = 206
		chkCoord.BackColor = System.Drawing.SystemColors.Control
		chkCoord.Cursor = System.Windows.Forms.Cursors.Default
		chkCoord.Enabled = False
		chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		chkCoord.Location = New System.Drawing.Point(8, 15)
		chkCoord.Name = "chkCoord"
		chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkCoord.Size = New System.Drawing.Size(129, 16)
		chkCoord.TabIndex = 205
		chkCoord.Text = "Prompt For"
		chkCoord.UseVisualStyleBackColor = False
		_lblSetup_5.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_5, CType(5, Short))
		_lblSetup_5.Location = New System.Drawing.Point(8, 37)
		_lblSetup_5.Name = "_lblSetup_5"
		_lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_5.Size = New System.Drawing.Size(137, 12)
		_lblSetup_5.TabIndex = 446
		_lblSetup_5.Text = "Default Coord Distance"
		_fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_2.Controls.Add(txtProName)
		_fraSetup_2.Controls.Add(chkProName)
		_fraSetup_2.Controls.Add(_lblSetup_2)
		_fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_2, CType(2, Short))
		_fraSetup_2.Location = New System.Drawing.Point(12, 97)
		_fraSetup_2.Name = "_fraSetup_2"
		_fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_2.Size = New System.Drawing.Size(241, 60)
		_fraSetup_2.TabIndex = 453
		_fraSetup_2.TabStop = False
		_fraSetup_2.Text = "Program Name"
		txtProName.AcceptsReturn = True
		txtProName.BackColor = System.Drawing.SystemColors.Window
		txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
		txtProName.Enabled = False
		txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtProName.ForeColor = System.Drawing.SystemColors.WindowText
		txtProName.Location = New System.Drawing.Point(140, 33)
		txtProName.MaxLength = 0
		txtProName.Name = "txtProName"
		txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtProName.Size = New System.Drawing.Size(93, 20)
		txtProName.TabIndex = 200
		chkProName.BackColor = System.Drawing.SystemColors.Control
		chkProName.Cursor = System.Windows.Forms.Cursors.Default
		chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkProName.ForeColor = System.Drawing.SystemColors.ControlText
		chkProName.Location = New System.Drawing.Point(8, 15)
		chkProName.Name = "chkProName"
		chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkProName.Size = New System.Drawing.Size(129, 16)
		chkProName.TabIndex = 199
		chkProName.Text = "Prompt For"
		chkProName.UseVisualStyleBackColor = False
		_lblSetup_2.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_2, CType(2, Short))
		_lblSetup_2.Location = New System.Drawing.Point(8, 37)
		_lblSetup_2.Name = "_lblSetup_2"
		_lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_2.Size = New System.Drawing.Size(129, 12)
		_lblSetup_2.TabIndex = 454
		_lblSetup_2.Text = "Default Program Name"
		_fraSetup_6.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_6.Controls.Add(txtPartNumber)
		_fraSetup_6.Controls.Add(chkPartNumber)
		_fraSetup_6.Controls.Add(_lblSetup_6)
		_fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_6, CType(6, Short))
		_fraSetup_6.Location = New System.Drawing.Point(264, 167)
		_fraSetup_6.Name = "_fraSetup_6"
		_fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_6.Size = New System.Drawing.Size(253, 60)
		_fraSetup_6.TabIndex = 471
		_fraSetup_6.TabStop = False
		_fraSetup_6.Text = "Part Number"
		txtPartNumber.AcceptsReturn = True
		txtPartNumber.BackColor = System.Drawing.SystemColors.Window
		txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		txtPartNumber.Enabled = False
		txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
		txtPartNumber.Location = New System.Drawing.Point(148, 33)
		txtPartNumber.MaxLength = 0
		txtPartNumber.Name = "txtPartNumber"
		txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtPartNumber.Size = New System.Drawing.Size(93, 20)
		txtPartNumber.TabIndex = 208
		chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		chkPartNumber.Location = New System.Drawing.Point(8, 15)
		chkPartNumber.Name = "chkPartNumber"
		chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkPartNumber.Size = New System.Drawing.Size(129, 16)
		chkPartNumber.TabIndex = 207
		chkPartNumber.Text = "Prompt For"
		chkPartNumber.UseVisualStyleBackColor = False
		_lblSetup_6.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_6, CType(6, Short))
		_lblSetup_6.Location = New System.Drawing.Point(8, 37)
		_lblSetup_6.Name = "_lblSetup_6"
		_lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_6.Size = New System.Drawing.Size(133, 12)
		_lblSetup_6.TabIndex = 477
		_lblSetup_6.Text = "Default Part Number"
		_fraSetup_7.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_7.Controls.Add(txtPartName)
		_fraSetup_7.Controls.Add(chkPartName)
		_fraSetup_7.Controls.Add(_lblSetup_7)
		_fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_7, CType(7, Short))
		_fraSetup_7.Location = New System.Drawing.Point(528, 26)
		_fraSetup_7.Name = "_fraSetup_7"
		_fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_7.Size = New System.Drawing.Size(253, 60)
		_fraSetup_7.TabIndex = 472
		_fraSetup_7.TabStop = False
		_fraSetup_7.Text = "Part Name"
		txtPartName.AcceptsReturn = True
		txtPartName.BackColor = System.Drawing.SystemColors.Window
		txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
		txtPartName.Enabled = False
		txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
		txtPartName.Location = New System.Drawing.Point(156, 33)
		txtPartName.MaxLength = 0
		txtPartName.Name = "txtPartName"
		txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtPartName.Size = New System.Drawing.Size(85, 20)
		txtPartName.TabIndex = 210
		chkPartName.BackColor = System.Drawing.SystemColors.Control
		chkPartName.Cursor = System.Windows.Forms.Cursors.Default
		chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		chkPartName.Location = New System.Drawing.Point(8, 15)
		chkPartName.Name = "chkPartName"
		chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkPartName.Size = New System.Drawing.Size(129, 16)
		chkPartName.TabIndex = 209
		chkPartName.Text = "Prompt For"
		chkPartName.UseVisualStyleBackColor = False
		_lblSetup_7.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_7, CType(7, Short))
		_lblSetup_7.Location = New System.Drawing.Point(8, 37)
		_lblSetup_7.Name = "_lblSetup_7"
		_lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_7.Size = New System.Drawing.Size(145, 12)
		_lblSetup_7.TabIndex = 478
		_lblSetup_7.Text = "Default Part Name"
		_fraSetup_8.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_8.Controls.Add(chkCustomerName)
		_fraSetup_8.Controls.Add(txtCustomerName)
		_fraSetup_8.Controls.Add(_lblSetup_8)
		_fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_8, CType(8, Short))
		_fraSetup_8.Location = New System.Drawing.Point(528, 97)
		_fraSetup_8.Name = "_fraSetup_8"
		_fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_8.Size = New System.Drawing.Size(253, 60)
		_fraSetup_8.TabIndex = 473
		_fraSetup_8.TabStop = False
		_fraSetup_8.Text = "Customer Name"
		chkCustomerName.BackColor = System.Drawing.SystemColors.Control
		chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
		chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		chkCustomerName.Location = New System.Drawing.Point(8, 15)
		chkCustomerName.Name = "chkCustomerName"
		chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkCustomerName.Size = New System.Drawing.Size(129, 16)
		chkCustomerName.TabIndex = 211
		chkCustomerName.Text = "Prompt For"
		chkCustomerName.UseVisualStyleBackColor = False
		txtCustomerName.AcceptsReturn = True
		txtCustomerName.BackColor = System.Drawing.SystemColors.Window
		txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
		txtCustomerName.Enabled = False
		txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
		txtCustomerName.Location = New System.Drawing.Point(156, 33)
		txtCustomerName.MaxLength = 0
		txtCustomerName.Name = "txtCustomerName"
		txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtCustomerName.Size = New System.Drawing.Size(85, 20)
		txtCustomerName.TabIndex = 212
		_lblSetup_8.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_8, CType(8, Short))
		_lblSetup_8.Location = New System.Drawing.Point(8, 37)
		_lblSetup_8.Name = "_lblSetup_8"
		_lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_8.Size = New System.Drawing.Size(145, 12)
		_lblSetup_8.TabIndex = 479
		_lblSetup_8.Text = "Default Customer Name"
		_fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_9.Controls.Add(chkProgrammer)
		_fraSetup_9.Controls.Add(txtProgrammer)
		_fraSetup_9.Controls.Add(_lblSetup_9)
		_fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
		_fraSetup_9.Location = New System.Drawing.Point(528, 167)
		_fraSetup_9.Name = "_fraSetup_9"
		_fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_9.Size = New System.Drawing.Size(253, 60)
		_fraSetup_9.TabIndex = 474
		_fraSetup_9.TabStop = False
		_fraSetup_9.Text = "Programmer"
		chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		chkProgrammer.Location = New System.Drawing.Point(12, 15)
		chkProgrammer.Name = "chkProgrammer"
		chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkProgrammer.Size = New System.Drawing.Size(129, 16)
		chkProgrammer.TabIndex = 213
		chkProgrammer.Text = "Prompt For"
		chkProgrammer.UseVisualStyleBackColor = False
		txtProgrammer.AcceptsReturn = True
		txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		txtProgrammer.Enabled = False
		txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		txtProgrammer.Location = New System.Drawing.Point(156, 33)
		txtProgrammer.MaxLength = 0
		txtProgrammer.Name = "txtProgrammer"
		txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtProgrammer.Size = New System.Drawing.Size(85, 20)
		txtProgrammer.TabIndex = 214
		_lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
		_lblSetup_9.Location = New System.Drawing.Point(12, 37)
		_lblSetup_9.Name = "_lblSetup_9"
		_lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_9.Size = New System.Drawing.Size(141, 12)
		_lblSetup_9.TabIndex = 480
		_lblSetup_9.Text = "Default Programmer"
		_fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_10.Controls.Add(chkOperationNumber)
		_fraSetup_10.Controls.Add(txtOperationNumber)
		_fraSetup_10.Controls.Add(_lblSetup_10)
		_fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
		_fraSetup_10.Location = New System.Drawing.Point(528, 253)
		_fraSetup_10.Name = "_fraSetup_10"
		_fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_10.Size = New System.Drawing.Size(253, 60)
		_fraSetup_10.TabIndex = 475
		_fraSetup_10.TabStop = False
		_fraSetup_10.Text = "Operation Number"
		chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		chkOperationNumber.Location = New System.Drawing.Point(12, 15)
		chkOperationNumber.Name = "chkOperationNumber"
		chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkOperationNumber.Size = New System.Drawing.Size(129, 16)
		chkOperationNumber.TabIndex = 215
		chkOperationNumber.Text = "Prompt For"
		chkOperationNumber.UseVisualStyleBackColor = False
		txtOperationNumber.AcceptsReturn = True
		txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
		txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		txtOperationNumber.Enabled = False
		txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
		txtOperationNumber.Location = New System.Drawing.Point(151, 33)
		txtOperationNumber.MaxLength = 0
		txtOperationNumber.Name = "txtOperationNumber"
		txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtOperationNumber.Size = New System.Drawing.Size(90, 20)
		txtOperationNumber.TabIndex = 216
		_lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
		_lblSetup_10.Location = New System.Drawing.Point(12, 37)
		_lblSetup_10.Name = "_lblSetup_10"
		_lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_10.Size = New System.Drawing.Size(140, 12)
		_lblSetup_10.TabIndex = 481
		_lblSetup_10.Text = "Default Operation Number"
		_fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_11.Controls.Add(chkDate)
		_fraSetup_11.Controls.Add(txtDate)
		_fraSetup_11.Controls.Add(_lblSetup_11)
		_fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
		_fraSetup_11.Location = New System.Drawing.Point(528, 323)
		_fraSetup_11.Name = "_fraSetup_11"
		_fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_11.Size = New System.Drawing.Size(253, 60)
		_fraSetup_11.TabIndex = 476
		_fraSetup_11.TabStop = False
		_fraSetup_11.Text = "Date"
		chkDate.BackColor = System.Drawing.SystemColors.Control
		chkDate.Cursor = System.Windows.Forms.Cursors.Default
		chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkDate.ForeColor = System.Drawing.SystemColors.ControlText
		chkDate.Location = New System.Drawing.Point(12, 15)
		chkDate.Name = "chkDate"
		chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkDate.Size = New System.Drawing.Size(129, 16)
		chkDate.TabIndex = 217
		chkDate.Text = "Prompt For"
		chkDate.UseVisualStyleBackColor = False
		txtDate.AcceptsReturn = True
		txtDate.BackColor = System.Drawing.SystemColors.Window
		txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDate.Enabled = False
		txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		txtDate.Location = New System.Drawing.Point(144, 33)
		txtDate.MaxLength = 0
		txtDate.Name = "txtDate"
		txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDate.Size = New System.Drawing.Size(97, 20)
		txtDate.TabIndex = 218
		_lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
		_lblSetup_11.Location = New System.Drawing.Point(12, 37)
		_lblSetup_11.Name = "_lblSetup_11"
		_lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_11.Size = New System.Drawing.Size(129, 12)
		_lblSetup_11.TabIndex = 482
		_lblSetup_11.Text = "Default Date"
		_fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		_fraSetup_12.Controls.Add(txtRevision)
		_fraSetup_12.Controls.Add(chkRevision)
		_fraSetup_12.Controls.Add(_lblSetup_12)
		_fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
		_fraSetup_12.Location = New System.Drawing.Point(528, 394)
		_fraSetup_12.Name = "_fraSetup_12"
		_fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		_fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_fraSetup_12.Size = New System.Drawing.Size(253, 60)
		_fraSetup_12.TabIndex = 510
		_fraSetup_12.TabStop = False
		_fraSetup_12.Text = "Revision"
		txtRevision.AcceptsReturn = True
		txtRevision.BackColor = System.Drawing.SystemColors.Window
		txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
		txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
		txtRevision.Location = New System.Drawing.Point(144, 33)
		txtRevision.MaxLength = 0
		txtRevision.Name = "txtRevision"
		txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtRevision.Size = New System.Drawing.Size(97, 20)
		txtRevision.TabIndex = 513
		chkRevision.BackColor = System.Drawing.SystemColors.Control
		chkRevision.Cursor = System.Windows.Forms.Cursors.Default
		chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
		chkRevision.Location = New System.Drawing.Point(12, 19)
		chkRevision.Name = "chkRevision"
		chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkRevision.Size = New System.Drawing.Size(129, 16)
		chkRevision.TabIndex = 512
		chkRevision.Text = "Prompt For"
		chkRevision.UseVisualStyleBackColor = False
		_lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		_lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
		_lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
		_lblSetup_12.Location = New System.Drawing.Point(12, 37)
		_lblSetup_12.Name = "_lblSetup_12"
		_lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lblSetup_12.Size = New System.Drawing.Size(125, 12)
		_lblSetup_12.TabIndex = 511
		_lblSetup_12.Text = "Default Revision"
		_SSTab1_TabPage8.Controls.Add(lblAttachCode)
		_SSTab1_TabPage8.Controls.Add(fraProStop)
		_SSTab1_TabPage8.Controls.Add(txtAttachCode)
		_SSTab1_TabPage8.Controls.Add(fraOptStop)
		_SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
		_SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
		_SSTab1_TabPage8.Size = New System.Drawing.Size(789, 744)
		_SSTab1_TabPage8.TabIndex = 8
		_SSTab1_TabPage8.Text = "Attributes"
		lblAttachCode.BackColor = System.Drawing.SystemColors.Control
		lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
		lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
		lblAttachCode.Location = New System.Drawing.Point(12, 208)
		lblAttachCode.Name = "lblAttachCode"
		lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblAttachCode.Size = New System.Drawing.Size(173, 16)
		lblAttachCode.TabIndex = 404
		lblAttachCode.Text = "Attribute Code:"
		fraProStop.BackColor = System.Drawing.SystemColors.Control
		fraProStop.Controls.Add(_chkOperCW_1)
		fraProStop.Controls.Add(chkProStop)
		fraProStop.Controls.Add(lblProgramStop)
		fraProStop.Controls.Add(lblProStop)
		fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
		fraProStop.Location = New System.Drawing.Point(12, 26)
		fraProStop.Name = "fraProStop"
		fraProStop.Padding = New System.Windows.Forms.Padding(0)
		fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		fraProStop.Size = New System.Drawing.Size(477, 79)
		fraProStop.TabIndex = 395
		fraProStop.TabStop = False
		fraProStop.Text = "Program Stop"
		_chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
		_chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
		_chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_1, CType(1, Short))
		_chkOperCW_1.Location = New System.Drawing.Point(24, 45)
		_chkOperCW_1.Name = "_chkOperCW_1"
		_chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_chkOperCW_1.Size = New System.Drawing.Size(185, 16)
		_chkOperCW_1.TabIndex = 508
		_chkOperCW_1.Text = "Make Available in CAMWorks"
		_chkOperCW_1.UseVisualStyleBackColor = False
		chkProStop.BackColor = System.Drawing.SystemColors.Control
		chkProStop.Cursor = System.Windows.Forms.Cursors.Default
		chkProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkProStop.ForeColor = System.Drawing.SystemColors.ControlText
		chkProStop.Location = New System.Drawing.Point(24, 22)
		chkProStop.Name = "chkProStop"
		chkProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkProStop.Size = New System.Drawing.Size(137, 16)
		chkProStop.TabIndex = 219
		chkProStop.Text = "Make Available in CAM"
		chkProStop.UseVisualStyleBackColor = False
		lblProgramStop.BackColor = System.Drawing.SystemColors.Control
		lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		lblProgramStop.Location = New System.Drawing.Point(244, 45)
		lblProgramStop.Name = "lblProgramStop"
		lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblProgramStop.Size = New System.Drawing.Size(105, 16)
		lblProgramStop.TabIndex = 397
		lblProgramStop.Text = "Program Stop Code"
		lblProStop.BackColor = System.Drawing.SystemColors.Window
		lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		lblProStop.Cursor = System.Windows.Forms.Cursors.Default
		lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
		lblProStop.Location = New System.Drawing.Point(352, 45)
		lblProStop.Name = "lblProStop"
		lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblProStop.Size = New System.Drawing.Size(109, 16)
		lblProStop.TabIndex = 396
		txtAttachCode.AcceptsReturn = True
		txtAttachCode.BackColor = System.Drawing.SystemColors.Window
		txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
		txtAttachCode.Location = New System.Drawing.Point(12, 223)
		txtAttachCode.MaxLength = 0
		txtAttachCode.Multiline = True
		txtAttachCode.Name = "txtAttachCode"
		txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		txtAttachCode.Size = New System.Drawing.Size(477, 231)
		txtAttachCode.TabIndex = 398
		txtAttachCode.TabStop = False
		txtAttachCode.WordWrap = False
		fraOptStop.BackColor = System.Drawing.SystemColors.Control
		fraOptStop.Controls.Add(_chkOperCW_2)
		fraOptStop.Controls.Add(txtMachineCode)
		fraOptStop.Controls.Add(cmdMachineCancel)
		fraOptStop.Controls.Add(chkOptStop)
		fraOptStop.Controls.Add(lblOptionalStop)
		fraOptStop.Controls.Add(lblOptStop)
		fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
		fraOptStop.Location = New System.Drawing.Point(12, 115)
		fraOptStop.Name = "fraOptStop"
		fraOptStop.Padding = New System.Windows.Forms.Padding(0)
		fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		fraOptStop.Size = New System.Drawing.Size(477, 79)
		fraOptStop.TabIndex = 399
		fraOptStop.TabStop = False
		fraOptStop.Text = "Optional Stop"
		_chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
		_chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
		_chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_2, CType(2, Short))
		_chkOperCW_2.Location = New System.Drawing.Point(24, 45)
		_chkOperCW_2.Name = "_chkOperCW_2"
		_chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_chkOperCW_2.Size = New System.Drawing.Size(201, 16)
		_chkOperCW_2.TabIndex = 509
		_chkOperCW_2.Text = "Make Available in CAMWorks"
		_chkOperCW_2.UseVisualStyleBackColor = False
		txtMachineCode.AcceptsReturn = True
		txtMachineCode.BackColor = System.Drawing.SystemColors.Window
		txtMachineCode.Cursor = System.Windows.Forms.Cursors.IBeam
		txtMachineCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtMachineCode.ForeColor = System.Drawing.SystemColors.WindowText
		txtMachineCode.Location = New System.Drawing.Point(-4976, 334)
		txtMachineCode.MaxLength = 0
		txtMachineCode.Multiline = True
		txtMachineCode.Name = "txtMachineCode"
		txtMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtMachineCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		txtMachineCode.Size = New System.Drawing.Size(377, 231)
		txtMachineCode.TabIndex = 401
		txtMachineCode.TabStop = False
		cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
		cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
		cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
		cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
		cmdMachineCancel.Name = "cmdMachineCancel"
		cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
		cmdMachineCancel.TabIndex = 400
		cmdMachineCancel.TabStop = False
		cmdMachineCancel.Text = "Cancel"
		cmdMachineCancel.UseVisualStyleBackColor = False
		chkOptStop.BackColor = System.Drawing.SystemColors.Control
		chkOptStop.Cursor = System.Windows.Forms.Cursors.Default
		chkOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		chkOptStop.ForeColor = System.Drawing.SystemColors.ControlText
		chkOptStop.Location = New System.Drawing.Point(24, 22)
		chkOptStop.Name = "chkOptStop"
		chkOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		chkOptStop.Size = New System.Drawing.Size(137, 16)
		chkOptStop.TabIndex = 220
		chkOptStop.Text = "Make Available in CAM"
		chkOptStop.UseVisualStyleBackColor = False
		lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		lblOptionalStop.Location = New System.Drawing.Point(244, 45)
		lblOptionalStop.Name = "lblOptionalStop"
		lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblOptionalStop.Size = New System.Drawing.Size(105, 16)
		lblOptionalStop.TabIndex = 403
		lblOptionalStop.Text = "Optional Stop Code"
		lblOptStop.BackColor = System.Drawing.SystemColors.Window
		lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
		lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
		lblOptStop.Location = New System.Drawing.Point(352, 45)
		lblOptStop.Name = "lblOptStop"
		lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblOptStop.Size = New System.Drawing.Size(109, 16)
		lblOptStop.TabIndex = 402
		_SSTab1_TabPage9.Controls.Add(_cmdCode_124)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_123)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_122)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_121)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_120)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_118)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_119)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_117)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_116)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_115)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_4)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_16)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_3)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_114)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_113)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_92)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_102)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_101)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_100)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_104)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_105)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_103)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_106)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_95)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_94)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_98)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_97)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_99)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_96)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_91)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_90)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_89)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_88)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_87)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_86)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_85)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_83)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_82)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_81)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_80)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_79)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_78)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_77)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_76)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_75)
		_SSTab1_TabPage9.Controls.Add(txtCode)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_74)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_66)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_65)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_72)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_71)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_70)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_69)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_68)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_67)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_64)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_63)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_62)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_61)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_60)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_59)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_58)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_57)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_56)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_55)
		_SSTab1_TabPage9.Controls.Add(frmModal)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_84)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_93)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_73)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_107)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_108)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_109)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_110)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_111)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_112)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_7)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_6)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_8)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_54)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_18)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_17)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_48)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_52)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_53)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_51)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_46)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_45)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_44)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_43)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_42)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_41)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_40)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_39)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_38)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_36)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_35)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_34)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_33)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_32)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_31)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_30)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_29)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_28)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_24)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_23)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_22)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_50)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_49)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_47)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_37)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_11)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_27)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_26)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_25)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_21)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_20)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_19)
		_SSTab1_TabPage9.Controls.Add(_cmdCode_15)
	End Sub
#End Region 
End Class
