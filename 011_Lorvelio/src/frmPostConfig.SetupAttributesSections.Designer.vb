Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Me.chkWPreset.BackColor = System.Drawing.SystemColors.Control
		Me.chkWPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWPreset.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWPreset.Location = New System.Drawing.Point(8, 15)
		Me.chkWPreset.Name = "chkWPreset"
		Me.chkWPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWPreset.Size = New System.Drawing.Size(101, 12)
		Me.chkWPreset.TabIndex = 196
		Me.chkWPreset.Text = "Prompt For"
		Me.chkWPreset.UseVisualStyleBackColor = False
		Me._lblSetup_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_7, CType(7, Short))
		Me._lblSetup_7.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_7.Name = "_lblSetup_7"
		Me._lblSetup_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_7.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_7.TabIndex = 449
		Me._lblSetup_7.Text = "Default W Preset"
		Me._fraSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_8.Controls.Add(txtUPreset)
		Me._fraSetup_8.Controls.Add(chkUPreset)
		Me._fraSetup_8.Controls.Add(_lblSetup_8)
		Me._fraSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_8, CType(8, Short))
		Me._fraSetup_8.Location = New System.Drawing.Point(264, 152)
		Me._fraSetup_8.Name = "_fraSetup_8"
		Me._fraSetup_8.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_8.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_8.TabIndex = 444
		Me._fraSetup_8.TabStop = False
		Me._fraSetup_8.Text = "U Preset"
		Me.txtUPreset.AcceptsReturn = True
		Me.txtUPreset.BackColor = System.Drawing.SystemColors.Window
		Me.txtUPreset.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUPreset.Enabled = False
		Me.txtUPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUPreset.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUPreset.Location = New System.Drawing.Point(148, 32)
		Me.txtUPreset.MaxLength = 0
		Me.txtUPreset.Name = "txtUPreset"
		Me.txtUPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUPreset.Size = New System.Drawing.Size(93, 20)
		Me.txtUPreset.TabIndex = 447
		Me.chkUPreset.BackColor = System.Drawing.SystemColors.Control
		Me.chkUPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkUPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkUPreset.Location = New System.Drawing.Point(8, 15)
		Me.chkUPreset.Name = "chkUPreset"
		Me.chkUPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkUPreset.Size = New System.Drawing.Size(129, 16)
		Me.chkUPreset.TabIndex = 197
		Me.chkUPreset.Text = "Prompt For"
		Me.chkUPreset.UseVisualStyleBackColor = False
		Me._lblSetup_8.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_8, CType(8, Short))
		Me._lblSetup_8.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_8.Name = "_lblSetup_8"
		Me._lblSetup_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_8.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_8.TabIndex = 450
		Me._lblSetup_8.Text = "Default U Preset"
		Me._fraSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_9.Controls.Add(txtMaxrpm)
		Me._fraSetup_9.Controls.Add(chkMaxrpm)
		Me._fraSetup_9.Controls.Add(_lblSetup_9)
		Me._fraSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_9, CType(9, Short))
		Me._fraSetup_9.Location = New System.Drawing.Point(264, 215)
		Me._fraSetup_9.Name = "_fraSetup_9"
		Me._fraSetup_9.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_9.Size = New System.Drawing.Size(253, 57)
		Me._fraSetup_9.TabIndex = 445
		Me._fraSetup_9.TabStop = False
		Me._fraSetup_9.Text = "Maximum RPM"
		Me.txtMaxrpm.AcceptsReturn = True
		Me.txtMaxrpm.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxrpm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxrpm.Enabled = False
		Me.txtMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxrpm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxrpm.Location = New System.Drawing.Point(148, 33)
		Me.txtMaxrpm.MaxLength = 0
		Me.txtMaxrpm.Name = "txtMaxrpm"
		Me.txtMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxrpm.Size = New System.Drawing.Size(93, 20)
		Me.txtMaxrpm.TabIndex = 448
		Me.chkMaxrpm.BackColor = System.Drawing.SystemColors.Control
		Me.chkMaxrpm.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMaxrpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMaxrpm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMaxrpm.Location = New System.Drawing.Point(8, 15)
		Me.chkMaxrpm.Name = "chkMaxrpm"
		Me.chkMaxrpm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMaxrpm.Size = New System.Drawing.Size(129, 16)
		Me.chkMaxrpm.TabIndex = 198
		Me.chkMaxrpm.Text = "Prompt For"
		Me.chkMaxrpm.UseVisualStyleBackColor = False
		Me._lblSetup_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_9, CType(9, Short))
		Me._lblSetup_9.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_9.Name = "_lblSetup_9"
		Me._lblSetup_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_9.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_9.TabIndex = 451
		Me._lblSetup_9.Text = "Default Maximum RPM"
		Me._fraSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_4.Controls.Add(txtCoord)
		Me._fraSetup_4.Controls.Add(chkCoord)
		Me._fraSetup_4.Controls.Add(_lblSetup_4)
		Me._fraSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_4, CType(4, Short))
		Me._fraSetup_4.Location = New System.Drawing.Point(12, 215)
		Me._fraSetup_4.Name = "_fraSetup_4"
		Me._fraSetup_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_4.Size = New System.Drawing.Size(241, 57)
		Me._fraSetup_4.TabIndex = 452
		Me._fraSetup_4.TabStop = False
		Me._fraSetup_4.Text = "Chord Length"
		Me.txtCoord.AcceptsReturn = True
		Me.txtCoord.BackColor = System.Drawing.SystemColors.Window
		Me.txtCoord.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCoord.Enabled = False
		Me.txtCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCoord.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCoord.Location = New System.Drawing.Point(140, 33)
		Me.txtCoord.MaxLength = 0
		Me.txtCoord.Name = "txtCoord"
		Me.txtCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCoord.Size = New System.Drawing.Size(93, 20)
		Me.txtCoord.TabIndex = 453
		Me.chkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkCoord.Location = New System.Drawing.Point(8, 15)
		Me.chkCoord.Name = "chkCoord"
		Me.chkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkCoord.Size = New System.Drawing.Size(129, 16)
		Me.chkCoord.TabIndex = 193
		Me.chkCoord.Text = "Prompt for"
		Me.chkCoord.UseVisualStyleBackColor = False
		Me._lblSetup_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_4, CType(4, Short))
		Me._lblSetup_4.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_4.Name = "_lblSetup_4"
		Me._lblSetup_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_4.Size = New System.Drawing.Size(117, 12)
		Me._lblSetup_4.TabIndex = 454
		Me._lblSetup_4.Text = "Default Chord Length"
		Me._fraSetup_16.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_16.Controls.Add(txtStartSync)
		Me._fraSetup_16.Controls.Add(chkStartSync)
		Me._fraSetup_16.Controls.Add(_lblSetup_16)
		Me._fraSetup_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_16, CType(16, Short))
		Me._fraSetup_16.Location = New System.Drawing.Point(528, 334)
		Me._fraSetup_16.Name = "_fraSetup_16"
		Me._fraSetup_16.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_16.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_16.TabIndex = 455
		Me._fraSetup_16.TabStop = False
		Me._fraSetup_16.Text = "Starting Sync Number"
		Me.txtStartSync.AcceptsReturn = True
		Me.txtStartSync.BackColor = System.Drawing.SystemColors.Window
		Me.txtStartSync.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStartSync.Enabled = False
		Me.txtStartSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtStartSync.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStartSync.Location = New System.Drawing.Point(156, 26)
		Me.txtStartSync.MaxLength = 0
		Me.txtStartSync.Name = "txtStartSync"
		Me.txtStartSync.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStartSync.Size = New System.Drawing.Size(85, 20)
		Me.txtStartSync.TabIndex = 228
		Me.chkStartSync.BackColor = System.Drawing.SystemColors.Control
		Me.chkStartSync.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkStartSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkStartSync.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkStartSync.Location = New System.Drawing.Point(8, 15)
		Me.chkStartSync.Name = "chkStartSync"
		Me.chkStartSync.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkStartSync.Size = New System.Drawing.Size(129, 16)
		Me.chkStartSync.TabIndex = 207
		Me.chkStartSync.Text = "Prompt For"
		Me.chkStartSync.UseVisualStyleBackColor = False
		Me._lblSetup_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_16, CType(16, Short))
		Me._lblSetup_16.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_16.Name = "_lblSetup_16"
		Me._lblSetup_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_16.Size = New System.Drawing.Size(141, 12)
		Me._lblSetup_16.TabIndex = 456
		Me._lblSetup_16.Text = "Default Start Sync Number"
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(TextBox1)
		Me.GroupBox1.Controls.Add(CheckBox1)
		Me.GroupBox1.Controls.Add(Label1)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(532, 26)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(249, 57)
		Me.GroupBox1.TabIndex = 486
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Diameter of Stock"
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.Enabled = False
		Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(152, 33)
		Me.TextBox1.MaxLength = 0
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(89, 20)
		Me.TextBox1.TabIndex = 489
		Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox1.Location = New System.Drawing.Point(8, 15)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox1.Size = New System.Drawing.Size(129, 16)
		Me.CheckBox1.TabIndex = 200
		Me.CheckBox1.Text = "Prompt For"
		Me.CheckBox1.UseVisualStyleBackColor = False
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 37)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(129, 12)
		Me.Label1.TabIndex = 490
		Me.Label1.Text = "Default Stock Diameter"
		Me._fraSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_17.Controls.Add(txtPartLength)
		Me._fraSetup_17.Controls.Add(chkPartLength)
		Me._fraSetup_17.Controls.Add(_lblSetup_17)
		Me._fraSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_17, CType(17, Short))
		Me._fraSetup_17.Location = New System.Drawing.Point(264, 279)
		Me._fraSetup_17.Name = "_fraSetup_17"
		Me._fraSetup_17.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_17.Size = New System.Drawing.Size(253, 49)
		Me._fraSetup_17.TabIndex = 485
		Me._fraSetup_17.TabStop = False
		Me._fraSetup_17.Text = "Part Length"
		Me.txtPartLength.AcceptsReturn = True
		Me.txtPartLength.BackColor = System.Drawing.SystemColors.Window
		Me.txtPartLength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtPartLength.Enabled = False
		Me.txtPartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPartLength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtPartLength.Location = New System.Drawing.Point(148, 26)
		Me.txtPartLength.MaxLength = 0
		Me.txtPartLength.Name = "txtPartLength"
		Me.txtPartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtPartLength.Size = New System.Drawing.Size(93, 20)
		Me.txtPartLength.TabIndex = 488
		Me.chkPartLength.BackColor = System.Drawing.SystemColors.Control
		Me.chkPartLength.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkPartLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPartLength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPartLength.Location = New System.Drawing.Point(8, 15)
		Me.chkPartLength.Name = "chkPartLength"
		Me.chkPartLength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkPartLength.Size = New System.Drawing.Size(129, 16)
		Me.chkPartLength.TabIndex = 199
		Me.chkPartLength.Text = "Prompt For"
		Me.chkPartLength.UseVisualStyleBackColor = False
		Me._lblSetup_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_17, CType(17, Short))
		Me._lblSetup_17.Location = New System.Drawing.Point(8, 30)
		Me._lblSetup_17.Name = "_lblSetup_17"
		Me._lblSetup_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_17.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_17.TabIndex = 487
		Me._lblSetup_17.Text = "Default Part Length"
		Me._fraSetup_18.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_18.Controls.Add(txtDiameterStock)
		Me._fraSetup_18.Controls.Add(chkDiameterStock)
		Me._fraSetup_18.Controls.Add(_lblSetup_18)
		Me._fraSetup_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_18, CType(18, Short))
		Me._fraSetup_18.Location = New System.Drawing.Point(532, 26)
		Me._fraSetup_18.Name = "_fraSetup_18"
		Me._fraSetup_18.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_18.Size = New System.Drawing.Size(249, 57)
		Me._fraSetup_18.TabIndex = 486
		Me._fraSetup_18.TabStop = False
		Me._fraSetup_18.Text = "Diameter of Stock"
		Me.txtDiameterStock.AcceptsReturn = True
		Me.txtDiameterStock.BackColor = System.Drawing.SystemColors.Window
		Me.txtDiameterStock.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDiameterStock.Enabled = False
		Me.txtDiameterStock.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDiameterStock.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDiameterStock.Location = New System.Drawing.Point(152, 33)
		Me.txtDiameterStock.MaxLength = 0
		Me.txtDiameterStock.Name = "txtDiameterStock"
		Me.txtDiameterStock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDiameterStock.Size = New System.Drawing.Size(89, 20)
		Me.txtDiameterStock.TabIndex = 489
		Me.chkDiameterStock.BackColor = System.Drawing.SystemColors.Control
		Me.chkDiameterStock.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDiameterStock.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDiameterStock.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDiameterStock.Location = New System.Drawing.Point(8, 15)
		Me.chkDiameterStock.Name = "chkDiameterStock"
		Me.chkDiameterStock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDiameterStock.Size = New System.Drawing.Size(117, 12)
		Me.chkDiameterStock.TabIndex = 200
		Me.chkDiameterStock.Text = "Prompt For"
		Me.chkDiameterStock.UseVisualStyleBackColor = False
		Me._lblSetup_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_18, CType(18, Short))
		Me._lblSetup_18.Location = New System.Drawing.Point(8, 37)
		Me._lblSetup_18.Name = "_lblSetup_18"
		Me._lblSetup_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_18.Size = New System.Drawing.Size(129, 12)
		Me._lblSetup_18.TabIndex = 490
		Me._lblSetup_18.Text = "Default Stock Diameter"
		Me._fraSetup_19.BackColor = System.Drawing.SystemColors.Control
		Me._fraSetup_19.Controls.Add(chkRevision)
		Me._fraSetup_19.Controls.Add(txtRevision)
		Me._fraSetup_19.Controls.Add(_lblSetup_19)
		Me._fraSetup_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraSetup_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSetup.SetIndex(_fraSetup_19, CType(19, Short))
		Me._fraSetup_19.Location = New System.Drawing.Point(528, 390)
		Me._fraSetup_19.Name = "_fraSetup_19"
		Me._fraSetup_19.Padding = New System.Windows.Forms.Padding(0)
		Me._fraSetup_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraSetup_19.Size = New System.Drawing.Size(253, 60)
		Me._fraSetup_19.TabIndex = 498
		Me._fraSetup_19.TabStop = False
		Me._fraSetup_19.Text = "Revision"
		Me.chkRevision.BackColor = System.Drawing.SystemColors.Control
		Me.chkRevision.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRevision.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevision.Location = New System.Drawing.Point(12, 19)
		Me.chkRevision.Name = "chkRevision"
		Me.chkRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRevision.Size = New System.Drawing.Size(129, 16)
		Me.chkRevision.TabIndex = 500
		Me.chkRevision.Text = "Prompt For"
		Me.chkRevision.UseVisualStyleBackColor = False
		Me.txtRevision.AcceptsReturn = True
		Me.txtRevision.BackColor = System.Drawing.SystemColors.Window
		Me.txtRevision.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRevision.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRevision.Location = New System.Drawing.Point(156, 33)
		Me.txtRevision.MaxLength = 0
		Me.txtRevision.Name = "txtRevision"
		Me.txtRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRevision.Size = New System.Drawing.Size(85, 20)
		Me.txtRevision.TabIndex = 499
		Me._lblSetup_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblSetup_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSetup_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblSetup_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSetup.SetIndex(_lblSetup_19, CType(19, Short))
		Me._lblSetup_19.Location = New System.Drawing.Point(12, 37)
		Me._lblSetup_19.Name = "_lblSetup_19"
		Me._lblSetup_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblSetup_19.Size = New System.Drawing.Size(125, 12)
		Me._lblSetup_19.TabIndex = 501
		Me._lblSetup_19.Text = "Default Revision"
		Me._SSTab1_TabPage8.Controls.Add(fraOptStop)
		Me._SSTab1_TabPage8.Controls.Add(txtAttachCode)
		Me._SSTab1_TabPage8.Controls.Add(fraProStop)
		Me._SSTab1_TabPage8.Controls.Add(lblAttachCode)
		Me._SSTab1_TabPage8.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage8.Name = "_SSTab1_TabPage8"
		Me._SSTab1_TabPage8.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage8.TabIndex = 8
		Me._SSTab1_TabPage8.Text = "Attributes"
		Me.fraOptStop.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptStop.Controls.Add(_chkOperCW_2)
		Me.fraOptStop.Controls.Add(txtMachineCode)
		Me.fraOptStop.Controls.Add(cmdMachineCancel)
		Me.fraOptStop.Controls.Add(chkOptStop)
		Me.fraOptStop.Controls.Add(lblOptionalStop)
		Me.fraOptStop.Controls.Add(lblOptStop)
		Me.fraOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOptStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOptStop.Location = New System.Drawing.Point(12, 115)
		Me.fraOptStop.Name = "fraOptStop"
		Me.fraOptStop.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOptStop.Size = New System.Drawing.Size(505, 79)
		Me.fraOptStop.TabIndex = 376
		Me.fraOptStop.TabStop = False
		Me.fraOptStop.Text = "Optional Stop"
		Me._chkOperCW_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkOperCW_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkOperCW_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkOperCW_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperCW.SetIndex(_chkOperCW_2, CType(2, Short))
		Me._chkOperCW_2.Location = New System.Drawing.Point(24, 45)
		Me._chkOperCW_2.Name = "_chkOperCW_2"
		Me._chkOperCW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkOperCW_2.Size = New System.Drawing.Size(241, 16)
		Me._chkOperCW_2.TabIndex = 497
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
		Me.txtMachineCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMachineCode.Size = New System.Drawing.Size(377, 231)
		Me.txtMachineCode.TabIndex = 378
		Me.txtMachineCode.TabStop = False
		Me.cmdMachineCancel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMachineCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMachineCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMachineCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMachineCancel.Location = New System.Drawing.Point(-4384, 149)
		Me.cmdMachineCancel.Name = "cmdMachineCancel"
		Me.cmdMachineCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMachineCancel.Size = New System.Drawing.Size(89, 23)
		Me.cmdMachineCancel.TabIndex = 377
		Me.cmdMachineCancel.TabStop = False
		Me.cmdMachineCancel.Text = "Cancel"
		Me.cmdMachineCancel.UseVisualStyleBackColor = False
		Me.chkOptStop.BackColor = System.Drawing.SystemColors.Control
		Me.chkOptStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOptStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOptStop.Location = New System.Drawing.Point(24, 22)
		Me.chkOptStop.Name = "chkOptStop"
		Me.chkOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOptStop.Size = New System.Drawing.Size(217, 16)
		Me.chkOptStop.TabIndex = 209
		Me.chkOptStop.Text = "Make Available in CAM"
		Me.chkOptStop.UseVisualStyleBackColor = False
		Me.lblOptionalStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalStop.Location = New System.Drawing.Point(276, 45)
		Me.lblOptionalStop.Name = "lblOptionalStop"
		Me.lblOptionalStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalStop.Size = New System.Drawing.Size(105, 16)
		Me.lblOptionalStop.TabIndex = 380
		Me.lblOptionalStop.Text = "Optional Stop Code"
		Me.lblOptStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblOptStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOptStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblOptStop.Location = New System.Drawing.Point(384, 45)
		Me.lblOptStop.Name = "lblOptStop"
		Me.lblOptStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptStop.Size = New System.Drawing.Size(109, 16)
		Me.lblOptStop.TabIndex = 379
		Me.txtAttachCode.AcceptsReturn = True
		Me.txtAttachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtAttachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAttachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAttachCode.Location = New System.Drawing.Point(12, 223)
		Me.txtAttachCode.MaxLength = 0
		Me.txtAttachCode.Multiline = True
		Me.txtAttachCode.Name = "txtAttachCode"
		Me.txtAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAttachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtAttachCode.Size = New System.Drawing.Size(505, 231)
		Me.txtAttachCode.TabIndex = 375
		Me.txtAttachCode.TabStop = False
		Me.txtAttachCode.WordWrap = False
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
		Me.fraProStop.Size = New System.Drawing.Size(505, 79)
		Me.fraProStop.TabIndex = 372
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
		Me._chkOperCW_1.Size = New System.Drawing.Size(217, 16)
		Me._chkOperCW_1.TabIndex = 496
		Me._chkOperCW_1.Text = "Make Available in CAMWorks"
		Me._chkOperCW_1.UseVisualStyleBackColor = False
		Me.chkProStop.BackColor = System.Drawing.SystemColors.Control
		Me.chkProStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProStop.Location = New System.Drawing.Point(24, 22)
		Me.chkProStop.Name = "chkProStop"
		Me.chkProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProStop.Size = New System.Drawing.Size(217, 16)
		Me.chkProStop.TabIndex = 208
		Me.chkProStop.Text = "Make Available in CAM"
		Me.chkProStop.UseVisualStyleBackColor = False
		Me.lblProgramStop.BackColor = System.Drawing.SystemColors.Control
		Me.lblProgramStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProgramStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProgramStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProgramStop.Location = New System.Drawing.Point(276, 45)
		Me.lblProgramStop.Name = "lblProgramStop"
		Me.lblProgramStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProgramStop.Size = New System.Drawing.Size(105, 16)
		Me.lblProgramStop.TabIndex = 374
		Me.lblProgramStop.Text = "Program Stop Code"
		Me.lblProStop.BackColor = System.Drawing.SystemColors.Window
		Me.lblProStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblProStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProStop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblProStop.Location = New System.Drawing.Point(384, 45)
		Me.lblProStop.Name = "lblProStop"
		Me.lblProStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProStop.Size = New System.Drawing.Size(109, 16)
		Me.lblProStop.TabIndex = 373
		Me.lblAttachCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAttachCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAttachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAttachCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAttachCode.Location = New System.Drawing.Point(12, 208)
		Me.lblAttachCode.Name = "lblAttachCode"
		Me.lblAttachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAttachCode.Size = New System.Drawing.Size(173, 16)
		Me.lblAttachCode.TabIndex = 381
		Me.lblAttachCode.Text = "Attribute Code:"
		Me._SSTab1_TabPage9.Controls.Add(lblSection)
		Me._SSTab1_TabPage9.Controls.Add(lblSectionList)
		Me._SSTab1_TabPage9.Controls.Add(lstSectionList)
		Me._SSTab1_TabPage9.Controls.Add(fraMainSections)
		Me._SSTab1_TabPage9.Controls.Add(txtWindow)
		Me._SSTab1_TabPage9.Controls.Add(cmdCodeClear)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_1)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_2)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_5)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_9)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_10)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_12)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_13)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_14)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_15)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_19)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_20)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_21)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_25)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_26)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_27)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_11)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_47)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_49)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_50)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_22)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_23)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_24)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_28)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_29)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_30)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_31)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_32)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_34)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_35)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_51)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_53)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_52)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_48)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_17)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_18)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_54)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_8)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_112)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_111)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_110)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_109)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_108)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_107)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_73)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_93)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_84)
		Me._SSTab1_TabPage9.Controls.Add(fraModal)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_55)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_56)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_57)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_58)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_59)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_60)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_61)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_62)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_63)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_64)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_67)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_68)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_69)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_70)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_71)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_72)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_65)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_66)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_74)
		Me._SSTab1_TabPage9.Controls.Add(txtCode)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_75)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_76)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_77)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_78)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_79)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_80)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_81)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_82)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_83)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_85)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_86)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_87)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_88)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_89)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_90)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_91)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_96)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_99)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_97)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_98)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_94)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_95)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_106)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_103)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_105)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_104)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_100)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_101)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_102)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_92)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_113)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_114)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_3)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_16)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_4)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_115)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_116)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_117)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_119)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_118)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_120)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_121)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_36)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_45)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_44)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_43)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_42)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_38)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_37)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_6)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_7)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_39)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_40)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_41)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_33)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_122)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_123)
		Me._SSTab1_TabPage9.Controls.Add(_cmdCode_124)
		Me._SSTab1_TabPage9.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage9.Name = "_SSTab1_TabPage9"
		Me._SSTab1_TabPage9.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage9.TabIndex = 9
		Me._SSTab1_TabPage9.Text = "Sections"
		Me.lblSection.BackColor = System.Drawing.SystemColors.Control
		Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSection.Location = New System.Drawing.Point(168, 33)
		Me.lblSection.Name = "lblSection"
		Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSection.Size = New System.Drawing.Size(497, 12)
		Me.lblSection.TabIndex = 403
		Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionList.Location = New System.Drawing.Point(8, 193)
		Me.lblSectionList.Name = "lblSectionList"
		Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionList.Size = New System.Drawing.Size(149, 12)
		Me.lblSectionList.TabIndex = 436
		Me.lblSectionList.Text = "Section List"
		Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
		Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstSectionList.Location = New System.Drawing.Point(8, 208)
		Me.lstSectionList.Name = "lstSectionList"
		Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstSectionList.Size = New System.Drawing.Size(149, 316)
		Me.lstSectionList.TabIndex = 216
		Me.lstSectionList.TabStop = False
		Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
		Me.fraMainSections.Controls.Add(_optSection_6)
		Me.fraMainSections.Controls.Add(_optSection_1)
		Me.fraMainSections.Controls.Add(_optSection_2)
		Me.fraMainSections.Controls.Add(_optSection_3)
		Me.fraMainSections.Controls.Add(_optSection_4)
		Me.fraMainSections.Controls.Add(_optSection_5)
		Me.fraMainSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainSections.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMainSections.Location = New System.Drawing.Point(8, 26)
		Me.fraMainSections.Name = "fraMainSections"
		Me.fraMainSections.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMainSections.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainSections.Size = New System.Drawing.Size(149, 146)
		Me.fraMainSections.TabIndex = 268
		Me.fraMainSections.TabStop = False
		Me.fraMainSections.Text = "Sections"
		Me._optSection_6.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_6, CType(6, Short))
		Me._optSection_6.Location = New System.Drawing.Point(8, 89)
		Me._optSection_6.Name = "_optSection_6"
		Me._optSection_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_6.Size = New System.Drawing.Size(133, 12)
		Me._optSection_6.TabIndex = 215
		Me._optSection_6.TabStop = True
		Me._optSection_6.Text = "Canned Cycles"
		Me._optSection_6.UseVisualStyleBackColor = False
		Me._optSection_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_1.Checked = True
		Me._optSection_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_1, CType(1, Short))
		Me._optSection_1.Location = New System.Drawing.Point(8, 15)
		Me._optSection_1.Name = "_optSection_1"
		Me._optSection_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_1.Size = New System.Drawing.Size(133, 12)
		Me._optSection_1.TabIndex = 210
		Me._optSection_1.TabStop = True
		Me._optSection_1.Text = "Tool"
		Me._optSection_1.UseVisualStyleBackColor = False
		Me._optSection_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_2, CType(2, Short))
		Me._optSection_2.Location = New System.Drawing.Point(8, 30)
		Me._optSection_2.Name = "_optSection_2"
		Me._optSection_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSection_2.Size = New System.Drawing.Size(129, 12)
		Me._optSection_2.TabIndex = 211
		Me._optSection_2.TabStop = True
		Me._optSection_2.Text = "Miscellaneuous"
		Me._optSection_2.UseVisualStyleBackColor = False
		Me._optSection_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSection_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSection_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSection_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSection.SetIndex(_optSection_3, CType(3, Short))
		Me._optSection_3.Location = New System.Drawing.Point(8, 45)
		Me._optSection_3.Name = "_optSection_3"
		Me._optSection_3.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
