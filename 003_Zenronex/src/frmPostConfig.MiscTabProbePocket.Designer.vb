Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.fraPostMisc.Controls.Add(_chkMMisc_1)
		Me.fraPostMisc.Controls.Add(chkDebug)
		Me.fraPostMisc.Controls.Add(_chkMMisc_3)
		Me.fraPostMisc.Controls.Add(_txtMMisc_1)
		Me.fraPostMisc.Controls.Add(_txtMMisc_2)
		Me.fraPostMisc.Controls.Add(lblToolPreload)
		Me.fraPostMisc.Controls.Add(lblCompNumber)
		Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPostMisc.Location = New System.Drawing.Point(9, 244)
		Me.fraPostMisc.Margin = New System.Windows.Forms.Padding(2)
		Me.fraPostMisc.Name = "fraPostMisc"
		Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPostMisc.Size = New System.Drawing.Size(637, 151)
		Me.fraPostMisc.TabIndex = 231
		Me.fraPostMisc.TabStop = False
		Me.fraPostMisc.Text = "Misccellaneous"
		Me.chkHAASG10L13.AutoSize = True
		Me.chkHAASG10L13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkHAASG10L13.Location = New System.Drawing.Point(24, 124)
		Me.chkHAASG10L13.Margin = New System.Windows.Forms.Padding(2)
		Me.chkHAASG10L13.Name = "chkHAASG10L13"
		Me.chkHAASG10L13.Size = New System.Drawing.Size(171, 17)
		Me.chkHAASG10L13.TabIndex = 239
		Me.chkHAASG10L13.Text = "Use HAAS G10 L13 Command"
		Me.chkHAASG10L13.UseVisualStyleBackColor = True
		Me.chkMillOperSetup.AutoSize = True
		Me.chkMillOperSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillOperSetup.Location = New System.Drawing.Point(24, 108)
		Me.chkMillOperSetup.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMillOperSetup.Name = "chkMillOperSetup"
		Me.chkMillOperSetup.Size = New System.Drawing.Size(150, 17)
		Me.chkMillOperSetup.TabIndex = 238
		Me.chkMillOperSetup.Text = "Use Mill Setup Parameters"
		Me.chkMillOperSetup.UseVisualStyleBackColor = True
		Me.chkWorkSubCoordinates.AutoSize = True
		Me.chkWorkSubCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWorkSubCoordinates.Location = New System.Drawing.Point(24, 92)
		Me.chkWorkSubCoordinates.Margin = New System.Windows.Forms.Padding(2)
		Me.chkWorkSubCoordinates.Name = "chkWorkSubCoordinates"
		Me.chkWorkSubCoordinates.Size = New System.Drawing.Size(269, 17)
		Me.chkWorkSubCoordinates.TabIndex = 237
		Me.chkWorkSubCoordinates.Text = "Use Work and Sub Work Coodinates G54 P1 - P60"
		Me.chkWorkSubCoordinates.UseVisualStyleBackColor = True
		Me.chkWorkCoordinate.AutoSize = True
		Me.chkWorkCoordinate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWorkCoordinate.Location = New System.Drawing.Point(24, 76)
		Me.chkWorkCoordinate.Margin = New System.Windows.Forms.Padding(2)
		Me.chkWorkCoordinate.Name = "chkWorkCoordinate"
		Me.chkWorkCoordinate.Size = New System.Drawing.Size(183, 17)
		Me.chkWorkCoordinate.TabIndex = 236
		Me.chkWorkCoordinate.Text = "Use Work Coordinate G54 - G59 "
		Me.chkWorkCoordinate.UseVisualStyleBackColor = True
		Me.chkCoolantGunDrilling.AutoSize = True
		Me.chkCoolantGunDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCoolantGunDrilling.Location = New System.Drawing.Point(24, 45)
		Me.chkCoolantGunDrilling.Margin = New System.Windows.Forms.Padding(2)
		Me.chkCoolantGunDrilling.Name = "chkCoolantGunDrilling"
		Me.chkCoolantGunDrilling.Size = New System.Drawing.Size(244, 17)
		Me.chkCoolantGunDrilling.TabIndex = 235
		Me.chkCoolantGunDrilling.Text = "Ask Coolant Options in Gun Drilling Operations"
		Me.chkCoolantGunDrilling.UseVisualStyleBackColor = True
		Me.chkRapidMovesDuring.AutoSize = True
		Me.chkRapidMovesDuring.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRapidMovesDuring.Location = New System.Drawing.Point(24, 30)
		Me.chkRapidMovesDuring.Margin = New System.Windows.Forms.Padding(2)
		Me.chkRapidMovesDuring.Name = "chkRapidMovesDuring"
		Me.chkRapidMovesDuring.Size = New System.Drawing.Size(214, 17)
		Me.chkRapidMovesDuring.TabIndex = 234
		Me.chkRapidMovesDuring.Text = "Allow Rapid Moves During Drilling Cycle"
		Me.chkRapidMovesDuring.UseVisualStyleBackColor = True
		Me.fraFeedRate.BackColor = System.Drawing.SystemColors.Control
		Me.fraFeedRate.Controls.Add(optIpr)
		Me.fraFeedRate.Controls.Add(optIpm)
		Me.fraFeedRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFeedRate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFeedRate.Location = New System.Drawing.Point(348, 91)
		Me.fraFeedRate.Margin = New System.Windows.Forms.Padding(2)
		Me.fraFeedRate.Name = "fraFeedRate"
		Me.fraFeedRate.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFeedRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFeedRate.Size = New System.Drawing.Size(268, 49)
		Me.fraFeedRate.TabIndex = 467
		Me.fraFeedRate.TabStop = False
		Me.fraFeedRate.Text = "Feedrate"
		Me.optIpr.BackColor = System.Drawing.SystemColors.Control
		Me.optIpr.Cursor = System.Windows.Forms.Cursors.Default
		Me.optIpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optIpr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optIpr.Location = New System.Drawing.Point(81, 27)
		Me.optIpr.Margin = New System.Windows.Forms.Padding(2)
		Me.optIpr.Name = "optIpr"
		Me.optIpr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optIpr.Size = New System.Drawing.Size(142, 15)
		Me.optIpr.TabIndex = 65
		Me.optIpr.TabStop = True
		Me.optIpr.Text = "Inches Per Revolution"
		Me.optIpr.UseVisualStyleBackColor = False
		Me.optIpm.BackColor = System.Drawing.SystemColors.Control
		Me.optIpm.Cursor = System.Windows.Forms.Cursors.Default
		Me.optIpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optIpm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optIpm.Location = New System.Drawing.Point(81, 11)
		Me.optIpm.Margin = New System.Windows.Forms.Padding(2)
		Me.optIpm.Name = "optIpm"
		Me.optIpm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optIpm.Size = New System.Drawing.Size(139, 15)
		Me.optIpm.TabIndex = 64
		Me.optIpm.TabStop = True
		Me.optIpm.Text = "Inches Per Minute"
		Me.optIpm.UseVisualStyleBackColor = False
		Me._chkMMisc_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMMisc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMMisc.SetIndex(Me._chkMMisc_1, CType(1, Short))
		Me._chkMMisc_1.Location = New System.Drawing.Point(24, 62)
		Me._chkMMisc_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMMisc_1.Name = "_chkMMisc_1"
		Me._chkMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMMisc_1.Size = New System.Drawing.Size(244, 15)
		Me._chkMMisc_1.TabIndex = 57
		Me._chkMMisc_1.Text = "Use Work Coordinate in Macro Call"
		Me._chkMMisc_1.UseVisualStyleBackColor = False
		Me.chkDebug.BackColor = System.Drawing.SystemColors.Control
		Me.chkDebug.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDebug.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDebug.Location = New System.Drawing.Point(24, 16)
		Me.chkDebug.Margin = New System.Windows.Forms.Padding(2)
		Me.chkDebug.Name = "chkDebug"
		Me.chkDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDebug.Size = New System.Drawing.Size(196, 15)
		Me.chkDebug.TabIndex = 60
		Me.chkDebug.Text = "Output Debug"
		Me.chkDebug.UseVisualStyleBackColor = False
		Me._chkMMisc_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMMisc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMMisc.SetIndex(Me._chkMMisc_3, CType(3, Short))
		Me._chkMMisc_3.Location = New System.Drawing.Point(349, 15)
		Me._chkMMisc_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMMisc_3.Name = "_chkMMisc_3"
		Me._chkMMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMMisc_3.Size = New System.Drawing.Size(186, 16)
		Me._chkMMisc_3.TabIndex = 59
		Me._chkMMisc_3.Text = "Preload Tool at End of Tape"
		Me._chkMMisc_3.UseVisualStyleBackColor = False
		Me._txtMMisc_1.AcceptsReturn = True
		Me._txtMMisc_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMMisc_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMMisc_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMMisc.SetIndex(Me._txtMMisc_1, CType(1, Short))
		Me._txtMMisc_1.Location = New System.Drawing.Point(538, 31)
		Me._txtMMisc_1.Margin = New System.Windows.Forms.Padding(2)
		Me._txtMMisc_1.MaxLength = 0
		Me._txtMMisc_1.Name = "_txtMMisc_1"
		Me._txtMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMMisc_1.Size = New System.Drawing.Size(86, 20)
		Me._txtMMisc_1.TabIndex = 61
		Me._txtMMisc_1.Text = "0"
		Me._txtMMisc_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtMMisc_2.AcceptsReturn = True
		Me._txtMMisc_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMMisc_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMMisc_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMMisc.SetIndex(Me._txtMMisc_2, CType(2, Short))
		Me._txtMMisc_2.Location = New System.Drawing.Point(538, 50)
		Me._txtMMisc_2.Margin = New System.Windows.Forms.Padding(2)
		Me._txtMMisc_2.MaxLength = 0
		Me._txtMMisc_2.Name = "_txtMMisc_2"
		Me._txtMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMMisc_2.Size = New System.Drawing.Size(86, 20)
		Me._txtMMisc_2.TabIndex = 62
		Me._txtMMisc_2.Text = "0"
		Me._txtMMisc_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblToolPreload.BackColor = System.Drawing.SystemColors.Control
		Me.lblToolPreload.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblToolPreload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblToolPreload.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblToolPreload.Location = New System.Drawing.Point(346, 34)
		Me.lblToolPreload.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblToolPreload.Name = "lblToolPreload"
		Me.lblToolPreload.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblToolPreload.Size = New System.Drawing.Size(189, 15)
		Me.lblToolPreload.TabIndex = 233
		Me.lblToolPreload.Text = "What Tool to Preload at End of Tape"
		Me.lblCompNumber.BackColor = System.Drawing.SystemColors.Control
		Me.lblCompNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCompNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCompNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCompNumber.Location = New System.Drawing.Point(346, 50)
		Me.lblCompNumber.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblCompNumber.Name = "lblCompNumber"
		Me.lblCompNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCompNumber.Size = New System.Drawing.Size(183, 15)
		Me.lblCompNumber.TabIndex = 232
		Me.lblCompNumber.Text = "Define CNC D Offset Number"
		Me.fraMiscSeq.BackColor = System.Drawing.SystemColors.Control
		Me.fraMiscSeq.Controls.Add(_txtSeq_1)
		Me.fraMiscSeq.Controls.Add(fraMiscSeqOut)
		Me.fraMiscSeq.Controls.Add(_txtSeq_3)
		Me.fraMiscSeq.Controls.Add(_txtSeq_2)
		Me.fraMiscSeq.Controls.Add(lblMaxSeq)
		Me.fraMiscSeq.Controls.Add(lblSeqInc)
		Me.fraMiscSeq.Controls.Add(_lblStartSeq_0)
		Me.fraMiscSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMiscSeq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMiscSeq.Location = New System.Drawing.Point(9, 20)
		Me.fraMiscSeq.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMiscSeq.Name = "fraMiscSeq"
		Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeq.Size = New System.Drawing.Size(287, 212)
		Me.fraMiscSeq.TabIndex = 234
		Me.fraMiscSeq.TabStop = False
		Me.fraMiscSeq.Text = "Sequence"
		Me._txtSeq_1.AcceptsReturn = True
		Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_1, CType(1, Short))
		Me._txtSeq_1.Location = New System.Drawing.Point(141, 141)
		Me._txtSeq_1.Margin = New System.Windows.Forms.Padding(2)
		Me._txtSeq_1.MaxLength = 0
		Me._txtSeq_1.Name = "_txtSeq_1"
		Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_1.Size = New System.Drawing.Size(86, 20)
		Me._txtSeq_1.TabIndex = 48
		Me._txtSeq_1.Text = "1"
		Me._txtSeq_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.fraMiscSeqOut.BackColor = System.Drawing.SystemColors.Control
		Me.fraMiscSeqOut.Controls.Add(_optSeq_6)
		Me.fraMiscSeqOut.Controls.Add(_optSeq_5)
		Me.fraMiscSeqOut.Controls.Add(_optSeq_4)
		Me.fraMiscSeqOut.Controls.Add(_optSeq_3)
		Me.fraMiscSeqOut.Controls.Add(_optSeq_2)
		Me.fraMiscSeqOut.Controls.Add(_optSeq_1)
		Me.fraMiscSeqOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMiscSeqOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMiscSeqOut.Location = New System.Drawing.Point(9, 15)
		Me.fraMiscSeqOut.Margin = New System.Windows.Forms.Padding(2)
		Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
		Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeqOut.Size = New System.Drawing.Size(264, 117)
		Me.fraMiscSeqOut.TabIndex = 235
		Me.fraMiscSeqOut.TabStop = False
		Me.fraMiscSeqOut.Text = "Sequence Output"
		Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_6, CType(6, Short))
		Me._optSeq_6.Location = New System.Drawing.Point(12, 91)
		Me._optSeq_6.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_6.Name = "_optSeq_6"
		Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_6.Size = New System.Drawing.Size(199, 15)
		Me._optSeq_6.TabIndex = 47
		Me._optSeq_6.TabStop = True
		Me._optSeq_6.Text = "Tool Sequence by Operation"
		Me._optSeq_6.UseVisualStyleBackColor = False
		Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_5, CType(5, Short))
		Me._optSeq_5.Location = New System.Drawing.Point(12, 76)
		Me._optSeq_5.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_5.Name = "_optSeq_5"
		Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_5.Size = New System.Drawing.Size(199, 15)
		Me._optSeq_5.TabIndex = 46
		Me._optSeq_5.TabStop = True
		Me._optSeq_5.Text = "Tool Sequence by Tool"
		Me._optSeq_5.UseVisualStyleBackColor = False
		Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_4, CType(4, Short))
		Me._optSeq_4.Location = New System.Drawing.Point(12, 60)
		Me._optSeq_4.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_4.Name = "_optSeq_4"
		Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_4.Size = New System.Drawing.Size(199, 15)
		Me._optSeq_4.TabIndex = 45
		Me._optSeq_4.TabStop = True
		Me._optSeq_4.Text = "No Seq. Numbers"
		Me._optSeq_4.UseVisualStyleBackColor = False
		Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_3, CType(3, Short))
		Me._optSeq_3.Location = New System.Drawing.Point(12, 46)
		Me._optSeq_3.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_3.Name = "_optSeq_3"
		Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_3.Size = New System.Drawing.Size(247, 15)
		Me._optSeq_3.TabIndex = 44
		Me._optSeq_3.TabStop = True
		Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
		Me._optSeq_3.UseVisualStyleBackColor = False
		Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_2, CType(2, Short))
		Me._optSeq_2.Location = New System.Drawing.Point(12, 31)
		Me._optSeq_2.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_2.Name = "_optSeq_2"
		Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_2.Size = New System.Drawing.Size(247, 15)
		Me._optSeq_2.TabIndex = 43
		Me._optSeq_2.TabStop = True
		Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
		Me._optSeq_2.UseVisualStyleBackColor = False
		Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_1, CType(1, Short))
		Me._optSeq_1.Location = New System.Drawing.Point(12, 15)
		Me._optSeq_1.Margin = New System.Windows.Forms.Padding(2)
		Me._optSeq_1.Name = "_optSeq_1"
		Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_1.Size = New System.Drawing.Size(232, 15)
		Me._optSeq_1.TabIndex = 42
		Me._optSeq_1.TabStop = True
		Me._optSeq_1.Text = "Floating Seq. Numbers - N1, N2, etc."
		Me._optSeq_1.UseVisualStyleBackColor = False
		Me._txtSeq_3.AcceptsReturn = True
		Me._txtSeq_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_3, CType(3, Short))
		Me._txtSeq_3.Location = New System.Drawing.Point(141, 181)
		Me._txtSeq_3.Margin = New System.Windows.Forms.Padding(2)
		Me._txtSeq_3.MaxLength = 0
		Me._txtSeq_3.Name = "_txtSeq_3"
		Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_3.Size = New System.Drawing.Size(86, 20)
		Me._txtSeq_3.TabIndex = 50
		Me._txtSeq_3.Text = "9999"
		Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtSeq_2.AcceptsReturn = True
		Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_2, CType(2, Short))
		Me._txtSeq_2.Location = New System.Drawing.Point(141, 161)
		Me._txtSeq_2.Margin = New System.Windows.Forms.Padding(2)
		Me._txtSeq_2.MaxLength = 0
		Me._txtSeq_2.Name = "_txtSeq_2"
		Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_2.Size = New System.Drawing.Size(86, 20)
		Me._txtSeq_2.TabIndex = 49
		Me._txtSeq_2.Text = "1"
		Me._txtSeq_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblMaxSeq.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxSeq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxSeq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxSeq.Location = New System.Drawing.Point(36, 181)
		Me.lblMaxSeq.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMaxSeq.Name = "lblMaxSeq"
		Me.lblMaxSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxSeq.Size = New System.Drawing.Size(103, 15)
		Me.lblMaxSeq.TabIndex = 239
		Me.lblMaxSeq.Text = "Maximum Seq. Number"
		Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSeqInc.Location = New System.Drawing.Point(36, 162)
		Me.lblSeqInc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblSeqInc.Name = "lblSeqInc"
		Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSeqInc.Size = New System.Drawing.Size(100, 15)
		Me.lblSeqInc.TabIndex = 238
		Me.lblSeqInc.Text = "Seq. Increment"
		Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStartSeq.SetIndex(Me._lblStartSeq_0, CType(0, Short))
		Me._lblStartSeq_0.Location = New System.Drawing.Point(36, 141)
		Me._lblStartSeq_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me._lblStartSeq_0.Name = "_lblStartSeq_0"
		Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblStartSeq_0.Size = New System.Drawing.Size(103, 15)
		Me._lblStartSeq_0.TabIndex = 237
		Me._lblStartSeq_0.Text = "Starting Seq. Number"
		Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcOutput.Controls.Add(fraArcCenters)
		Me.fraArcOutput.Controls.Add(_fraArc_1)
		Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcOutput.Location = New System.Drawing.Point(308, 20)
		Me.fraArcOutput.Margin = New System.Windows.Forms.Padding(2)
		Me.fraArcOutput.Name = "fraArcOutput"
		Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcOutput.Size = New System.Drawing.Size(338, 212)
		Me.fraArcOutput.TabIndex = 240
		Me.fraArcOutput.TabStop = False
		Me.fraArcOutput.Text = "Arcs"
		Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenters.Controls.Add(_optArcCenter_4)
		Me.fraArcCenters.Controls.Add(_optArcCenter_1)
		Me.fraArcCenters.Controls.Add(_optArcCenter_3)
		Me.fraArcCenters.Controls.Add(_optArcCenter_2)
		Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenters.Location = New System.Drawing.Point(9, 15)
		Me.fraArcCenters.Margin = New System.Windows.Forms.Padding(2)
		Me.fraArcCenters.Name = "fraArcCenters"
		Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenters.Size = New System.Drawing.Size(316, 81)
		Me.fraArcCenters.TabIndex = 243
		Me.fraArcCenters.TabStop = False
		Me.fraArcCenters.Text = "Arc Centers"
		Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_4.Checked = True
		Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_4, CType(4, Short))
		Me._optArcCenter_4.Location = New System.Drawing.Point(9, 60)
		Me._optArcCenter_4.Margin = New System.Windows.Forms.Padding(2)
		Me._optArcCenter_4.Name = "_optArcCenter_4"
		Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_4.Size = New System.Drawing.Size(280, 15)
		Me._optArcCenter_4.TabIndex = 54
		Me._optArcCenter_4.TabStop = True
		Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
		Me._optArcCenter_4.UseVisualStyleBackColor = False
		Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_1, CType(1, Short))
		Me._optArcCenter_1.Location = New System.Drawing.Point(9, 15)
		Me._optArcCenter_1.Margin = New System.Windows.Forms.Padding(2)
		Me._optArcCenter_1.Name = "_optArcCenter_1"
		Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_1.Size = New System.Drawing.Size(229, 15)
		Me._optArcCenter_1.TabIndex = 51
		Me._optArcCenter_1.TabStop = True
		Me._optArcCenter_1.Text = "Absolute Center"
		Me._optArcCenter_1.UseVisualStyleBackColor = False
		Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_3, CType(3, Short))
		Me._optArcCenter_3.Location = New System.Drawing.Point(9, 46)
		Me._optArcCenter_3.Margin = New System.Windows.Forms.Padding(2)
		Me._optArcCenter_3.Name = "_optArcCenter_3"
		Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_3.Size = New System.Drawing.Size(299, 15)
		Me._optArcCenter_3.TabIndex = 53
		Me._optArcCenter_3.TabStop = True
		Me._optArcCenter_3.Text = "Absolute or Incremental Distance From Start to Center"
		Me._optArcCenter_3.UseVisualStyleBackColor = False
		Me._optArcCenter_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_2, CType(2, Short))
		Me._optArcCenter_2.Location = New System.Drawing.Point(9, 31)
		Me._optArcCenter_2.Margin = New System.Windows.Forms.Padding(2)
		Me._optArcCenter_2.Name = "_optArcCenter_2"
		Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_2.Size = New System.Drawing.Size(280, 15)
		Me._optArcCenter_2.TabIndex = 52
		Me._optArcCenter_2.TabStop = True
		Me._optArcCenter_2.Text = "Incremental Distance From Start to Center"
		Me._optArcCenter_2.UseVisualStyleBackColor = False
		Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraArc_1.Controls.Add(txtMaxArcRadius)
		Me._fraArc_1.Controls.Add(lblMaxArcRadius)
		Me._fraArc_1.Controls.Add(chkMaxArcRadius)
		Me._fraArc_1.Controls.Add(txtArcRound)
		Me._fraArc_1.Controls.Add(chkSmallArc)
		Me._fraArc_1.Controls.Add(_lblArcRound_1)
		Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArc.SetIndex(Me._fraArc_1, CType(1, Short))
		Me._fraArc_1.Location = New System.Drawing.Point(9, 102)
		Me._fraArc_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fraArc_1.Name = "_fraArc_1"
		Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraArc_1.Size = New System.Drawing.Size(316, 96)
		Me._fraArc_1.TabIndex = 241
		Me._fraArc_1.TabStop = False
		Me._fraArc_1.Text = "Arc Reselution"
		Me.txtMaxArcRadius.AcceptsReturn = True
		Me.txtMaxArcRadius.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxArcRadius.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxArcRadius.Enabled = False
		Me.txtMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxArcRadius.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxArcRadius.Location = New System.Drawing.Point(156, 60)
		Me.txtMaxArcRadius.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMaxArcRadius.MaxLength = 0
		Me.txtMaxArcRadius.Name = "txtMaxArcRadius"
		Me.txtMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxArcRadius.Size = New System.Drawing.Size(86, 20)
		Me.txtMaxArcRadius.TabIndex = 245
		Me.txtMaxArcRadius.Text = "9999"
		Me.txtMaxArcRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblMaxArcRadius.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxArcRadius.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxArcRadius.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxArcRadius.Location = New System.Drawing.Point(40, 63)
		Me.lblMaxArcRadius.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMaxArcRadius.Name = "lblMaxArcRadius"
		Me.lblMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxArcRadius.Size = New System.Drawing.Size(114, 15)
		Me.lblMaxArcRadius.TabIndex = 244
		Me.lblMaxArcRadius.Text = "Maximum Arc Radius"
		Me.chkMaxArcRadius.BackColor = System.Drawing.SystemColors.Control
		Me.chkMaxArcRadius.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMaxArcRadius.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMaxArcRadius.Location = New System.Drawing.Point(10, 47)
		Me.chkMaxArcRadius.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMaxArcRadius.Name = "chkMaxArcRadius"
		Me.chkMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMaxArcRadius.Size = New System.Drawing.Size(127, 15)
		Me.chkMaxArcRadius.TabIndex = 243
		Me.chkMaxArcRadius.Text = "Setting Max Arc Radius"
		Me.chkMaxArcRadius.UseVisualStyleBackColor = False
		Me.txtArcRound.AcceptsReturn = True
		Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
		Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtArcRound.Enabled = False
		Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtArcRound.Location = New System.Drawing.Point(156, 27)
		Me.txtArcRound.Margin = New System.Windows.Forms.Padding(2)
		Me.txtArcRound.MaxLength = 0
		Me.txtArcRound.Name = "txtArcRound"
		Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtArcRound.Size = New System.Drawing.Size(86, 20)
		Me.txtArcRound.TabIndex = 56
		Me.txtArcRound.Text = ".00005"
		Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
		Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSmallArc.Location = New System.Drawing.Point(9, 15)
		Me.chkSmallArc.Margin = New System.Windows.Forms.Padding(2)
		Me.chkSmallArc.Name = "chkSmallArc"
		Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSmallArc.Size = New System.Drawing.Size(128, 15)
		Me.chkSmallArc.TabIndex = 55
		Me.chkSmallArc.Text = "Small Arc Checking"
		Me.chkSmallArc.UseVisualStyleBackColor = False
		Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblArcRound.SetIndex(Me._lblArcRound_1, CType(1, Short))
		Me._lblArcRound_1.Location = New System.Drawing.Point(45, 30)
		Me._lblArcRound_1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me._lblArcRound_1.Name = "_lblArcRound_1"
		Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblArcRound_1.Size = New System.Drawing.Size(110, 15)
		Me._lblArcRound_1.TabIndex = 242
		Me._lblArcRound_1.Text = "Arc Rounding Point"
		Me.txtLibrary.AcceptsReturn = True
		Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
		Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLibrary.Enabled = False
		Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLibrary.Location = New System.Drawing.Point(90, 404)
		Me.txtLibrary.Margin = New System.Windows.Forms.Padding(2)
		Me.txtLibrary.MaxLength = 0
		Me.txtLibrary.Name = "txtLibrary"
		Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLibrary.Size = New System.Drawing.Size(557, 20)
		Me.txtLibrary.TabIndex = 494
		Me.txtLibrary.TabStop = False
		Me._SSTab1_TabPage3.Controls.Add(lblMillOperCode)
		Me._SSTab1_TabPage3.Controls.Add(_fra2Axis_0)
		Me._SSTab1_TabPage3.Controls.Add(txtMillCode)
		Me._SSTab1_TabPage3.Controls.Add(_cmdSelect_1)
		Me._SSTab1_TabPage3.Controls.Add(_cmdUnSelect_1)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Margin = New System.Windows.Forms.Padding(2)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(1642, 874)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Mill 2D"
		Me.lblMillOperCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMillOperCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMillOperCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMillOperCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMillOperCode.Location = New System.Drawing.Point(7, 346)
		Me.lblMillOperCode.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMillOperCode.Name = "lblMillOperCode"
		Me.lblMillOperCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMillOperCode.Size = New System.Drawing.Size(148, 15)
		Me.lblMillOperCode.TabIndex = 250
		Me.lblMillOperCode.Text = "Mill Operations Code:"
		Me._fra2Axis_0.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_0.Controls.Add(fraProbe)
		Me._fra2Axis_0.Controls.Add(_fra2Axis_4)
		Me._fra2Axis_0.Controls.Add(_fra2Axis_1)
		Me._fra2Axis_0.Controls.Add(_fra2Axis_3)
		Me._fra2Axis_0.Controls.Add(_fra2Axis_2)
		Me._fra2Axis_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2Axis.SetIndex(Me._fra2Axis_0, CType(0, Short))
		Me._fra2Axis_0.Location = New System.Drawing.Point(9, 35)
		Me._fra2Axis_0.Margin = New System.Windows.Forms.Padding(2)
		Me._fra2Axis_0.Name = "_fra2Axis_0"
		Me._fra2Axis_0.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_0.Size = New System.Drawing.Size(560, 297)
		Me._fra2Axis_0.TabIndex = 245
		Me._fra2Axis_0.TabStop = False
		Me._fra2Axis_0.Text = "2 1/2 Axis Operations"
		Me.fraProbe.Controls.Add(chkProbeSubWorkCoord)
		Me.fraProbe.Controls.Add(chkProbeWorkCoord)
		Me.fraProbe.Location = New System.Drawing.Point(185, 140)
		Me.fraProbe.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Name = "fraProbe"
		Me.fraProbe.Padding = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Size = New System.Drawing.Size(162, 141)
		Me.fraProbe.TabIndex = 492
		Me.fraProbe.TabStop = False
		Me.fraProbe.Text = "Probe"
		Me.chkProbeSubWorkCoord.AutoSize = True
		Me.chkProbeSubWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProbeSubWorkCoord.Location = New System.Drawing.Point(8, 31)
		Me.chkProbeSubWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkProbeSubWorkCoord.Name = "chkProbeSubWorkCoord"
		Me.chkProbeSubWorkCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkProbeSubWorkCoord.TabIndex = 84
		Me.chkProbeSubWorkCoord.Text = "Sub Work Coodinate"
		Me.chkProbeSubWorkCoord.UseVisualStyleBackColor = True
		Me.chkProbeWorkCoord.BackColor = System.Drawing.SystemColors.Control
		Me.chkProbeWorkCoord.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProbeWorkCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProbeWorkCoord.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProbeWorkCoord.Location = New System.Drawing.Point(8, 17)
		Me.chkProbeWorkCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkProbeWorkCoord.Name = "chkProbeWorkCoord"
		Me.chkProbeWorkCoord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProbeWorkCoord.Size = New System.Drawing.Size(134, 16)
		Me.chkProbeWorkCoord.TabIndex = 80
		Me.chkProbeWorkCoord.Text = "Work Coordinate"
		Me.chkProbeWorkCoord.UseVisualStyleBackColor = False
		Me._fra2Axis_4.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_4.Controls.Add(chkMiscSubCoord)
		Me._fra2Axis_4.Controls.Add(_chkMisc_3)
		Me._fra2Axis_4.Controls.Add(_chkMisc_2)
		Me._fra2Axis_4.Controls.Add(_chkMisc_1)
		Me._fra2Axis_4.Controls.Add(_chkMisc_4)
		Me._fra2Axis_4.Controls.Add(_chkMisc_5)
		Me._fra2Axis_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2Axis.SetIndex(Me._fra2Axis_4, CType(4, Short))
		Me._fra2Axis_4.Location = New System.Drawing.Point(360, 15)
		Me._fra2Axis_4.Margin = New System.Windows.Forms.Padding(2)
		Me._fra2Axis_4.Name = "_fra2Axis_4"
		Me._fra2Axis_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_4.Size = New System.Drawing.Size(162, 113)
		Me._fra2Axis_4.TabIndex = 491
		Me._fra2Axis_4.TabStop = False
		Me._fra2Axis_4.Text = "Miscellaneous"
		Me.chkMiscSubCoord.AutoSize = True
		Me.chkMiscSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMiscSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkMiscSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMiscSubCoord.Name = "chkMiscSubCoord"
		Me.chkMiscSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkMiscSubCoord.TabIndex = 88
		Me.chkMiscSubCoord.Text = "Sub Work Coodinate"
		Me.chkMiscSubCoord.UseVisualStyleBackColor = True
		Me._chkMisc_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_3, CType(3, Short))
		Me._chkMisc_3.Location = New System.Drawing.Point(9, 60)
		Me._chkMisc_3.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMisc_3.Name = "_chkMisc_3"
		Me._chkMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_3.Size = New System.Drawing.Size(151, 16)
		Me._chkMisc_3.TabIndex = 85
		Me._chkMisc_3.Text = "Coolant"
		Me._chkMisc_3.UseVisualStyleBackColor = False
		Me._chkMisc_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_2, CType(2, Short))
		Me._chkMisc_2.Location = New System.Drawing.Point(9, 30)
		Me._chkMisc_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMisc_2.Name = "_chkMisc_2"
		Me._chkMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_2.Size = New System.Drawing.Size(151, 16)
		Me._chkMisc_2.TabIndex = 84
		Me._chkMisc_2.Text = "Work Coordinate"
		Me._chkMisc_2.UseVisualStyleBackColor = False
		Me._chkMisc_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_1, CType(1, Short))
		Me._chkMisc_1.Location = New System.Drawing.Point(9, 15)
		Me._chkMisc_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMisc_1.Name = "_chkMisc_1"
		Me._chkMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_1.Size = New System.Drawing.Size(151, 16)
		Me._chkMisc_1.TabIndex = 83
		Me._chkMisc_1.Text = "Absolute or Incremental"
		Me._chkMisc_1.UseVisualStyleBackColor = False
		Me._chkMisc_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_4, CType(4, Short))
		Me._chkMisc_4.Location = New System.Drawing.Point(9, 75)
		Me._chkMisc_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMisc_4.Name = "_chkMisc_4"
		Me._chkMisc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_4.Size = New System.Drawing.Size(151, 16)
		Me._chkMisc_4.TabIndex = 86
		Me._chkMisc_4.Text = "X Tool Change Pos."
		Me._chkMisc_4.UseVisualStyleBackColor = False
		Me._chkMisc_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_5, CType(5, Short))
		Me._chkMisc_5.Location = New System.Drawing.Point(9, 89)
		Me._chkMisc_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkMisc_5.Name = "_chkMisc_5"
		Me._chkMisc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_5.Size = New System.Drawing.Size(151, 16)
		Me._chkMisc_5.TabIndex = 87
		Me._chkMisc_5.Text = "Y Tool Change Pos."
		Me._chkMisc_5.UseVisualStyleBackColor = False
		Me._fra2Axis_1.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_1.Controls.Add(chkPocketSubCoord)
		Me._fra2Axis_1.Controls.Add(_chkPocket_5)
		Me._fra2Axis_1.Controls.Add(_chkPocket_4)
		Me._fra2Axis_1.Controls.Add(_chkPocket_1)
		Me._fra2Axis_1.Controls.Add(_chkPocket_2)
		Me._fra2Axis_1.Controls.Add(_chkPocket_3)
		Me._fra2Axis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fra2Axis.SetIndex(Me._fra2Axis_1, CType(1, Short))
		Me._fra2Axis_1.Location = New System.Drawing.Point(9, 15)
		Me._fra2Axis_1.Margin = New System.Windows.Forms.Padding(2)
		Me._fra2Axis_1.Name = "_fra2Axis_1"
		Me._fra2Axis_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_1.Size = New System.Drawing.Size(162, 112)
		Me._fra2Axis_1.TabIndex = 268
		Me._fra2Axis_1.TabStop = False
		Me._fra2Axis_1.Text = "Pocket"
		Me.chkPocketSubCoord.AutoSize = True
		Me.chkPocketSubCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkPocketSubCoord.Location = New System.Drawing.Point(9, 44)
		Me.chkPocketSubCoord.Margin = New System.Windows.Forms.Padding(2)
		Me.chkPocketSubCoord.Name = "chkPocketSubCoord"
		Me.chkPocketSubCoord.Size = New System.Drawing.Size(125, 17)
		Me.chkPocketSubCoord.TabIndex = 71
		Me.chkPocketSubCoord.Text = "Sub Work Coodinate"
		Me.chkPocketSubCoord.UseVisualStyleBackColor = True
		Me._chkPocket_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPocket.SetIndex(Me._chkPocket_5, CType(5, Short))
		Me._chkPocket_5.Location = New System.Drawing.Point(9, 88)
		Me._chkPocket_5.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPocket_5.Name = "_chkPocket_5"
		Me._chkPocket_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_5.Size = New System.Drawing.Size(133, 16)
		Me._chkPocket_5.TabIndex = 70
		Me._chkPocket_5.Text = "Y Tool Change Pos."
		Me._chkPocket_5.UseVisualStyleBackColor = False
		Me._chkPocket_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPocket.SetIndex(Me._chkPocket_4, CType(4, Short))
		Me._chkPocket_4.Location = New System.Drawing.Point(9, 73)
		Me._chkPocket_4.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPocket_4.Name = "_chkPocket_4"
		Me._chkPocket_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_4.Size = New System.Drawing.Size(128, 16)
		Me._chkPocket_4.TabIndex = 69
		Me._chkPocket_4.Text = "X Tool Change Pos."
		Me._chkPocket_4.UseVisualStyleBackColor = False
		Me._chkPocket_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPocket.SetIndex(Me._chkPocket_1, CType(1, Short))
		Me._chkPocket_1.Location = New System.Drawing.Point(9, 15)
		Me._chkPocket_1.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPocket_1.Name = "_chkPocket_1"
		Me._chkPocket_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_1.Size = New System.Drawing.Size(143, 16)
		Me._chkPocket_1.TabIndex = 66
		Me._chkPocket_1.Text = "Absolute or Incremental"
		Me._chkPocket_1.UseVisualStyleBackColor = False
		Me._chkPocket_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkPocket.SetIndex(Me._chkPocket_2, CType(2, Short))
		Me._chkPocket_2.Location = New System.Drawing.Point(9, 30)
		Me._chkPocket_2.Margin = New System.Windows.Forms.Padding(2)
		Me._chkPocket_2.Name = "_chkPocket_2"
	End Sub
#End Region 
End Class
