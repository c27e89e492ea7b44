Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_1, CType(1, Short))
		Me._optSeq_1.Location = New System.Drawing.Point(16, 15)
		Me._optSeq_1.Name = "_optSeq_1"
		Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_1.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_1.TabIndex = 27
		Me._optSeq_1.TabStop = True
		Me._optSeq_1.Text = "Floating Seq. Numbers - N1, N2, etc."
		Me._optSeq_1.UseVisualStyleBackColor = False
		Me._txtSeq_3.AcceptsReturn = True
		Me._txtSeq_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_3, CType(3, Short))
		Me._txtSeq_3.Location = New System.Drawing.Point(188, 178)
		Me._txtSeq_3.MaxLength = 0
		Me._txtSeq_3.Name = "_txtSeq_3"
		Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_3.Size = New System.Drawing.Size(113, 20)
		Me._txtSeq_3.TabIndex = 35
		Me._txtSeq_3.Text = "9999"
		Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtSeq_2.AcceptsReturn = True
		Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_2, CType(2, Short))
		Me._txtSeq_2.Location = New System.Drawing.Point(188, 156)
		Me._txtSeq_2.MaxLength = 0
		Me._txtSeq_2.Name = "_txtSeq_2"
		Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_2.Size = New System.Drawing.Size(113, 20)
		Me._txtSeq_2.TabIndex = 34
		Me._txtSeq_2.Text = "1"
		Me._txtSeq_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblMaxSeq.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxSeq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxSeq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxSeq.Location = New System.Drawing.Point(48, 178)
		Me.lblMaxSeq.Name = "lblMaxSeq"
		Me.lblMaxSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxSeq.Size = New System.Drawing.Size(137, 16)
		Me.lblMaxSeq.TabIndex = 237
		Me.lblMaxSeq.Text = "Maximum Seq. Number"
		Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSeqInc.Location = New System.Drawing.Point(48, 156)
		Me.lblSeqInc.Name = "lblSeqInc"
		Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSeqInc.Size = New System.Drawing.Size(133, 16)
		Me.lblSeqInc.TabIndex = 236
		Me.lblSeqInc.Text = "Seq. Increment"
		Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStartSeq.SetIndex(Me._lblStartSeq_0, CType(0, Short))
		Me._lblStartSeq_0.Location = New System.Drawing.Point(48, 134)
		Me._lblStartSeq_0.Name = "_lblStartSeq_0"
		Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblStartSeq_0.Size = New System.Drawing.Size(137, 16)
		Me._lblStartSeq_0.TabIndex = 235
		Me._lblStartSeq_0.Text = "Starting Seq. Number"
		Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraPostMisc.Controls.Add(Me.fraXGauge)
		Me.fraPostMisc.Controls.Add(Me.fraZGauge)
		Me.fraPostMisc.Controls.Add(Me.fraTail)
		Me.fraPostMisc.Controls.Add(Me.fraConfig)
		Me.fraPostMisc.Controls.Add(Me.fraTools)
		Me.fraPostMisc.Controls.Add(Me.fraRadDiam)
		Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPostMisc.Location = New System.Drawing.Point(12, 241)
		Me.fraPostMisc.Name = "fraPostMisc"
		Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPostMisc.Size = New System.Drawing.Size(673, 198)
		Me.fraPostMisc.TabIndex = 231
		Me.fraPostMisc.TabStop = False
		Me.fraPostMisc.Text = "Miscellaneous"
		Me.fraXGauge.BackColor = System.Drawing.SystemColors.Control
		Me.fraXGauge.Controls.Add(Me._optXGauge_3)
		Me.fraXGauge.Controls.Add(Me._optXGauge_2)
		Me.fraXGauge.Controls.Add(Me._optXGauge_1)
		Me.fraXGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraXGauge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraXGauge.Location = New System.Drawing.Point(484, 104)
		Me.fraXGauge.Name = "fraXGauge"
		Me.fraXGauge.Padding = New System.Windows.Forms.Padding(0)
		Me.fraXGauge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraXGauge.Size = New System.Drawing.Size(177, 83)
		Me.fraXGauge.TabIndex = 482
		Me.fraXGauge.TabStop = False
		Me.fraXGauge.Text = "X Gauge Length"
		Me._optXGauge_3.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_3, CType(3, Short))
		Me._optXGauge_3.Location = New System.Drawing.Point(12, 45)
		Me._optXGauge_3.Name = "_optXGauge_3"
		Me._optXGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_3.Size = New System.Drawing.Size(153, 16)
		Me._optXGauge_3.TabIndex = 56
		Me._optXGauge_3.TabStop = True
		Me._optXGauge_3.Text = "Neither Add or Subtract"
		Me._optXGauge_3.UseVisualStyleBackColor = False
		Me._optXGauge_2.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_2, CType(2, Short))
		Me._optXGauge_2.Location = New System.Drawing.Point(12, 30)
		Me._optXGauge_2.Name = "_optXGauge_2"
		Me._optXGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_2.Size = New System.Drawing.Size(153, 16)
		Me._optXGauge_2.TabIndex = 55
		Me._optXGauge_2.TabStop = True
		Me._optXGauge_2.Text = "Add to Output"
		Me._optXGauge_2.UseVisualStyleBackColor = False
		Me._optXGauge_1.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_1, CType(1, Short))
		Me._optXGauge_1.Location = New System.Drawing.Point(12, 15)
		Me._optXGauge_1.Name = "_optXGauge_1"
		Me._optXGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_1.Size = New System.Drawing.Size(153, 16)
		Me._optXGauge_1.TabIndex = 54
		Me._optXGauge_1.TabStop = True
		Me._optXGauge_1.Text = "Subtract From Output"
		Me._optXGauge_1.UseVisualStyleBackColor = False
		Me.fraZGauge.BackColor = System.Drawing.SystemColors.Control
		Me.fraZGauge.Controls.Add(Me._optZGauge_3)
		Me.fraZGauge.Controls.Add(Me._optZGauge_2)
		Me.fraZGauge.Controls.Add(Me._optZGauge_1)
		Me.fraZGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraZGauge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraZGauge.Location = New System.Drawing.Point(484, 15)
		Me.fraZGauge.Name = "fraZGauge"
		Me.fraZGauge.Padding = New System.Windows.Forms.Padding(0)
		Me.fraZGauge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraZGauge.Size = New System.Drawing.Size(177, 83)
		Me.fraZGauge.TabIndex = 481
		Me.fraZGauge.TabStop = False
		Me.fraZGauge.Text = "Z Gauge Length"
		Me._optZGauge_3.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_3, CType(3, Short))
		Me._optZGauge_3.Location = New System.Drawing.Point(12, 45)
		Me._optZGauge_3.Name = "_optZGauge_3"
		Me._optZGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_3.Size = New System.Drawing.Size(157, 16)
		Me._optZGauge_3.TabIndex = 53
		Me._optZGauge_3.TabStop = True
		Me._optZGauge_3.Text = "Neither Add or Subtract"
		Me._optZGauge_3.UseVisualStyleBackColor = False
		Me._optZGauge_2.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_2, CType(2, Short))
		Me._optZGauge_2.Location = New System.Drawing.Point(12, 30)
		Me._optZGauge_2.Name = "_optZGauge_2"
		Me._optZGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_2.Size = New System.Drawing.Size(157, 16)
		Me._optZGauge_2.TabIndex = 52
		Me._optZGauge_2.TabStop = True
		Me._optZGauge_2.Text = "Add to Output"
		Me._optZGauge_2.UseVisualStyleBackColor = False
		Me._optZGauge_1.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_1, CType(1, Short))
		Me._optZGauge_1.Location = New System.Drawing.Point(12, 15)
		Me._optZGauge_1.Name = "_optZGauge_1"
		Me._optZGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_1.Size = New System.Drawing.Size(157, 16)
		Me._optZGauge_1.TabIndex = 51
		Me._optZGauge_1.TabStop = True
		Me._optZGauge_1.Text = "Subtract From Output"
		Me._optZGauge_1.UseVisualStyleBackColor = False
		Me.fraTail.BackColor = System.Drawing.SystemColors.Control
		Me.fraTail.Controls.Add(Me.txtTailOut)
		Me.fraTail.Controls.Add(Me.txtTailIn)
		Me.fraTail.Controls.Add(Me.lblTailOut)
		Me.fraTail.Controls.Add(Me.lblTailIn)
		Me.fraTail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTail.Location = New System.Drawing.Point(12, 104)
		Me.fraTail.Name = "fraTail"
		Me.fraTail.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTail.Size = New System.Drawing.Size(225, 83)
		Me.fraTail.TabIndex = 478
		Me.fraTail.TabStop = False
		Me.fraTail.Text = "Parts Catcher M codes"
		Me.txtTailOut.AcceptsReturn = True
		Me.txtTailOut.BackColor = System.Drawing.SystemColors.Window
		Me.txtTailOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTailOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTailOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTailOut.Location = New System.Drawing.Point(140, 45)
		Me.txtTailOut.MaxLength = 0
		Me.txtTailOut.Name = "txtTailOut"
		Me.txtTailOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTailOut.Size = New System.Drawing.Size(33, 20)
		Me.txtTailOut.TabIndex = 47
		Me.txtTailIn.AcceptsReturn = True
		Me.txtTailIn.BackColor = System.Drawing.SystemColors.Window
		Me.txtTailIn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTailIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTailIn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTailIn.Location = New System.Drawing.Point(140, 19)
		Me.txtTailIn.MaxLength = 0
		Me.txtTailIn.Name = "txtTailIn"
		Me.txtTailIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTailIn.Size = New System.Drawing.Size(33, 20)
		Me.txtTailIn.TabIndex = 46
		Me.lblTailOut.BackColor = System.Drawing.SystemColors.Control
		Me.lblTailOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTailOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTailOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTailOut.Location = New System.Drawing.Point(16, 48)
		Me.lblTailOut.Name = "lblTailOut"
		Me.lblTailOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTailOut.Size = New System.Drawing.Size(117, 12)
		Me.lblTailOut.TabIndex = 480
		Me.lblTailOut.Text = "Parts Catcher Reverse"
		Me.lblTailIn.BackColor = System.Drawing.SystemColors.Control
		Me.lblTailIn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTailIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTailIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTailIn.Location = New System.Drawing.Point(16, 22)
		Me.lblTailIn.Name = "lblTailIn"
		Me.lblTailIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTailIn.Size = New System.Drawing.Size(121, 12)
		Me.lblTailIn.TabIndex = 479
		Me.lblTailIn.Text = "Parts Catcher Forward"
		Me.fraConfig.BackColor = System.Drawing.SystemColors.Control
		Me.fraConfig.Controls.Add(Me.chkDebug)
		Me.fraConfig.Controls.Add(Me.chkSignI)
		Me.fraConfig.Controls.Add(Me.chkSignX)
		Me.fraConfig.Controls.Add(Me.chkFlipArc)
		Me.fraConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraConfig.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraConfig.Location = New System.Drawing.Point(12, 15)
		Me.fraConfig.Name = "fraConfig"
		Me.fraConfig.Padding = New System.Windows.Forms.Padding(0)
		Me.fraConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraConfig.Size = New System.Drawing.Size(349, 83)
		Me.fraConfig.TabIndex = 460
		Me.fraConfig.TabStop = False
		Me.fraConfig.Text = "Configure Switches"
		Me.chkDebug.BackColor = System.Drawing.SystemColors.Control
		Me.chkDebug.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDebug.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDebug.Location = New System.Drawing.Point(16, 59)
		Me.chkDebug.Name = "chkDebug"
		Me.chkDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDebug.Size = New System.Drawing.Size(205, 16)
		Me.chkDebug.TabIndex = 45
		Me.chkDebug.Text = "Output Debug"
		Me.chkDebug.UseVisualStyleBackColor = False
		Me.chkSignI.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignI.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignI.Location = New System.Drawing.Point(16, 45)
		Me.chkSignI.Name = "chkSignI"
		Me.chkSignI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignI.Size = New System.Drawing.Size(205, 16)
		Me.chkSignI.TabIndex = 44
		Me.chkSignI.Text = "Flip the Sign of I axis"
		Me.chkSignI.UseVisualStyleBackColor = False
		Me.chkSignX.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignX.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignX.Location = New System.Drawing.Point(16, 30)
		Me.chkSignX.Name = "chkSignX"
		Me.chkSignX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignX.Size = New System.Drawing.Size(205, 16)
		Me.chkSignX.TabIndex = 43
		Me.chkSignX.Text = "Flip The Sign of X axis"
		Me.chkSignX.UseVisualStyleBackColor = False
		Me.chkFlipArc.BackColor = System.Drawing.SystemColors.Control
		Me.chkFlipArc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFlipArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFlipArc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFlipArc.Location = New System.Drawing.Point(16, 15)
		Me.chkFlipArc.Name = "chkFlipArc"
		Me.chkFlipArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFlipArc.Size = New System.Drawing.Size(205, 16)
		Me.chkFlipArc.TabIndex = 42
		Me.chkFlipArc.Text = "Reverse Arc Gcode: (G02 to G03)"
		Me.chkFlipArc.UseVisualStyleBackColor = False
		Me.fraTools.BackColor = System.Drawing.SystemColors.Control
		Me.fraTools.Controls.Add(Me.txtMode)
		Me.fraTools.Controls.Add(Me.cboLatheTools)
		Me.fraTools.Controls.Add(Me.lblLatheTools)
		Me.fraTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTools.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTools.Location = New System.Drawing.Point(248, 104)
		Me.fraTools.Name = "fraTools"
		Me.fraTools.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTools.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTools.Size = New System.Drawing.Size(113, 83)
		Me.fraTools.TabIndex = 458
		Me.fraTools.TabStop = False
		Me.fraTools.Text = "Tools"
		Me.txtMode.AcceptsReturn = True
		Me.txtMode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMode.Location = New System.Drawing.Point(32, 56)
		Me.txtMode.MaxLength = 0
		Me.txtMode.Name = "txtMode"
		Me.txtMode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMode.Size = New System.Drawing.Size(29, 20)
		Me.txtMode.TabIndex = 461
		Me.txtMode.Visible = False
		Me.cboLatheTools.BackColor = System.Drawing.SystemColors.Window
		Me.cboLatheTools.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLatheTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLatheTools.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLatheTools.Location = New System.Drawing.Point(32, 33)
		Me.cboLatheTools.Name = "cboLatheTools"
		Me.cboLatheTools.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLatheTools.Size = New System.Drawing.Size(45, 21)
		Me.cboLatheTools.TabIndex = 48
		Me.cboLatheTools.Text = "32"
		Me.lblLatheTools.BackColor = System.Drawing.SystemColors.Control
		Me.lblLatheTools.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLatheTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLatheTools.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLatheTools.Location = New System.Drawing.Point(12, 15)
		Me.lblLatheTools.Name = "lblLatheTools"
		Me.lblLatheTools.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLatheTools.Size = New System.Drawing.Size(93, 12)
		Me.lblLatheTools.TabIndex = 459
		Me.lblLatheTools.Text = "Number of Tools"
		Me.fraRadDiam.BackColor = System.Drawing.SystemColors.Control
		Me.fraRadDiam.Controls.Add(Me.optDiam)
		Me.fraRadDiam.Controls.Add(Me.optRad)
		Me.fraRadDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRadDiam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraRadDiam.Location = New System.Drawing.Point(372, 15)
		Me.fraRadDiam.Name = "fraRadDiam"
		Me.fraRadDiam.Padding = New System.Windows.Forms.Padding(0)
		Me.fraRadDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraRadDiam.Size = New System.Drawing.Size(101, 172)
		Me.fraRadDiam.TabIndex = 457
		Me.fraRadDiam.TabStop = False
		Me.fraRadDiam.Text = "X axis Output"
		Me.optDiam.BackColor = System.Drawing.SystemColors.Control
		Me.optDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDiam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDiam.Location = New System.Drawing.Point(12, 30)
		Me.optDiam.Name = "optDiam"
		Me.optDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDiam.Size = New System.Drawing.Size(81, 16)
		Me.optDiam.TabIndex = 50
		Me.optDiam.TabStop = True
		Me.optDiam.Text = "Diameter"
		Me.optDiam.UseVisualStyleBackColor = False
		Me.optRad.BackColor = System.Drawing.SystemColors.Control
		Me.optRad.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRad.Location = New System.Drawing.Point(12, 15)
		Me.optRad.Name = "optRad"
		Me.optRad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRad.Size = New System.Drawing.Size(81, 16)
		Me.optRad.TabIndex = 49
		Me.optRad.TabStop = True
		Me.optRad.Text = "Radius"
		Me.optRad.UseVisualStyleBackColor = False
		Me.txtMiscCode.AcceptsReturn = True
		Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMiscCode.Location = New System.Drawing.Point(12, 472)
		Me.txtMiscCode.MaxLength = 0
		Me.txtMiscCode.Multiline = True
		Me.txtMiscCode.Name = "txtMiscCode"
		Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMiscCode.Size = New System.Drawing.Size(313, 47)
		Me.txtMiscCode.TabIndex = 229
		Me.txtMiscCode.TabStop = False
		Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
		Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLibrary.Location = New System.Drawing.Point(380, 475)
		Me.lblLibrary.Name = "lblLibrary"
		Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLibrary.Size = New System.Drawing.Size(85, 12)
		Me.lblLibrary.TabIndex = 434
		Me.lblLibrary.Text = "Library File "
		Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMiscCode.Location = New System.Drawing.Point(12, 457)
		Me.lblMiscCode.Name = "lblMiscCode"
		Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMiscCode.Size = New System.Drawing.Size(177, 12)
		Me.lblMiscCode.TabIndex = 247
		Me.lblMiscCode.Text = "Miscellaneous Code:"
		Me._SSTab1_TabPage3.Controls.Add(Me._cmdUnSelect_1)
		Me._SSTab1_TabPage3.Controls.Add(Me._cmdSelect_1)
		Me._SSTab1_TabPage3.Controls.Add(Me.txtTurningCode)
		Me._SSTab1_TabPage3.Controls.Add(Me.fraTurning)
		Me._SSTab1_TabPage3.Controls.Add(Me.lblTurningCode)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Turning"
		Me._cmdUnSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdUnSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdUnSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdUnSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnSelect.SetIndex(Me._cmdUnSelect_1, CType(1, Short))
		Me._cmdUnSelect_1.Location = New System.Drawing.Point(712, 53)
		Me._cmdUnSelect_1.Name = "_cmdUnSelect_1"
		Me._cmdUnSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdUnSelect_1.Size = New System.Drawing.Size(70, 20)
		Me._cmdUnSelect_1.TabIndex = 405
		Me._cmdUnSelect_1.TabStop = False
		Me._cmdUnSelect_1.Text = "UnSelect"
		Me._cmdUnSelect_1.UseVisualStyleBackColor = False
		Me._cmdSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelect.SetIndex(Me._cmdSelect_1, CType(1, Short))
		Me._cmdSelect_1.Location = New System.Drawing.Point(712, 30)
		Me._cmdSelect_1.Name = "_cmdSelect_1"
		Me._cmdSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSelect_1.Size = New System.Drawing.Size(70, 20)
		Me._cmdSelect_1.TabIndex = 404
		Me._cmdSelect_1.TabStop = False
		Me._cmdSelect_1.Text = "Select All"
		Me._cmdSelect_1.UseVisualStyleBackColor = False
		Me.txtTurningCode.AcceptsReturn = True
		Me.txtTurningCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtTurningCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTurningCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTurningCode.Location = New System.Drawing.Point(12, 375)
		Me.txtTurningCode.MaxLength = 0
		Me.txtTurningCode.Multiline = True
		Me.txtTurningCode.Name = "txtTurningCode"
		Me.txtTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTurningCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtTurningCode.Size = New System.Drawing.Size(425, 116)
		Me.txtTurningCode.TabIndex = 246
		Me.txtTurningCode.TabStop = False
		Me.txtTurningCode.WordWrap = False
		Me.fraTurning.BackColor = System.Drawing.SystemColors.Control
		Me.fraTurning.Controls.Add(Me.fraTurnMisc)
		Me.fraTurning.Controls.Add(Me.fraRough)
		Me.fraTurning.Controls.Add(Me.fraProfile)
		Me.fraTurning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTurning.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTurning.Location = New System.Drawing.Point(12, 26)
		Me.fraTurning.Name = "fraTurning"
		Me.fraTurning.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTurning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTurning.Size = New System.Drawing.Size(669, 320)
		Me.fraTurning.TabIndex = 243
		Me.fraTurning.TabStop = False
		Me.fraTurning.Text = "Turning Operations"
		Me.fraTurnMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_16)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_8)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_7)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_15)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_14)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_11)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_10)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_9)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_6)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_5)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_4)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_3)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_1)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_2)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_13)
		Me.fraTurnMisc.Controls.Add(Me._chkMisc_12)
		Me.fraTurnMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTurnMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTurnMisc.Location = New System.Drawing.Point(354, 19)
		Me.fraTurnMisc.Name = "fraTurnMisc"
		Me.fraTurnMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTurnMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTurnMisc.Size = New System.Drawing.Size(160, 291)
		Me.fraTurnMisc.TabIndex = 432
		Me.fraTurnMisc.TabStop = False
		Me.fraTurnMisc.Text = "Miscellaneous"
		Me._chkMisc_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_16, CType(16, Short))
		Me._chkMisc_16.Location = New System.Drawing.Point(12, 149)
		Me._chkMisc_16.Name = "_chkMisc_16"
		Me._chkMisc_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_16.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_16.TabIndex = 101
		Me._chkMisc_16.Text = "Simultaneous"
		Me._chkMisc_16.UseVisualStyleBackColor = False
		Me._chkMisc_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_8, CType(8, Short))
		Me._chkMisc_8.Location = New System.Drawing.Point(12, 119)
		Me._chkMisc_8.Name = "_chkMisc_8"
		Me._chkMisc_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_8.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_8.TabIndex = 99
		Me._chkMisc_8.Text = "Chuck Pressure"
		Me._chkMisc_8.UseVisualStyleBackColor = False
		Me._chkMisc_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_7, CType(7, Short))
		Me._chkMisc_7.Location = New System.Drawing.Point(12, 104)
		Me._chkMisc_7.Name = "_chkMisc_7"
		Me._chkMisc_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_7.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_7.TabIndex = 98
		Me._chkMisc_7.Text = "Turret Rotation"
		Me._chkMisc_7.UseVisualStyleBackColor = False
		Me._chkMisc_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_15, CType(15, Short))
		Me._chkMisc_15.Location = New System.Drawing.Point(12, 238)
		Me._chkMisc_15.Name = "_chkMisc_15"
		Me._chkMisc_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_15.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_15.TabIndex = 107
		Me._chkMisc_15.Text = "X Guage Length"
		Me._chkMisc_15.UseVisualStyleBackColor = False
		Me._chkMisc_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_14, CType(14, Short))
		Me._chkMisc_14.Location = New System.Drawing.Point(12, 223)
		Me._chkMisc_14.Name = "_chkMisc_14"
		Me._chkMisc_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_14.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_14.TabIndex = 106
		Me._chkMisc_14.Text = "Z Guage Length"
		Me._chkMisc_14.UseVisualStyleBackColor = False
		Me._chkMisc_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_11, CType(11, Short))
		Me._chkMisc_11.Location = New System.Drawing.Point(12, 178)
		Me._chkMisc_11.Name = "_chkMisc_11"
		Me._chkMisc_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_11.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_11.TabIndex = 103
		Me._chkMisc_11.Text = "End Sync Number"
		Me._chkMisc_11.UseVisualStyleBackColor = False
		Me._chkMisc_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_10, CType(10, Short))
		Me._chkMisc_10.Location = New System.Drawing.Point(12, 163)
		Me._chkMisc_10.Name = "_chkMisc_10"
		Me._chkMisc_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_10.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_10.TabIndex = 102
		Me._chkMisc_10.Text = "Tool Sync Number"
		Me._chkMisc_10.UseVisualStyleBackColor = False
		Me._chkMisc_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_9, CType(9, Short))
		Me._chkMisc_9.Location = New System.Drawing.Point(12, 134)
		Me._chkMisc_9.Name = "_chkMisc_9"
		Me._chkMisc_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_9.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_9.TabIndex = 100
		Me._chkMisc_9.Text = "Parts Catcher"
		Me._chkMisc_9.UseVisualStyleBackColor = False
		Me._chkMisc_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_6, CType(6, Short))
		Me._chkMisc_6.Location = New System.Drawing.Point(12, 89)
		Me._chkMisc_6.Name = "_chkMisc_6"
		Me._chkMisc_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_6.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_6.TabIndex = 97
		Me._chkMisc_6.Text = "Tool Offset"
		Me._chkMisc_6.UseVisualStyleBackColor = False
		Me._chkMisc_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_5, CType(5, Short))
		Me._chkMisc_5.Location = New System.Drawing.Point(12, 74)
		Me._chkMisc_5.Name = "_chkMisc_5"
		Me._chkMisc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_5.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_5.TabIndex = 96
		Me._chkMisc_5.Text = "Direct RPM"
		Me._chkMisc_5.UseVisualStyleBackColor = False
		Me._chkMisc_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_4, CType(4, Short))
		Me._chkMisc_4.Location = New System.Drawing.Point(12, 59)
		Me._chkMisc_4.Name = "_chkMisc_4"
		Me._chkMisc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_4.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_4.TabIndex = 95
		Me._chkMisc_4.Text = "Spindle Range"
		Me._chkMisc_4.UseVisualStyleBackColor = False
		Me._chkMisc_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_3, CType(3, Short))
		Me._chkMisc_3.Location = New System.Drawing.Point(12, 45)
		Me._chkMisc_3.Name = "_chkMisc_3"
		Me._chkMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_3.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_3.TabIndex = 94
		Me._chkMisc_3.Text = "Coolant"
		Me._chkMisc_3.UseVisualStyleBackColor = False
		Me._chkMisc_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_1, CType(1, Short))
		Me._chkMisc_1.Location = New System.Drawing.Point(12, 15)
		Me._chkMisc_1.Name = "_chkMisc_1"
		Me._chkMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_1.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_1.TabIndex = 92
		Me._chkMisc_1.Text = "Tool Tip or Center"
		Me._chkMisc_1.UseVisualStyleBackColor = False
		Me._chkMisc_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_2, CType(2, Short))
		Me._chkMisc_2.Location = New System.Drawing.Point(12, 30)
		Me._chkMisc_2.Name = "_chkMisc_2"
		Me._chkMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_2.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_2.TabIndex = 93
		Me._chkMisc_2.Text = "Absolute or Incremental"
		Me._chkMisc_2.UseVisualStyleBackColor = False
		Me._chkMisc_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_13, CType(13, Short))
		Me._chkMisc_13.Location = New System.Drawing.Point(12, 208)
		Me._chkMisc_13.Name = "_chkMisc_13"
		Me._chkMisc_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_13.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_13.TabIndex = 105
		Me._chkMisc_13.Text = "X Tool Change Pos."
		Me._chkMisc_13.UseVisualStyleBackColor = False
		Me._chkMisc_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMisc.SetIndex(Me._chkMisc_12, CType(12, Short))
		Me._chkMisc_12.Location = New System.Drawing.Point(12, 193)
		Me._chkMisc_12.Name = "_chkMisc_12"
		Me._chkMisc_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_12.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_12.TabIndex = 104
		Me._chkMisc_12.Text = "Z Tool Change Pos."
		Me._chkMisc_12.UseVisualStyleBackColor = False
		Me.fraRough.BackColor = System.Drawing.SystemColors.Control
		Me.fraRough.Controls.Add(Me._chkRough_18)
		Me.fraRough.Controls.Add(Me._chkRough_10)
		Me.fraRough.Controls.Add(Me._chkRough_9)
		Me.fraRough.Controls.Add(Me._chkRough_17)
		Me.fraRough.Controls.Add(Me._chkRough_16)
		Me.fraRough.Controls.Add(Me._chkRough_13)
		Me.fraRough.Controls.Add(Me._chkRough_12)
		Me.fraRough.Controls.Add(Me._chkRough_11)
		Me.fraRough.Controls.Add(Me._chkRough_1)
		Me.fraRough.Controls.Add(Me._chkRough_8)
		Me.fraRough.Controls.Add(Me._chkRough_7)
		Me.fraRough.Controls.Add(Me._chkRough_6)
		Me.fraRough.Controls.Add(Me._chkRough_3)
		Me.fraRough.Controls.Add(Me._chkRough_14)
		Me.fraRough.Controls.Add(Me._chkRough_15)
		Me.fraRough.Controls.Add(Me._chkRough_4)
		Me.fraRough.Controls.Add(Me._chkRough_2)
		Me.fraRough.Controls.Add(Me._chkRough_5)
		Me.fraRough.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRough.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraRough.Location = New System.Drawing.Point(183, 19)
		Me.fraRough.Name = "fraRough"
		Me.fraRough.Padding = New System.Windows.Forms.Padding(0)
		Me.fraRough.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraRough.Size = New System.Drawing.Size(160, 291)
		Me.fraRough.TabIndex = 245
		Me.fraRough.TabStop = False
		Me.fraRough.Text = "Roughing"
		Me._chkRough_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_18, CType(18, Short))
		Me._chkRough_18.Location = New System.Drawing.Point(12, 178)
		Me._chkRough_18.Name = "_chkRough_18"
		Me._chkRough_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_18.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_18.TabIndex = 85
		Me._chkRough_18.Text = "Simultaneous"
		Me._chkRough_18.UseVisualStyleBackColor = False
		Me._chkRough_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_10, CType(10, Short))
		Me._chkRough_10.Location = New System.Drawing.Point(12, 149)
		Me._chkRough_10.Name = "_chkRough_10"
		Me._chkRough_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_10.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_10.TabIndex = 83
		Me._chkRough_10.Text = "Chuck Pressure"
		Me._chkRough_10.UseVisualStyleBackColor = False
		Me._chkRough_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_9, CType(9, Short))
		Me._chkRough_9.Location = New System.Drawing.Point(12, 134)
		Me._chkRough_9.Name = "_chkRough_9"
		Me._chkRough_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_9.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_9.TabIndex = 82
		Me._chkRough_9.Text = "Turret Rotation"
		Me._chkRough_9.UseVisualStyleBackColor = False
		Me._chkRough_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_17, CType(17, Short))
		Me._chkRough_17.Location = New System.Drawing.Point(12, 267)
		Me._chkRough_17.Name = "_chkRough_17"
		Me._chkRough_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_17.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_17.TabIndex = 91
		Me._chkRough_17.Text = "X Guage Length"
		Me._chkRough_17.UseVisualStyleBackColor = False
		Me._chkRough_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_16, CType(16, Short))
		Me._chkRough_16.Location = New System.Drawing.Point(12, 253)
		Me._chkRough_16.Name = "_chkRough_16"
		Me._chkRough_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_16.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_16.TabIndex = 90
		Me._chkRough_16.Text = "Z Guage Length"
		Me._chkRough_16.UseVisualStyleBackColor = False
		Me._chkRough_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_13, CType(13, Short))
		Me._chkRough_13.Location = New System.Drawing.Point(12, 208)
		Me._chkRough_13.Name = "_chkRough_13"
		Me._chkRough_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_13.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_13.TabIndex = 87
		Me._chkRough_13.Text = "End Sync Number"
		Me._chkRough_13.UseVisualStyleBackColor = False
		Me._chkRough_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_12, CType(12, Short))
		Me._chkRough_12.Location = New System.Drawing.Point(12, 193)
		Me._chkRough_12.Name = "_chkRough_12"
		Me._chkRough_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_12.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_12.TabIndex = 86
		Me._chkRough_12.Text = "Tool Sync Number"
		Me._chkRough_12.UseVisualStyleBackColor = False
		Me._chkRough_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_11, CType(11, Short))
		Me._chkRough_11.Location = New System.Drawing.Point(12, 163)
		Me._chkRough_11.Name = "_chkRough_11"
		Me._chkRough_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_11.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_11.TabIndex = 84
		Me._chkRough_11.Text = "Parts Catcher"
		Me._chkRough_11.UseVisualStyleBackColor = False
		Me._chkRough_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_1, CType(1, Short))
		Me._chkRough_1.Location = New System.Drawing.Point(12, 15)
		Me._chkRough_1.Name = "_chkRough_1"
		Me._chkRough_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_1.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_1.TabIndex = 74
		Me._chkRough_1.Text = "Tool Tip or Center"
		Me._chkRough_1.UseVisualStyleBackColor = False
		Me._chkRough_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkRough_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRough.SetIndex(Me._chkRough_8, CType(8, Short))
		Me._chkRough_8.Location = New System.Drawing.Point(12, 119)
		Me._chkRough_8.Name = "_chkRough_8"
		Me._chkRough_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkRough_8.Size = New System.Drawing.Size(143, 16)
		Me._chkRough_8.TabIndex = 81
		Me._chkRough_8.Text = "Tool Offset"
		Me._chkRough_8.UseVisualStyleBackColor = False
		Me._chkRough_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkRough_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkRough_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region
End Class
