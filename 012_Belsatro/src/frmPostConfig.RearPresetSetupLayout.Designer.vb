Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
		Me.chkFront1MainZPreset.Name = "chkFront1MainZPreset"
		Me.chkFront1MainZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkFront1MainZPreset.TabIndex = 0
		Me.chkFront1MainZPreset.Text = "Prompt For Z Preset"
		Me.chkFront1MainZPreset.UseVisualStyleBackColor = True
		Me.fraRear2Setup.BackColor = System.Drawing.SystemColors.Control
		Me.fraRear2Setup.Controls.Add(fraRear2SubSpindle)
		Me.fraRear2Setup.Controls.Add(fraRear2MainSpindle)
		Me.fraRear2Setup.Enabled = False
		Me.fraRear2Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRear2Setup.Location = New System.Drawing.Point(336, 12)
		Me.fraRear2Setup.Name = "fraRear2Setup"
		Me.fraRear2Setup.Size = New System.Drawing.Size(299, 236)
		Me.fraRear2Setup.TabIndex = 390
		Me.fraRear2Setup.TabStop = False
		Me.fraRear2Setup.Text = "Rear 2 X and Z Preset"
		Me.fraRear2SubSpindle.Controls.Add(txtRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(lblRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(chkRear2SubXPreset)
		Me.fraRear2SubSpindle.Controls.Add(txtRear2SubZPreset)
		Me.fraRear2SubSpindle.Controls.Add(lblRear2SubZPreset)
		Me.fraRear2SubSpindle.Controls.Add(chkRear2SubZPreset)
		Me.fraRear2SubSpindle.Enabled = False
		Me.fraRear2SubSpindle.Location = New System.Drawing.Point(16, 123)
		Me.fraRear2SubSpindle.Name = "fraRear2SubSpindle"
		Me.fraRear2SubSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraRear2SubSpindle.TabIndex = 6
		Me.fraRear2SubSpindle.TabStop = False
		Me.fraRear2SubSpindle.Text = " Sub Spindle"
		Me.txtRear2SubXPreset.Enabled = False
		Me.txtRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2SubXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtRear2SubXPreset.Name = "txtRear2SubXPreset"
		Me.txtRear2SubXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear2SubXPreset.TabIndex = 5
		Me.lblRear2SubXPreset.AutoSize = True
		Me.lblRear2SubXPreset.Enabled = False
		Me.lblRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2SubXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblRear2SubXPreset.Name = "lblRear2SubXPreset"
		Me.lblRear2SubXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear2SubXPreset.TabIndex = 4
		Me.lblRear2SubXPreset.Text = "Default X Preset"
		Me.chkRear2SubXPreset.AutoSize = True
		Me.chkRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2SubXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkRear2SubXPreset.Name = "chkRear2SubXPreset"
		Me.chkRear2SubXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear2SubXPreset.TabIndex = 3
		Me.chkRear2SubXPreset.Text = "Prompt For X Preset"
		Me.chkRear2SubXPreset.UseVisualStyleBackColor = True
		Me.txtRear2SubZPreset.Enabled = False
		Me.txtRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2SubZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtRear2SubZPreset.Name = "txtRear2SubZPreset"
		Me.txtRear2SubZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear2SubZPreset.TabIndex = 2
		Me.lblRear2SubZPreset.AutoSize = True
		Me.lblRear2SubZPreset.Enabled = False
		Me.lblRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2SubZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblRear2SubZPreset.Name = "lblRear2SubZPreset"
		Me.lblRear2SubZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear2SubZPreset.TabIndex = 1
		Me.lblRear2SubZPreset.Text = "Default Z Preset"
		Me.chkRear2SubZPreset.AutoSize = True
		Me.chkRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2SubZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkRear2SubZPreset.Name = "chkRear2SubZPreset"
		Me.chkRear2SubZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear2SubZPreset.TabIndex = 0
		Me.chkRear2SubZPreset.Text = "Prompt For Z Preset"
		Me.chkRear2SubZPreset.UseVisualStyleBackColor = True
		Me.fraRear2MainSpindle.Controls.Add(txtRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(lblRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(chkRear2MainXPreset)
		Me.fraRear2MainSpindle.Controls.Add(txtRear2MainZPreset)
		Me.fraRear2MainSpindle.Controls.Add(lblRear2MainZPreset)
		Me.fraRear2MainSpindle.Controls.Add(chkRear2MainZPreset)
		Me.fraRear2MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraRear2MainSpindle.Name = "fraRear2MainSpindle"
		Me.fraRear2MainSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraRear2MainSpindle.TabIndex = 0
		Me.fraRear2MainSpindle.TabStop = False
		Me.fraRear2MainSpindle.Text = "Main Spindle"
		Me.txtRear2MainXPreset.Enabled = False
		Me.txtRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2MainXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtRear2MainXPreset.Name = "txtRear2MainXPreset"
		Me.txtRear2MainXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear2MainXPreset.TabIndex = 5
		Me.lblRear2MainXPreset.AutoSize = True
		Me.lblRear2MainXPreset.Enabled = False
		Me.lblRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2MainXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblRear2MainXPreset.Name = "lblRear2MainXPreset"
		Me.lblRear2MainXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear2MainXPreset.TabIndex = 4
		Me.lblRear2MainXPreset.Text = "Default X Preset"
		Me.chkRear2MainXPreset.AutoSize = True
		Me.chkRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2MainXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkRear2MainXPreset.Name = "chkRear2MainXPreset"
		Me.chkRear2MainXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear2MainXPreset.TabIndex = 3
		Me.chkRear2MainXPreset.Text = "Prompt For X Preset"
		Me.chkRear2MainXPreset.UseVisualStyleBackColor = True
		Me.txtRear2MainZPreset.Enabled = False
		Me.txtRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear2MainZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtRear2MainZPreset.Name = "txtRear2MainZPreset"
		Me.txtRear2MainZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear2MainZPreset.TabIndex = 2
		Me.lblRear2MainZPreset.AutoSize = True
		Me.lblRear2MainZPreset.Enabled = False
		Me.lblRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear2MainZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblRear2MainZPreset.Name = "lblRear2MainZPreset"
		Me.lblRear2MainZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear2MainZPreset.TabIndex = 1
		Me.lblRear2MainZPreset.Text = "Default Z Preset"
		Me.chkRear2MainZPreset.AutoSize = True
		Me.chkRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear2MainZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkRear2MainZPreset.Name = "chkRear2MainZPreset"
		Me.chkRear2MainZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear2MainZPreset.TabIndex = 0
		Me.chkRear2MainZPreset.Text = "Prompt For Z Preset"
		Me.chkRear2MainZPreset.UseVisualStyleBackColor = True
		Me.fraRear1Setup.BackColor = System.Drawing.SystemColors.Control
		Me.fraRear1Setup.Controls.Add(fraRear1SubSpindle)
		Me.fraRear1Setup.Controls.Add(fraRear1MainSpindle)
		Me.fraRear1Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRear1Setup.Location = New System.Drawing.Point(18, 12)
		Me.fraRear1Setup.Name = "fraRear1Setup"
		Me.fraRear1Setup.Size = New System.Drawing.Size(299, 236)
		Me.fraRear1Setup.TabIndex = 388
		Me.fraRear1Setup.TabStop = False
		Me.fraRear1Setup.Text = "Rear 1 X and Z Preset"
		Me.fraRear1SubSpindle.Controls.Add(txtRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(lblRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(chkRear1SubXPreset)
		Me.fraRear1SubSpindle.Controls.Add(txtRear1SubZPreset)
		Me.fraRear1SubSpindle.Controls.Add(lblRear1SubZPreset)
		Me.fraRear1SubSpindle.Controls.Add(chkRear1SubZPreset)
		Me.fraRear1SubSpindle.Enabled = False
		Me.fraRear1SubSpindle.Location = New System.Drawing.Point(16, 123)
		Me.fraRear1SubSpindle.Name = "fraRear1SubSpindle"
		Me.fraRear1SubSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraRear1SubSpindle.TabIndex = 6
		Me.fraRear1SubSpindle.TabStop = False
		Me.fraRear1SubSpindle.Text = " Sub Spindle"
		Me.txtRear1SubXPreset.Enabled = False
		Me.txtRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1SubXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtRear1SubXPreset.Name = "txtRear1SubXPreset"
		Me.txtRear1SubXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear1SubXPreset.TabIndex = 5
		Me.lblRear1SubXPreset.AutoSize = True
		Me.lblRear1SubXPreset.Enabled = False
		Me.lblRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1SubXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblRear1SubXPreset.Name = "lblRear1SubXPreset"
		Me.lblRear1SubXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear1SubXPreset.TabIndex = 4
		Me.lblRear1SubXPreset.Text = "Default X Preset"
		Me.chkRear1SubXPreset.AutoSize = True
		Me.chkRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1SubXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkRear1SubXPreset.Name = "chkRear1SubXPreset"
		Me.chkRear1SubXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear1SubXPreset.TabIndex = 3
		Me.chkRear1SubXPreset.Text = "Prompt For X Preset"
		Me.chkRear1SubXPreset.UseVisualStyleBackColor = True
		Me.txtRear1SubZPreset.Enabled = False
		Me.txtRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1SubZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtRear1SubZPreset.Name = "txtRear1SubZPreset"
		Me.txtRear1SubZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear1SubZPreset.TabIndex = 2
		Me.lblRear1SubZPreset.AutoSize = True
		Me.lblRear1SubZPreset.Enabled = False
		Me.lblRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1SubZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblRear1SubZPreset.Name = "lblRear1SubZPreset"
		Me.lblRear1SubZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear1SubZPreset.TabIndex = 1
		Me.lblRear1SubZPreset.Text = "Default Z Preset"
		Me.chkRear1SubZPreset.AutoSize = True
		Me.chkRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1SubZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkRear1SubZPreset.Name = "chkRear1SubZPreset"
		Me.chkRear1SubZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear1SubZPreset.TabIndex = 0
		Me.chkRear1SubZPreset.Text = "Prompt For Z Preset"
		Me.chkRear1SubZPreset.UseVisualStyleBackColor = True
		Me.fraRear1MainSpindle.Controls.Add(txtRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(lblRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(chkRear1MainXPreset)
		Me.fraRear1MainSpindle.Controls.Add(txtRear1MainZPreset)
		Me.fraRear1MainSpindle.Controls.Add(lblRear1MainZPreset)
		Me.fraRear1MainSpindle.Controls.Add(chkRear1MainZPreset)
		Me.fraRear1MainSpindle.Location = New System.Drawing.Point(16, 17)
		Me.fraRear1MainSpindle.Name = "fraRear1MainSpindle"
		Me.fraRear1MainSpindle.Size = New System.Drawing.Size(271, 100)
		Me.fraRear1MainSpindle.TabIndex = 0
		Me.fraRear1MainSpindle.TabStop = False
		Me.fraRear1MainSpindle.Text = "Main Spindle"
		Me.txtRear1MainXPreset.Enabled = False
		Me.txtRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1MainXPreset.Location = New System.Drawing.Point(139, 67)
		Me.txtRear1MainXPreset.Name = "txtRear1MainXPreset"
		Me.txtRear1MainXPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear1MainXPreset.TabIndex = 5
		Me.lblRear1MainXPreset.AutoSize = True
		Me.lblRear1MainXPreset.Enabled = False
		Me.lblRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1MainXPreset.Location = New System.Drawing.Point(49, 70)
		Me.lblRear1MainXPreset.Name = "lblRear1MainXPreset"
		Me.lblRear1MainXPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear1MainXPreset.TabIndex = 4
		Me.lblRear1MainXPreset.Text = "Default X Preset"
		Me.chkRear1MainXPreset.AutoSize = True
		Me.chkRear1MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1MainXPreset.Location = New System.Drawing.Point(18, 56)
		Me.chkRear1MainXPreset.Name = "chkRear1MainXPreset"
		Me.chkRear1MainXPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear1MainXPreset.TabIndex = 3
		Me.chkRear1MainXPreset.Text = "Prompt For X Preset"
		Me.chkRear1MainXPreset.UseVisualStyleBackColor = True
		Me.txtRear1MainZPreset.Enabled = False
		Me.txtRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRear1MainZPreset.Location = New System.Drawing.Point(139, 25)
		Me.txtRear1MainZPreset.Name = "txtRear1MainZPreset"
		Me.txtRear1MainZPreset.Size = New System.Drawing.Size(120, 20)
		Me.txtRear1MainZPreset.TabIndex = 2
		Me.lblRear1MainZPreset.AutoSize = True
		Me.lblRear1MainZPreset.Enabled = False
		Me.lblRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRear1MainZPreset.Location = New System.Drawing.Point(50, 28)
		Me.lblRear1MainZPreset.Name = "lblRear1MainZPreset"
		Me.lblRear1MainZPreset.Size = New System.Drawing.Size(84, 13)
		Me.lblRear1MainZPreset.TabIndex = 1
		Me.lblRear1MainZPreset.Text = "Default Z Preset"
		Me.chkRear1MainZPreset.AutoSize = True
		Me.chkRear1MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRear1MainZPreset.Location = New System.Drawing.Point(18, 14)
		Me.chkRear1MainZPreset.Name = "chkRear1MainZPreset"
		Me.chkRear1MainZPreset.Size = New System.Drawing.Size(120, 17)
		Me.chkRear1MainZPreset.TabIndex = 0
		Me.chkRear1MainZPreset.Text = "Prompt For Z Preset"
		Me.chkRear1MainZPreset.UseVisualStyleBackColor = True
		Me.Setup.BackColor = System.Drawing.SystemColors.Control
		Me.Setup.Controls.Add(lblSetupCode)
		Me.Setup.Controls.Add(_fraSetup_3)
		Me.Setup.Controls.Add(_fraSetup_1)
		Me.Setup.Controls.Add(txtSetupCode)
		Me.Setup.Controls.Add(_fraSetup_2)
		Me.Setup.Controls.Add(_fraSetup_10)
		Me.Setup.Controls.Add(_fraSetup_11)
		Me.Setup.Controls.Add(_fraSetup_12)
		Me.Setup.Controls.Add(_fraSetup_13)
		Me.Setup.Controls.Add(_fraSetup_14)
		Me.Setup.Controls.Add(_fraSetup_15)
		Me.Setup.Controls.Add(_fraSetup_9)
		Me.Setup.Controls.Add(_fraSetup_17)
		Me.Setup.Location = New System.Drawing.Point(4, 22)
		Me.Setup.Name = "Setup"
		Me.Setup.Size = New System.Drawing.Size(830, 748)
		Me.Setup.TabIndex = 11
		Me.Setup.Text = "Setup"
		Me.lblSetupCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblSetupCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetupCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetupCode.Location = New System.Drawing.Point(8, 340)
		Me.lblSetupCode.Name = "lblSetupCode"
		Me.lblSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSetupCode.Size = New System.Drawing.Size(165, 16)
		Me.lblSetupCode.TabIndex = 491
		Me.lblSetupCode.Text = "Setup Code:"
		Me._fraSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_3.Controls.Add(txtSetupMatDefault)
		Me._fraSetup_3.Controls.Add(chkSetupMat)
		Me._fraSetup_3.Controls.Add(_lblSetup_3)
		Me._fraSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_3.Location = New System.Drawing.Point(8, 143)
		Me._fraSetup_3.Name = "_fraSetup_3"
		Me._fraSetup_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_3.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_3.TabIndex = 488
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
		Me.txtSetupMatDefault.TabIndex = 213
		Me.chkSetupMat.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupMat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupMat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupMat.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupMat.Name = "chkSetupMat"
		Me.chkSetupMat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupMat.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupMat.TabIndex = 188
		Me.chkSetupMat.Text = "Prompt For"
		Me.chkSetupMat.UseVisualStyleBackColor = False
		Me._lblSetup_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_3.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_3.Name = "_lblSetup_3"
		Me._lblSetup_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_3.Size = New System.Drawing.Size(121, 16)
		Me._lblSetup_3.TabIndex = 379
		Me._lblSetup_3.Text = "Default Material type"
		Me._fraSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_1.Controls.Add(txtSetupProDefault)
		Me._fraSetup_1.Controls.Add(chkSetupProNum)
		Me._fraSetup_1.Controls.Add(_lblSetup_1)
		Me._fraSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_1.Location = New System.Drawing.Point(8, 17)
		Me._fraSetup_1.Name = "_fraSetup_1"
		Me._fraSetup_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_1.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_1.TabIndex = 489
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
		Me.txtSetupProDefault.TabIndex = 185
		Me.chkSetupProNum.BackColor = System.Drawing.SystemColors.Control
		Me.chkSetupProNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSetupProNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSetupProNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSetupProNum.Location = New System.Drawing.Point(8, 15)
		Me.chkSetupProNum.Name = "chkSetupProNum"
		Me.chkSetupProNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSetupProNum.Size = New System.Drawing.Size(129, 16)
		Me.chkSetupProNum.TabIndex = 186
		Me.chkSetupProNum.Text = "Prompt For"
		Me.chkSetupProNum.UseVisualStyleBackColor = False
		Me._lblSetup_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_1.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_1.Name = "_lblSetup_1"
		Me._lblSetup_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_1.Size = New System.Drawing.Size(135, 12)
		Me._lblSetup_1.TabIndex = 381
		Me._lblSetup_1.Text = "Default Program Number"
		Me.txtSetupCode.AcceptsReturn = True
		Me.txtSetupCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSetupCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSetupCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetupCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSetupCode.Location = New System.Drawing.Point(8, 357)
		Me.txtSetupCode.MaxLength = 0
		Me.txtSetupCode.Multiline = True
		Me.txtSetupCode.Name = "txtSetupCode"
		Me.txtSetupCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSetupCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSetupCode.Size = New System.Drawing.Size(505, 131)
		Me.txtSetupCode.TabIndex = 490
		Me.txtSetupCode.TabStop = False
		Me.txtSetupCode.WordWrap = False
		Me._fraSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_2.Controls.Add(txtProName)
		Me._fraSetup_2.Controls.Add(chkProName)
		Me._fraSetup_2.Controls.Add(_lblSetup_2)
		Me._fraSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_2.Location = New System.Drawing.Point(8, 80)
		Me._fraSetup_2.Name = "_fraSetup_2"
		Me._fraSetup_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_2.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_2.TabIndex = 492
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
		Me.txtProName.TabIndex = 212
		Me.chkProName.BackColor = System.Drawing.SystemColors.Control
		Me.chkProName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProName.Location = New System.Drawing.Point(8, 15)
		Me.chkProName.Name = "chkProName"
		Me.chkProName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProName.Size = New System.Drawing.Size(129, 16)
		Me.chkProName.TabIndex = 187
		Me.chkProName.Text = "Prompt For"
		Me.chkProName.UseVisualStyleBackColor = False
		Me._lblSetup_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_2.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_2.Name = "_lblSetup_2"
		Me._lblSetup_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_2.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_2.TabIndex = 396
		Me._lblSetup_2.Text = "Default Program Name"
		Me._fraSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_10.Controls.Add(txtPartNumber)
		Me._fraSetup_10.Controls.Add(chkPartNumber)
		Me._fraSetup_10.Controls.Add(_lblSetup_10)
		Me._fraSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_10.Location = New System.Drawing.Point(260, 143)
		Me._fraSetup_10.Name = "_fraSetup_10"
		Me._fraSetup_10.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_10.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_10.TabIndex = 493
		Me._fraSetup_10.TabStop = False
		Me._fraSetup_10.Text = "Part Number"
		Me.txtPartNumber.AcceptsReturn = True
		Me.txtPartNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartNumber.Enabled = False
		Me.txtPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartNumber.Location = New System.Drawing.Point(156, 33)
		Me.txtPartNumber.MaxLength = 0
		Me.txtPartNumber.Name = "txtPartNumber"
		Me.txtPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartNumber.Size = New System.Drawing.Size(85, 20)
		Me.txtPartNumber.TabIndex = 216
		Me.chkPartNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartNumber.Location = New System.Drawing.Point(8, 15)
		Me.chkPartNumber.Name = "chkPartNumber"
		Me.chkPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkPartNumber.TabIndex = 195
		Me.chkPartNumber.Text = "Prompt For"
		Me.chkPartNumber.UseVisualStyleBackColor = False
		Me._lblSetup_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_10.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_10.Name = "_lblSetup_10"
		Me._lblSetup_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_10.Size = New System.Drawing.Size(133, 12)
		Me._lblSetup_10.TabIndex = 414
		Me._lblSetup_10.Text = "Default Part Number"
		Me._fraSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_11.Controls.Add(txtPartName)
		Me._fraSetup_11.Controls.Add(chkPartName)
		Me._fraSetup_11.Controls.Add(_lblSetup_11)
		Me._fraSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_11.Location = New System.Drawing.Point(260, 206)
		Me._fraSetup_11.Name = "_fraSetup_11"
		Me._fraSetup_11.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_11.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_11.TabIndex = 494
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
		Me.txtPartName.TabIndex = 217
		Me.chkPartName.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartName.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartName.Location = New System.Drawing.Point(8, 15)
		Me.chkPartName.Name = "chkPartName"
		Me.chkPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartName.Size = New System.Drawing.Size(129, 16)
		Me.chkPartName.TabIndex = 196
		Me.chkPartName.Text = "Prompt For"
		Me.chkPartName.UseVisualStyleBackColor = False
		Me._lblSetup_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_11.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_11.Name = "_lblSetup_11"
		Me._lblSetup_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_11.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_11.TabIndex = 415
		Me._lblSetup_11.Text = "Default Part Name"
		Me._fraSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_12.Controls.Add(chkCustomerName)
		Me._fraSetup_12.Controls.Add(txtCustomerName)
		Me._fraSetup_12.Controls.Add(_lblSetup_12)
		Me._fraSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_12.Location = New System.Drawing.Point(260, 267)
		Me._fraSetup_12.Name = "_fraSetup_12"
		Me._fraSetup_12.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_12.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_12.TabIndex = 495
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
		Me.chkCustomerName.TabIndex = 197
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
		Me.txtCustomerName.TabIndex = 218
		Me._lblSetup_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_12.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_12.Name = "_lblSetup_12"
		Me._lblSetup_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_12.Size = New System.Drawing.Size(145, 12)
		Me._lblSetup_12.TabIndex = 416
		Me._lblSetup_12.Text = "Default Customer Name"
		Me._fraSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_13.Controls.Add(chkProgrammer)
		Me._fraSetup_13.Controls.Add(txtProgrammer)
		Me._fraSetup_13.Controls.Add(_lblSetup_13)
		Me._fraSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_13.Location = New System.Drawing.Point(8, 205)
		Me._fraSetup_13.Name = "_fraSetup_13"
		Me._fraSetup_13.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_13.Size = New System.Drawing.Size(241, 56)
		Me._fraSetup_13.TabIndex = 496
		Me._fraSetup_13.TabStop = False
		Me._fraSetup_13.Text = "Programmer"
		Me.chkProgrammer.BackColor = System.Drawing.SystemColors.Control
		Me.chkProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProgrammer.Location = New System.Drawing.Point(8, 13)
		Me.chkProgrammer.Name = "chkProgrammer"
		Me.chkProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProgrammer.Size = New System.Drawing.Size(129, 16)
		Me.chkProgrammer.TabIndex = 198
		Me.chkProgrammer.Text = "Prompt For"
		Me.chkProgrammer.UseVisualStyleBackColor = False
		Me.txtProgrammer.AcceptsReturn = True
		Me.txtProgrammer.BackColor = System.Drawing.SystemColors.Window
		Me.txtProgrammer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProgrammer.Enabled = False
		Me.txtProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProgrammer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProgrammer.Location = New System.Drawing.Point(140, 26)
		Me.txtProgrammer.MaxLength = 0
		Me.txtProgrammer.Name = "txtProgrammer"
		Me.txtProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProgrammer.Size = New System.Drawing.Size(93, 20)
		Me.txtProgrammer.TabIndex = 219
		Me._lblSetup_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_13.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_13.Name = "_lblSetup_13"
		Me._lblSetup_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_13.Size = New System.Drawing.Size(141, 12)
		Me._lblSetup_13.TabIndex = 417
		Me._lblSetup_13.Text = "Default Programmer"
		Me._fraSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_14.Controls.Add(chkOperationNumber)
		Me._fraSetup_14.Controls.Add(txtOperationNumber)
		Me._fraSetup_14.Controls.Add(_lblSetup_14)
		Me._fraSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_14.Location = New System.Drawing.Point(260, 17)
		Me._fraSetup_14.Name = "_fraSetup_14"
		Me._fraSetup_14.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_14.Size = New System.Drawing.Size(252, 57)
		Me._fraSetup_14.TabIndex = 497
		Me._fraSetup_14.TabStop = False
		Me._fraSetup_14.Text = "Operation Number"
		Me.chkOperationNumber.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperationNumber.Location = New System.Drawing.Point(8, 13)
		Me.chkOperationNumber.Name = "chkOperationNumber"
		Me.chkOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperationNumber.Size = New System.Drawing.Size(129, 16)
		Me.chkOperationNumber.TabIndex = 199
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
		Me.txtOperationNumber.Size = New System.Drawing.Size(93, 20)
		Me.txtOperationNumber.TabIndex = 220
		Me._lblSetup_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_14.Location = New System.Drawing.Point(6, 29)
		Me._lblSetup_14.Name = "_lblSetup_14"
		Me._lblSetup_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_14.Size = New System.Drawing.Size(140, 12)
		Me._lblSetup_14.TabIndex = 418
		Me._lblSetup_14.Text = "Default Operation Number"
		Me._fraSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_15.Controls.Add(chkDate)
		Me._fraSetup_15.Controls.Add(txtDate)
		Me._fraSetup_15.Controls.Add(_lblSetup_15)
		Me._fraSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_15.Location = New System.Drawing.Point(9, 267)
		Me._fraSetup_15.Name = "_fraSetup_15"
		Me._fraSetup_15.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_15.Size = New System.Drawing.Size(240, 57)
		Me._fraSetup_15.TabIndex = 498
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
		Me.chkDate.TabIndex = 200
		Me.chkDate.Text = "Prompt For"
		Me.chkDate.UseVisualStyleBackColor = False
		Me.txtDate.AcceptsReturn = True
		Me.txtDate.BackColor = System.Drawing.SystemColors.Window
		Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDate.Enabled = False
		Me.txtDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDate.Location = New System.Drawing.Point(139, 26)
		Me.txtDate.MaxLength = 0
		Me.txtDate.Name = "txtDate"
		Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDate.Size = New System.Drawing.Size(94, 20)
		Me.txtDate.TabIndex = 221
		Me._lblSetup_15.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_15.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_15.Name = "_lblSetup_15"
		Me._lblSetup_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_15.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_15.TabIndex = 419
		Me._lblSetup_15.Text = "Default Date"
		Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(txtMaxrpm)
		Me._fraSetup_9.Controls.Add(chkMaxrpm)
		Me._fraSetup_9.Controls.Add(_lblSetup_9)
		Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_9.Location = New System.Drawing.Point(260, 80)
		Me._fraSetup_9.Name = "_fraSetup_9"
		Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_9.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_9.TabIndex = 499
		Me._fraSetup_9.TabStop = False
		Me._fraSetup_9.Text = "Maximum RPM"
		Me.txtMaxrpm.AcceptsReturn = True
		Me.txtMaxrpm.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxrpm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxrpm.Enabled = False
		Me.txtMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxrpm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxrpm.Location = New System.Drawing.Point(156, 33)
		Me.txtMaxrpm.MaxLength = 0
		Me.txtMaxrpm.Name = "txtMaxrpm"
		Me.txtMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxrpm.Size = New System.Drawing.Size(85, 20)
		Me.txtMaxrpm.TabIndex = 442
		Me.chkMaxrpm.BackColor = System.Drawing.SystemColors.Control
		Me.chkMaxrpm.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMaxrpm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMaxrpm.Location = New System.Drawing.Point(8, 15)
		Me.chkMaxrpm.Name = "chkMaxrpm"
		Me.chkMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMaxrpm.Size = New System.Drawing.Size(129, 16)
		Me.chkMaxrpm.TabIndex = 194
		Me.chkMaxrpm.Text = "Prompt For"
		Me.chkMaxrpm.UseVisualStyleBackColor = False
		Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_9.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_9.Name = "_lblSetup_9"
		Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_9.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_9.TabIndex = 445
		Me._lblSetup_9.Text = "Default Maximum RPM"
		Me._fraSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_17.Controls.Add(chkRevision)
		Me._fraSetup_17.Controls.Add(txtRevision)
		Me._fraSetup_17.Controls.Add(_lblSetup_17)
		Me._fraSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraSetup_17.Location = New System.Drawing.Point(523, 17)
		Me._fraSetup_17.Name = "_fraSetup_17"
		Me._fraSetup_17.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_17.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_17.TabIndex = 501
		Me._fraSetup_17.TabStop = False
		Me._fraSetup_17.Text = "Revision"
		Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
		Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevision.Location = New System.Drawing.Point(8, 14)
		Me.chkRevision.Name = "chkRevision"
		Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRevision.Size = New System.Drawing.Size(129, 16)
		Me.chkRevision.TabIndex = 489
		Me.chkRevision.Text = "Prompt For"
		Me.chkRevision.UseVisualStyleBackColor = False
		Me.txtRevision.AcceptsReturn = True
		Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
		Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRevision.Location = New System.Drawing.Point(156, 30)
		Me.txtRevision.MaxLength = 0
		Me.txtRevision.Name = "txtRevision"
		Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRevision.Size = New System.Drawing.Size(85, 20)
		Me.txtRevision.TabIndex = 488
		Me._lblSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._lblSetup_17.Location = New System.Drawing.Point(12, 33)
		Me._lblSetup_17.Name = "_lblSetup_17"
		Me._lblSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_17.Size = New System.Drawing.Size(125, 12)
		Me._lblSetup_17.TabIndex = 490
		Me._lblSetup_17.Text = "Default Revision"
		Me.TurnSections.BackColor = System.Drawing.SystemColors.Control
		Me.TurnSections.Controls.Add(cmdSaveTurnSection)
		Me.TurnSections.Controls.Add(cmdG78SemiAutothreadB)
		Me.TurnSections.Controls.Add(cmdCodeClear)
		Me.TurnSections.Controls.Add(cmdFront2SubZPreset)
		Me.TurnSections.Controls.Add(cmdRear2SubXPreset)
		Me.TurnSections.Controls.Add(cmdFront2MainXPreset)
		Me.TurnSections.Controls.Add(cmdFront2MainZPreset)
		Me.TurnSections.Controls.Add(cmdRear2SubZPreset)
		Me.TurnSections.Controls.Add(cmdRear2MainXPreset)
		Me.TurnSections.Controls.Add(cmdRear2MainZPreset)
		Me.TurnSections.Controls.Add(cmdFront1SubXPreset)
	End Sub
#End Region 
End Class
