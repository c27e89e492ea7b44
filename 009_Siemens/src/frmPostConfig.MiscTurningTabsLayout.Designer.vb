Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	 <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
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
        Me.fraTools.TabIndex = 452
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
        Me.txtMode.TabIndex = 455
        Me.txtMode.Visible = False
        Me.cboLatheTools.BackColor = System.Drawing.SystemColors.Window
        Me.cboLatheTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLatheTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLatheTools.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLatheTools.Location = New System.Drawing.Point(32, 33)
        Me.cboLatheTools.Name = "cboLatheTools"
        Me.cboLatheTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLatheTools.Size = New System.Drawing.Size(45, 21)
        Me.cboLatheTools.TabIndex = 51
        Me.cboLatheTools.Text = "32"
        Me.lblLatheTools.BackColor = System.Drawing.SystemColors.Control
        Me.lblLatheTools.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLatheTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatheTools.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLatheTools.Location = New System.Drawing.Point(12, 15)
        Me.lblLatheTools.Name = "lblLatheTools"
        Me.lblLatheTools.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLatheTools.Size = New System.Drawing.Size(93, 12)
        Me.lblLatheTools.TabIndex = 453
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
        Me.fraRadDiam.TabIndex = 451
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
        Me.optDiam.TabIndex = 53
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
        Me.optRad.TabIndex = 52
        Me.optRad.TabStop = True
        Me.optRad.Text = "Radius"
        Me.optRad.UseVisualStyleBackColor = False
        Me.fraMiscSeq.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_1)
        Me.fraMiscSeq.Controls.Add(Me.fraMiscSeqOut)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_3)
        Me.fraMiscSeq.Controls.Add(Me._txtSeq_2)
        Me.fraMiscSeq.Controls.Add(Me.lblMaxSeq)
        Me.fraMiscSeq.Controls.Add(Me.lblSeqInc)
        Me.fraMiscSeq.Controls.Add(Me._lblStartSeq_0)
        Me.fraMiscSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeq.Location = New System.Drawing.Point(12, 26)
        Me.fraMiscSeq.Name = "fraMiscSeq"
        Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeq.Size = New System.Drawing.Size(313, 209)
        Me.fraMiscSeq.TabIndex = 226
        Me.fraMiscSeq.TabStop = False
        Me.fraMiscSeq.Text = "Sequence"
        Me._txtSeq_1.AcceptsReturn = True
        Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeq.SetIndex(Me._txtSeq_1, CType(1, Short))
        Me._txtSeq_1.Location = New System.Drawing.Point(188, 134)
        Me._txtSeq_1.MaxLength = 0
        Me._txtSeq_1.Name = "_txtSeq_1"
        Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSeq_1.Size = New System.Drawing.Size(113, 20)
        Me._txtSeq_1.TabIndex = 33
        Me._txtSeq_1.Text = "1"
        Me._txtSeq_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.fraMiscSeqOut.BackColor = System.Drawing.SystemColors.Control
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_6)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_5)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_4)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_3)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_2)
        Me.fraMiscSeqOut.Controls.Add(Me._optSeq_1)
        Me.fraMiscSeqOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMiscSeqOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMiscSeqOut.Location = New System.Drawing.Point(12, 15)
        Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
        Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMiscSeqOut.Size = New System.Drawing.Size(289, 109)
        Me.fraMiscSeqOut.TabIndex = 227
        Me.fraMiscSeqOut.TabStop = False
        Me.fraMiscSeqOut.Text = "Sequence Output"
        Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_6, CType(6, Short))
        Me._optSeq_6.Location = New System.Drawing.Point(16, 89)
        Me._optSeq_6.Name = "_optSeq_6"
        Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_6.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_6.TabIndex = 32
        Me._optSeq_6.TabStop = True
        Me._optSeq_6.Text = "Tool Sequence by Operation"
        Me._optSeq_6.UseVisualStyleBackColor = False
        Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_5, CType(5, Short))
        Me._optSeq_5.Location = New System.Drawing.Point(16, 74)
        Me._optSeq_5.Name = "_optSeq_5"
        Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_5.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_5.TabIndex = 31
        Me._optSeq_5.TabStop = True
        Me._optSeq_5.Text = "Tool Sequence by Tool"
        Me._optSeq_5.UseVisualStyleBackColor = False
        Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_4, CType(4, Short))
        Me._optSeq_4.Location = New System.Drawing.Point(16, 59)
        Me._optSeq_4.Name = "_optSeq_4"
        Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_4.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_4.TabIndex = 30
        Me._optSeq_4.TabStop = True
        Me._optSeq_4.Text = "No Seq. Numbers"
        Me._optSeq_4.UseVisualStyleBackColor = False
        Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_3, CType(3, Short))
        Me._optSeq_3.Location = New System.Drawing.Point(16, 45)
        Me._optSeq_3.Name = "_optSeq_3"
        Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_3.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_3.TabIndex = 29
        Me._optSeq_3.TabStop = True
        Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
        Me._optSeq_3.UseVisualStyleBackColor = False
        Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSeq.SetIndex(Me._optSeq_2, CType(2, Short))
        Me._optSeq_2.Location = New System.Drawing.Point(16, 30)
        Me._optSeq_2.Name = "_optSeq_2"
        Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optSeq_2.Size = New System.Drawing.Size(265, 16)
        Me._optSeq_2.TabIndex = 28
        Me._optSeq_2.TabStop = True
        Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
        Me._optSeq_2.UseVisualStyleBackColor = False
        Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
        Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.lblMaxSeq.TabIndex = 231
        Me.lblMaxSeq.Text = "Maximum Seq. Number"
        Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeqInc.Location = New System.Drawing.Point(48, 156)
        Me.lblSeqInc.Name = "lblSeqInc"
        Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeqInc.Size = New System.Drawing.Size(133, 16)
        Me.lblSeqInc.TabIndex = 230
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
        Me._lblStartSeq_0.TabIndex = 229
        Me._lblStartSeq_0.Text = "Starting Seq. Number"
        Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcOutput.Controls.Add(Me.fraArcCenters)
        Me.fraArcOutput.Controls.Add(Me._fraArc_1)
        Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcOutput.Location = New System.Drawing.Point(336, 26)
        Me.fraArcOutput.Name = "fraArcOutput"
        Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcOutput.Size = New System.Drawing.Size(349, 209)
        Me.fraArcOutput.TabIndex = 232
        Me.fraArcOutput.TabStop = False
        Me.fraArcOutput.Text = "Arcs"
        Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_4)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_1)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_3)
        Me.fraArcCenters.Controls.Add(Me._optArcCenter_2)
        Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcCenters.Location = New System.Drawing.Point(12, 15)
        Me.fraArcCenters.Name = "fraArcCenters"
        Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcCenters.Size = New System.Drawing.Size(325, 109)
        Me.fraArcCenters.TabIndex = 235
        Me.fraArcCenters.TabStop = False
        Me.fraArcCenters.Text = "Arc Centers"
        Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_4, CType(4, Short))
        Me._optArcCenter_4.Location = New System.Drawing.Point(12, 59)
        Me._optArcCenter_4.Name = "_optArcCenter_4"
        Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_4.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_4.TabIndex = 39
        Me._optArcCenter_4.TabStop = True
        Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
        Me._optArcCenter_4.UseVisualStyleBackColor = False
        Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_1, CType(1, Short))
        Me._optArcCenter_1.Location = New System.Drawing.Point(12, 15)
        Me._optArcCenter_1.Name = "_optArcCenter_1"
        Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_1.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_1.TabIndex = 36
        Me._optArcCenter_1.TabStop = True
        Me._optArcCenter_1.Text = "Absolute Center"
        Me._optArcCenter_1.UseVisualStyleBackColor = False
        Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_3, CType(3, Short))
        Me._optArcCenter_3.Location = New System.Drawing.Point(12, 45)
        Me._optArcCenter_3.Name = "_optArcCenter_3"
        Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_3.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_3.TabIndex = 38
        Me._optArcCenter_3.TabStop = True
        Me._optArcCenter_3.Text = "Absolute or Incremental Distance From Start to Center"
        Me._optArcCenter_3.UseVisualStyleBackColor = False
        Me._optArcCenter_2.BackColor = System.Drawing.SystemColors.Control
        Me._optArcCenter_2.Checked = True
        Me._optArcCenter_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArcCenter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArcCenter_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArcCenter.SetIndex(Me._optArcCenter_2, CType(2, Short))
        Me._optArcCenter_2.Location = New System.Drawing.Point(12, 30)
        Me._optArcCenter_2.Name = "_optArcCenter_2"
        Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArcCenter_2.Size = New System.Drawing.Size(305, 16)
        Me._optArcCenter_2.TabIndex = 37
        Me._optArcCenter_2.TabStop = True
        Me._optArcCenter_2.Text = "Incremental Distance From Start to Center"
        Me._optArcCenter_2.UseVisualStyleBackColor = False
        Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
        Me._fraArc_1.Controls.Add(Me.txtArcRound)
        Me._fraArc_1.Controls.Add(Me.chkSmallArc)
        Me._fraArc_1.Controls.Add(Me._lblArcRound_1)
        Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArc.SetIndex(Me._fraArc_1, CType(1, Short))
        Me._fraArc_1.Location = New System.Drawing.Point(12, 126)
        Me._fraArc_1.Name = "_fraArc_1"
        Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
        Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraArc_1.Size = New System.Drawing.Size(325, 71)
        Me._fraArc_1.TabIndex = 233
        Me._fraArc_1.TabStop = False
        Me._fraArc_1.Text = "Arc Reselution"
        Me.txtArcRound.AcceptsReturn = True
        Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
        Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtArcRound.Enabled = False
        Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtArcRound.Location = New System.Drawing.Point(172, 37)
        Me.txtArcRound.MaxLength = 0
        Me.txtArcRound.Name = "txtArcRound"
        Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtArcRound.Size = New System.Drawing.Size(113, 20)
        Me.txtArcRound.TabIndex = 41
        Me.txtArcRound.Text = ".00005"
        Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
        Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSmallArc.Location = New System.Drawing.Point(12, 19)
        Me.chkSmallArc.Name = "chkSmallArc"
        Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSmallArc.Size = New System.Drawing.Size(157, 16)
        Me.chkSmallArc.TabIndex = 40
        Me.chkSmallArc.Text = "Small Arc Checking"
        Me.chkSmallArc.UseVisualStyleBackColor = False
        Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
        Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArcRound.SetIndex(Me._lblArcRound_1, CType(1, Short))
        Me._lblArcRound_1.Location = New System.Drawing.Point(60, 41)
        Me._lblArcRound_1.Name = "_lblArcRound_1"
        Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
        Me._lblArcRound_1.TabIndex = 234
        Me._lblArcRound_1.Text = "Arc Rounding Point"
        Me.txtLibrary.AcceptsReturn = True
        Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
        Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLibrary.Location = New System.Drawing.Point(468, 472)
        Me.txtLibrary.MaxLength = 0
        Me.txtLibrary.Name = "txtLibrary"
        Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLibrary.Size = New System.Drawing.Size(221, 20)
        Me.txtLibrary.TabIndex = 427
        Me.txtLibrary.TabStop = False
        Me._SSTab1_TabPage3.Controls.Add(Me.lblTurningCode)
        Me._SSTab1_TabPage3.Controls.Add(Me.fraTurning)
        Me._SSTab1_TabPage3.Controls.Add(Me.txtTurningCode)
        Me._SSTab1_TabPage3.Controls.Add(Me._cmdSelect_1)
        Me._SSTab1_TabPage3.Controls.Add(Me._cmdUnSelect_1)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Turning"
        Me.lblTurningCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblTurningCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTurningCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurningCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTurningCode.Location = New System.Drawing.Point(12, 357)
        Me.lblTurningCode.Name = "lblTurningCode"
        Me.lblTurningCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTurningCode.Size = New System.Drawing.Size(197, 16)
        Me.lblTurningCode.TabIndex = 242
        Me.lblTurningCode.Text = "Turning Operations Code:"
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
        Me.fraTurning.Size = New System.Drawing.Size(669, 305)
        Me.fraTurning.TabIndex = 237
        Me.fraTurning.TabStop = False
        Me.fraTurning.Text = "Turning Operations"
        Me.fraTurnMisc.BackColor = System.Drawing.SystemColors.Control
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
        Me.fraTurnMisc.Size = New System.Drawing.Size(160, 276)
        Me.fraTurnMisc.TabIndex = 426
        Me.fraTurnMisc.TabStop = False
        Me.fraTurnMisc.Text = "Miscellaneous"
        Me._chkMisc_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_8, CType(8, Short))
        Me._chkMisc_8.Location = New System.Drawing.Point(12, 119)
        Me._chkMisc_8.Name = "_chkMisc_8"
        Me._chkMisc_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_8.Size = New System.Drawing.Size(143, 16)
        Me._chkMisc_8.TabIndex = 100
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
        Me._chkMisc_7.TabIndex = 99
        Me._chkMisc_7.Text = "Turret Rotation"
        Me._chkMisc_7.UseVisualStyleBackColor = False
        Me._chkMisc_15.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_15, CType(15, Short))
        Me._chkMisc_15.Location = New System.Drawing.Point(12, 223)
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
        Me._chkMisc_14.Location = New System.Drawing.Point(12, 208)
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
        Me._chkMisc_11.Location = New System.Drawing.Point(12, 163)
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
        Me._chkMisc_10.Location = New System.Drawing.Point(12, 149)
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
        Me._chkMisc_9.TabIndex = 101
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
        Me._chkMisc_6.TabIndex = 98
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
        Me._chkMisc_5.TabIndex = 97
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
        Me._chkMisc_4.TabIndex = 96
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
        Me._chkMisc_3.TabIndex = 95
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
        Me._chkMisc_1.TabIndex = 93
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
        Me._chkMisc_2.TabIndex = 94
        Me._chkMisc_2.Text = "Absolute or Incremental"
        Me._chkMisc_2.UseVisualStyleBackColor = False
        Me._chkMisc_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkMisc_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkMisc_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkMisc_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMisc.SetIndex(Me._chkMisc_13, CType(13, Short))
        Me._chkMisc_13.Location = New System.Drawing.Point(12, 193)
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
        Me._chkMisc_12.Location = New System.Drawing.Point(12, 178)
        Me._chkMisc_12.Name = "_chkMisc_12"
        Me._chkMisc_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkMisc_12.Size = New System.Drawing.Size(143, 16)
        Me._chkMisc_12.TabIndex = 104
        Me._chkMisc_12.Text = "Z Tool Change Pos."
        Me._chkMisc_12.UseVisualStyleBackColor = False
        Me.fraRough.BackColor = System.Drawing.SystemColors.Control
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
        Me.fraRough.Size = New System.Drawing.Size(160, 276)
        Me.fraRough.TabIndex = 239
        Me.fraRough.TabStop = False
        Me.fraRough.Text = "Roughing"
        Me._chkRough_10.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_10, CType(10, Short))
        Me._chkRough_10.Location = New System.Drawing.Point(12, 149)
        Me._chkRough_10.Name = "_chkRough_10"
        Me._chkRough_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_10.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_10.TabIndex = 85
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
        Me._chkRough_9.TabIndex = 84
        Me._chkRough_9.Text = "Turret Rotation"
        Me._chkRough_9.UseVisualStyleBackColor = False
        Me._chkRough_17.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_17, CType(17, Short))
        Me._chkRough_17.Location = New System.Drawing.Point(12, 253)
        Me._chkRough_17.Name = "_chkRough_17"
        Me._chkRough_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_17.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_17.TabIndex = 92
        Me._chkRough_17.Text = "X Guage Length"
        Me._chkRough_17.UseVisualStyleBackColor = False
        Me._chkRough_16.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_16, CType(16, Short))
        Me._chkRough_16.Location = New System.Drawing.Point(12, 238)
        Me._chkRough_16.Name = "_chkRough_16"
        Me._chkRough_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_16.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_16.TabIndex = 91
        Me._chkRough_16.Text = "Z Guage Length"
        Me._chkRough_16.UseVisualStyleBackColor = False
        Me._chkRough_13.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_13, CType(13, Short))
        Me._chkRough_13.Location = New System.Drawing.Point(12, 193)
        Me._chkRough_13.Name = "_chkRough_13"
        Me._chkRough_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_13.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_13.TabIndex = 88
        Me._chkRough_13.Text = "End Sync Number"
        Me._chkRough_13.UseVisualStyleBackColor = False
        Me._chkRough_12.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_12, CType(12, Short))
        Me._chkRough_12.Location = New System.Drawing.Point(12, 178)
        Me._chkRough_12.Name = "_chkRough_12"
        Me._chkRough_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_12.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_12.TabIndex = 87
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
        Me._chkRough_11.TabIndex = 86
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
        Me._chkRough_1.TabIndex = 76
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
        Me._chkRough_8.TabIndex = 83
        Me._chkRough_8.Text = "Tool Offset"
        Me._chkRough_8.UseVisualStyleBackColor = False
        Me._chkRough_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_7, CType(7, Short))
        Me._chkRough_7.Location = New System.Drawing.Point(12, 104)
        Me._chkRough_7.Name = "_chkRough_7"
        Me._chkRough_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_7.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_7.TabIndex = 82
        Me._chkRough_7.Text = "Direct RPM"
        Me._chkRough_7.UseVisualStyleBackColor = False
        Me._chkRough_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_6, CType(6, Short))
        Me._chkRough_6.Location = New System.Drawing.Point(12, 89)
        Me._chkRough_6.Name = "_chkRough_6"
        Me._chkRough_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_6.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_6.TabIndex = 81
        Me._chkRough_6.Text = "Spindle Range"
        Me._chkRough_6.UseVisualStyleBackColor = False
        Me._chkRough_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkRough_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRough.SetIndex(Me._chkRough_3, CType(3, Short))
        Me._chkRough_3.Location = New System.Drawing.Point(12, 45)
        Me._chkRough_3.Name = "_chkRough_3"
        Me._chkRough_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkRough_3.Size = New System.Drawing.Size(143, 16)
        Me._chkRough_3.TabIndex = 78
        Me._chkRough_3.Text = "Machine Path Type"
        Me._chkRough_3.UseVisualStyleBackColor = False
        Me._chkRough_14.BackColor = System.Drawing.SystemColors.Control
        Me._chkRough_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkRough_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region 
End Class
