Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me._SSTab1_TabPage7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
        Me._SSTab1_TabPage7.Size = New System.Drawing.Size(1159, 883)
        Me._SSTab1_TabPage7.TabIndex = 7
        Me._SSTab1_TabPage7.Text = "Setup"
        Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSetupCode.Location = New System.Drawing.Point(12, 401)
        Me.lblSetupCode.Name = "lblSetupCode"
        Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSetupCode.Size = New System.Drawing.Size(165, 19)
        Me.lblSetupCode.TabIndex = 383
        Me.lblSetupCode.Text = "Setup Code:"
        Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(Me.txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(Me.chkSetupMat)
		Me._fraSetup_3.Controls.Add(Me._lblSetup_3)
        Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_3, CType(3, Short))
        Me._fraSetup_3.Location = New System.Drawing.Point(12, 209)
        Me._fraSetup_3.Name = "_fraSetup_3"
        Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_3.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_3.TabIndex = 378
        Me._fraSetup_3.TabStop = False
        Me._fraSetup_3.Text = "Material Type"
        Me.txtSetupMatDefault.AcceptsReturn = True
        Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupMatDefault.Enabled = False
        Me.txtSetupMatDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupMatDefault.Location = New System.Drawing.Point(227, 45)
        Me.txtSetupMatDefault.MaxLength = 0
        Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
        Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupMatDefault.Size = New System.Drawing.Size(90, 23)
        Me.txtSetupMatDefault.TabIndex = 213
        Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupMat.Location = New System.Drawing.Point(13, 25)
        Me.chkSetupMat.Name = "chkSetupMat"
        Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupMat.Size = New System.Drawing.Size(129, 19)
        Me.chkSetupMat.TabIndex = 188
        Me.chkSetupMat.Text = "Prompt For"
        Me.chkSetupMat.UseVisualStyleBackColor = False
        Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
        Me._lblSetup_3.Location = New System.Drawing.Point(17, 47)
        Me._lblSetup_3.Name = "_lblSetup_3"
        Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_3.Size = New System.Drawing.Size(204, 21)
        Me._lblSetup_3.TabIndex = 379
        Me._lblSetup_3.Text = "Default Material type"
        Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_1.Controls.Add(Me.txtSetupProDefault)
		Me._fraSetup_1.Controls.Add(Me.chkSetupProNum)
		Me._fraSetup_1.Controls.Add(Me._lblSetup_1)
        Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_1, CType(1, Short))
        Me._fraSetup_1.Location = New System.Drawing.Point(12, 26)
        Me._fraSetup_1.Name = "_fraSetup_1"
        Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_1.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_1.TabIndex = 380
        Me._fraSetup_1.TabStop = False
        Me._fraSetup_1.Text = "Program Number"
        Me.txtSetupProDefault.AcceptsReturn = True
        Me.txtSetupProDefault.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupProDefault.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupProDefault.Enabled = False
        Me.txtSetupProDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupProDefault.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupProDefault.Location = New System.Drawing.Point(227, 47)
        Me.txtSetupProDefault.MaxLength = 0
        Me.txtSetupProDefault.Name = "txtSetupProDefault"
        Me.txtSetupProDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupProDefault.Size = New System.Drawing.Size(90, 23)
        Me.txtSetupProDefault.TabIndex = 185
        Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
        Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSetupProNum.Location = New System.Drawing.Point(15, 26)
        Me.chkSetupProNum.Name = "chkSetupProNum"
        Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSetupProNum.Size = New System.Drawing.Size(129, 23)
        Me.chkSetupProNum.TabIndex = 186
        Me.chkSetupProNum.Text = "Prompt For"
        Me.chkSetupProNum.UseVisualStyleBackColor = False
        Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_1, CType(1, Short))
        Me._lblSetup_1.Location = New System.Drawing.Point(15, 51)
        Me._lblSetup_1.Name = "_lblSetup_1"
        Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_1.Size = New System.Drawing.Size(206, 19)
        Me._lblSetup_1.TabIndex = 381
        Me._lblSetup_1.Text = "Default Program Number"
        Me.txtSetupCode.AcceptsReturn = True
        Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetupCode.Location = New System.Drawing.Point(12, 423)
        Me.txtSetupCode.MaxLength = 0
        Me.txtSetupCode.Multiline = True
        Me.txtSetupCode.Name = "txtSetupCode"
        Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSetupCode.Size = New System.Drawing.Size(505, 233)
        Me.txtSetupCode.TabIndex = 382
        Me.txtSetupCode.TabStop = False
        Me.txtSetupCode.WordWrap = False
        Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_2.Controls.Add(Me.txtProName)
		Me._fraSetup_2.Controls.Add(Me.chkProName)
		Me._fraSetup_2.Controls.Add(Me._lblSetup_2)
        Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_2, CType(2, Short))
        Me._fraSetup_2.Location = New System.Drawing.Point(12, 116)
        Me._fraSetup_2.Name = "_fraSetup_2"
        Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_2.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_2.TabIndex = 395
        Me._fraSetup_2.TabStop = False
        Me._fraSetup_2.Text = "Program Name"
        Me.txtProName.AcceptsReturn = True
        Me.txtProName.BackColor = System.Drawing.SystemColors.Window
        Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProName.Enabled = False
        Me.txtProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProName.Location = New System.Drawing.Point(227, 48)
        Me.txtProName.MaxLength = 0
        Me.txtProName.Name = "txtProName"
        Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProName.Size = New System.Drawing.Size(90, 23)
        Me.txtProName.TabIndex = 212
        Me.chkProName.BackColor = System.Drawing.SystemColors.Control
        Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProName.Location = New System.Drawing.Point(13, 25)
        Me.chkProName.Name = "chkProName"
        Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProName.Size = New System.Drawing.Size(129, 24)
        Me.chkProName.TabIndex = 187
        Me.chkProName.Text = "Prompt For"
        Me.chkProName.UseVisualStyleBackColor = False
        Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_2, CType(2, Short))
        Me._lblSetup_2.Location = New System.Drawing.Point(13, 52)
        Me._lblSetup_2.Name = "_lblSetup_2"
        Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_2.Size = New System.Drawing.Size(197, 20)
        Me._lblSetup_2.TabIndex = 396
        Me._lblSetup_2.Text = "Default Program Name"
        Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(Me.txtPartNumber)
		Me._fraSetup_10.Controls.Add(Me.chkPartNumber)
		Me._fraSetup_10.Controls.Add(Me._lblSetup_10)
        Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
        Me._fraSetup_10.Location = New System.Drawing.Point(357, 209)
        Me._fraSetup_10.Name = "_fraSetup_10"
        Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_10.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_10.TabIndex = 408
        Me._fraSetup_10.TabStop = False
        Me._fraSetup_10.Text = "Part Number"
        Me.txtPartNumber.AcceptsReturn = True
        Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPartNumber.Enabled = False
        Me.txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPartNumber.Location = New System.Drawing.Point(228, 43)
        Me.txtPartNumber.MaxLength = 0
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPartNumber.Size = New System.Drawing.Size(90, 23)
        Me.txtPartNumber.TabIndex = 216
        Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
        Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPartNumber.Location = New System.Drawing.Point(13, 25)
        Me.chkPartNumber.Name = "chkPartNumber"
        Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPartNumber.Size = New System.Drawing.Size(129, 19)
        Me.chkPartNumber.TabIndex = 195
        Me.chkPartNumber.Text = "Prompt For"
        Me.chkPartNumber.UseVisualStyleBackColor = False
        Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
        Me._lblSetup_10.Location = New System.Drawing.Point(13, 47)
        Me._lblSetup_10.Name = "_lblSetup_10"
        Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_10.Size = New System.Drawing.Size(206, 21)
        Me._lblSetup_10.TabIndex = 414
        Me._lblSetup_10.Text = "Default Part Number"
        Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(Me.txtPartName)
		Me._fraSetup_11.Controls.Add(Me.chkPartName)
		Me._fraSetup_11.Controls.Add(Me._lblSetup_11)
        Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
        Me._fraSetup_11.Location = New System.Drawing.Point(15, 301)
        Me._fraSetup_11.Name = "_fraSetup_11"
        Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_11.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_11.TabIndex = 409
        Me._fraSetup_11.TabStop = False
        Me._fraSetup_11.Text = "Part Name"
        Me.txtPartName.AcceptsReturn = True
        Me.txtPartName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPartName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPartName.Enabled = False
        Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPartName.Location = New System.Drawing.Point(226, 48)
        Me.txtPartName.MaxLength = 0
        Me.txtPartName.Name = "txtPartName"
        Me.txtPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPartName.Size = New System.Drawing.Size(90, 23)
        Me.txtPartName.TabIndex = 217
        Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
        Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPartName.Location = New System.Drawing.Point(13, 25)
        Me.chkPartName.Name = "chkPartName"
        Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPartName.Size = New System.Drawing.Size(129, 24)
        Me.chkPartName.TabIndex = 196
        Me.chkPartName.Text = "Prompt For"
        Me.chkPartName.UseVisualStyleBackColor = False
        Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
        Me._lblSetup_11.Location = New System.Drawing.Point(13, 52)
        Me._lblSetup_11.Name = "_lblSetup_11"
        Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_11.Size = New System.Drawing.Size(205, 20)
        Me._lblSetup_11.TabIndex = 415
        Me._lblSetup_11.Text = "Default Part Name"
        Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(Me.chkCustomerName)
		Me._fraSetup_12.Controls.Add(Me.txtCustomerName)
		Me._fraSetup_12.Controls.Add(Me._lblSetup_12)
        Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
        Me._fraSetup_12.Location = New System.Drawing.Point(702, 302)
        Me._fraSetup_12.Name = "_fraSetup_12"
        Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_12.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_12.TabIndex = 410
        Me._fraSetup_12.TabStop = False
        Me._fraSetup_12.Text = "Customer Name"
        Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
        Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCustomerName.Location = New System.Drawing.Point(13, 25)
        Me.chkCustomerName.Name = "chkCustomerName"
        Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCustomerName.Size = New System.Drawing.Size(129, 24)
        Me.chkCustomerName.TabIndex = 197
        Me.chkCustomerName.Text = "Prompt For"
        Me.chkCustomerName.UseVisualStyleBackColor = False
        Me.txtCustomerName.AcceptsReturn = True
        Me.txtCustomerName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomerName.Enabled = False
        Me.txtCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCustomerName.Location = New System.Drawing.Point(226, 48)
        Me.txtCustomerName.MaxLength = 0
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomerName.Size = New System.Drawing.Size(90, 23)
        Me.txtCustomerName.TabIndex = 218
        Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
        Me._lblSetup_12.Location = New System.Drawing.Point(13, 52)
        Me._lblSetup_12.Name = "_lblSetup_12"
        Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_12.Size = New System.Drawing.Size(207, 19)
        Me._lblSetup_12.TabIndex = 416
        Me._lblSetup_12.Text = "Default Customer Name"
        Me._fraSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_13.Controls.Add(Me.chkProgrammer)
		Me._fraSetup_13.Controls.Add(Me.txtProgrammer)
		Me._fraSetup_13.Controls.Add(Me._lblSetup_13)
        Me._fraSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_13, CType(13, Short))
        Me._fraSetup_13.Location = New System.Drawing.Point(357, 302)
        Me._fraSetup_13.Name = "_fraSetup_13"
        Me._fraSetup_13.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_13.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_13.TabIndex = 411
        Me._fraSetup_13.TabStop = False
        Me._fraSetup_13.Text = "Programmer"
        Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
        Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkProgrammer.Location = New System.Drawing.Point(13, 23)
        Me.chkProgrammer.Name = "chkProgrammer"
        Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkProgrammer.Size = New System.Drawing.Size(129, 25)
        Me.chkProgrammer.TabIndex = 198
        Me.chkProgrammer.Text = "Prompt For"
        Me.chkProgrammer.UseVisualStyleBackColor = False
        Me.txtProgrammer.AcceptsReturn = True
        Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
        Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProgrammer.Enabled = False
        Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProgrammer.Location = New System.Drawing.Point(227, 46)
        Me.txtProgrammer.MaxLength = 0
        Me.txtProgrammer.Name = "txtProgrammer"
        Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProgrammer.Size = New System.Drawing.Size(90, 23)
        Me.txtProgrammer.TabIndex = 219
        Me._lblSetup_13.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_13, CType(13, Short))
        Me._lblSetup_13.Location = New System.Drawing.Point(13, 50)
        Me._lblSetup_13.Name = "_lblSetup_13"
        Me._lblSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_13.Size = New System.Drawing.Size(208, 21)
        Me._lblSetup_13.TabIndex = 417
        Me._lblSetup_13.Text = "Default Programmer"
        Me._fraSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_14.Controls.Add(Me.chkOperationNumber)
		Me._fraSetup_14.Controls.Add(Me.txtOperationNumber)
		Me._fraSetup_14.Controls.Add(Me._lblSetup_14)
        Me._fraSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_14, CType(14, Short))
        Me._fraSetup_14.Location = New System.Drawing.Point(357, 26)
        Me._fraSetup_14.Name = "_fraSetup_14"
        Me._fraSetup_14.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_14.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_14.TabIndex = 412
        Me._fraSetup_14.TabStop = False
        Me._fraSetup_14.Text = "Operation Number"
        Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
        Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperationNumber.Location = New System.Drawing.Point(13, 28)
        Me.chkOperationNumber.Name = "chkOperationNumber"
        Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkOperationNumber.Size = New System.Drawing.Size(129, 23)
        Me.chkOperationNumber.TabIndex = 199
        Me.chkOperationNumber.Text = "Prompt For"
        Me.chkOperationNumber.UseVisualStyleBackColor = False
        Me.txtOperationNumber.AcceptsReturn = True
        Me.txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOperationNumber.Enabled = False
        Me.txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOperationNumber.Location = New System.Drawing.Point(227, 49)
        Me.txtOperationNumber.MaxLength = 0
        Me.txtOperationNumber.Name = "txtOperationNumber"
        Me.txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOperationNumber.Size = New System.Drawing.Size(90, 23)
        Me.txtOperationNumber.TabIndex = 220
        Me._lblSetup_14.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_14, CType(14, Short))
        Me._lblSetup_14.Location = New System.Drawing.Point(11, 52)
        Me._lblSetup_14.Name = "_lblSetup_14"
        Me._lblSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_14.Size = New System.Drawing.Size(208, 18)
        Me._lblSetup_14.TabIndex = 418
        Me._lblSetup_14.Text = "Default Operation Number"
        Me._fraSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_15.Controls.Add(Me.chkDate)
		Me._fraSetup_15.Controls.Add(Me.txtDate)
		Me._fraSetup_15.Controls.Add(Me._lblSetup_15)
        Me._fraSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_15, CType(15, Short))
        Me._fraSetup_15.Location = New System.Drawing.Point(702, 26)
        Me._fraSetup_15.Name = "_fraSetup_15"
        Me._fraSetup_15.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_15.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_15.TabIndex = 413
        Me._fraSetup_15.TabStop = False
        Me._fraSetup_15.Text = "Date"
        Me.chkDate.BackColor = System.Drawing.SystemColors.Control
        Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDate.Location = New System.Drawing.Point(13, 25)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDate.Size = New System.Drawing.Size(129, 24)
        Me.chkDate.TabIndex = 200
        Me.chkDate.Text = "Prompt For"
        Me.chkDate.UseVisualStyleBackColor = False
        Me.txtDate.AcceptsReturn = True
        Me.txtDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDate.Enabled = False
        Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDate.Location = New System.Drawing.Point(227, 46)
        Me.txtDate.MaxLength = 0
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDate.Size = New System.Drawing.Size(90, 23)
        Me.txtDate.TabIndex = 221
        Me._lblSetup_15.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_15, CType(15, Short))
        Me._lblSetup_15.Location = New System.Drawing.Point(13, 50)
        Me._lblSetup_15.Name = "_lblSetup_15"
        Me._lblSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_15.Size = New System.Drawing.Size(213, 19)
        Me._lblSetup_15.TabIndex = 419
        Me._lblSetup_15.Text = "Default Date"
        Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(Me.txtMaxrpm)
		Me._fraSetup_9.Controls.Add(Me.chkMaxrpm)
		Me._fraSetup_9.Controls.Add(Me._lblSetup_9)
        Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
        Me._fraSetup_9.Location = New System.Drawing.Point(357, 117)
        Me._fraSetup_9.Name = "_fraSetup_9"
        Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_9.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_9.TabIndex = 439
        Me._fraSetup_9.TabStop = False
        Me._fraSetup_9.Text = "Maximum RPM"
        Me.txtMaxrpm.AcceptsReturn = True
        Me.txtMaxrpm.BackColor = System.Drawing.SystemColors.Window
        Me.txtMaxrpm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMaxrpm.Enabled = False
        Me.txtMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxrpm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMaxrpm.Location = New System.Drawing.Point(227, 48)
        Me.txtMaxrpm.MaxLength = 0
        Me.txtMaxrpm.Name = "txtMaxrpm"
        Me.txtMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaxrpm.Size = New System.Drawing.Size(90, 23)
        Me.txtMaxrpm.TabIndex = 442
        Me.chkMaxrpm.BackColor = System.Drawing.SystemColors.Control
        Me.chkMaxrpm.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMaxrpm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMaxrpm.Location = New System.Drawing.Point(13, 25)
        Me.chkMaxrpm.Name = "chkMaxrpm"
        Me.chkMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMaxrpm.Size = New System.Drawing.Size(129, 23)
        Me.chkMaxrpm.TabIndex = 194
        Me.chkMaxrpm.Text = "Prompt For"
        Me.chkMaxrpm.UseVisualStyleBackColor = False
        Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
        Me._lblSetup_9.Location = New System.Drawing.Point(13, 52)
        Me._lblSetup_9.Name = "_lblSetup_9"
        Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_9.Size = New System.Drawing.Size(213, 19)
        Me._lblSetup_9.TabIndex = 445
        Me._lblSetup_9.Text = "Default Maximum RPM"
        Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(Me.txtCoord)
		Me._fraSetup_4.Controls.Add(Me.chkCoord)
		Me._fraSetup_4.Controls.Add(Me._lblSetup_4)
        Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_4, CType(4, Short))
        Me._fraSetup_4.Location = New System.Drawing.Point(702, 209)
        Me._fraSetup_4.Name = "_fraSetup_4"
        Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_4.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_4.TabIndex = 446
        Me._fraSetup_4.TabStop = False
        Me._fraSetup_4.Text = "Chord Length"
        Me.txtCoord.AcceptsReturn = True
        Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoord.Enabled = False
        Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoord.Location = New System.Drawing.Point(227, 43)
        Me.txtCoord.MaxLength = 0
        Me.txtCoord.Name = "txtCoord"
        Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoord.Size = New System.Drawing.Size(90, 23)
        Me.txtCoord.TabIndex = 447
        Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
        Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCoord.Location = New System.Drawing.Point(13, 25)
        Me.chkCoord.Name = "chkCoord"
        Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCoord.Size = New System.Drawing.Size(129, 19)
        Me.chkCoord.TabIndex = 189
        Me.chkCoord.Text = "Prompt for"
        Me.chkCoord.UseVisualStyleBackColor = False
        Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_4, CType(4, Short))
        Me._lblSetup_4.Location = New System.Drawing.Point(17, 47)
        Me._lblSetup_4.Name = "_lblSetup_4"
        Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_4.Size = New System.Drawing.Size(204, 21)
        Me._lblSetup_4.TabIndex = 448
        Me._lblSetup_4.Text = "Default Chord Length"
        Me._fraSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_17.Controls.Add(Me.chkRevision)
		Me._fraSetup_17.Controls.Add(Me.txtRevision)
		Me._fraSetup_17.Controls.Add(Me._lblSetup_17)
        Me._fraSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_17, CType(17, Short))
        Me._fraSetup_17.Location = New System.Drawing.Point(702, 116)
        Me._fraSetup_17.Name = "_fraSetup_17"
        Me._fraSetup_17.Padding = New System.Windows.Forms.Padding(0)
        Me._fraSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraSetup_17.Size = New System.Drawing.Size(330, 85)
        Me._fraSetup_17.TabIndex = 487
        Me._fraSetup_17.TabStop = False
        Me._fraSetup_17.Text = "Revision"
        Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
        Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRevision.Location = New System.Drawing.Point(17, 24)
        Me.chkRevision.Name = "chkRevision"
        Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRevision.Size = New System.Drawing.Size(129, 25)
        Me.chkRevision.TabIndex = 489
        Me.chkRevision.Text = "Prompt For"
        Me.chkRevision.UseVisualStyleBackColor = False
        Me.txtRevision.AcceptsReturn = True
        Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
        Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRevision.Location = New System.Drawing.Point(227, 45)
        Me.txtRevision.MaxLength = 0
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRevision.Size = New System.Drawing.Size(90, 23)
        Me.txtRevision.TabIndex = 488
        Me._lblSetup_17.BackColor = System.Drawing.SystemColors.Control
        Me._lblSetup_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_17, CType(17, Short))
        Me._lblSetup_17.Location = New System.Drawing.Point(17, 48)
        Me._lblSetup_17.Name = "_lblSetup_17"
        Me._lblSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSetup_17.Size = New System.Drawing.Size(209, 20)
        Me._lblSetup_17.TabIndex = 490
        Me._lblSetup_17.Text = "Default Revision"
        Me._SSTab1_TabPage8.Controls.Add(Me.cmdPostOpUnselect)
        Me._SSTab1_TabPage8.Controls.Add(Me.cmdPostOpSelect)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraSetupQuestions)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraLatheSpindleOperation)
        Me._SSTab1_TabPage8.Controls.Add(Me.fraProgramOptionalStop)
        Me._SSTab1_TabPage8.Controls.Add(Me.txtAttachCode)
        Me._SSTab1_TabPage8.Controls.Add(Me.lblAttachCode)
        Me._SSTab1_TabPage8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
        Me._SSTab1_TabPage8.Size = New System.Drawing.Size(1159, 883)
        Me._SSTab1_TabPage8.TabIndex = 8
        Me._SSTab1_TabPage8.Text = "Post Operations"
        Me.cmdPostOpUnselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPostOpUnselect.Location = New System.Drawing.Point(884, 62)
        Me.cmdPostOpUnselect.Name = "cmdPostOpUnselect"
        Me.cmdPostOpUnselect.Size = New System.Drawing.Size(90, 25)
        Me.cmdPostOpUnselect.TabIndex = 442
        Me.cmdPostOpUnselect.Text = "UnSelect All"
        Me.cmdPostOpUnselect.UseVisualStyleBackColor = True
        Me.cmdPostOpSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPostOpSelect.Location = New System.Drawing.Point(884, 36)
        Me.cmdPostOpSelect.Name = "cmdPostOpSelect"
        Me.cmdPostOpSelect.Size = New System.Drawing.Size(90, 25)
        Me.cmdPostOpSelect.TabIndex = 441
        Me.cmdPostOpSelect.Text = "Select All"
        Me.cmdPostOpSelect.UseVisualStyleBackColor = True
        Me.fraSetupQuestions.Controls.Add(Me.chkSetupQuestionsCoolant)
        Me.fraSetupQuestions.Controls.Add(Me.chkSetupQuestionsSubWorkCoord)
        Me.fraSetupQuestions.Controls.Add(Me.chkSetupQuestionsWorkCoord)
        Me.fraSetupQuestions.Controls.Add(Me.chkSetupQuestionsAbsInc)
        Me.fraSetupQuestions.Enabled = False
        Me.fraSetupQuestions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSetupQuestions.Location = New System.Drawing.Point(262, 29)
        Me.fraSetupQuestions.Name = "fraSetupQuestions"
        Me.fraSetupQuestions.Size = New System.Drawing.Size(224, 219)
        Me.fraSetupQuestions.TabIndex = 440
        Me.fraSetupQuestions.TabStop = False
        Me.fraSetupQuestions.Text = "Turn Setup Parameters"
        Me.chkSetupQuestionsCoolant.AutoSize = True
        Me.chkSetupQuestionsCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupQuestionsCoolant.Location = New System.Drawing.Point(8, 81)
        Me.chkSetupQuestionsCoolant.Name = "chkSetupQuestionsCoolant"
        Me.chkSetupQuestionsCoolant.Size = New System.Drawing.Size(82, 22)
        Me.chkSetupQuestionsCoolant.TabIndex = 3
        Me.chkSetupQuestionsCoolant.Text = "Coolant"
        Me.chkSetupQuestionsCoolant.UseVisualStyleBackColor = True
        Me.chkSetupQuestionsSubWorkCoord.AutoSize = True
        Me.chkSetupQuestionsSubWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupQuestionsSubWorkCoord.Location = New System.Drawing.Point(8, 61)
        Me.chkSetupQuestionsSubWorkCoord.Name = "chkSetupQuestionsSubWorkCoord"
        Me.chkSetupQuestionsSubWorkCoord.Size = New System.Drawing.Size(174, 22)
        Me.chkSetupQuestionsSubWorkCoord.TabIndex = 2
        Me.chkSetupQuestionsSubWorkCoord.Text = "Sub Work Coordinate"
        Me.chkSetupQuestionsSubWorkCoord.UseVisualStyleBackColor = True
        Me.chkSetupQuestionsWorkCoord.AutoSize = True
        Me.chkSetupQuestionsWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupQuestionsWorkCoord.Location = New System.Drawing.Point(8, 41)
        Me.chkSetupQuestionsWorkCoord.Name = "chkSetupQuestionsWorkCoord"
        Me.chkSetupQuestionsWorkCoord.Size = New System.Drawing.Size(144, 22)
        Me.chkSetupQuestionsWorkCoord.TabIndex = 1
        Me.chkSetupQuestionsWorkCoord.Text = "Work Coordinate"
        Me.chkSetupQuestionsWorkCoord.UseVisualStyleBackColor = True
        Me.chkSetupQuestionsAbsInc.AutoSize = True
        Me.chkSetupQuestionsAbsInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetupQuestionsAbsInc.Location = New System.Drawing.Point(8, 21)
        Me.chkSetupQuestionsAbsInc.Name = "chkSetupQuestionsAbsInc"
        Me.chkSetupQuestionsAbsInc.Size = New System.Drawing.Size(185, 22)
        Me.chkSetupQuestionsAbsInc.TabIndex = 0
        Me.chkSetupQuestionsAbsInc.Text = "Absolute or Incremental"
        Me.chkSetupQuestionsAbsInc.UseVisualStyleBackColor = True
        Me.fraLatheSpindleOperation.Controls.Add(Me.chkSpindleOpSpindleCode)
        Me.fraLatheSpindleOperation.Controls.Add(Me.chkSpindleOpCoolant)
        Me.fraLatheSpindleOperation.Controls.Add(Me.chkSpindleOpSubWorkCoord)
        Me.fraLatheSpindleOperation.Controls.Add(Me.chkSpindleOpWorkCoord)
        Me.fraLatheSpindleOperation.Enabled = False
        Me.fraLatheSpindleOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraLatheSpindleOperation.Location = New System.Drawing.Point(22, 29)
        Me.fraLatheSpindleOperation.Name = "fraLatheSpindleOperation"
        Me.fraLatheSpindleOperation.Size = New System.Drawing.Size(224, 219)
        Me.fraLatheSpindleOperation.TabIndex = 439
        Me.fraLatheSpindleOperation.TabStop = False
        Me.fraLatheSpindleOperation.Text = "Sub Spindle Operation"
        Me.chkSpindleOpSpindleCode.AutoSize = True
        Me.chkSpindleOpSpindleCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpindleOpSpindleCode.Location = New System.Drawing.Point(11, 81)
        Me.chkSpindleOpSpindleCode.Name = "chkSpindleOpSpindleCode"
        Me.chkSpindleOpSpindleCode.Size = New System.Drawing.Size(141, 22)
        Me.chkSpindleOpSpindleCode.TabIndex = 5
        Me.chkSpindleOpSpindleCode.Text = "Spindle Direction"
        Me.chkSpindleOpSpindleCode.UseVisualStyleBackColor = True
        Me.chkSpindleOpCoolant.AutoSize = True
        Me.chkSpindleOpCoolant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpindleOpCoolant.Location = New System.Drawing.Point(11, 61)
        Me.chkSpindleOpCoolant.Name = "chkSpindleOpCoolant"
        Me.chkSpindleOpCoolant.Size = New System.Drawing.Size(82, 22)
        Me.chkSpindleOpCoolant.TabIndex = 4
        Me.chkSpindleOpCoolant.Text = "Coolant"
        Me.chkSpindleOpCoolant.UseVisualStyleBackColor = True
        Me.chkSpindleOpSubWorkCoord.AutoSize = True
        Me.chkSpindleOpSubWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpindleOpSubWorkCoord.Location = New System.Drawing.Point(11, 41)
        Me.chkSpindleOpSubWorkCoord.Name = "chkSpindleOpSubWorkCoord"
        Me.chkSpindleOpSubWorkCoord.Size = New System.Drawing.Size(174, 22)
        Me.chkSpindleOpSubWorkCoord.TabIndex = 3
        Me.chkSpindleOpSubWorkCoord.Text = "Sub Work Coordinate"
        Me.chkSpindleOpSubWorkCoord.UseVisualStyleBackColor = True
        Me.chkSpindleOpWorkCoord.AutoSize = True
        Me.chkSpindleOpWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpindleOpWorkCoord.Location = New System.Drawing.Point(11, 21)
        Me.chkSpindleOpWorkCoord.Name = "chkSpindleOpWorkCoord"
        Me.chkSpindleOpWorkCoord.Size = New System.Drawing.Size(144, 22)
        Me.chkSpindleOpWorkCoord.TabIndex = 2
        Me.chkSpindleOpWorkCoord.Text = "Work Coordinate"
        Me.chkSpindleOpWorkCoord.UseVisualStyleBackColor = True
        Me.fraProgramOptionalStop.Controls.Add(Me.fraProStop)
        Me.fraProgramOptionalStop.Controls.Add(Me.fraOptStop)
        Me.fraProgramOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProgramOptionalStop.Location = New System.Drawing.Point(501, 29)
        Me.fraProgramOptionalStop.Name = "fraProgramOptionalStop"
        Me.fraProgramOptionalStop.Size = New System.Drawing.Size(367, 219)
        Me.fraProgramOptionalStop.TabIndex = 376
        Me.fraProgramOptionalStop.TabStop = False
        Me.fraProgramOptionalStop.Text = "Program and Optional Stop"
        Me.fraProStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraProStop.Controls.Add(Me._chkOperCW_1)
        Me.fraProStop.Controls.Add(Me.lblProgramStop)
        Me.fraProStop.Controls.Add(Me.lblProStop)
        Me.fraProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraProStop.Location = New System.Drawing.Point(17, 24)
        Me.fraProStop.Name = "fraProStop"
        Me.fraProStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraProStop.Size = New System.Drawing.Size(330, 85)
        Me.fraProStop.TabIndex = 366
        Me.fraProStop.TabStop = False
        Me.fraProStop.Text = "Program Stop"
        Me._chkOperCW_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_1, CType(1, Short))
        Me._chkOperCW_1.Location = New System.Drawing.Point(24, 28)
        Me._chkOperCW_1.Name = "_chkOperCW_1"
        Me._chkOperCW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_1.Size = New System.Drawing.Size(292, 21)
        Me._chkOperCW_1.TabIndex = 485
        Me._chkOperCW_1.Text = "Make Available in CAMWorks"
        Me._chkOperCW_1.UseVisualStyleBackColor = False
        Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgramStop.Location = New System.Drawing.Point(42, 52)
        Me.lblProgramStop.Name = "lblProgramStop"
        Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProgramStop.Size = New System.Drawing.Size(105, 21)
        Me.lblProgramStop.TabIndex = 368
        Me.lblProgramStop.Text = "Program Stop Code"
        Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
        Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblProStop.Location = New System.Drawing.Point(207, 52)
        Me.lblProStop.Name = "lblProStop"
        Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProStop.Size = New System.Drawing.Size(109, 21)
        Me.lblProStop.TabIndex = 367
        Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
        Me.fraOptStop.Controls.Add(Me._chkOperCW_2)
        Me.fraOptStop.Controls.Add(Me.txtMachineCode)
        Me.fraOptStop.Controls.Add(Me.cmdMachineCancel)
        Me.fraOptStop.Controls.Add(Me.lblOptionalStop)
        Me.fraOptStop.Controls.Add(Me.lblOptStop)
        Me.fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOptStop.Location = New System.Drawing.Point(17, 119)
        Me.fraOptStop.Name = "fraOptStop"
        Me.fraOptStop.Padding = New System.Windows.Forms.Padding(0)
        Me.fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOptStop.Size = New System.Drawing.Size(330, 85)
        Me.fraOptStop.TabIndex = 370
        Me.fraOptStop.TabStop = False
        Me.fraOptStop.Text = "Optional Stop"
        Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOperCW.SetIndex(Me._chkOperCW_2, CType(2, Short))
        Me._chkOperCW_2.Location = New System.Drawing.Point(24, 27)
        Me._chkOperCW_2.Name = "_chkOperCW_2"
        Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkOperCW_2.Size = New System.Drawing.Size(292, 21)
        Me._chkOperCW_2.TabIndex = 486
        Me._chkOperCW_2.Text = "Make Available in CAMWorks"
        Me._chkOperCW_2.UseVisualStyleBackColor = False
        Me.txtMachineCode.AcceptsReturn = True
        Me.txtMachineCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtMachineCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMachineCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachineCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMachineCode.Location = New System.Drawing.Point(-4976, 334)
        Me.txtMachineCode.MaxLength = 0
        Me.txtMachineCode.Multiline = True
        Me.txtMachineCode.Name = "txtMachineCode"
        Me.txtMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class
