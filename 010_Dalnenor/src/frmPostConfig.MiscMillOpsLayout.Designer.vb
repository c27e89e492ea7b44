Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._chkMMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkMMisc.SetIndex(_chkMMisc_3, CType(3, Short))
		Me._chkMMisc_3.Location = New System.Drawing.Point(323, 16)
		Me._chkMMisc_3.Name = "_chkMMisc_3"
		Me._chkMMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMMisc_3.Size = New System.Drawing.Size(265, 16)
		Me._chkMMisc_3.TabIndex = 60
		Me._chkMMisc_3.Text = "Preload  Tool  at End of Tape"
		Me._chkMMisc_3.UseVisualStyleBackColor = False
		Me._txtMMisc_1.AcceptsReturn = True
		Me._txtMMisc_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtMMisc_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMMisc_1.ForeColor = System.Drawing.SystemColors.WindowText
		txtMMisc.SetIndex(_txtMMisc_1, CType(1, Short))
		Me._txtMMisc_1.Location = New System.Drawing.Point(514, 34)
		Me._txtMMisc_1.MaxLength = 0
		Me._txtMMisc_1.Name = "_txtMMisc_1"
		Me._txtMMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMMisc_1.Size = New System.Drawing.Size(113, 20)
		Me._txtMMisc_1.TabIndex = 62
		Me._txtMMisc_1.Text = "0"
		Me._txtMMisc_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtMMisc_2.AcceptsReturn = True
		Me._txtMMisc_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtMMisc_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtMMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtMMisc_2.ForeColor = System.Drawing.SystemColors.WindowText
		txtMMisc.SetIndex(_txtMMisc_2, CType(2, Short))
		Me._txtMMisc_2.Location = New System.Drawing.Point(514, 55)
		Me._txtMMisc_2.MaxLength = 0
		Me._txtMMisc_2.Name = "_txtMMisc_2"
		Me._txtMMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtMMisc_2.Size = New System.Drawing.Size(113, 20)
		Me._txtMMisc_2.TabIndex = 63
		Me._txtMMisc_2.Text = "0"
		Me._txtMMisc_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblToolPreload.BackColor = System.Drawing.SystemColors.Control
		Me.lblToolPreload.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblToolPreload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblToolPreload.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblToolPreload.Location = New System.Drawing.Point(320, 38)
		Me.lblToolPreload.Name = "lblToolPreload"
		Me.lblToolPreload.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblToolPreload.Size = New System.Drawing.Size(190, 16)
		Me.lblToolPreload.TabIndex = 233
		Me.lblToolPreload.Text = "What Tool to Preload at End of Tape"
		Me.lblCompNumber.BackColor = System.Drawing.SystemColors.Control
		Me.lblCompNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCompNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCompNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCompNumber.Location = New System.Drawing.Point(320, 56)
		Me.lblCompNumber.Name = "lblCompNumber"
		Me.lblCompNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCompNumber.Size = New System.Drawing.Size(177, 16)
		Me.lblCompNumber.TabIndex = 232
		Me.lblCompNumber.Text = "Define Compensation Number"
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
		Me.fraMiscSeq.Location = New System.Drawing.Point(12, 26)
		Me.fraMiscSeq.Name = "fraMiscSeq"
		Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeq.Size = New System.Drawing.Size(313, 209)
		Me.fraMiscSeq.TabIndex = 234
		Me.fraMiscSeq.TabStop = False
		Me.fraMiscSeq.Text = "Sequence"
		Me._txtSeq_1.AcceptsReturn = True
		Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
		txtSeq.SetIndex(_txtSeq_1, CType(1, Short))
		Me._txtSeq_1.Location = New System.Drawing.Point(188, 134)
		Me._txtSeq_1.MaxLength = 0
		Me._txtSeq_1.Name = "_txtSeq_1"
		Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_1.Size = New System.Drawing.Size(113, 20)
		Me._txtSeq_1.TabIndex = 49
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
		Me.fraMiscSeqOut.Location = New System.Drawing.Point(12, 15)
		Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
		Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeqOut.Size = New System.Drawing.Size(289, 109)
		Me.fraMiscSeqOut.TabIndex = 235
		Me.fraMiscSeqOut.TabStop = False
		Me.fraMiscSeqOut.Text = "Sequence Output"
		Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_6, CType(6, Short))
		Me._optSeq_6.Location = New System.Drawing.Point(16, 89)
		Me._optSeq_6.Name = "_optSeq_6"
		Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_6.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_6.TabIndex = 48
		Me._optSeq_6.TabStop = True
		Me._optSeq_6.Text = "Tool Sequence by Operation"
		Me._optSeq_6.UseVisualStyleBackColor = False
		Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_5, CType(5, Short))
		Me._optSeq_5.Location = New System.Drawing.Point(16, 74)
		Me._optSeq_5.Name = "_optSeq_5"
		Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_5.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_5.TabIndex = 47
		Me._optSeq_5.TabStop = True
		Me._optSeq_5.Text = "Tool Sequence by Tool"
		Me._optSeq_5.UseVisualStyleBackColor = False
		Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_4, CType(4, Short))
		Me._optSeq_4.Location = New System.Drawing.Point(16, 59)
		Me._optSeq_4.Name = "_optSeq_4"
		Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_4.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_4.TabIndex = 46
		Me._optSeq_4.TabStop = True
		Me._optSeq_4.Text = "No Seq. Numbers"
		Me._optSeq_4.UseVisualStyleBackColor = False
		Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_3, CType(3, Short))
		Me._optSeq_3.Location = New System.Drawing.Point(16, 45)
		Me._optSeq_3.Name = "_optSeq_3"
		Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_3.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_3.TabIndex = 45
		Me._optSeq_3.TabStop = True
		Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
		Me._optSeq_3.UseVisualStyleBackColor = False
		Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_2, CType(2, Short))
		Me._optSeq_2.Location = New System.Drawing.Point(16, 30)
		Me._optSeq_2.Name = "_optSeq_2"
		Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_2.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_2.TabIndex = 44
		Me._optSeq_2.TabStop = True
		Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
		Me._optSeq_2.UseVisualStyleBackColor = False
		Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
		optSeq.SetIndex(_optSeq_1, CType(1, Short))
		Me._optSeq_1.Location = New System.Drawing.Point(16, 15)
		Me._optSeq_1.Name = "_optSeq_1"
		Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_1.Size = New System.Drawing.Size(265, 16)
		Me._optSeq_1.TabIndex = 43
		Me._optSeq_1.TabStop = True
		Me._optSeq_1.Text = "Floating Seq. Numbers - N1, N2, etc."
		Me._optSeq_1.UseVisualStyleBackColor = False
		Me._txtSeq_3.AcceptsReturn = True
		Me._txtSeq_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_3.ForeColor = System.Drawing.SystemColors.WindowText
		txtSeq.SetIndex(_txtSeq_3, CType(3, Short))
		Me._txtSeq_3.Location = New System.Drawing.Point(188, 178)
		Me._txtSeq_3.MaxLength = 0
		Me._txtSeq_3.Name = "_txtSeq_3"
		Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_3.Size = New System.Drawing.Size(113, 20)
		Me._txtSeq_3.TabIndex = 51
		Me._txtSeq_3.Text = "9999"
		Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtSeq_2.AcceptsReturn = True
		Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
		txtSeq.SetIndex(_txtSeq_2, CType(2, Short))
		Me._txtSeq_2.Location = New System.Drawing.Point(188, 156)
		Me._txtSeq_2.MaxLength = 0
		Me._txtSeq_2.Name = "_txtSeq_2"
		Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_2.Size = New System.Drawing.Size(113, 20)
		Me._txtSeq_2.TabIndex = 50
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
		Me.lblMaxSeq.TabIndex = 239
		Me.lblMaxSeq.Text = "Maximum Seq. Number"
		Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSeqInc.Location = New System.Drawing.Point(48, 156)
		Me.lblSeqInc.Name = "lblSeqInc"
		Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSeqInc.Size = New System.Drawing.Size(133, 16)
		Me.lblSeqInc.TabIndex = 238
		Me.lblSeqInc.Text = "Seq. Increment"
		Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
		lblStartSeq.SetIndex(_lblStartSeq_0, CType(0, Short))
		Me._lblStartSeq_0.Location = New System.Drawing.Point(48, 134)
		Me._lblStartSeq_0.Name = "_lblStartSeq_0"
		Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblStartSeq_0.Size = New System.Drawing.Size(137, 16)
		Me._lblStartSeq_0.TabIndex = 237
		Me._lblStartSeq_0.Text = "Starting Seq. Number"
		Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcOutput.Controls.Add(fraArcCenters)
		Me.fraArcOutput.Controls.Add(_fraArc_1)
		Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcOutput.Location = New System.Drawing.Point(336, 26)
		Me.fraArcOutput.Name = "fraArcOutput"
		Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcOutput.Size = New System.Drawing.Size(313, 209)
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
		Me.fraArcCenters.Location = New System.Drawing.Point(12, 13)
		Me.fraArcCenters.Name = "fraArcCenters"
		Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenters.Size = New System.Drawing.Size(291, 92)
		Me.fraArcCenters.TabIndex = 243
		Me.fraArcCenters.TabStop = False
		Me.fraArcCenters.Text = "Arc Centers"
		Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_4.Checked = True
		Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
		optArcCenter.SetIndex(_optArcCenter_4, CType(4, Short))
		Me._optArcCenter_4.Location = New System.Drawing.Point(12, 59)
		Me._optArcCenter_4.Name = "_optArcCenter_4"
		Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_4.Size = New System.Drawing.Size(265, 24)
		Me._optArcCenter_4.TabIndex = 55
		Me._optArcCenter_4.TabStop = True
		Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
		Me._optArcCenter_4.UseVisualStyleBackColor = False
		Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
		optArcCenter.SetIndex(_optArcCenter_1, CType(1, Short))
		Me._optArcCenter_1.Location = New System.Drawing.Point(12, 15)
		Me._optArcCenter_1.Name = "_optArcCenter_1"
		Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_1.Size = New System.Drawing.Size(265, 16)
		Me._optArcCenter_1.TabIndex = 52
		Me._optArcCenter_1.TabStop = True
		Me._optArcCenter_1.Text = "Absolute Center"
		Me._optArcCenter_1.UseVisualStyleBackColor = False
		Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
		optArcCenter.SetIndex(_optArcCenter_3, CType(3, Short))
		Me._optArcCenter_3.Location = New System.Drawing.Point(12, 45)
		Me._optArcCenter_3.Name = "_optArcCenter_3"
		Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_3.Size = New System.Drawing.Size(276, 16)
		Me._optArcCenter_3.TabIndex = 54
		Me._optArcCenter_3.TabStop = True
		Me._optArcCenter_3.Text = "Absolute or Incremental Distance From Start to Center"
		Me._optArcCenter_3.UseVisualStyleBackColor = False
		Me._optArcCenter_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_2.ForeColor = System.Drawing.SystemColors.ControlText
		optArcCenter.SetIndex(_optArcCenter_2, CType(2, Short))
		Me._optArcCenter_2.Location = New System.Drawing.Point(12, 30)
		Me._optArcCenter_2.Name = "_optArcCenter_2"
		Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_2.Size = New System.Drawing.Size(265, 16)
		Me._optArcCenter_2.TabIndex = 53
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
		fraArc.SetIndex(_fraArc_1, CType(1, Short))
		Me._fraArc_1.Location = New System.Drawing.Point(12, 104)
		Me._fraArc_1.Name = "_fraArc_1"
		Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraArc_1.Size = New System.Drawing.Size(291, 93)
		Me._fraArc_1.TabIndex = 241
		Me._fraArc_1.TabStop = False
		Me._fraArc_1.Text = "Arc Reselution"
		Me.txtMaxArcRadius.AcceptsReturn = True
		Me.txtMaxArcRadius.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxArcRadius.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxArcRadius.Enabled = False
		Me.txtMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxArcRadius.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxArcRadius.Location = New System.Drawing.Point(172, 63)
		Me.txtMaxArcRadius.Margin = New System.Windows.Forms.Padding(2)
		Me.txtMaxArcRadius.MaxLength = 0
		Me.txtMaxArcRadius.Name = "txtMaxArcRadius"
		Me.txtMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxArcRadius.Size = New System.Drawing.Size(112, 20)
		Me.txtMaxArcRadius.TabIndex = 248
		Me.txtMaxArcRadius.Text = "9999"
		Me.txtMaxArcRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblMaxArcRadius.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxArcRadius.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxArcRadius.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxArcRadius.Location = New System.Drawing.Point(56, 66)
		Me.lblMaxArcRadius.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.lblMaxArcRadius.Name = "lblMaxArcRadius"
		Me.lblMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxArcRadius.Size = New System.Drawing.Size(114, 15)
		Me.lblMaxArcRadius.TabIndex = 247
		Me.lblMaxArcRadius.Text = "Maximum Arc Radius"
		Me.chkMaxArcRadius.BackColor = System.Drawing.SystemColors.Control
		Me.chkMaxArcRadius.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMaxArcRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMaxArcRadius.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMaxArcRadius.Location = New System.Drawing.Point(12, 50)
		Me.chkMaxArcRadius.Margin = New System.Windows.Forms.Padding(2)
		Me.chkMaxArcRadius.Name = "chkMaxArcRadius"
		Me.chkMaxArcRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMaxArcRadius.Size = New System.Drawing.Size(127, 15)
		Me.chkMaxArcRadius.TabIndex = 246
		Me.chkMaxArcRadius.Text = "Setting Max Arc Radius"
		Me.chkMaxArcRadius.UseVisualStyleBackColor = False
		Me.txtArcRound.AcceptsReturn = True
		Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
		Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtArcRound.Enabled = False
		Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtArcRound.Location = New System.Drawing.Point(172, 28)
		Me.txtArcRound.MaxLength = 0
		Me.txtArcRound.Name = "txtArcRound"
		Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtArcRound.Size = New System.Drawing.Size(113, 20)
		Me.txtArcRound.TabIndex = 57
		Me.txtArcRound.Text = ".00005"
		Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
		Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSmallArc.Location = New System.Drawing.Point(12, 14)
		Me.chkSmallArc.Name = "chkSmallArc"
		Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSmallArc.Size = New System.Drawing.Size(157, 20)
		Me.chkSmallArc.TabIndex = 56
		Me.chkSmallArc.Text = "Small Arc Checking"
		Me.chkSmallArc.UseVisualStyleBackColor = False
		Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
		lblArcRound.SetIndex(_lblArcRound_1, CType(1, Short))
		Me._lblArcRound_1.Location = New System.Drawing.Point(55, 32)
		Me._lblArcRound_1.Name = "_lblArcRound_1"
		Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
		Me._lblArcRound_1.TabIndex = 242
		Me._lblArcRound_1.Text = "Arc Rounding Point"
		Me.txtLibrary.AcceptsReturn = True
		Me.txtLibrary.BackColor = System.Drawing.SystemColors.Window
		Me.txtLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLibrary.Enabled = False
		Me.txtLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibrary.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLibrary.Location = New System.Drawing.Point(88, 408)
		Me.txtLibrary.MaxLength = 0
		Me.txtLibrary.Name = "txtLibrary"
		Me.txtLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLibrary.Size = New System.Drawing.Size(561, 20)
		Me.txtLibrary.TabIndex = 494
		Me.txtLibrary.TabStop = False
		Me._SSTab1_TabPage3.Controls.Add(lblMillOperCode)
		Me._SSTab1_TabPage3.Controls.Add(_fra2Axis_0)
		Me._SSTab1_TabPage3.Controls.Add(txtMillCode)
		Me._SSTab1_TabPage3.Controls.Add(_cmdSelect_1)
		Me._SSTab1_TabPage3.Controls.Add(_cmdUnSelect_1)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(1642, 912)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Mill 2D"
		Me.lblMillOperCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMillOperCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMillOperCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMillOperCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMillOperCode.Location = New System.Drawing.Point(12, 357)
		Me.lblMillOperCode.Name = "lblMillOperCode"
		Me.lblMillOperCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMillOperCode.Size = New System.Drawing.Size(197, 16)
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
		fra2Axis.SetIndex(_fra2Axis_0, CType(0, Short))
		Me._fra2Axis_0.Location = New System.Drawing.Point(12, 46)
		Me._fra2Axis_0.Name = "_fra2Axis_0"
		Me._fra2Axis_0.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_0.Size = New System.Drawing.Size(560, 297)
		Me._fra2Axis_0.TabIndex = 245
		Me._fra2Axis_0.TabStop = False
		Me._fra2Axis_0.Text = "2 1/2 Axis Operations"
		Me.fraProbe.Controls.Add(chkProbeWorkCoord)
		Me.fraProbe.Location = New System.Drawing.Point(184, 130)
		Me.fraProbe.Margin = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Name = "fraProbe"
		Me.fraProbe.Padding = New System.Windows.Forms.Padding(2)
		Me.fraProbe.Size = New System.Drawing.Size(162, 141)
		Me.fraProbe.TabIndex = 493
		Me.fraProbe.TabStop = False
		Me.fraProbe.Text = "Probe"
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
		Me._fra2Axis_4.Controls.Add(_chkMisc_3)
		Me._fra2Axis_4.Controls.Add(_chkMisc_2)
		Me._fra2Axis_4.Controls.Add(_chkMisc_1)
		Me._fra2Axis_4.Controls.Add(_chkMisc_4)
		Me._fra2Axis_4.Controls.Add(_chkMisc_5)
		Me._fra2Axis_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_4.ForeColor = System.Drawing.SystemColors.ControlText
		fra2Axis.SetIndex(_fra2Axis_4, CType(4, Short))
		Me._fra2Axis_4.Location = New System.Drawing.Point(365, 16)
		Me._fra2Axis_4.Name = "_fra2Axis_4"
		Me._fra2Axis_4.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_4.Size = New System.Drawing.Size(160, 94)
		Me._fra2Axis_4.TabIndex = 491
		Me._fra2Axis_4.TabStop = False
		Me._fra2Axis_4.Text = "Miscellaneous"
		Me._chkMisc_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(_chkMisc_3, CType(3, Short))
		Me._chkMisc_3.Location = New System.Drawing.Point(12, 45)
		Me._chkMisc_3.Name = "_chkMisc_3"
		Me._chkMisc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_3.Size = New System.Drawing.Size(133, 16)
		Me._chkMisc_3.TabIndex = 86
		Me._chkMisc_3.Text = "Coolant"
		Me._chkMisc_3.UseVisualStyleBackColor = False
		Me._chkMisc_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(_chkMisc_2, CType(2, Short))
		Me._chkMisc_2.Location = New System.Drawing.Point(12, 30)
		Me._chkMisc_2.Name = "_chkMisc_2"
		Me._chkMisc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_2.Size = New System.Drawing.Size(133, 16)
		Me._chkMisc_2.TabIndex = 85
		Me._chkMisc_2.Text = "Work Coordinate"
		Me._chkMisc_2.UseVisualStyleBackColor = False
		Me._chkMisc_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(_chkMisc_1, CType(1, Short))
		Me._chkMisc_1.Location = New System.Drawing.Point(12, 15)
		Me._chkMisc_1.Name = "_chkMisc_1"
		Me._chkMisc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_1.Size = New System.Drawing.Size(143, 16)
		Me._chkMisc_1.TabIndex = 84
		Me._chkMisc_1.Text = "Absolute or Incremental"
		Me._chkMisc_1.UseVisualStyleBackColor = False
		Me._chkMisc_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(_chkMisc_4, CType(4, Short))
		Me._chkMisc_4.Location = New System.Drawing.Point(12, 59)
		Me._chkMisc_4.Name = "_chkMisc_4"
		Me._chkMisc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_4.Size = New System.Drawing.Size(133, 16)
		Me._chkMisc_4.TabIndex = 87
		Me._chkMisc_4.Text = "X Tool Change Pos."
		Me._chkMisc_4.UseVisualStyleBackColor = False
		Me._chkMisc_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkMisc_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkMisc_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkMisc_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkMisc.SetIndex(_chkMisc_5, CType(5, Short))
		Me._chkMisc_5.Location = New System.Drawing.Point(12, 74)
		Me._chkMisc_5.Name = "_chkMisc_5"
		Me._chkMisc_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkMisc_5.Size = New System.Drawing.Size(133, 16)
		Me._chkMisc_5.TabIndex = 88
		Me._chkMisc_5.Text = "Y Tool Change Pos."
		Me._chkMisc_5.UseVisualStyleBackColor = False
		Me._fra2Axis_1.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_1.Controls.Add(_chkPocket_5)
		Me._fra2Axis_1.Controls.Add(_chkPocket_4)
		Me._fra2Axis_1.Controls.Add(_chkPocket_1)
		Me._fra2Axis_1.Controls.Add(_chkPocket_2)
		Me._fra2Axis_1.Controls.Add(_chkPocket_3)
		Me._fra2Axis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_1.ForeColor = System.Drawing.SystemColors.ControlText
		fra2Axis.SetIndex(_fra2Axis_1, CType(1, Short))
		Me._fra2Axis_1.Location = New System.Drawing.Point(12, 15)
		Me._fra2Axis_1.Name = "_fra2Axis_1"
		Me._fra2Axis_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_1.Size = New System.Drawing.Size(160, 94)
		Me._fra2Axis_1.TabIndex = 268
		Me._fra2Axis_1.TabStop = False
		Me._fra2Axis_1.Text = "Pocket"
		Me._chkPocket_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkPocket.SetIndex(_chkPocket_5, CType(5, Short))
		Me._chkPocket_5.Location = New System.Drawing.Point(12, 74)
		Me._chkPocket_5.Name = "_chkPocket_5"
		Me._chkPocket_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_5.Size = New System.Drawing.Size(133, 16)
		Me._chkPocket_5.TabIndex = 71
		Me._chkPocket_5.Text = "Y Tool Change Pos."
		Me._chkPocket_5.UseVisualStyleBackColor = False
		Me._chkPocket_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkPocket.SetIndex(_chkPocket_4, CType(4, Short))
		Me._chkPocket_4.Location = New System.Drawing.Point(12, 59)
		Me._chkPocket_4.Name = "_chkPocket_4"
		Me._chkPocket_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_4.Size = New System.Drawing.Size(133, 16)
		Me._chkPocket_4.TabIndex = 70
		Me._chkPocket_4.Text = "X Tool Change Pos."
		Me._chkPocket_4.UseVisualStyleBackColor = False
		Me._chkPocket_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkPocket.SetIndex(_chkPocket_1, CType(1, Short))
		Me._chkPocket_1.Location = New System.Drawing.Point(12, 15)
		Me._chkPocket_1.Name = "_chkPocket_1"
		Me._chkPocket_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_1.Size = New System.Drawing.Size(143, 16)
		Me._chkPocket_1.TabIndex = 67
		Me._chkPocket_1.Text = "Absolute or Incremental"
		Me._chkPocket_1.UseVisualStyleBackColor = False
		Me._chkPocket_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkPocket.SetIndex(_chkPocket_2, CType(2, Short))
		Me._chkPocket_2.Location = New System.Drawing.Point(12, 30)
		Me._chkPocket_2.Name = "_chkPocket_2"
		Me._chkPocket_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_2.Size = New System.Drawing.Size(133, 16)
		Me._chkPocket_2.TabIndex = 68
		Me._chkPocket_2.Text = "Work Coordinate"
		Me._chkPocket_2.UseVisualStyleBackColor = False
		Me._chkPocket_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkPocket_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkPocket_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkPocket_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkPocket.SetIndex(_chkPocket_3, CType(3, Short))
		Me._chkPocket_3.Location = New System.Drawing.Point(12, 45)
		Me._chkPocket_3.Name = "_chkPocket_3"
		Me._chkPocket_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkPocket_3.Size = New System.Drawing.Size(133, 16)
		Me._chkPocket_3.TabIndex = 69
		Me._chkPocket_3.Text = "Coolant"
		Me._chkPocket_3.UseVisualStyleBackColor = False
		Me._fra2Axis_3.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_3.Controls.Add(_chkLace_5)
		Me._fra2Axis_3.Controls.Add(_chkLace_4)
		Me._fra2Axis_3.Controls.Add(_chkLace_1)
		Me._fra2Axis_3.Controls.Add(_chkLace_2)
		Me._fra2Axis_3.Controls.Add(_chkLace_3)
		Me._fra2Axis_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_3.ForeColor = System.Drawing.SystemColors.ControlText
		fra2Axis.SetIndex(_fra2Axis_3, CType(3, Short))
		Me._fra2Axis_3.Location = New System.Drawing.Point(184, 15)
		Me._fra2Axis_3.Name = "_fra2Axis_3"
		Me._fra2Axis_3.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_3.Size = New System.Drawing.Size(160, 94)
		Me._fra2Axis_3.TabIndex = 247
		Me._fra2Axis_3.TabStop = False
		Me._fra2Axis_3.Text = "Lace"
		Me._chkLace_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkLace.SetIndex(_chkLace_5, CType(5, Short))
		Me._chkLace_5.Location = New System.Drawing.Point(12, 74)
		Me._chkLace_5.Name = "_chkLace_5"
		Me._chkLace_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_5.Size = New System.Drawing.Size(133, 16)
		Me._chkLace_5.TabIndex = 83
		Me._chkLace_5.Text = "Y Tool Change Pos."
		Me._chkLace_5.UseVisualStyleBackColor = False
		Me._chkLace_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkLace.SetIndex(_chkLace_4, CType(4, Short))
		Me._chkLace_4.Location = New System.Drawing.Point(12, 59)
		Me._chkLace_4.Name = "_chkLace_4"
		Me._chkLace_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_4.Size = New System.Drawing.Size(133, 16)
		Me._chkLace_4.TabIndex = 82
		Me._chkLace_4.Text = "X Tool Change Pos."
		Me._chkLace_4.UseVisualStyleBackColor = False
		Me._chkLace_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkLace.SetIndex(_chkLace_1, CType(1, Short))
		Me._chkLace_1.Location = New System.Drawing.Point(12, 15)
		Me._chkLace_1.Name = "_chkLace_1"
		Me._chkLace_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_1.Size = New System.Drawing.Size(143, 16)
		Me._chkLace_1.TabIndex = 79
		Me._chkLace_1.Text = "Absolute  or Incremental"
		Me._chkLace_1.UseVisualStyleBackColor = False
		Me._chkLace_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkLace.SetIndex(_chkLace_2, CType(2, Short))
		Me._chkLace_2.Location = New System.Drawing.Point(12, 30)
		Me._chkLace_2.Name = "_chkLace_2"
		Me._chkLace_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_2.Size = New System.Drawing.Size(133, 16)
		Me._chkLace_2.TabIndex = 80
		Me._chkLace_2.Text = "Work Coordinate"
		Me._chkLace_2.UseVisualStyleBackColor = False
		Me._chkLace_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkLace_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkLace_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkLace_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkLace.SetIndex(_chkLace_3, CType(3, Short))
		Me._chkLace_3.Location = New System.Drawing.Point(12, 45)
		Me._chkLace_3.Name = "_chkLace_3"
		Me._chkLace_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkLace_3.Size = New System.Drawing.Size(133, 16)
		Me._chkLace_3.TabIndex = 81
		Me._chkLace_3.Text = "Coolant"
		Me._chkLace_3.UseVisualStyleBackColor = False
		Me._fra2Axis_2.BackColor = System.Drawing.SystemColors.Control
		Me._fra2Axis_2.Controls.Add(_chkProfile_7)
		Me._fra2Axis_2.Controls.Add(_chkProfile_6)
		Me._fra2Axis_2.Controls.Add(_chkProfile_1)
		Me._fra2Axis_2.Controls.Add(_chkProfile_2)
		Me._fra2Axis_2.Controls.Add(_chkProfile_3)
		Me._fra2Axis_2.Controls.Add(_chkProfile_4)
		Me._fra2Axis_2.Controls.Add(_chkProfile_5)
		Me._fra2Axis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fra2Axis_2.ForeColor = System.Drawing.SystemColors.ControlText
		fra2Axis.SetIndex(_fra2Axis_2, CType(2, Short))
		Me._fra2Axis_2.Location = New System.Drawing.Point(12, 130)
		Me._fra2Axis_2.Name = "_fra2Axis_2"
		Me._fra2Axis_2.Padding = New System.Windows.Forms.Padding(0)
		Me._fra2Axis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fra2Axis_2.Size = New System.Drawing.Size(160, 138)
		Me._fra2Axis_2.TabIndex = 246
		Me._fra2Axis_2.TabStop = False
		Me._fra2Axis_2.Text = "Profile"
		Me._chkProfile_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_7.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_7, CType(7, Short))
		Me._chkProfile_7.Location = New System.Drawing.Point(12, 104)
		Me._chkProfile_7.Name = "_chkProfile_7"
		Me._chkProfile_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_7.Size = New System.Drawing.Size(137, 16)
		Me._chkProfile_7.TabIndex = 78
		Me._chkProfile_7.Text = "Y Tool Change Pos."
		Me._chkProfile_7.UseVisualStyleBackColor = False
		Me._chkProfile_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_6.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_6, CType(6, Short))
		Me._chkProfile_6.Location = New System.Drawing.Point(12, 89)
		Me._chkProfile_6.Name = "_chkProfile_6"
		Me._chkProfile_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_6.Size = New System.Drawing.Size(133, 16)
		Me._chkProfile_6.TabIndex = 77
		Me._chkProfile_6.Text = "X Tool Change Pos."
		Me._chkProfile_6.UseVisualStyleBackColor = False
		Me._chkProfile_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_1.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_1, CType(1, Short))
		Me._chkProfile_1.Location = New System.Drawing.Point(12, 15)
		Me._chkProfile_1.Name = "_chkProfile_1"
		Me._chkProfile_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_1.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_1.TabIndex = 72
		Me._chkProfile_1.Text = "Machine Compensation"
		Me._chkProfile_1.UseVisualStyleBackColor = False
		Me._chkProfile_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_2.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_2, CType(2, Short))
		Me._chkProfile_2.Location = New System.Drawing.Point(12, 30)
		Me._chkProfile_2.Name = "_chkProfile_2"
		Me._chkProfile_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_2.Size = New System.Drawing.Size(133, 16)
		Me._chkProfile_2.TabIndex = 73
		Me._chkProfile_2.Text = "Display Tool Offset"
		Me._chkProfile_2.UseVisualStyleBackColor = False
		Me._chkProfile_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_3.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_3, CType(3, Short))
		Me._chkProfile_3.Location = New System.Drawing.Point(12, 45)
		Me._chkProfile_3.Name = "_chkProfile_3"
		Me._chkProfile_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_3.Size = New System.Drawing.Size(143, 16)
		Me._chkProfile_3.TabIndex = 74
		Me._chkProfile_3.Text = "Absolute or Incremental"
		Me._chkProfile_3.UseVisualStyleBackColor = False
		Me._chkProfile_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_4.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_4, CType(4, Short))
		Me._chkProfile_4.Location = New System.Drawing.Point(12, 59)
		Me._chkProfile_4.Name = "_chkProfile_4"
		Me._chkProfile_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_4.Size = New System.Drawing.Size(133, 16)
		Me._chkProfile_4.TabIndex = 75
		Me._chkProfile_4.Text = "Work Coordinate"
		Me._chkProfile_4.UseVisualStyleBackColor = False
		Me._chkProfile_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkProfile_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkProfile_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkProfile_5.ForeColor = System.Drawing.SystemColors.ControlText
		chkProfile.SetIndex(_chkProfile_5, CType(5, Short))
		Me._chkProfile_5.Location = New System.Drawing.Point(12, 74)
		Me._chkProfile_5.Name = "_chkProfile_5"
		Me._chkProfile_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkProfile_5.Size = New System.Drawing.Size(133, 16)
		Me._chkProfile_5.TabIndex = 76
		Me._chkProfile_5.Text = "Coolant"
		Me._chkProfile_5.UseVisualStyleBackColor = False
		Me.txtMillCode.AcceptsReturn = True
		Me.txtMillCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMillCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMillCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMillCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMillCode.Location = New System.Drawing.Point(15, 376)
		Me.txtMillCode.MaxLength = 0
		Me.txtMillCode.Multiline = True
		Me.txtMillCode.Name = "txtMillCode"
		Me.txtMillCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMillCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMillCode.Size = New System.Drawing.Size(564, 383)
		Me.txtMillCode.TabIndex = 248
		Me.txtMillCode.TabStop = False
		Me.txtMillCode.WordWrap = False
		Me._cmdSelect_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSelect_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSelect_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdSelect_1.ForeColor = System.Drawing.SystemColors.ControlText
		cmdSelect.SetIndex(_cmdSelect_1, CType(1, Short))
		Me._cmdSelect_1.Location = New System.Drawing.Point(563, 20)
		Me._cmdSelect_1.Name = "_cmdSelect_1"
		Me._cmdSelect_1.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region
End Class
