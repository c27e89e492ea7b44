Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me._chkDrill_17.Location = New System.Drawing.Point(12, 163)
		Me._chkDrill_17.Name = "_chkDrill_17"
		Me._chkDrill_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_17.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_17.TabIndex = 118
		Me._chkDrill_17.Text = "Simultaneous"
		Me._chkDrill_17.UseVisualStyleBackColor = False
		Me._chkDrill_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_9, CType(9, Short))
		Me._chkDrill_9.Location = New System.Drawing.Point(12, 134)
		Me._chkDrill_9.Name = "_chkDrill_9"
		Me._chkDrill_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_9.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_9.TabIndex = 116
		Me._chkDrill_9.Text = "Tapping Cycle"
		Me._chkDrill_9.UseVisualStyleBackColor = False
		Me._chkDrill_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_8, CType(8, Short))
		Me._chkDrill_8.Location = New System.Drawing.Point(12, 119)
		Me._chkDrill_8.Name = "_chkDrill_8"
		Me._chkDrill_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_8.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_8.TabIndex = 115
		Me._chkDrill_8.Text = "Chuck Pressure"
		Me._chkDrill_8.UseVisualStyleBackColor = False
		Me._chkDrill_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_7, CType(7, Short))
		Me._chkDrill_7.Location = New System.Drawing.Point(12, 104)
		Me._chkDrill_7.Name = "_chkDrill_7"
		Me._chkDrill_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_7.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_7.TabIndex = 114
		Me._chkDrill_7.Text = "Turret Rotation"
		Me._chkDrill_7.UseVisualStyleBackColor = False
		Me._chkDrill_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_16, CType(16, Short))
		Me._chkDrill_16.Location = New System.Drawing.Point(12, 253)
		Me._chkDrill_16.Name = "_chkDrill_16"
		Me._chkDrill_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_16.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_16.TabIndex = 124
		Me._chkDrill_16.Text = "X Guage Length"
		Me._chkDrill_16.UseVisualStyleBackColor = False
		Me._chkDrill_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_15, CType(15, Short))
		Me._chkDrill_15.Location = New System.Drawing.Point(12, 238)
		Me._chkDrill_15.Name = "_chkDrill_15"
		Me._chkDrill_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_15.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_15.TabIndex = 123
		Me._chkDrill_15.Text = "Z Guage Length"
		Me._chkDrill_15.UseVisualStyleBackColor = False
		Me._chkDrill_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_4, CType(4, Short))
		Me._chkDrill_4.Location = New System.Drawing.Point(12, 59)
		Me._chkDrill_4.Name = "_chkDrill_4"
		Me._chkDrill_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_4.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_4.TabIndex = 111
		Me._chkDrill_4.Text = "Spindle Range"
		Me._chkDrill_4.UseVisualStyleBackColor = False
		Me._chkDrill_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_3, CType(3, Short))
		Me._chkDrill_3.Location = New System.Drawing.Point(12, 45)
		Me._chkDrill_3.Name = "_chkDrill_3"
		Me._chkDrill_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_3.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_3.TabIndex = 110
		Me._chkDrill_3.Text = "Coolant"
		Me._chkDrill_3.UseVisualStyleBackColor = False
		Me._chkDrill_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_2, CType(2, Short))
		Me._chkDrill_2.Location = New System.Drawing.Point(12, 30)
		Me._chkDrill_2.Name = "_chkDrill_2"
		Me._chkDrill_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_2.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_2.TabIndex = 109
		Me._chkDrill_2.Text = "Absolute or Incremental"
		Me._chkDrill_2.UseVisualStyleBackColor = False
		Me._chkDrill_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_14, CType(14, Short))
		Me._chkDrill_14.Location = New System.Drawing.Point(12, 223)
		Me._chkDrill_14.Name = "_chkDrill_14"
		Me._chkDrill_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_14.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_14.TabIndex = 122
		Me._chkDrill_14.Text = "X Tool Change Pos."
		Me._chkDrill_14.UseVisualStyleBackColor = False
		Me._chkDrill_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_13, CType(13, Short))
		Me._chkDrill_13.Location = New System.Drawing.Point(12, 208)
		Me._chkDrill_13.Name = "_chkDrill_13"
		Me._chkDrill_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_13.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_13.TabIndex = 121
		Me._chkDrill_13.Text = "Z Tool Change Pos."
		Me._chkDrill_13.UseVisualStyleBackColor = False
		Me._chkDrill_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_5, CType(5, Short))
		Me._chkDrill_5.Location = New System.Drawing.Point(12, 74)
		Me._chkDrill_5.Name = "_chkDrill_5"
		Me._chkDrill_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_5.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_5.TabIndex = 112
		Me._chkDrill_5.Text = "Direct RPM"
		Me._chkDrill_5.UseVisualStyleBackColor = False
		Me._chkDrill_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_6, CType(6, Short))
		Me._chkDrill_6.Location = New System.Drawing.Point(12, 89)
		Me._chkDrill_6.Name = "_chkDrill_6"
		Me._chkDrill_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_6.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_6.TabIndex = 113
		Me._chkDrill_6.Text = "Tool Offset"
		Me._chkDrill_6.UseVisualStyleBackColor = False
		Me._chkDrill_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_1, CType(1, Short))
		Me._chkDrill_1.Location = New System.Drawing.Point(12, 15)
		Me._chkDrill_1.Name = "_chkDrill_1"
		Me._chkDrill_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_1.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_1.TabIndex = 108
		Me._chkDrill_1.Text = "Tool Tip or Center"
		Me._chkDrill_1.UseVisualStyleBackColor = False
		Me._chkDrill_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_10, CType(10, Short))
		Me._chkDrill_10.Location = New System.Drawing.Point(12, 149)
		Me._chkDrill_10.Name = "_chkDrill_10"
		Me._chkDrill_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_10.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_10.TabIndex = 117
		Me._chkDrill_10.Text = "Parts Catcher"
		Me._chkDrill_10.UseVisualStyleBackColor = False
		Me._chkDrill_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_11, CType(11, Short))
		Me._chkDrill_11.Location = New System.Drawing.Point(12, 178)
		Me._chkDrill_11.Name = "_chkDrill_11"
		Me._chkDrill_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_11.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_11.TabIndex = 119
		Me._chkDrill_11.Text = "Tool Sync Number"
		Me._chkDrill_11.UseVisualStyleBackColor = False
		Me._chkDrill_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkDrill_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkDrill_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkDrill_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDrill.SetIndex(Me._chkDrill_12, CType(12, Short))
		Me._chkDrill_12.Location = New System.Drawing.Point(12, 193)
		Me._chkDrill_12.Name = "_chkDrill_12"
		Me._chkDrill_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkDrill_12.Size = New System.Drawing.Size(143, 16)
		Me._chkDrill_12.TabIndex = 120
		Me._chkDrill_12.Text = "End Sync Number"
		Me._chkDrill_12.UseVisualStyleBackColor = False
		Me.fraThread.BackColor = System.Drawing.SystemColors.Control
		Me.fraThread.Controls.Add(Me._chkThread_16)
		Me.fraThread.Controls.Add(Me._chkThread_8)
		Me.fraThread.Controls.Add(Me._chkThread_7)
		Me.fraThread.Controls.Add(Me._chkThread_15)
		Me.fraThread.Controls.Add(Me._chkThread_14)
		Me.fraThread.Controls.Add(Me._chkThread_11)
		Me.fraThread.Controls.Add(Me._chkThread_10)
		Me.fraThread.Controls.Add(Me._chkThread_9)
		Me.fraThread.Controls.Add(Me._chkThread_6)
		Me.fraThread.Controls.Add(Me._chkThread_5)
		Me.fraThread.Controls.Add(Me._chkThread_4)
		Me.fraThread.Controls.Add(Me._chkThread_2)
		Me.fraThread.Controls.Add(Me._chkThread_1)
		Me.fraThread.Controls.Add(Me._chkThread_3)
		Me.fraThread.Controls.Add(Me._chkThread_13)
		Me.fraThread.Controls.Add(Me._chkThread_12)
		Me.fraThread.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraThread.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraThread.Location = New System.Drawing.Point(183, 19)
		Me.fraThread.Name = "fraThread"
		Me.fraThread.Padding = New System.Windows.Forms.Padding(0)
		Me.fraThread.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraThread.Size = New System.Drawing.Size(160, 276)
		Me.fraThread.TabIndex = 438
		Me.fraThread.TabStop = False
		Me.fraThread.Text = "Threading"
		Me._chkThread_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_16, CType(16, Short))
		Me._chkThread_16.Location = New System.Drawing.Point(12, 149)
		Me._chkThread_16.Name = "_chkThread_16"
		Me._chkThread_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_16.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_16.TabIndex = 134
		Me._chkThread_16.Text = "Simultaneous"
		Me._chkThread_16.UseVisualStyleBackColor = False
		Me._chkThread_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_8, CType(8, Short))
		Me._chkThread_8.Location = New System.Drawing.Point(12, 119)
		Me._chkThread_8.Name = "_chkThread_8"
		Me._chkThread_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_8.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_8.TabIndex = 132
		Me._chkThread_8.Text = "Chuck Pressure"
		Me._chkThread_8.UseVisualStyleBackColor = False
		Me._chkThread_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_7, CType(7, Short))
		Me._chkThread_7.Location = New System.Drawing.Point(12, 104)
		Me._chkThread_7.Name = "_chkThread_7"
		Me._chkThread_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_7.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_7.TabIndex = 131
		Me._chkThread_7.Text = "Turret Rotation"
		Me._chkThread_7.UseVisualStyleBackColor = False
		Me._chkThread_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_15, CType(15, Short))
		Me._chkThread_15.Location = New System.Drawing.Point(12, 238)
		Me._chkThread_15.Name = "_chkThread_15"
		Me._chkThread_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_15.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_15.TabIndex = 140
		Me._chkThread_15.Text = "X Guage Length"
		Me._chkThread_15.UseVisualStyleBackColor = False
		Me._chkThread_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_14, CType(14, Short))
		Me._chkThread_14.Location = New System.Drawing.Point(12, 223)
		Me._chkThread_14.Name = "_chkThread_14"
		Me._chkThread_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_14.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_14.TabIndex = 139
		Me._chkThread_14.Text = "Z Guage Length"
		Me._chkThread_14.UseVisualStyleBackColor = False
		Me._chkThread_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_11, CType(11, Short))
		Me._chkThread_11.Location = New System.Drawing.Point(12, 178)
		Me._chkThread_11.Name = "_chkThread_11"
		Me._chkThread_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_11.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_11.TabIndex = 136
		Me._chkThread_11.Text = "End Sync Number"
		Me._chkThread_11.UseVisualStyleBackColor = False
		Me._chkThread_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_10, CType(10, Short))
		Me._chkThread_10.Location = New System.Drawing.Point(12, 163)
		Me._chkThread_10.Name = "_chkThread_10"
		Me._chkThread_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_10.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_10.TabIndex = 135
		Me._chkThread_10.Text = "Tool Sync Number"
		Me._chkThread_10.UseVisualStyleBackColor = False
		Me._chkThread_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_9, CType(9, Short))
		Me._chkThread_9.Location = New System.Drawing.Point(12, 134)
		Me._chkThread_9.Name = "_chkThread_9"
		Me._chkThread_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_9.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_9.TabIndex = 133
		Me._chkThread_9.Text = "Parts Catcher"
		Me._chkThread_9.UseVisualStyleBackColor = False
		Me._chkThread_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_6, CType(6, Short))
		Me._chkThread_6.Location = New System.Drawing.Point(12, 89)
		Me._chkThread_6.Name = "_chkThread_6"
		Me._chkThread_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_6.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_6.TabIndex = 130
		Me._chkThread_6.Text = "Tool Offset"
		Me._chkThread_6.UseVisualStyleBackColor = False
		Me._chkThread_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_5, CType(5, Short))
		Me._chkThread_5.Location = New System.Drawing.Point(12, 74)
		Me._chkThread_5.Name = "_chkThread_5"
		Me._chkThread_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_5.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_5.TabIndex = 129
		Me._chkThread_5.Text = "Direct RPM"
		Me._chkThread_5.UseVisualStyleBackColor = False
		Me._chkThread_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_4, CType(4, Short))
		Me._chkThread_4.Location = New System.Drawing.Point(12, 59)
		Me._chkThread_4.Name = "_chkThread_4"
		Me._chkThread_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_4.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_4.TabIndex = 128
		Me._chkThread_4.Text = "Spindle Range"
		Me._chkThread_4.UseVisualStyleBackColor = False
		Me._chkThread_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_2, CType(2, Short))
		Me._chkThread_2.Location = New System.Drawing.Point(12, 30)
		Me._chkThread_2.Name = "_chkThread_2"
		Me._chkThread_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_2.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_2.TabIndex = 126
		Me._chkThread_2.Text = "Absolute or Incremental"
		Me._chkThread_2.UseVisualStyleBackColor = False
		Me._chkThread_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_1, CType(1, Short))
		Me._chkThread_1.Location = New System.Drawing.Point(12, 15)
		Me._chkThread_1.Name = "_chkThread_1"
		Me._chkThread_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_1.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_1.TabIndex = 125
		Me._chkThread_1.Text = "Tool Tip or Center"
		Me._chkThread_1.UseVisualStyleBackColor = False
		Me._chkThread_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_3, CType(3, Short))
		Me._chkThread_3.Location = New System.Drawing.Point(12, 45)
		Me._chkThread_3.Name = "_chkThread_3"
		Me._chkThread_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_3.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_3.TabIndex = 127
		Me._chkThread_3.Text = "Coolant"
		Me._chkThread_3.UseVisualStyleBackColor = False
		Me._chkThread_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_13, CType(13, Short))
		Me._chkThread_13.Location = New System.Drawing.Point(12, 208)
		Me._chkThread_13.Name = "_chkThread_13"
		Me._chkThread_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_13.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_13.TabIndex = 138
		Me._chkThread_13.Text = "X Tool Change Pos."
		Me._chkThread_13.UseVisualStyleBackColor = False
		Me._chkThread_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkThread_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkThread_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkThread_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkThread.SetIndex(Me._chkThread_12, CType(12, Short))
		Me._chkThread_12.Location = New System.Drawing.Point(12, 193)
		Me._chkThread_12.Name = "_chkThread_12"
		Me._chkThread_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkThread_12.Size = New System.Drawing.Size(143, 16)
		Me._chkThread_12.TabIndex = 137
		Me._chkThread_12.Text = "Z Tool Change Pos."
		Me._chkThread_12.UseVisualStyleBackColor = False
		Me._cmdUnSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_2, CType(2, Short))
		Me._cmdUnSelect_2.Location = New System.Drawing.Point(714, 53)
		Me._cmdUnSelect_2.Name = "_cmdUnSelect_2"
		Me._cmdUnSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_2.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_2.TabIndex = 408
		Me._cmdUnSelect_2.TabStop = False
		Me._cmdUnSelect_2.Text = "UnSelect"
		Me._cmdUnSelect_2.UseVisualStyleBackColor = False
		Me._cmdSelect_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_2, CType(2, Short))
		Me._cmdSelect_2.Location = New System.Drawing.Point(714, 30)
		Me._cmdSelect_2.Name = "_cmdSelect_2"
		Me._cmdSelect_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_2.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_2.TabIndex = 406
		Me._cmdSelect_2.TabStop = False
		Me._cmdSelect_2.Text = "Select All"
		Me._cmdSelect_2.UseVisualStyleBackColor = False
		Me.txtSpecialCode.AcceptsReturn = True
		Me.txtSpecialCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtSpecialCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSpecialCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSpecialCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSpecialCode.Location = New System.Drawing.Point(16, 357)
		Me.txtSpecialCode.MaxLength = 0
		Me.txtSpecialCode.Multiline = True
		Me.txtSpecialCode.Name = "txtSpecialCode"
		Me.txtSpecialCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSpecialCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtSpecialCode.Size = New System.Drawing.Size(425, 131)
		Me.txtSpecialCode.TabIndex = 395
		Me.txtSpecialCode.TabStop = False
		Me.txtSpecialCode.WordWrap = False
		Me.lblSpecial.BackColor = System.Drawing.SystemColors.Control
		Me.lblSpecial.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSpecial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpecial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSpecial.Location = New System.Drawing.Point(16, 338)
		Me.lblSpecial.Name = "lblSpecial"
		Me.lblSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSpecial.Size = New System.Drawing.Size(189, 16)
		Me.lblSpecial.TabIndex = 396
		Me.lblSpecial.Text = "Special Operations Code:"
		Me._SSTab1_TabPage5.Controls.Add(Me._cmdUnSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(Me._cmdSelect_3)
		Me._SSTab1_TabPage5.Controls.Add(Me.txtOptionalCode)
		Me._SSTab1_TabPage5.Controls.Add(Me.fraOptional)
		Me._SSTab1_TabPage5.Controls.Add(Me.lblOptionalCode)
		Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
		Me._SSTab1_TabPage5.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage5.TabIndex = 5
		Me._SSTab1_TabPage5.Text = "Optional"
		Me._cmdUnSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_3, CType(3, Short))
		Me._cmdUnSelect_3.Location = New System.Drawing.Point(712, 53)
		Me._cmdUnSelect_3.Name = "_cmdUnSelect_3"
		Me._cmdUnSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_3.TabIndex = 409
		Me._cmdUnSelect_3.TabStop = False
		Me._cmdUnSelect_3.Text = "UnSelect"
		Me._cmdUnSelect_3.UseVisualStyleBackColor = False
		Me._cmdSelect_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_3, CType(3, Short))
		Me._cmdSelect_3.Location = New System.Drawing.Point(712, 30)
		Me._cmdSelect_3.Name = "_cmdSelect_3"
		Me._cmdSelect_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_3.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_3.TabIndex = 407
		Me._cmdSelect_3.TabStop = False
		Me._cmdSelect_3.Text = "Select All"
		Me._cmdSelect_3.UseVisualStyleBackColor = False
		Me.txtOptionalCode.AcceptsReturn = True
		Me.txtOptionalCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtOptionalCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtOptionalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtOptionalCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtOptionalCode.Location = New System.Drawing.Point(12, 345)
		Me.txtOptionalCode.MaxLength = 0
		Me.txtOptionalCode.Multiline = True
		Me.txtOptionalCode.Name = "txtOptionalCode"
		Me.txtOptionalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtOptionalCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtOptionalCode.Size = New System.Drawing.Size(425, 142)
		Me.txtOptionalCode.TabIndex = 393
		Me.txtOptionalCode.TabStop = False
		Me.txtOptionalCode.WordWrap = False
		Me.fraOptional.BackColor = System.Drawing.SystemColors.Control
		Me.fraOptional.Controls.Add(Me.fraTailstock)
		Me.fraOptional.Controls.Add(Me.fraBarPuller)
		Me.fraOptional.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOptional.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOptional.Location = New System.Drawing.Point(12, 26)
		Me.fraOptional.Name = "fraOptional"
		Me.fraOptional.Padding = New System.Windows.Forms.Padding(0)
		Me.fraOptional.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOptional.Size = New System.Drawing.Size(665, 276)
		Me.fraOptional.TabIndex = 391
		Me.fraOptional.TabStop = False
		Me.fraOptional.Text = "Optional Operations"
		Me.fraTailstock.BackColor = System.Drawing.SystemColors.Control
		Me.fraTailstock.Controls.Add(Me._chkTail_1)
		Me.fraTailstock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTailstock.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTailstock.Location = New System.Drawing.Point(183, 19)
		Me.fraTailstock.Name = "fraTailstock"
		Me.fraTailstock.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTailstock.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTailstock.Size = New System.Drawing.Size(160, 246)
		Me.fraTailstock.TabIndex = 442
		Me.fraTailstock.TabStop = False
		Me.fraTailstock.Text = "Tail Stock"
		Me._chkTail_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkTail_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkTail_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkTail_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTail.SetIndex(Me._chkTail_1, CType(1, Short))
		Me._chkTail_1.Location = New System.Drawing.Point(12, 15)
		Me._chkTail_1.Name = "_chkTail_1"
		Me._chkTail_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkTail_1.Size = New System.Drawing.Size(137, 16)
		Me._chkTail_1.TabIndex = 188
		Me._chkTail_1.Text = "Tail Stock"
		Me._chkTail_1.UseVisualStyleBackColor = False
		Me.fraBarPuller.BackColor = System.Drawing.SystemColors.Control
		Me.fraBarPuller.Controls.Add(Me._chkBar_11)
		Me.fraBarPuller.Controls.Add(Me._chkBar_10)
		Me.fraBarPuller.Controls.Add(Me._chkBar_15)
		Me.fraBarPuller.Controls.Add(Me._chkBar_14)
		Me.fraBarPuller.Controls.Add(Me._chkBar_9)
		Me.fraBarPuller.Controls.Add(Me._chkBar_8)
		Me.fraBarPuller.Controls.Add(Me._chkBar_7)
		Me.fraBarPuller.Controls.Add(Me._chkBar_6)
		Me.fraBarPuller.Controls.Add(Me._chkBar_5)
		Me.fraBarPuller.Controls.Add(Me._chkBar_3)
		Me.fraBarPuller.Controls.Add(Me._chkBar_2)
		Me.fraBarPuller.Controls.Add(Me._chkBar_1)
		Me.fraBarPuller.Controls.Add(Me._chkBar_13)
		Me.fraBarPuller.Controls.Add(Me._chkBar_12)
		Me.fraBarPuller.Controls.Add(Me._chkBar_4)
		Me.fraBarPuller.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBarPuller.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraBarPuller.Location = New System.Drawing.Point(12, 19)
		Me.fraBarPuller.Name = "fraBarPuller"
		Me.fraBarPuller.Padding = New System.Windows.Forms.Padding(0)
		Me.fraBarPuller.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBarPuller.Size = New System.Drawing.Size(160, 246)
		Me.fraBarPuller.TabIndex = 392
		Me.fraBarPuller.TabStop = False
		Me.fraBarPuller.Text = "Bar Puller"
		Me._chkBar_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_11, CType(11, Short))
		Me._chkBar_11.Location = New System.Drawing.Point(8, 163)
		Me._chkBar_11.Name = "_chkBar_11"
		Me._chkBar_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_11.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_11.TabIndex = 183
		Me._chkBar_11.Text = "Chuck Pressure"
		Me._chkBar_11.UseVisualStyleBackColor = False
		Me._chkBar_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_10, CType(10, Short))
		Me._chkBar_10.Location = New System.Drawing.Point(8, 149)
		Me._chkBar_10.Name = "_chkBar_10"
		Me._chkBar_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_10.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_10.TabIndex = 182
		Me._chkBar_10.Text = "Turret Rotation"
		Me._chkBar_10.UseVisualStyleBackColor = False
		Me._chkBar_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_15, CType(15, Short))
		Me._chkBar_15.Location = New System.Drawing.Point(8, 223)
		Me._chkBar_15.Name = "_chkBar_15"
		Me._chkBar_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_15.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_15.TabIndex = 187
		Me._chkBar_15.Text = "X Guage Length"
		Me._chkBar_15.UseVisualStyleBackColor = False
		Me._chkBar_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_14, CType(14, Short))
		Me._chkBar_14.Location = New System.Drawing.Point(8, 208)
		Me._chkBar_14.Name = "_chkBar_14"
		Me._chkBar_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_14.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_14.TabIndex = 186
		Me._chkBar_14.Text = "Z Guage Length"
		Me._chkBar_14.UseVisualStyleBackColor = False
		Me._chkBar_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_9, CType(9, Short))
		Me._chkBar_9.Location = New System.Drawing.Point(8, 134)
		Me._chkBar_9.Name = "_chkBar_9"
		Me._chkBar_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_9.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_9.TabIndex = 181
		Me._chkBar_9.Text = "Bar Type"
		Me._chkBar_9.UseVisualStyleBackColor = False
		Me._chkBar_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_8, CType(8, Short))
		Me._chkBar_8.Location = New System.Drawing.Point(8, 119)
		Me._chkBar_8.Name = "_chkBar_8"
		Me._chkBar_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_8.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_8.TabIndex = 180
		Me._chkBar_8.Text = "Bar Dwell"
		Me._chkBar_8.UseVisualStyleBackColor = False
		Me._chkBar_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_7, CType(7, Short))
		Me._chkBar_7.Location = New System.Drawing.Point(8, 104)
		Me._chkBar_7.Name = "_chkBar_7"
		Me._chkBar_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_7.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_7.TabIndex = 179
		Me._chkBar_7.Text = "Bar Tool"
		Me._chkBar_7.UseVisualStyleBackColor = False
		Me._chkBar_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_6, CType(6, Short))
		Me._chkBar_6.Location = New System.Drawing.Point(8, 89)
		Me._chkBar_6.Name = "_chkBar_6"
		Me._chkBar_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_6.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_6.TabIndex = 178
		Me._chkBar_6.Text = "Bar feed"
		Me._chkBar_6.UseVisualStyleBackColor = False
		Me._chkBar_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_5, CType(5, Short))
		Me._chkBar_5.Location = New System.Drawing.Point(8, 74)
		Me._chkBar_5.Name = "_chkBar_5"
		Me._chkBar_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_5.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_5.TabIndex = 177
		Me._chkBar_5.Text = "Bar Z Pullout"
		Me._chkBar_5.UseVisualStyleBackColor = False
		Me._chkBar_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_3, CType(3, Short))
		Me._chkBar_3.Location = New System.Drawing.Point(8, 45)
		Me._chkBar_3.Name = "_chkBar_3"
		Me._chkBar_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_3.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_3.TabIndex = 175
		Me._chkBar_3.Text = "Bar Z Rapid"
		Me._chkBar_3.UseVisualStyleBackColor = False
		Me._chkBar_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_2, CType(2, Short))
		Me._chkBar_2.Location = New System.Drawing.Point(8, 30)
		Me._chkBar_2.Name = "_chkBar_2"
		Me._chkBar_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_2.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_2.TabIndex = 174
		Me._chkBar_2.Text = "Bar X Depth"
		Me._chkBar_2.UseVisualStyleBackColor = False
		Me._chkBar_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_1, CType(1, Short))
		Me._chkBar_1.Location = New System.Drawing.Point(8, 15)
		Me._chkBar_1.Name = "_chkBar_1"
		Me._chkBar_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_1.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_1.TabIndex = 173
		Me._chkBar_1.Text = "Bar X Rapid"
		Me._chkBar_1.UseVisualStyleBackColor = False
		Me._chkBar_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_13, CType(13, Short))
		Me._chkBar_13.Location = New System.Drawing.Point(8, 193)
		Me._chkBar_13.Name = "_chkBar_13"
		Me._chkBar_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_13.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_13.TabIndex = 185
		Me._chkBar_13.Text = "X Tool Change Pos."
		Me._chkBar_13.UseVisualStyleBackColor = False
		Me._chkBar_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_12, CType(12, Short))
		Me._chkBar_12.Location = New System.Drawing.Point(8, 178)
		Me._chkBar_12.Name = "_chkBar_12"
		Me._chkBar_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_12.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_12.TabIndex = 184
		Me._chkBar_12.Text = "Z Tool Change Pos."
		Me._chkBar_12.UseVisualStyleBackColor = False
		Me._chkBar_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkBar_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkBar_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkBar_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkBar.SetIndex(Me._chkBar_4, CType(4, Short))
		Me._chkBar_4.Location = New System.Drawing.Point(8, 59)
		Me._chkBar_4.Name = "_chkBar_4"
		Me._chkBar_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkBar_4.Size = New System.Drawing.Size(129, 16)
		Me._chkBar_4.TabIndex = 176
		Me._chkBar_4.Text = "Bar Z Depth"
		Me._chkBar_4.UseVisualStyleBackColor = False
		Me.lblOptionalCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblOptionalCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOptionalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOptionalCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblOptionalCode.Location = New System.Drawing.Point(12, 331)
		Me.lblOptionalCode.Name = "lblOptionalCode"
		Me.lblOptionalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOptionalCode.Size = New System.Drawing.Size(189, 12)
		Me.lblOptionalCode.TabIndex = 394
		Me.lblOptionalCode.Text = "Optional Operations Code:"
		Me._SSTab1_TabPage6.Controls.Add(Me.txtBoreCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.txtDrillCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.txtMill3DCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.txtMillCode)
		Me._SSTab1_TabPage6.Controls.Add(Me.lblDummytxtboxes)
		Me._SSTab1_TabPage6.Controls.Add(Me.lblFuture)
		Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
		Me._SSTab1_TabPage6.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage6.TabIndex = 6
		Me._SSTab1_TabPage6.Text = "Tab 6"
		Me.txtBoreCode.AcceptsReturn = True
		Me.txtBoreCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtBoreCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBoreCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBoreCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBoreCode.Location = New System.Drawing.Point(504, 171)
		Me.txtBoreCode.MaxLength = 0
		Me.txtBoreCode.Name = "txtBoreCode"
		Me.txtBoreCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBoreCode.Size = New System.Drawing.Size(169, 20)
		Me.txtBoreCode.TabIndex = 494
		Me.txtBoreCode.Visible = False
		Me.txtDrillCode.AcceptsReturn = True
		Me.txtDrillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtDrillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDrillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDrillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDrillCode.Location = New System.Drawing.Point(504, 145)
		Me.txtDrillCode.MaxLength = 0
		Me.txtDrillCode.Name = "txtDrillCode"
		Me.txtDrillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDrillCode.Size = New System.Drawing.Size(169, 20)
		Me.txtDrillCode.TabIndex = 493
		Me.txtDrillCode.Visible = False
		Me.txtMill3DCode.AcceptsReturn = True
		Me.txtMill3DCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMill3DCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMill3DCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMill3DCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMill3DCode.Location = New System.Drawing.Point(504, 119)
		Me.txtMill3DCode.MaxLength = 0
		Me.txtMill3DCode.Name = "txtMill3DCode"
		Me.txtMill3DCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMill3DCode.Size = New System.Drawing.Size(169, 20)
		Me.txtMill3DCode.TabIndex = 492
		Me.txtMill3DCode.Visible = False
		Me.txtMillCode.AcceptsReturn = True
		Me.txtMillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMillCode.Location = New System.Drawing.Point(504, 93)
		Me.txtMillCode.MaxLength = 0
		Me.txtMillCode.Name = "txtMillCode"
		Me.txtMillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMillCode.Size = New System.Drawing.Size(169, 20)
		Me.txtMillCode.TabIndex = 491
		Me.txtMillCode.Visible = False
		Me.lblDummytxtboxes.BackColor = System.Drawing.SystemColors.Control
		Me.lblDummytxtboxes.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDummytxtboxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDummytxtboxes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDummytxtboxes.Location = New System.Drawing.Point(464, 56)
		Me.lblDummytxtboxes.Name = "lblDummytxtboxes"
		Me.lblDummytxtboxes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDummytxtboxes.Size = New System.Drawing.Size(237, 31)
		Me.lblDummytxtboxes.TabIndex = 495
		Me.lblDummytxtboxes.Text = "These 4 text boxes were created for dummy purposes. please keep these and do no d"& _ 
			"elete"
		Me.lblDummytxtboxes.Visible = False
		Me.lblFuture.BackColor = System.Drawing.SystemColors.Control
		Me.lblFuture.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFuture.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFuture.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFuture.Location = New System.Drawing.Point(264, 238)
		Me.lblFuture.Name = "lblFuture"
		Me.lblFuture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFuture.Size = New System.Drawing.Size(369, 23)
		Me.lblFuture.TabIndex = 390
		Me.lblFuture.Text = "Reserved for Future Use"
	End Sub
#End Region 
End Class
