Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		Me._SSTab1_TabPage7.Controls.Add(lblSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_5)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox6)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_1)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox5)
		Me._SSTab1_TabPage7.Controls.Add(txtSetupCode)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox4)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_6)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox3)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_10)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_11)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_12)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_13)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_14)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox2)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_15)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_7)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_8)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_9)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_4)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_16)
		Me._SSTab1_TabPage7.Controls.Add(GroupBox1)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_17)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_18)
		Me._SSTab1_TabPage7.Controls.Add(_fraSetup_19)
		Me._SSTab1_TabPage7.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage7.Name = "_SSTab1_TabPage7"
		Me._SSTab1_TabPage7.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage7.TabIndex = 7
		Me._SSTab1_TabPage7.Text = "Setup"
		Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetupCode.Location = New System.Drawing.Point(12, 390)
		Me.lblSetupCode.Name = "lblSetupCode"
		Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSetupCode.Size = New System.Drawing.Size(165, 16)
		Me.lblSetupCode.TabIndex = 389
		Me.lblSetupCode.Text = "Setup Code:"
		Me._fraSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_5.Controls.Add(txtZPreset)
		Me._fraSetup_5.Controls.Add(chkZPreset)
		Me._fraSetup_5.Controls.Add(_lblSetup_5)
		Me._fraSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_5, CType(5, Short))
		Me._fraSetup_5.Location = New System.Drawing.Point(12, 279)
		Me._fraSetup_5.Name = "_fraSetup_5"
		Me._fraSetup_5.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_5.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_5.TabIndex = 382
		Me._fraSetup_5.TabStop = False
		Me._fraSetup_5.Text = "Z Preset"
		Me.txtZPreset.AcceptsReturn = True
		Me.txtZPreset.BackColor = System.Drawing.SystemColors.Window
		Me.txtZPreset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtZPreset.Enabled = False
		Me.txtZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtZPreset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtZPreset.Location = New System.Drawing.Point(140, 26)
		Me.txtZPreset.MaxLength = 0
		Me.txtZPreset.Name = "txtZPreset"
		Me.txtZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtZPreset.Size = New System.Drawing.Size(93, 20)
		Me.txtZPreset.TabIndex = 220
		Me.chkZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.chkZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkZPreset.Location = New System.Drawing.Point(8, 15)
		Me.chkZPreset.Name = "chkZPreset"
		Me.chkZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkZPreset.Size = New System.Drawing.Size(129, 16)
		Me.chkZPreset.TabIndex = 194
		Me.chkZPreset.Text = "Prompt For"
		Me.chkZPreset.UseVisualStyleBackColor = False
		Me._lblSetup_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_5, CType(5, Short))
		Me._lblSetup_5.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_5.Name = "_lblSetup_5"
		Me._lblSetup_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_5.Size = New System.Drawing.Size(113, 12)
		Me._lblSetup_5.TabIndex = 383
		Me._lblSetup_5.Text = "Default Z Preset"
		Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox6.Controls.Add(TextBox6)
		Me.GroupBox6.Controls.Add(CheckBox6)
		Me.GroupBox6.Controls.Add(Label6)
		Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox6.Location = New System.Drawing.Point(12, 152)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox6.Size = New System.Drawing.Size(241, 57)
		Me.GroupBox6.TabIndex = 384
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = "Material Type"
		Me.TextBox6.AcceptsReturn = True
		Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox6.Enabled = False
		Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox6.Location = New System.Drawing.Point(140, 33)
		Me.TextBox6.MaxLength = 0
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox6.Size = New System.Drawing.Size(93, 20)
		Me.TextBox6.TabIndex = 219
		Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox6.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox6.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox6.TabIndex = 192
		Me.CheckBox6.Text = "Prompt For"
		Me.CheckBox6.UseVisualStyleBackColor = False
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(12, 37)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(121, 16)
		Me.Label6.TabIndex = 385
		Me.Label6.Text = "Default Material type"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
		Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_3, CType(3, Short))
		Me._fraSetup_3.Location = New System.Drawing.Point(12, 152)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_3.TabIndex = 384
		Me._fraSetup_3.TabStop = False
		Me._fraSetup_3.Text = "Material Type"
		Me.txtSetupMatDefault.AcceptsReturn = True
		Me.txtSetupMatDefault.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupMatDefault.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupMatDefault.Enabled = False
		Me.txtSetupMatDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupMatDefault.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupMatDefault.Location = New System.Drawing.Point(140, 33)
		Me.txtSetupMatDefault.MaxLength = 0
		Me.txtSetupMatDefault.Name = "txtSetupMatDefault"
		Me.txtSetupMatDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupMatDefault.Size = New System.Drawing.Size(93, 20)
		Me.txtSetupMatDefault.TabIndex = 219
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupMat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupMat.TabIndex = 192
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
		Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_3, CType(3, Short))
		Me._lblSetup_3.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_3.Name = "_lblSetup_3"
		Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_3.Size = New System.Drawing.Size(121, 16)
		Me._lblSetup_3.TabIndex = 385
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
		Me._fraSetup_1.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_1.TabIndex = 386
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
		Me.txtSetupProDefault.TabIndex = 189
		Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupProNum.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupProNum.Name = "chkSetupProNum"
		Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupProNum.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupProNum.TabIndex = 190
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
		Me._lblSetup_1.TabIndex = 387
		Me._lblSetup_1.Text = "Default Program Number"
		Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox5.Controls.Add(TextBox5)
		Me.GroupBox5.Controls.Add(CheckBox5)
		Me.GroupBox5.Controls.Add(Label5)
		Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox5.Location = New System.Drawing.Point(264, 26)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox5.Size = New System.Drawing.Size(253, 57)
		Me.GroupBox5.TabIndex = 398
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "X Preset"
		Me.TextBox5.AcceptsReturn = True
		Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox5.Enabled = False
		Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox5.Location = New System.Drawing.Point(148, 33)
		Me.TextBox5.MaxLength = 0
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox5.Size = New System.Drawing.Size(93, 20)
		Me.TextBox5.TabIndex = 221
		Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox5.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox5.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox5.TabIndex = 195
		Me.CheckBox5.Text = "Prompt For"
		Me.CheckBox5.UseVisualStyleBackColor = False
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 37)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(137, 12)
		Me.Label5.TabIndex = 399
		Me.Label5.Text = "Default X Preset"
		Me.txtSetupCode.AcceptsReturn = True
		Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupCode.Location = New System.Drawing.Point(12, 409)
		Me.txtSetupCode.MaxLength = 0
		Me.txtSetupCode.Multiline = True
		Me.txtSetupCode.Name = "txtSetupCode"
		Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSetupCode.Size = New System.Drawing.Size(505, 87)
		Me.txtSetupCode.TabIndex = 388
		Me.txtSetupCode.TabStop = False
		Me.txtSetupCode.WordWrap = False
		Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox4.Controls.Add(TextBox4)
		Me.GroupBox4.Controls.Add(CheckBox4)
		Me.GroupBox4.Controls.Add(Label4)
		Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox4.Location = New System.Drawing.Point(12, 89)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox4.Size = New System.Drawing.Size(241, 57)
		Me.GroupBox4.TabIndex = 401
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Program Name"
		Me.TextBox4.AcceptsReturn = True
		Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox4.Enabled = False
		Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox4.Location = New System.Drawing.Point(140, 33)
		Me.TextBox4.MaxLength = 0
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox4.Size = New System.Drawing.Size(93, 20)
		Me.TextBox4.TabIndex = 218
		Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox4.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox4.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox4.TabIndex = 191
		Me.CheckBox4.Text = "Prompt For"
		Me.CheckBox4.UseVisualStyleBackColor = False
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 37)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(129, 12)
		Me.Label4.TabIndex = 402
		Me.Label4.Text = "Default Program Name"
		Me._fraSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_6.Controls.Add(txtXPreset)
		Me._fraSetup_6.Controls.Add(chkXPreset)
		Me._fraSetup_6.Controls.Add(_lblSetup_6)
		Me._fraSetup_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_6, CType(6, Short))
		Me._fraSetup_6.Location = New System.Drawing.Point(264, 26)
		Me._fraSetup_6.Name = "_fraSetup_6"
		Me._fraSetup_6.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_6.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_6.TabIndex = 398
		Me._fraSetup_6.TabStop = False
		Me._fraSetup_6.Text = "X Preset"
		Me.txtXPreset.AcceptsReturn = True
		Me.txtXPreset.BackColor = System.Drawing.SystemColors.Window
		Me.txtXPreset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtXPreset.Enabled = False
		Me.txtXPreset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtXPreset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtXPreset.Location = New System.Drawing.Point(148, 33)
		Me.txtXPreset.MaxLength = 0
		Me.txtXPreset.Name = "txtXPreset"
		Me.txtXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtXPreset.Size = New System.Drawing.Size(93, 20)
		Me.txtXPreset.TabIndex = 221
		Me.chkXPreset.BackColor = System.Drawing.SystemColors.Control
		Me.chkXPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkXPreset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkXPreset.Location = New System.Drawing.Point(8, 15)
		Me.chkXPreset.Name = "chkXPreset"
		Me.chkXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkXPreset.Size = New System.Drawing.Size(137, 12)
		Me.chkXPreset.TabIndex = 195
		Me.chkXPreset.Text = "Prompt For"
		Me.chkXPreset.UseVisualStyleBackColor = False
		Me._lblSetup_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_6, CType(6, Short))
		Me._lblSetup_6.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_6.Name = "_lblSetup_6"
		Me._lblSetup_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_6.Size = New System.Drawing.Size(137, 12)
		Me._lblSetup_6.TabIndex = 399
		Me._lblSetup_6.Text = "Default X Preset"
		Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox3.Controls.Add(TextBox3)
		Me.GroupBox3.Controls.Add(CheckBox3)
		Me.GroupBox3.Controls.Add(Label3)
		Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox3.Location = New System.Drawing.Point(528, 89)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3.Size = New System.Drawing.Size(253, 57)
		Me.GroupBox3.TabIndex = 414
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Part Number"
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.Enabled = False
		Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox3.Location = New System.Drawing.Point(156, 33)
		Me.TextBox3.MaxLength = 0
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.Size = New System.Drawing.Size(85, 20)
		Me.TextBox3.TabIndex = 222
		Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox3.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox3.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox3.TabIndex = 201
		Me.CheckBox3.Text = "Prompt For"
		Me.CheckBox3.UseVisualStyleBackColor = False
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 37)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(133, 12)
		Me.Label3.TabIndex = 420
		Me.Label3.Text = "Default Part Number"
		Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_2.Controls.Add(txtProName)
		Me._fraSetup_2.Controls.Add(chkProName)
		Me._fraSetup_2.Controls.Add(_lblSetup_2)
		Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_2, CType(2, Short))
		Me._fraSetup_2.Location = New System.Drawing.Point(12, 89)
		Me._fraSetup_2.Name = "_fraSetup_2"
		Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_2.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_2.TabIndex = 401
		Me._fraSetup_2.TabStop = False
		Me._fraSetup_2.Text = "Program Name"
		Me.txtProName.AcceptsReturn = True
		Me.txtProName.BackColor = System.Drawing.SystemColors.Window
		Me.txtProName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProName.Enabled = False
		Me.txtProName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProName.Location = New System.Drawing.Point(140, 33)
		Me.txtProName.MaxLength = 0
		Me.txtProName.Name = "txtProName"
		Me.txtProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProName.Size = New System.Drawing.Size(93, 20)
		Me.txtProName.TabIndex = 218
		Me.chkProName.BackColor = System.Drawing.SystemColors.Control
		Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProName.Location = New System.Drawing.Point(8, 15)
		Me.chkProName.Name = "chkProName"
		Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProName.Size = New System.Drawing.Size(129, 12)
		Me.chkProName.TabIndex = 191
		Me.chkProName.Text = "Prompt For"
		Me.chkProName.UseVisualStyleBackColor = False
		Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_2, CType(2, Short))
		Me._lblSetup_2.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_2.Name = "_lblSetup_2"
		Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_2.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_2.TabIndex = 402
		Me._lblSetup_2.Text = "Default Program Name"
		Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(txtPartNumber)
		Me._fraSetup_10.Controls.Add(chkPartNumber)
		Me._fraSetup_10.Controls.Add(_lblSetup_10)
		Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_10, CType(10, Short))
		Me._fraSetup_10.Location = New System.Drawing.Point(528, 89)
		Me._fraSetup_10.Name = "_fraSetup_10"
		Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_10.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_10.TabIndex = 414
		Me._fraSetup_10.TabStop = False
		Me._fraSetup_10.Text = "Part Number"
		Me.txtPartNumber.AcceptsReturn = True
		Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartNumber.Enabled = False
		Me.txtPartNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartNumber.Location = New System.Drawing.Point(156, 33)
		Me.txtPartNumber.MaxLength = 0
		Me.txtPartNumber.Name = "txtPartNumber"
		Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartNumber.Size = New System.Drawing.Size(85, 20)
		Me.txtPartNumber.TabIndex = 222
		Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkPartNumber.Name = "chkPartNumber"
		Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartNumber.Size = New System.Drawing.Size(137, 12)
		Me.chkPartNumber.TabIndex = 201
		Me.chkPartNumber.Text = "Prompt For"
		Me.chkPartNumber.UseVisualStyleBackColor = False
		Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_10, CType(10, Short))
		Me._lblSetup_10.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_10.Name = "_lblSetup_10"
		Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_10.Size = New System.Drawing.Size(133, 12)
		Me._lblSetup_10.TabIndex = 420
		Me._lblSetup_10.Text = "Default Part Number"
		Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(txtPartName)
		Me._fraSetup_11.Controls.Add(chkPartName)
		Me._fraSetup_11.Controls.Add(_lblSetup_11)
		Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_11, CType(11, Short))
		Me._fraSetup_11.Location = New System.Drawing.Point(528, 152)
		Me._fraSetup_11.Name = "_fraSetup_11"
		Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_11.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_11.TabIndex = 415
		Me._fraSetup_11.TabStop = False
		Me._fraSetup_11.Text = "Part Name"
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
		Me.txtPartName.TabIndex = 223
		Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartName.Location = New System.Drawing.Point(8, 15)
		Me.chkPartName.Name = "chkPartName"
		Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartName.Size = New System.Drawing.Size(129, 16)
		Me.chkPartName.TabIndex = 202
		Me.chkPartName.Text = "Prompt For"
		Me.chkPartName.UseVisualStyleBackColor = False
		Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_11, CType(11, Short))
		Me._lblSetup_11.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_11.Name = "_lblSetup_11"
		Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_11.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_11.TabIndex = 421
		Me._lblSetup_11.Text = "Default Part Name"
		Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(chkCustomerName)
		Me._fraSetup_12.Controls.Add(txtCustomerName)
		Me._fraSetup_12.Controls.Add(_lblSetup_12)
		Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_12, CType(12, Short))
		Me._fraSetup_12.Location = New System.Drawing.Point(528, 215)
		Me._fraSetup_12.Name = "_fraSetup_12"
		Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_12.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_12.TabIndex = 416
		Me._fraSetup_12.TabStop = False
		Me._fraSetup_12.Text = "Customer Name"
		Me.chkCustomerName.BackColor = System.Drawing.SystemColors.Control
		Me.chkCustomerName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCustomerName.Location = New System.Drawing.Point(8, 15)
		Me.chkCustomerName.Name = "chkCustomerName"
		Me.chkCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCustomerName.Size = New System.Drawing.Size(129, 16)
		Me.chkCustomerName.TabIndex = 203
		Me.chkCustomerName.Text = "Prompt For"
		Me.chkCustomerName.UseVisualStyleBackColor = False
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
		Me.txtCustomerName.TabIndex = 224
		Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_12, CType(12, Short))
		Me._lblSetup_12.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_12.Name = "_lblSetup_12"
		Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_12.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_12.TabIndex = 422
		Me._lblSetup_12.Text = "Default Customer Name"
		Me._fraSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_13.Controls.Add(chkProgrammer)
		Me._fraSetup_13.Controls.Add(txtProgrammer)
		Me._fraSetup_13.Controls.Add(_lblSetup_13)
		Me._fraSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_13, CType(13, Short))
		Me._fraSetup_13.Location = New System.Drawing.Point(528, 279)
		Me._fraSetup_13.Name = "_fraSetup_13"
		Me._fraSetup_13.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_13.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_13.TabIndex = 417
		Me._fraSetup_13.TabStop = False
		Me._fraSetup_13.Text = "Programmer"
		Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgrammer.Location = New System.Drawing.Point(8, 15)
		Me.chkProgrammer.Name = "chkProgrammer"
		Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgrammer.Size = New System.Drawing.Size(129, 16)
		Me.chkProgrammer.TabIndex = 204
		Me.chkProgrammer.Text = "Prompt For"
		Me.chkProgrammer.UseVisualStyleBackColor = False
		Me.txtProgrammer.AcceptsReturn = True
		Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProgrammer.Enabled = False
		Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgrammer.Location = New System.Drawing.Point(156, 26)
		Me.txtProgrammer.MaxLength = 0
		Me.txtProgrammer.Name = "txtProgrammer"
		Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgrammer.Size = New System.Drawing.Size(85, 20)
		Me.txtProgrammer.TabIndex = 225
		Me._lblSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_13, CType(13, Short))
		Me._lblSetup_13.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_13.Name = "_lblSetup_13"
		Me._lblSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_13.Size = New System.Drawing.Size(141, 12)
		Me._lblSetup_13.TabIndex = 423
		Me._lblSetup_13.Text = "Default Programmer"
		Me._fraSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_14.Controls.Add(chkOperationNumber)
		Me._fraSetup_14.Controls.Add(txtOperationNumber)
		Me._fraSetup_14.Controls.Add(_lblSetup_14)
		Me._fraSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_14, CType(14, Short))
		Me._fraSetup_14.Location = New System.Drawing.Point(12, 334)
		Me._fraSetup_14.Name = "_fraSetup_14"
		Me._fraSetup_14.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_14.Size = New System.Drawing.Size(241, 49)
		Me._fraSetup_14.TabIndex = 418
		Me._fraSetup_14.TabStop = False
		Me._fraSetup_14.Text = "Operation Number"
		Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperationNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkOperationNumber.Name = "chkOperationNumber"
		Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperationNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkOperationNumber.TabIndex = 205
		Me.chkOperationNumber.Text = "Prompt For"
		Me.chkOperationNumber.UseVisualStyleBackColor = False
		Me.txtOperationNumber.AcceptsReturn = True
		Me.txtOperationNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtOperationNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOperationNumber.Enabled = False
		Me.txtOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOperationNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOperationNumber.Location = New System.Drawing.Point(148, 26)
		Me.txtOperationNumber.MaxLength = 0
		Me.txtOperationNumber.Name = "txtOperationNumber"
		Me.txtOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOperationNumber.Size = New System.Drawing.Size(85, 20)
		Me.txtOperationNumber.TabIndex = 226
		Me._lblSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_14, CType(14, Short))
		Me._lblSetup_14.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_14.Name = "_lblSetup_14"
		Me._lblSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_14.Size = New System.Drawing.Size(140, 12)
		Me._lblSetup_14.TabIndex = 424
		Me._lblSetup_14.Text = "Default Operation Number"
		Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox2.Controls.Add(TextBox2)
		Me.GroupBox2.Controls.Add(CheckBox2)
		Me.GroupBox2.Controls.Add(Label2)
		Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox2.Location = New System.Drawing.Point(264, 89)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2.Size = New System.Drawing.Size(253, 57)
		Me.GroupBox2.TabIndex = 443
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "W Preset"
		Me.TextBox2.AcceptsReturn = True
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2.Enabled = False
		Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox2.Location = New System.Drawing.Point(148, 33)
		Me.TextBox2.MaxLength = 0
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox2.Size = New System.Drawing.Size(93, 20)
		Me.TextBox2.TabIndex = 446
		Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox2.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox2.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox2.TabIndex = 196
		Me.CheckBox2.Text = "Prompt For"
		Me.CheckBox2.UseVisualStyleBackColor = False
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 37)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(129, 12)
		Me.Label2.TabIndex = 449
		Me.Label2.Text = "Default W Preset"
		Me._fraSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_15.Controls.Add(chkDate)
		Me._fraSetup_15.Controls.Add(txtDate)
		Me._fraSetup_15.Controls.Add(_lblSetup_15)
		Me._fraSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_15, CType(15, Short))
		Me._fraSetup_15.Location = New System.Drawing.Point(264, 334)
		Me._fraSetup_15.Name = "_fraSetup_15"
		Me._fraSetup_15.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_15.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_15.TabIndex = 419
		Me._fraSetup_15.TabStop = False
		Me._fraSetup_15.Text = "Date"
		Me.chkDate.BackColor = System.Drawing.SystemColors.Control
		Me.chkDate.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDate.Location = New System.Drawing.Point(8, 15)
		Me.chkDate.Name = "chkDate"
		Me.chkDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDate.Size = New System.Drawing.Size(129, 16)
		Me.chkDate.TabIndex = 206
		Me.chkDate.Text = "Prompt For"
		Me.chkDate.UseVisualStyleBackColor = False
		Me.txtDate.AcceptsReturn = True
		Me.txtDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDate.Enabled = False
		Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDate.Location = New System.Drawing.Point(148, 26)
		Me.txtDate.MaxLength = 0
		Me.txtDate.Name = "txtDate"
		Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDate.Size = New System.Drawing.Size(93, 20)
		Me.txtDate.TabIndex = 227
		Me._lblSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_15, CType(15, Short))
		Me._lblSetup_15.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_15.Name = "_lblSetup_15"
		Me._lblSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_15.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_15.TabIndex = 425
		Me._lblSetup_15.Text = "Default Date"
		Me._fraSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_7.Controls.Add(txtWPreset)
		Me._fraSetup_7.Controls.Add(chkWPreset)
		Me._fraSetup_7.Controls.Add(_lblSetup_7)
		Me._fraSetup_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_7, CType(7, Short))
		Me._fraSetup_7.Location = New System.Drawing.Point(264, 89)
		Me._fraSetup_7.Name = "_fraSetup_7"
		Me._fraSetup_7.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_7.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_7.TabIndex = 443
		Me._fraSetup_7.TabStop = False
		Me._fraSetup_7.Text = "W Preset"
		Me.txtWPreset.AcceptsReturn = True
		Me.txtWPreset.BackColor = System.Drawing.SystemColors.Window
		Me.txtWPreset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWPreset.Enabled = False
		Me.txtWPreset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWPreset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWPreset.Location = New System.Drawing.Point(148, 33)
		Me.txtWPreset.MaxLength = 0
		Me.txtWPreset.Name = "txtWPreset"
		Me.txtWPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWPreset.Size = New System.Drawing.Size(93, 20)
		Me.txtWPreset.TabIndex = 446
	End Sub
End Class
