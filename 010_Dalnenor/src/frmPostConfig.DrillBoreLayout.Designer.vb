Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me._chkRevTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_3, CType(3, Short))
		Me._chkRevTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkRevTap_3.Name = "_chkRevTap_3"
		Me._chkRevTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_3.Size = New System.Drawing.Size(133, 16)
		Me._chkRevTap_3.TabIndex = 144
		Me._chkRevTap_3.Text = "Coolant"
		Me._chkRevTap_3.UseVisualStyleBackColor = False
		Me._chkRevTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_2, CType(2, Short))
		Me._chkRevTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkRevTap_2.Name = "_chkRevTap_2"
		Me._chkRevTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_2.Size = New System.Drawing.Size(133, 16)
		Me._chkRevTap_2.TabIndex = 143
		Me._chkRevTap_2.Text = "Work Coordinate"
		Me._chkRevTap_2.UseVisualStyleBackColor = False
		Me._chkRevTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRevTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRevTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRevTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRevTap.SetIndex(_chkRevTap_1, CType(1, Short))
		Me._chkRevTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRevTap_1.Name = "_chkRevTap_1"
		Me._chkRevTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRevTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRevTap_1.TabIndex = 142
		Me._chkRevTap_1.Text = "Absolute or Incremental"
		Me._chkRevTap_1.UseVisualStyleBackColor = False
		Me.fraOperTap.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperTap.Controls.Add(_chkTap_6)
		Me.fraOperTap.Controls.Add(_chkTap_5)
		Me.fraOperTap.Controls.Add(_chkTap_4)
		Me.fraOperTap.Controls.Add(_chkTap_1)
		Me.fraOperTap.Controls.Add(_chkTap_2)
		Me.fraOperTap.Controls.Add(_chkTap_3)
		Me.fraOperTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperTap.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperTap.Location = New System.Drawing.Point(12, 15)
		Me.fraOperTap.Name = "fraOperTap"
		Me.fraOperTap.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperTap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperTap.Size = New System.Drawing.Size(160, 126)
		Me.fraOperTap.TabIndex = 424
		Me.fraOperTap.TabStop = False
		Me.fraOperTap.Text = "Tapping - G84"
		Me._chkTap_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_6, CType(6, Short))
		Me._chkTap_6.Location = New System.Drawing.Point(12, 89)
		Me._chkTap_6.Name = "_chkTap_6"
		Me._chkTap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_6.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_6.TabIndex = 135
		Me._chkTap_6.Text = "Rigid Tap"
		Me._chkTap_6.UseVisualStyleBackColor = False
		Me._chkTap_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_5, CType(5, Short))
		Me._chkTap_5.Location = New System.Drawing.Point(12, 74)
		Me._chkTap_5.Name = "_chkTap_5"
		Me._chkTap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_5.Size = New System.Drawing.Size(129, 16)
		Me._chkTap_5.TabIndex = 134
		Me._chkTap_5.Text = "Y Tool Change Pos."
		Me._chkTap_5.UseVisualStyleBackColor = False
		Me._chkTap_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_4, CType(4, Short))
		Me._chkTap_4.Location = New System.Drawing.Point(12, 59)
		Me._chkTap_4.Name = "_chkTap_4"
		Me._chkTap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_4.Size = New System.Drawing.Size(129, 16)
		Me._chkTap_4.TabIndex = 133
		Me._chkTap_4.Text = "X Tool Change Pos."
		Me._chkTap_4.UseVisualStyleBackColor = False
		Me._chkTap_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_1, CType(1, Short))
		Me._chkTap_1.Location = New System.Drawing.Point(12, 15)
		Me._chkTap_1.Name = "_chkTap_1"
		Me._chkTap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_1.Size = New System.Drawing.Size(143, 16)
		Me._chkTap_1.TabIndex = 130
		Me._chkTap_1.Text = "Absolute or Incremental"
		Me._chkTap_1.UseVisualStyleBackColor = False
		Me._chkTap_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_2, CType(2, Short))
		Me._chkTap_2.Location = New System.Drawing.Point(12, 30)
		Me._chkTap_2.Name = "_chkTap_2"
		Me._chkTap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_2.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_2.TabIndex = 131
		Me._chkTap_2.Text = "Work Coordinate"
		Me._chkTap_2.UseVisualStyleBackColor = False
		Me._chkTap_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkTap_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTap_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTap_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTap.SetIndex(_chkTap_3, CType(3, Short))
		Me._chkTap_3.Location = New System.Drawing.Point(12, 45)
		Me._chkTap_3.Name = "_chkTap_3"
		Me._chkTap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTap_3.Size = New System.Drawing.Size(133, 16)
		Me._chkTap_3.TabIndex = 132
		Me._chkTap_3.Text = "Coolant"
		Me._chkTap_3.UseVisualStyleBackColor = False
		Me.fradrilling.BackColor = System.Drawing.SystemColors.Control
		Me.fradrilling.Controls.Add(fraOperDrill)
		Me.fradrilling.Controls.Add(fraOperSpotDrill)
		Me.fradrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fradrilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fradrilling.Location = New System.Drawing.Point(12, 46)
		Me.fradrilling.Name = "fradrilling"
		Me.fradrilling.Padding = New System.Windows.Forms.Padding(0)
		Me.fradrilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fradrilling.Size = New System.Drawing.Size(362, 158)
		Me.fradrilling.TabIndex = 426
		Me.fradrilling.TabStop = False
		Me.fradrilling.Text = "Drilling"
		Me.fraOperDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperDrill.Controls.Add(_chkDrill_5)
		Me.fraOperDrill.Controls.Add(_chkDrill_4)
		Me.fraOperDrill.Controls.Add(_chkDrill_3)
		Me.fraOperDrill.Controls.Add(_chkDrill_2)
		Me.fraOperDrill.Controls.Add(_chkDrill_1)
		Me.fraOperDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperDrill.Location = New System.Drawing.Point(16, 15)
		Me.fraOperDrill.Name = "fraOperDrill"
		Me.fraOperDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperDrill.Size = New System.Drawing.Size(160, 128)
		Me.fraOperDrill.TabIndex = 428
		Me.fraOperDrill.TabStop = False
		Me.fraOperDrill.Text = "Drilling - G81"
		Me._chkDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_5, CType(5, Short))
		Me._chkDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkDrill_5.Name = "_chkDrill_5"
		Me._chkDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_5.Size = New System.Drawing.Size(133, 16)
		Me._chkDrill_5.TabIndex = 129
		Me._chkDrill_5.Text = "Y Tool Change Pos."
		Me._chkDrill_5.UseVisualStyleBackColor = False
		Me._chkDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_4, CType(4, Short))
		Me._chkDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkDrill_4.Name = "_chkDrill_4"
		Me._chkDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_4.Size = New System.Drawing.Size(133, 16)
		Me._chkDrill_4.TabIndex = 128
		Me._chkDrill_4.Text = "X Tool Change Pos."
		Me._chkDrill_4.UseVisualStyleBackColor = False
		Me._chkDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_3, CType(3, Short))
		Me._chkDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkDrill_3.Name = "_chkDrill_3"
		Me._chkDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_3.Size = New System.Drawing.Size(133, 16)
		Me._chkDrill_3.TabIndex = 127
		Me._chkDrill_3.Text = "Coolant"
		Me._chkDrill_3.UseVisualStyleBackColor = False
		Me._chkDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_2, CType(2, Short))
		Me._chkDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkDrill_2.Name = "_chkDrill_2"
		Me._chkDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_2.Size = New System.Drawing.Size(133, 16)
		Me._chkDrill_2.TabIndex = 126
		Me._chkDrill_2.Text = "Work Coordinate"
		Me._chkDrill_2.UseVisualStyleBackColor = False
		Me._chkDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(_chkDrill_1, CType(1, Short))
		Me._chkDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkDrill_1.Name = "_chkDrill_1"
		Me._chkDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_1.TabIndex = 125
		Me._chkDrill_1.Text = "Absolute or Incremental"
		Me._chkDrill_1.UseVisualStyleBackColor = False
		Me.fraOperSpotDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_6)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_5)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_4)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_3)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_2)
		Me.fraOperSpotDrill.Controls.Add(_chkSpotDrill_1)
		Me.fraOperSpotDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpotDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpotDrill.Location = New System.Drawing.Point(187, 15)
		Me.fraOperSpotDrill.Name = "fraOperSpotDrill"
		Me.fraOperSpotDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpotDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpotDrill.Size = New System.Drawing.Size(160, 128)
		Me.fraOperSpotDrill.TabIndex = 427
		Me.fraOperSpotDrill.TabStop = False
		Me.fraOperSpotDrill.Text = "Spot Drilling - G82"
		Me._chkSpotDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_6, CType(6, Short))
		Me._chkSpotDrill_6.Location = New System.Drawing.Point(12, 89)
		Me._chkSpotDrill_6.Name = "_chkSpotDrill_6"
		Me._chkSpotDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_6.Size = New System.Drawing.Size(133, 16)
		Me._chkSpotDrill_6.TabIndex = 141
		Me._chkSpotDrill_6.Text = "Y Tool Change Pos."
		Me._chkSpotDrill_6.UseVisualStyleBackColor = False
		Me._chkSpotDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_5, CType(5, Short))
		Me._chkSpotDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSpotDrill_5.Name = "_chkSpotDrill_5"
		Me._chkSpotDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_5.Size = New System.Drawing.Size(129, 16)
		Me._chkSpotDrill_5.TabIndex = 140
		Me._chkSpotDrill_5.Text = "X Tool Change Pos."
		Me._chkSpotDrill_5.UseVisualStyleBackColor = False
		Me._chkSpotDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_4, CType(4, Short))
		Me._chkSpotDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSpotDrill_4.Name = "_chkSpotDrill_4"
		Me._chkSpotDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_4.Size = New System.Drawing.Size(133, 16)
		Me._chkSpotDrill_4.TabIndex = 139
		Me._chkSpotDrill_4.Text = "Dwell"
		Me._chkSpotDrill_4.UseVisualStyleBackColor = False
		Me._chkSpotDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_3, CType(3, Short))
		Me._chkSpotDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSpotDrill_3.Name = "_chkSpotDrill_3"
		Me._chkSpotDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_3.Size = New System.Drawing.Size(133, 16)
		Me._chkSpotDrill_3.TabIndex = 138
		Me._chkSpotDrill_3.Text = "Coolant"
		Me._chkSpotDrill_3.UseVisualStyleBackColor = False
		Me._chkSpotDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_2, CType(2, Short))
		Me._chkSpotDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSpotDrill_2.Name = "_chkSpotDrill_2"
		Me._chkSpotDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_2.Size = New System.Drawing.Size(133, 16)
		Me._chkSpotDrill_2.TabIndex = 137
		Me._chkSpotDrill_2.Text = "Work Coordinate"
		Me._chkSpotDrill_2.UseVisualStyleBackColor = False
		Me._chkSpotDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpotDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpotDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpotDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpotDrill.SetIndex(_chkSpotDrill_1, CType(1, Short))
		Me._chkSpotDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSpotDrill_1.Name = "_chkSpotDrill_1"
		Me._chkSpotDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpotDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSpotDrill_1.TabIndex = 136
		Me._chkSpotDrill_1.Text = "Absolute or Incremental"
		Me._chkSpotDrill_1.UseVisualStyleBackColor = False
		Me.txtDrillCode.AcceptsReturn = True
		Me.txtDrillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtDrillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDrillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrillCode.Location = New System.Drawing.Point(12, 512)
		Me.txtDrillCode.MaxLength = 0
		Me.txtDrillCode.Multiline = True
		Me.txtDrillCode.Name = "txtDrillCode"
		Me.txtDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtDrillCode.Size = New System.Drawing.Size(764, 269)
		Me.txtDrillCode.TabIndex = 429
		Me.txtDrillCode.TabStop = False
		Me.txtDrillCode.WordWrap = False
		Me.fraPecking.BackColor = System.Drawing.SystemColors.Control
		Me.fraPecking.Controls.Add(FraOperVarPeck)
		Me.fraPecking.Controls.Add(fraOperPeckDrill)
		Me.fraPecking.Controls.Add(fraOperSpeedPeck)
		Me.fraPecking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPecking.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPecking.Location = New System.Drawing.Point(389, 46)
		Me.fraPecking.Name = "fraPecking"
		Me.fraPecking.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPecking.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPecking.Size = New System.Drawing.Size(392, 324)
		Me.fraPecking.TabIndex = 431
		Me.fraPecking.TabStop = False
		Me.fraPecking.Text = "Pecking"
		Me.FraOperVarPeck.BackColor = System.Drawing.SystemColors.Control
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_6)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_5)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_4)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_1)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_2)
		Me.FraOperVarPeck.Controls.Add(_chkVarPeck_3)
		Me.FraOperVarPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FraOperVarPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FraOperVarPeck.Location = New System.Drawing.Point(12, 175)
		Me.FraOperVarPeck.Name = "FraOperVarPeck"
		Me.FraOperVarPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.FraOperVarPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FraOperVarPeck.Size = New System.Drawing.Size(160, 126)
		Me.FraOperVarPeck.TabIndex = 434
		Me.FraOperVarPeck.TabStop = False
		Me.FraOperVarPeck.Text = "Variable Peck - G83"
		Me._chkVarPeck_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_6, CType(6, Short))
		Me._chkVarPeck_6.Location = New System.Drawing.Point(12, 89)
		Me._chkVarPeck_6.Name = "_chkVarPeck_6"
		Me._chkVarPeck_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_6.Size = New System.Drawing.Size(137, 16)
		Me._chkVarPeck_6.TabIndex = 498
		Me._chkVarPeck_6.Text = "Minimum Increment"
		Me._chkVarPeck_6.UseVisualStyleBackColor = False
		Me._chkVarPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_5, CType(5, Short))
		Me._chkVarPeck_5.Location = New System.Drawing.Point(12, 74)
		Me._chkVarPeck_5.Name = "_chkVarPeck_5"
		Me._chkVarPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_5.Size = New System.Drawing.Size(129, 16)
		Me._chkVarPeck_5.TabIndex = 157
		Me._chkVarPeck_5.Text = "Y Tool Change Pos."
		Me._chkVarPeck_5.UseVisualStyleBackColor = False
		Me._chkVarPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_4, CType(4, Short))
		Me._chkVarPeck_4.Location = New System.Drawing.Point(12, 59)
		Me._chkVarPeck_4.Name = "_chkVarPeck_4"
		Me._chkVarPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_4.Size = New System.Drawing.Size(129, 16)
		Me._chkVarPeck_4.TabIndex = 156
		Me._chkVarPeck_4.Text = "X Tool Change Pos."
		Me._chkVarPeck_4.UseVisualStyleBackColor = False
		Me._chkVarPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_1, CType(1, Short))
		Me._chkVarPeck_1.Location = New System.Drawing.Point(12, 15)
		Me._chkVarPeck_1.Name = "_chkVarPeck_1"
		Me._chkVarPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_1.Size = New System.Drawing.Size(143, 16)
		Me._chkVarPeck_1.TabIndex = 153
		Me._chkVarPeck_1.Text = "Absolute or Incremental"
		Me._chkVarPeck_1.UseVisualStyleBackColor = False
		Me._chkVarPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_2, CType(2, Short))
		Me._chkVarPeck_2.Location = New System.Drawing.Point(12, 30)
		Me._chkVarPeck_2.Name = "_chkVarPeck_2"
		Me._chkVarPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_2.Size = New System.Drawing.Size(133, 16)
		Me._chkVarPeck_2.TabIndex = 154
		Me._chkVarPeck_2.Text = "Work Coordinate"
		Me._chkVarPeck_2.UseVisualStyleBackColor = False
		Me._chkVarPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkVarPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkVarPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkVarPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkVarPeck.SetIndex(_chkVarPeck_3, CType(3, Short))
		Me._chkVarPeck_3.Location = New System.Drawing.Point(12, 45)
		Me._chkVarPeck_3.Name = "_chkVarPeck_3"
		Me._chkVarPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkVarPeck_3.Size = New System.Drawing.Size(133, 16)
		Me._chkVarPeck_3.TabIndex = 155
		Me._chkVarPeck_3.Text = "Coolant"
		Me._chkVarPeck_3.UseVisualStyleBackColor = False
		Me.fraOperPeckDrill.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_5)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_4)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_1)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_2)
		Me.fraOperPeckDrill.Controls.Add(_chkPeckDrill_3)
		Me.fraOperPeckDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperPeckDrill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperPeckDrill.Location = New System.Drawing.Point(12, 15)
		Me.fraOperPeckDrill.Name = "fraOperPeckDrill"
		Me.fraOperPeckDrill.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperPeckDrill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperPeckDrill.Size = New System.Drawing.Size(160, 128)
		Me.fraOperPeckDrill.TabIndex = 433
		Me.fraOperPeckDrill.TabStop = False
		Me.fraOperPeckDrill.Text = "Peck Drilling - G83"
		Me._chkPeckDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_5, CType(5, Short))
		Me._chkPeckDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkPeckDrill_5.Name = "_chkPeckDrill_5"
		Me._chkPeckDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_5.Size = New System.Drawing.Size(133, 16)
		Me._chkPeckDrill_5.TabIndex = 152
		Me._chkPeckDrill_5.Text = "Y Tool Change Pos."
		Me._chkPeckDrill_5.UseVisualStyleBackColor = False
		Me._chkPeckDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_4, CType(4, Short))
		Me._chkPeckDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkPeckDrill_4.Name = "_chkPeckDrill_4"
		Me._chkPeckDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_4.Size = New System.Drawing.Size(125, 16)
		Me._chkPeckDrill_4.TabIndex = 151
		Me._chkPeckDrill_4.Text = "X Tool Change Pos."
		Me._chkPeckDrill_4.UseVisualStyleBackColor = False
		Me._chkPeckDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_1, CType(1, Short))
		Me._chkPeckDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkPeckDrill_1.Name = "_chkPeckDrill_1"
		Me._chkPeckDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkPeckDrill_1.TabIndex = 148
		Me._chkPeckDrill_1.Text = "Absolute or Incremental"
		Me._chkPeckDrill_1.UseVisualStyleBackColor = False
		Me._chkPeckDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_2, CType(2, Short))
		Me._chkPeckDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkPeckDrill_2.Name = "_chkPeckDrill_2"
		Me._chkPeckDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_2.Size = New System.Drawing.Size(133, 16)
		Me._chkPeckDrill_2.TabIndex = 149
		Me._chkPeckDrill_2.Text = "Work Coordinate"
		Me._chkPeckDrill_2.UseVisualStyleBackColor = False
		Me._chkPeckDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPeckDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPeckDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPeckDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPeckDrill.SetIndex(_chkPeckDrill_3, CType(3, Short))
		Me._chkPeckDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkPeckDrill_3.Name = "_chkPeckDrill_3"
		Me._chkPeckDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPeckDrill_3.Size = New System.Drawing.Size(133, 16)
		Me._chkPeckDrill_3.TabIndex = 150
		Me._chkPeckDrill_3.Text = "Coolant"
		Me._chkPeckDrill_3.UseVisualStyleBackColor = False
		Me.fraOperSpeedPeck.BackColor = System.Drawing.SystemColors.Control
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_1)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_2)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_3)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_4)
		Me.fraOperSpeedPeck.Controls.Add(_chkSpeedPeck_5)
		Me.fraOperSpeedPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOperSpeedPeck.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperSpeedPeck.Location = New System.Drawing.Point(183, 15)
		Me.fraOperSpeedPeck.Name = "fraOperSpeedPeck"
		Me.fraOperSpeedPeck.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOperSpeedPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOperSpeedPeck.Size = New System.Drawing.Size(160, 128)
		Me.fraOperSpeedPeck.TabIndex = 432
		Me.fraOperSpeedPeck.TabStop = False
		Me.fraOperSpeedPeck.Text = "High Spd Peck - G73"
		Me._chkSpeedPeck_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_1, CType(1, Short))
		Me._chkSpeedPeck_1.Location = New System.Drawing.Point(12, 15)
		Me._chkSpeedPeck_1.Name = "_chkSpeedPeck_1"
		Me._chkSpeedPeck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_1.Size = New System.Drawing.Size(143, 16)
		Me._chkSpeedPeck_1.TabIndex = 158
		Me._chkSpeedPeck_1.Text = "Absolute or Incremental"
		Me._chkSpeedPeck_1.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_2, CType(2, Short))
		Me._chkSpeedPeck_2.Location = New System.Drawing.Point(12, 30)
		Me._chkSpeedPeck_2.Name = "_chkSpeedPeck_2"
		Me._chkSpeedPeck_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_2.Size = New System.Drawing.Size(133, 16)
		Me._chkSpeedPeck_2.TabIndex = 159
		Me._chkSpeedPeck_2.Text = "Work Coordinate"
		Me._chkSpeedPeck_2.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_3, CType(3, Short))
		Me._chkSpeedPeck_3.Location = New System.Drawing.Point(12, 45)
		Me._chkSpeedPeck_3.Name = "_chkSpeedPeck_3"
		Me._chkSpeedPeck_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_3.Size = New System.Drawing.Size(133, 16)
		Me._chkSpeedPeck_3.TabIndex = 160
		Me._chkSpeedPeck_3.Text = "Coolant"
		Me._chkSpeedPeck_3.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_4, CType(4, Short))
		Me._chkSpeedPeck_4.Location = New System.Drawing.Point(12, 59)
		Me._chkSpeedPeck_4.Name = "_chkSpeedPeck_4"
		Me._chkSpeedPeck_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_4.Size = New System.Drawing.Size(133, 16)
		Me._chkSpeedPeck_4.TabIndex = 161
		Me._chkSpeedPeck_4.Text = "X Tool Change Pos."
		Me._chkSpeedPeck_4.UseVisualStyleBackColor = False
		Me._chkSpeedPeck_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkSpeedPeck_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkSpeedPeck_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkSpeedPeck_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpeedPeck.SetIndex(_chkSpeedPeck_5, CType(5, Short))
		Me._chkSpeedPeck_5.Location = New System.Drawing.Point(12, 74)
		Me._chkSpeedPeck_5.Name = "_chkSpeedPeck_5"
		Me._chkSpeedPeck_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkSpeedPeck_5.Size = New System.Drawing.Size(129, 16)
		Me._chkSpeedPeck_5.TabIndex = 162
		Me._chkSpeedPeck_5.Text = "Y Tool Change Pos."
		Me._chkSpeedPeck_5.UseVisualStyleBackColor = False
		Me._cmdSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(_cmdSelect_3, CType(3, Short))
		Me._cmdSelect_3.Location = New System.Drawing.Point(588, 20)
		Me._cmdSelect_3.Name = "_cmdSelect_3"
		Me._cmdSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_3.TabIndex = 459
		Me._cmdSelect_3.TabStop = False
		Me._cmdSelect_3.Text = "Select All"
		Me._cmdSelect_3.UseVisualStyleBackColor = False
		Me._cmdUnSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(_cmdUnSelect_3, CType(3, Short))
		Me._cmdUnSelect_3.Location = New System.Drawing.Point(664, 20)
		Me._cmdUnSelect_3.Name = "_cmdUnSelect_3"
		Me._cmdUnSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_3.TabIndex = 462
		Me._cmdUnSelect_3.TabStop = False
		Me._cmdUnSelect_3.Text = "UnSelect"
		Me._cmdUnSelect_3.UseVisualStyleBackColor = False
		Me._SSTab1_TabPage6.Controls.Add(lblBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(fraboring)
		Me._SSTab1_TabPage6.Controls.Add(fraReaming)
		Me._SSTab1_TabPage6.Controls.Add(txtBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(_cmdSelect_4)
		Me._SSTab1_TabPage6.Controls.Add(_cmdUnSelect_4)
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(1642, 912)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Bore, Ream"
		Me.lblBoreCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblBoreCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBoreCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBoreCode.Location = New System.Drawing.Point(12, 327)
		Me.lblBoreCode.Name = "lblBoreCode"
		Me.lblBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBoreCode.Size = New System.Drawing.Size(169, 12)
		Me.lblBoreCode.TabIndex = 422
		Me.lblBoreCode.Text = "Bore, Ream Code:"
		Me.fraboring.BackColor = System.Drawing.SystemColors.Control
		Me.fraboring.Controls.Add(_fraOperBackBore_1)
		Me.fraboring.Controls.Add(_fraOperBoreDwell_1)
		Me.fraboring.Controls.Add(_fraOperFineBore_1)
		Me.fraboring.Controls.Add(_fraOperBoring_1)
		Me.fraboring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraboring.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraboring.Location = New System.Drawing.Point(12, 46)
		Me.fraboring.Name = "fraboring"
		Me.fraboring.Padding = New System.Windows.Forms.Padding(0)
		Me.fraboring.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraboring.Size = New System.Drawing.Size(355, 265)
		Me.fraboring.TabIndex = 413
		Me.fraboring.TabStop = False
		Me.fraboring.Text = "Boring"
		Me._fraOperBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_6)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_5)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_4)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_3)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_2)
		Me._fraOperBackBore_1.Controls.Add(_chkBackBore_1)
		Me._fraOperBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBackBore.SetIndex(_fraOperBackBore_1, CType(1, Short))
		Me._fraOperBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._fraOperBackBore_1.Name = "_fraOperBackBore_1"
		Me._fraOperBackBore_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBackBore_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBackBore_1.TabIndex = 417
		Me._fraOperBackBore_1.TabStop = False
		Me._fraOperBackBore_1.Text = "Back Boring - G87"
		Me._chkBackBore_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_6, CType(6, Short))
		Me._chkBackBore_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBackBore_6.Name = "_chkBackBore_6"
		Me._chkBackBore_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_6.Size = New System.Drawing.Size(133, 16)
		Me._chkBackBore_6.TabIndex = 168
		Me._chkBackBore_6.Text = "Y Tool Change Pos."
		Me._chkBackBore_6.UseVisualStyleBackColor = False
		Me._chkBackBore_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_5, CType(5, Short))
		Me._chkBackBore_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBackBore_5.Name = "_chkBackBore_5"
		Me._chkBackBore_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_5.Size = New System.Drawing.Size(133, 16)
		Me._chkBackBore_5.TabIndex = 167
		Me._chkBackBore_5.Text = "X Tool Change Pos."
		Me._chkBackBore_5.UseVisualStyleBackColor = False
		Me._chkBackBore_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_4, CType(4, Short))
		Me._chkBackBore_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBackBore_4.Name = "_chkBackBore_4"
		Me._chkBackBore_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_4.Size = New System.Drawing.Size(133, 16)
		Me._chkBackBore_4.TabIndex = 166
		Me._chkBackBore_4.Text = "Shift Amount"
		Me._chkBackBore_4.UseVisualStyleBackColor = False
		Me._chkBackBore_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_3, CType(3, Short))
		Me._chkBackBore_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBackBore_3.Name = "_chkBackBore_3"
		Me._chkBackBore_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_3.Size = New System.Drawing.Size(133, 16)
		Me._chkBackBore_3.TabIndex = 165
		Me._chkBackBore_3.Text = "Coolant"
		Me._chkBackBore_3.UseVisualStyleBackColor = False
		Me._chkBackBore_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_2, CType(2, Short))
		Me._chkBackBore_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBackBore_2.Name = "_chkBackBore_2"
		Me._chkBackBore_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_2.Size = New System.Drawing.Size(133, 16)
		Me._chkBackBore_2.TabIndex = 164
		Me._chkBackBore_2.Text = "Work Coordinate"
		Me._chkBackBore_2.UseVisualStyleBackColor = False
		Me._chkBackBore_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBackBore_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBackBore_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBackBore_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBackBore.SetIndex(_chkBackBore_1, CType(1, Short))
		Me._chkBackBore_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBackBore_1.Name = "_chkBackBore_1"
		Me._chkBackBore_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBackBore_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBackBore_1.TabIndex = 163
		Me._chkBackBore_1.Text = "Absolute  or Incremantal"
		Me._chkBackBore_1.UseVisualStyleBackColor = False
		Me._fraOperBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_6)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_5)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_4)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_3)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_2)
		Me._fraOperBoreDwell_1.Controls.Add(_chkBoreDwell_1)
		Me._fraOperBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraOperBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOperBoreDwell.SetIndex(_fraOperBoreDwell_1, CType(1, Short))
		Me._fraOperBoreDwell_1.Location = New System.Drawing.Point(183, 15)
		Me._fraOperBoreDwell_1.Name = "_fraOperBoreDwell_1"
		Me._fraOperBoreDwell_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraOperBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraOperBoreDwell_1.Size = New System.Drawing.Size(160, 109)
		Me._fraOperBoreDwell_1.TabIndex = 416
		Me._fraOperBoreDwell_1.TabStop = False
		Me._fraOperBoreDwell_1.Text = "Bore/W Dwell - G88"
		Me._chkBoreDwell_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_6, CType(6, Short))
		Me._chkBoreDwell_6.Location = New System.Drawing.Point(12, 89)
		Me._chkBoreDwell_6.Name = "_chkBoreDwell_6"
		Me._chkBoreDwell_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_6.Size = New System.Drawing.Size(133, 16)
		Me._chkBoreDwell_6.TabIndex = 180
		Me._chkBoreDwell_6.Text = "Y Tool Change Pos."
		Me._chkBoreDwell_6.UseVisualStyleBackColor = False
		Me._chkBoreDwell_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_5, CType(5, Short))
		Me._chkBoreDwell_5.Location = New System.Drawing.Point(12, 74)
		Me._chkBoreDwell_5.Name = "_chkBoreDwell_5"
		Me._chkBoreDwell_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_5.Size = New System.Drawing.Size(133, 16)
		Me._chkBoreDwell_5.TabIndex = 179
		Me._chkBoreDwell_5.Text = "X Tool Change Pos."
		Me._chkBoreDwell_5.UseVisualStyleBackColor = False
		Me._chkBoreDwell_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_4, CType(4, Short))
		Me._chkBoreDwell_4.Location = New System.Drawing.Point(12, 59)
		Me._chkBoreDwell_4.Name = "_chkBoreDwell_4"
		Me._chkBoreDwell_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_4.Size = New System.Drawing.Size(133, 16)
		Me._chkBoreDwell_4.TabIndex = 178
		Me._chkBoreDwell_4.Text = "Dwell"
		Me._chkBoreDwell_4.UseVisualStyleBackColor = False
		Me._chkBoreDwell_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_3, CType(3, Short))
		Me._chkBoreDwell_3.Location = New System.Drawing.Point(12, 45)
		Me._chkBoreDwell_3.Name = "_chkBoreDwell_3"
		Me._chkBoreDwell_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_3.Size = New System.Drawing.Size(133, 16)
		Me._chkBoreDwell_3.TabIndex = 177
		Me._chkBoreDwell_3.Text = "Coolant"
		Me._chkBoreDwell_3.UseVisualStyleBackColor = False
		Me._chkBoreDwell_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_2, CType(2, Short))
		Me._chkBoreDwell_2.Location = New System.Drawing.Point(12, 30)
		Me._chkBoreDwell_2.Name = "_chkBoreDwell_2"
		Me._chkBoreDwell_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_2.Size = New System.Drawing.Size(133, 16)
		Me._chkBoreDwell_2.TabIndex = 176
		Me._chkBoreDwell_2.Text = "WorkCoordinate"
		Me._chkBoreDwell_2.UseVisualStyleBackColor = False
		Me._chkBoreDwell_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBoreDwell_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBoreDwell_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBoreDwell_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBoreDwell.SetIndex(_chkBoreDwell_1, CType(1, Short))
		Me._chkBoreDwell_1.Location = New System.Drawing.Point(12, 15)
		Me._chkBoreDwell_1.Name = "_chkBoreDwell_1"
		Me._chkBoreDwell_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBoreDwell_1.Size = New System.Drawing.Size(143, 16)
		Me._chkBoreDwell_1.TabIndex = 175
		Me._chkBoreDwell_1.Text = "Absolute or Incremental"
		Me._chkBoreDwell_1.UseVisualStyleBackColor = False
	End Sub
#End Region 
End Class
