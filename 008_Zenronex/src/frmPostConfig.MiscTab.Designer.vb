Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._SSTab1_TabPage2.Controls.Add(Me.lblMiscCode)
		Me._SSTab1_TabPage2.Controls.Add(Me.lblGeneralLibrary)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtMiscCode)
		Me._SSTab1_TabPage2.Controls.Add(Me.lblMultiTurretLib)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtMultiTurretLib)
		Me._SSTab1_TabPage2.Controls.Add(Me.fraPostMisc)
		Me._SSTab1_TabPage2.Controls.Add(Me.fraMiscSeq)
		Me._SSTab1_TabPage2.Controls.Add(Me.fraArcOutput)
		Me._SSTab1_TabPage2.Controls.Add(Me.lblLibrary)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtLibrary)
		Me._SSTab1_TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "Misc."
		Me.txtGeneralLibrary.AcceptsReturn = True
		Me.txtGeneralLibrary.BackColor = System.Drawing.SystemColors.Window
		Me.txtGeneralLibrary.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGeneralLibrary.Enabled = False
		Me.txtGeneralLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGeneralLibrary.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGeneralLibrary.Location = New System.Drawing.Point(663, 725)
		Me.txtGeneralLibrary.MaxLength = 0
		Me.txtGeneralLibrary.Name = "txtGeneralLibrary"
		Me.txtGeneralLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGeneralLibrary.Size = New System.Drawing.Size(275, 23)
		Me.txtGeneralLibrary.TabIndex = 431
		Me.txtGeneralLibrary.TabStop = False
		Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMiscCode.Location = New System.Drawing.Point(12, 655)
		Me.lblMiscCode.Name = "lblMiscCode"
		Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMiscCode.Size = New System.Drawing.Size(177, 21)
		Me.lblMiscCode.TabIndex = 241
		Me.lblMiscCode.Text = "Miscellaneous Code:"
		Me.lblGeneralLibrary.BackColor = System.Drawing.SystemColors.Control
		Me.lblGeneralLibrary.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGeneralLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGeneralLibrary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGeneralLibrary.Location = New System.Drawing.Point(457, 728)
		Me.lblGeneralLibrary.Name = "lblGeneralLibrary"
		Me.lblGeneralLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGeneralLibrary.Size = New System.Drawing.Size(200, 21)
		Me.lblGeneralLibrary.TabIndex = 432
		Me.lblGeneralLibrary.Text = "Main Library File "
		Me.txtMiscCode.AcceptsReturn = True
		Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMiscCode.Location = New System.Drawing.Point(15, 676)
		Me.txtMiscCode.MaxLength = 0
		Me.txtMiscCode.Multiline = True
		Me.txtMiscCode.Name = "txtMiscCode"
		Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMiscCode.Size = New System.Drawing.Size(435, 77)
		Me.txtMiscCode.TabIndex = 223
		Me.txtMiscCode.TabStop = False
		Me.lblMultiTurretLib.BackColor = System.Drawing.SystemColors.Control
		Me.lblMultiTurretLib.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMultiTurretLib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMultiTurretLib.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMultiTurretLib.Location = New System.Drawing.Point(456, 676)
		Me.lblMultiTurretLib.Name = "lblMultiTurretLib"
		Me.lblMultiTurretLib.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMultiTurretLib.Size = New System.Drawing.Size(200, 21)
		Me.lblMultiTurretLib.TabIndex = 430
		Me.lblMultiTurretLib.Text = "Multi Turret Library File "
		Me.txtMultiTurretLib.AcceptsReturn = True
		Me.txtMultiTurretLib.BackColor = System.Drawing.SystemColors.Window
		Me.txtMultiTurretLib.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMultiTurretLib.Enabled = False
		Me.txtMultiTurretLib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMultiTurretLib.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMultiTurretLib.Location = New System.Drawing.Point(663, 673)
		Me.txtMultiTurretLib.MaxLength = 0
		Me.txtMultiTurretLib.Name = "txtMultiTurretLib"
		Me.txtMultiTurretLib.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMultiTurretLib.Size = New System.Drawing.Size(275, 23)
		Me.txtMultiTurretLib.TabIndex = 429
		Me.txtMultiTurretLib.TabStop = False
		Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraPostMisc.Controls.Add(Me.fraXGauge)
		Me.fraPostMisc.Controls.Add(Me.fraZGauge)
		Me.fraPostMisc.Controls.Add(Me.fraTail)
		Me.fraPostMisc.Controls.Add(Me.fraGCodeStyle)
		Me.fraPostMisc.Controls.Add(Me.fraConfig)
		Me.fraPostMisc.Controls.Add(Me.fraRadDiam)
		Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPostMisc.Location = New System.Drawing.Point(12, 304)
		Me.fraPostMisc.Name = "fraPostMisc"
		Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPostMisc.Size = New System.Drawing.Size(926, 348)
		Me.fraPostMisc.TabIndex = 225
		Me.fraPostMisc.TabStop = False
		Me.fraPostMisc.Text = "Miscellaneous"
		Me.fraXGauge.BackColor = System.Drawing.SystemColors.Control
		Me.fraXGauge.Controls.Add(Me._optXGauge_3)
		Me.fraXGauge.Controls.Add(Me._optXGauge_2)
		Me.fraXGauge.Controls.Add(Me._optXGauge_1)
		Me.fraXGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraXGauge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraXGauge.Location = New System.Drawing.Point(642, 145)
		Me.fraXGauge.Name = "fraXGauge"
		Me.fraXGauge.Padding = New System.Windows.Forms.Padding(0)
		Me.fraXGauge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraXGauge.Size = New System.Drawing.Size(264, 154)
		Me.fraXGauge.TabIndex = 477
		Me.fraXGauge.TabStop = False
		Me.fraXGauge.Text = "X Gauge Length"
		Me._optXGauge_3.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_3, CType(3, Short))
		Me._optXGauge_3.Location = New System.Drawing.Point(12, 55)
		Me._optXGauge_3.Name = "_optXGauge_3"
		Me._optXGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_3.Size = New System.Drawing.Size(239, 21)
		Me._optXGauge_3.TabIndex = 59
		Me._optXGauge_3.TabStop = True
		Me._optXGauge_3.Text = "Neither Add or Subtract"
		Me._optXGauge_3.UseVisualStyleBackColor = False
		Me._optXGauge_2.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_2, CType(2, Short))
		Me._optXGauge_2.Location = New System.Drawing.Point(12, 37)
		Me._optXGauge_2.Name = "_optXGauge_2"
		Me._optXGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_2.Size = New System.Drawing.Size(239, 21)
		Me._optXGauge_2.TabIndex = 58
		Me._optXGauge_2.TabStop = True
		Me._optXGauge_2.Text = "Add to Output"
		Me._optXGauge_2.UseVisualStyleBackColor = False
		Me._optXGauge_1.BackColor = System.Drawing.SystemColors.Control
		Me._optXGauge_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optXGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optXGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optXGauge.SetIndex(Me._optXGauge_1, CType(1, Short))
		Me._optXGauge_1.Location = New System.Drawing.Point(12, 19)
		Me._optXGauge_1.Name = "_optXGauge_1"
		Me._optXGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optXGauge_1.Size = New System.Drawing.Size(239, 21)
		Me._optXGauge_1.TabIndex = 57
		Me._optXGauge_1.TabStop = True
		Me._optXGauge_1.Text = "Subtract From Output"
		Me._optXGauge_1.UseVisualStyleBackColor = False
		Me.fraZGauge.BackColor = System.Drawing.SystemColors.Control
		Me.fraZGauge.Controls.Add(Me._optZGauge_3)
		Me.fraZGauge.Controls.Add(Me._optZGauge_2)
		Me.fraZGauge.Controls.Add(Me._optZGauge_1)
		Me.fraZGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraZGauge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraZGauge.Location = New System.Drawing.Point(702, 21)
		Me.fraZGauge.Name = "fraZGauge"
		Me.fraZGauge.Padding = New System.Windows.Forms.Padding(0)
		Me.fraZGauge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraZGauge.Size = New System.Drawing.Size(207, 106)
		Me.fraZGauge.TabIndex = 476
		Me.fraZGauge.TabStop = False
		Me.fraZGauge.Text = "Z Gauge Length"
		Me._optZGauge_3.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_3, CType(3, Short))
		Me._optZGauge_3.Location = New System.Drawing.Point(12, 57)
		Me._optZGauge_3.Name = "_optZGauge_3"
		Me._optZGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_3.Size = New System.Drawing.Size(192, 21)
		Me._optZGauge_3.TabIndex = 56
		Me._optZGauge_3.TabStop = True
		Me._optZGauge_3.Text = "Neither Add or Subtract"
		Me._optZGauge_3.UseVisualStyleBackColor = False
		Me._optZGauge_2.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_2, CType(2, Short))
		Me._optZGauge_2.Location = New System.Drawing.Point(12, 39)
		Me._optZGauge_2.Name = "_optZGauge_2"
		Me._optZGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_2.Size = New System.Drawing.Size(192, 21)
		Me._optZGauge_2.TabIndex = 55
		Me._optZGauge_2.TabStop = True
		Me._optZGauge_2.Text = "Add to Output"
		Me._optZGauge_2.UseVisualStyleBackColor = False
		Me._optZGauge_1.BackColor = System.Drawing.SystemColors.Control
		Me._optZGauge_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optZGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optZGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optZGauge.SetIndex(Me._optZGauge_1, CType(1, Short))
		Me._optZGauge_1.Location = New System.Drawing.Point(12, 21)
		Me._optZGauge_1.Name = "_optZGauge_1"
		Me._optZGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optZGauge_1.Size = New System.Drawing.Size(192, 21)
		Me._optZGauge_1.TabIndex = 54
		Me._optZGauge_1.TabStop = True
		Me._optZGauge_1.Text = "Subtract From Output"
		Me._optZGauge_1.UseVisualStyleBackColor = False
		Me.fraTail.BackColor = System.Drawing.SystemColors.Control
		Me.fraTail.Controls.Add(Me.txtTailOut)
		Me.fraTail.Controls.Add(Me.txtTailIn)
		Me.fraTail.Controls.Add(Me.lblTailOut)
		Me.fraTail.Controls.Add(Me.lblTailIn)
		Me.fraTail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTail.Location = New System.Drawing.Point(373, 145)
		Me.fraTail.Name = "fraTail"
		Me.fraTail.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTail.Size = New System.Drawing.Size(251, 154)
		Me.fraTail.TabIndex = 473
		Me.fraTail.TabStop = False
		Me.fraTail.Text = "Parts Catcher M codes"
		Me.txtTailOut.AcceptsReturn = True
		Me.txtTailOut.BackColor = System.Drawing.SystemColors.Window
		Me.txtTailOut.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTailOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTailOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTailOut.Location = New System.Drawing.Point(186, 47)
		Me.txtTailOut.MaxLength = 0
		Me.txtTailOut.Name = "txtTailOut"
		Me.txtTailOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTailOut.Size = New System.Drawing.Size(33, 23)
		Me.txtTailOut.TabIndex = 47
		Me.txtTailIn.AcceptsReturn = True
		Me.txtTailIn.BackColor = System.Drawing.SystemColors.Window
		Me.txtTailIn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTailIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTailIn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTailIn.Location = New System.Drawing.Point(186, 21)
		Me.txtTailIn.MaxLength = 0
		Me.txtTailIn.Name = "txtTailIn"
		Me.txtTailIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTailIn.Size = New System.Drawing.Size(33, 23)
		Me.txtTailIn.TabIndex = 46
		Me.lblTailOut.BackColor = System.Drawing.SystemColors.Control
		Me.lblTailOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTailOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTailOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTailOut.Location = New System.Drawing.Point(16, 48)
		Me.lblTailOut.Name = "lblTailOut"
		Me.lblTailOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTailOut.Size = New System.Drawing.Size(164, 21)
		Me.lblTailOut.TabIndex = 475
		Me.lblTailOut.Text = "Parts Catcher Reverse"
		Me.lblTailIn.BackColor = System.Drawing.SystemColors.Control
		Me.lblTailIn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTailIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTailIn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTailIn.Location = New System.Drawing.Point(16, 25)
		Me.lblTailIn.Name = "lblTailIn"
		Me.lblTailIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTailIn.Size = New System.Drawing.Size(164, 21)
		Me.lblTailIn.TabIndex = 474
		Me.lblTailIn.Text = "Parts Catcher Forward"
		Me.fraGCodeStyle.BackColor = System.Drawing.SystemColors.Control
		Me.fraGCodeStyle.Controls.Add(Me.optC)
		Me.fraGCodeStyle.Controls.Add(Me.optB)
		Me.fraGCodeStyle.Controls.Add(Me.optA)
		Me.fraGCodeStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGCodeStyle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGCodeStyle.Location = New System.Drawing.Point(370, 21)
		Me.fraGCodeStyle.Name = "fraGCodeStyle"
		Me.fraGCodeStyle.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGCodeStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGCodeStyle.Size = New System.Drawing.Size(165, 106)
		Me.fraGCodeStyle.TabIndex = 472
		Me.fraGCodeStyle.TabStop = False
		Me.fraGCodeStyle.Text = "G Code Style"
		Me.optC.BackColor = System.Drawing.SystemColors.Control
		Me.optC.Cursor = System.Windows.Forms.Cursors.Default
		Me.optC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optC.Location = New System.Drawing.Point(12, 59)
		Me.optC.Name = "optC"
		Me.optC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optC.Size = New System.Drawing.Size(143, 21)
		Me.optC.TabIndex = 50
		Me.optC.TabStop = True
		Me.optC.Text = "Style ""C"""
		Me.optC.UseVisualStyleBackColor = False
		Me.optB.BackColor = System.Drawing.SystemColors.Control
		Me.optB.Cursor = System.Windows.Forms.Cursors.Default
		Me.optB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optB.Location = New System.Drawing.Point(12, 40)
		Me.optB.Name = "optB"
		Me.optB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optB.Size = New System.Drawing.Size(143, 21)
		Me.optB.TabIndex = 49
		Me.optB.TabStop = True
		Me.optB.Text = "Style ""B"""
		Me.optB.UseVisualStyleBackColor = False
		Me.optA.BackColor = System.Drawing.SystemColors.Control
		Me.optA.Cursor = System.Windows.Forms.Cursors.Default
		Me.optA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optA.Location = New System.Drawing.Point(12, 22)
		Me.optA.Name = "optA"
		Me.optA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optA.Size = New System.Drawing.Size(143, 21)
		Me.optA.TabIndex = 48
		Me.optA.TabStop = True
		Me.optA.Text = "Style ""A"""
		Me.optA.UseVisualStyleBackColor = False
		Me.fraConfig.BackColor = System.Drawing.SystemColors.Control
		Me.fraConfig.Controls.Add(Me.chkWorkSubCoordinates)
		Me.fraConfig.Controls.Add(Me.chkWorkCoordinate)
		Me.fraConfig.Controls.Add(Me.chkTurnOperSetup)
		Me.fraConfig.Controls.Add(Me.chkSeqPerTurret)
		Me.fraConfig.Controls.Add(Me.chkFilePerTurret)
		Me.fraConfig.Controls.Add(Me.chkForceMaxRPMPerToolChange)
		Me.fraConfig.Controls.Add(Me.chkOperMaxRPMModal)
		Me.fraConfig.Controls.Add(Me.chkSignIFront)
		Me.fraConfig.Controls.Add(Me.chkSignXFront)
		Me.fraConfig.Controls.Add(Me.chkDebug)
		Me.fraConfig.Controls.Add(Me.chkSignI)
		Me.fraConfig.Controls.Add(Me.chkSignX)
		Me.fraConfig.Controls.Add(Me.chkFlipArc)
		Me.fraConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraConfig.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraConfig.Location = New System.Drawing.Point(12, 21)
		Me.fraConfig.Name = "fraConfig"
		Me.fraConfig.Padding = New System.Windows.Forms.Padding(0)
		Me.fraConfig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraConfig.Size = New System.Drawing.Size(340, 278)
		Me.fraConfig.TabIndex = 454
		Me.fraConfig.TabStop = False
		Me.fraConfig.Text = "Configure Switches"
		Me.chkWorkSubCoordinates.BackColor = System.Drawing.SystemColors.Control
		Me.chkWorkSubCoordinates.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWorkSubCoordinates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWorkSubCoordinates.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWorkSubCoordinates.Location = New System.Drawing.Point(16, 241)
		Me.chkWorkSubCoordinates.Name = "chkWorkSubCoordinates"
		Me.chkWorkSubCoordinates.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWorkSubCoordinates.Size = New System.Drawing.Size(215, 21)
		Me.chkWorkSubCoordinates.TabIndex = 54
		Me.chkWorkSubCoordinates.Text = "Use Work and Sub Work Coodinates G54 P1 - P60"
		Me.chkWorkSubCoordinates.UseVisualStyleBackColor = False
		Me.chkWorkCoordinate.BackColor = System.Drawing.SystemColors.Control
		Me.chkWorkCoordinate.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkWorkCoordinate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkWorkCoordinate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkWorkCoordinate.Location = New System.Drawing.Point(16, 223)
		Me.chkWorkCoordinate.Name = "chkWorkCoordinate"
		Me.chkWorkCoordinate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkWorkCoordinate.Size = New System.Drawing.Size(290, 21)
		Me.chkWorkCoordinate.TabIndex = 53
		Me.chkWorkCoordinate.Text = "Use Work Coordinate G54 - G59 "
		Me.chkWorkCoordinate.UseVisualStyleBackColor = False
		Me.chkTurnOperSetup.BackColor = System.Drawing.SystemColors.Control
		Me.chkTurnOperSetup.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkTurnOperSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnOperSetup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTurnOperSetup.Location = New System.Drawing.Point(16, 205)
		Me.chkTurnOperSetup.Name = "chkTurnOperSetup"
		Me.chkTurnOperSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkTurnOperSetup.Size = New System.Drawing.Size(290, 21)
		Me.chkTurnOperSetup.TabIndex = 52
		Me.chkTurnOperSetup.Text = "Use Turn Setup Parameters"
		Me.chkTurnOperSetup.UseVisualStyleBackColor = False
		Me.chkSeqPerTurret.BackColor = System.Drawing.SystemColors.Control
		Me.chkSeqPerTurret.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSeqPerTurret.Enabled = False
		Me.chkSeqPerTurret.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSeqPerTurret.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSeqPerTurret.Location = New System.Drawing.Point(16, 187)
		Me.chkSeqPerTurret.Name = "chkSeqPerTurret"
		Me.chkSeqPerTurret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSeqPerTurret.Size = New System.Drawing.Size(290, 21)
		Me.chkSeqPerTurret.TabIndex = 51
		Me.chkSeqPerTurret.Text = "Outputting Seq.Numbers Per Turret"
		Me.chkSeqPerTurret.UseVisualStyleBackColor = False
		Me.chkFilePerTurret.BackColor = System.Drawing.SystemColors.Control
		Me.chkFilePerTurret.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFilePerTurret.Enabled = False
		Me.chkFilePerTurret.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFilePerTurret.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFilePerTurret.Location = New System.Drawing.Point(16, 169)
		Me.chkFilePerTurret.Name = "chkFilePerTurret"
		Me.chkFilePerTurret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFilePerTurret.Size = New System.Drawing.Size(290, 21)
		Me.chkFilePerTurret.TabIndex = 50
		Me.chkFilePerTurret.Text = "Outputting File Per Turrret"
		Me.chkFilePerTurret.UseVisualStyleBackColor = False
		Me.chkForceMaxRPMPerToolChange.BackColor = System.Drawing.SystemColors.Control
		Me.chkForceMaxRPMPerToolChange.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkForceMaxRPMPerToolChange.Enabled = False
		Me.chkForceMaxRPMPerToolChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkForceMaxRPMPerToolChange.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkForceMaxRPMPerToolChange.Location = New System.Drawing.Point(16, 151)
		Me.chkForceMaxRPMPerToolChange.Name = "chkForceMaxRPMPerToolChange"
		Me.chkForceMaxRPMPerToolChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkForceMaxRPMPerToolChange.Size = New System.Drawing.Size(290, 21)
		Me.chkForceMaxRPMPerToolChange.TabIndex = 49
		Me.chkForceMaxRPMPerToolChange.Text = "Forcing MAX RPM Per Tool Change"
		Me.chkForceMaxRPMPerToolChange.UseVisualStyleBackColor = False
		Me.chkOperMaxRPMModal.BackColor = System.Drawing.SystemColors.Control
		Me.chkOperMaxRPMModal.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkOperMaxRPMModal.Enabled = False
		Me.chkOperMaxRPMModal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkOperMaxRPMModal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkOperMaxRPMModal.Location = New System.Drawing.Point(16, 133)
		Me.chkOperMaxRPMModal.Name = "chkOperMaxRPMModal"
		Me.chkOperMaxRPMModal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkOperMaxRPMModal.Size = New System.Drawing.Size(290, 21)
		Me.chkOperMaxRPMModal.TabIndex = 48
		Me.chkOperMaxRPMModal.Text = "Using Oper. MAX RPM Modal Output"
		Me.chkOperMaxRPMModal.UseVisualStyleBackColor = False
		Me.chkSignIFront.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignIFront.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignIFront.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignIFront.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignIFront.Location = New System.Drawing.Point(16, 115)
		Me.chkSignIFront.Name = "chkSignIFront"
		Me.chkSignIFront.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignIFront.Size = New System.Drawing.Size(290, 21)
		Me.chkSignIFront.TabIndex = 47
		Me.chkSignIFront.Text = "Flip the Sign of Front Turret I axis"
		Me.chkSignIFront.UseVisualStyleBackColor = False
		Me.chkSignXFront.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignXFront.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignXFront.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignXFront.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignXFront.Location = New System.Drawing.Point(16, 97)
		Me.chkSignXFront.Name = "chkSignXFront"
		Me.chkSignXFront.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignXFront.Size = New System.Drawing.Size(290, 21)
		Me.chkSignXFront.TabIndex = 46
		Me.chkSignXFront.Text = "Flip The Sign of Front Turret X axis"
		Me.chkSignXFront.UseVisualStyleBackColor = False
		Me.chkDebug.BackColor = System.Drawing.SystemColors.Control
		Me.chkDebug.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDebug.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDebug.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDebug.Location = New System.Drawing.Point(16, 24)
		Me.chkDebug.Name = "chkDebug"
		Me.chkDebug.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDebug.Size = New System.Drawing.Size(290, 21)
		Me.chkDebug.TabIndex = 45
		Me.chkDebug.Text = "Output Debug"
		Me.chkDebug.UseVisualStyleBackColor = False
		Me.chkSignI.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignI.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignI.Location = New System.Drawing.Point(16, 79)
		Me.chkSignI.Name = "chkSignI"
		Me.chkSignI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignI.Size = New System.Drawing.Size(290, 21)
		Me.chkSignI.TabIndex = 44
		Me.chkSignI.Text = "Flip the Sign of Rear Turret I axis"
		Me.chkSignI.UseVisualStyleBackColor = False
		Me.chkSignX.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignX.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignX.Location = New System.Drawing.Point(16, 61)
		Me.chkSignX.Name = "chkSignX"
		Me.chkSignX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignX.Size = New System.Drawing.Size(290, 21)
		Me.chkSignX.TabIndex = 43
		Me.chkSignX.Text = "Flip The Sign of Rear Turret X axis"
		Me.chkSignX.UseVisualStyleBackColor = False
		Me.chkFlipArc.BackColor = System.Drawing.SystemColors.Control
		Me.chkFlipArc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFlipArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFlipArc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFlipArc.Location = New System.Drawing.Point(16, 43)
		Me.chkFlipArc.Name = "chkFlipArc"
		Me.chkFlipArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFlipArc.Size = New System.Drawing.Size(290, 21)
		Me.chkFlipArc.TabIndex = 42
		Me.chkFlipArc.Text = "Reverse Arc Gcode: (G02 to G03)"
		Me.chkFlipArc.UseVisualStyleBackColor = False
		Me.fraRadDiam.BackColor = System.Drawing.SystemColors.Control
		Me.fraRadDiam.Controls.Add(Me.optDiam)
		Me.fraRadDiam.Controls.Add(Me.optRad)
		Me.fraRadDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraRadDiam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraRadDiam.Location = New System.Drawing.Point(553, 22)
		Me.fraRadDiam.Name = "fraRadDiam"
		Me.fraRadDiam.Padding = New System.Windows.Forms.Padding(0)
		Me.fraRadDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraRadDiam.Size = New System.Drawing.Size(132, 105)
		Me.fraRadDiam.TabIndex = 451
		Me.fraRadDiam.TabStop = False
		Me.fraRadDiam.Text = "X axis Output"
		Me.optDiam.BackColor = System.Drawing.SystemColors.Control
		Me.optDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDiam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDiam.Location = New System.Drawing.Point(12, 39)
		Me.optDiam.Name = "optDiam"
		Me.optDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDiam.Size = New System.Drawing.Size(106, 21)
		Me.optDiam.TabIndex = 53
		Me.optDiam.TabStop = True
		Me.optDiam.Text = "Diameter"
		Me.optDiam.UseVisualStyleBackColor = False
		Me.optRad.BackColor = System.Drawing.SystemColors.Control
		Me.optRad.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optRad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optRad.Location = New System.Drawing.Point(12, 21)
		Me.optRad.Name = "optRad"
		Me.optRad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optRad.Size = New System.Drawing.Size(106, 21)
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
		Me.fraMiscSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMiscSeq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMiscSeq.Location = New System.Drawing.Point(12, 26)
		Me.fraMiscSeq.Name = "fraMiscSeq"
		Me.fraMiscSeq.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeq.Size = New System.Drawing.Size(456, 269)
		Me.fraMiscSeq.TabIndex = 226
		Me.fraMiscSeq.TabStop = False
		Me.fraMiscSeq.Text = "Sequence"
		Me._txtSeq_1.AcceptsReturn = True
		Me._txtSeq_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_1, CType(1, Short))
		Me._txtSeq_1.Location = New System.Drawing.Point(239, 188)
		Me._txtSeq_1.MaxLength = 0
		Me._txtSeq_1.Name = "_txtSeq_1"
		Me._txtSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_1.Size = New System.Drawing.Size(113, 23)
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
		Me.fraMiscSeqOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMiscSeqOut.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMiscSeqOut.Location = New System.Drawing.Point(12, 20)
		Me.fraMiscSeqOut.Name = "fraMiscSeqOut"
		Me.fraMiscSeqOut.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMiscSeqOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMiscSeqOut.Size = New System.Drawing.Size(426, 146)
		Me.fraMiscSeqOut.TabIndex = 227
		Me.fraMiscSeqOut.TabStop = False
		Me.fraMiscSeqOut.Text = "Sequence Output"
		Me._optSeq_6.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_6, CType(6, Short))
		Me._optSeq_6.Location = New System.Drawing.Point(16, 115)
		Me._optSeq_6.Name = "_optSeq_6"
		Me._optSeq_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_6.Size = New System.Drawing.Size(374, 21)
		Me._optSeq_6.TabIndex = 32
		Me._optSeq_6.TabStop = True
		Me._optSeq_6.Text = "Tool Sequence by Operation"
		Me._optSeq_6.UseVisualStyleBackColor = False
		Me._optSeq_5.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_5, CType(5, Short))
		Me._optSeq_5.Location = New System.Drawing.Point(16, 97)
		Me._optSeq_5.Name = "_optSeq_5"
		Me._optSeq_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_5.Size = New System.Drawing.Size(374, 21)
		Me._optSeq_5.TabIndex = 31
		Me._optSeq_5.TabStop = True
		Me._optSeq_5.Text = "Tool Sequence by Tool"
		Me._optSeq_5.UseVisualStyleBackColor = False
		Me._optSeq_4.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_4, CType(4, Short))
		Me._optSeq_4.Location = New System.Drawing.Point(16, 79)
		Me._optSeq_4.Name = "_optSeq_4"
		Me._optSeq_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_4.Size = New System.Drawing.Size(374, 21)
		Me._optSeq_4.TabIndex = 30
		Me._optSeq_4.TabStop = True
		Me._optSeq_4.Text = "No Seq. Numbers"
		Me._optSeq_4.UseVisualStyleBackColor = False
		Me._optSeq_3.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_3, CType(3, Short))
		Me._optSeq_3.Location = New System.Drawing.Point(16, 61)
		Me._optSeq_3.Name = "_optSeq_3"
		Me._optSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_3.Size = New System.Drawing.Size(374, 21)
		Me._optSeq_3.TabIndex = 29
		Me._optSeq_3.TabStop = True
		Me._optSeq_3.Text = "Three Place Seq. Numbers - N001, N002 etc."
		Me._optSeq_3.UseVisualStyleBackColor = False
		Me._optSeq_2.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_2, CType(2, Short))
		Me._optSeq_2.Location = New System.Drawing.Point(16, 43)
		Me._optSeq_2.Name = "_optSeq_2"
		Me._optSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_2.Size = New System.Drawing.Size(374, 21)
		Me._optSeq_2.TabIndex = 28
		Me._optSeq_2.TabStop = True
		Me._optSeq_2.Text = "Four Place Seq. Numbers - N0001, N0002 etc."
		Me._optSeq_2.UseVisualStyleBackColor = False
		Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optSeq_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optSeq.SetIndex(Me._optSeq_1, CType(1, Short))
		Me._optSeq_1.Location = New System.Drawing.Point(16, 25)
		Me._optSeq_1.Name = "_optSeq_1"
		Me._optSeq_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optSeq_1.Size = New System.Drawing.Size(374, 21)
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
		Me._txtSeq_3.Location = New System.Drawing.Point(239, 238)
		Me._txtSeq_3.MaxLength = 0
		Me._txtSeq_3.Name = "_txtSeq_3"
		Me._txtSeq_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_3.Size = New System.Drawing.Size(113, 23)
		Me._txtSeq_3.TabIndex = 35
		Me._txtSeq_3.Text = "9999"
		Me._txtSeq_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._txtSeq_2.AcceptsReturn = True
		Me._txtSeq_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSeq_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSeq_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._txtSeq_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSeq.SetIndex(Me._txtSeq_2, CType(2, Short))
		Me._txtSeq_2.Location = New System.Drawing.Point(239, 213)
		Me._txtSeq_2.MaxLength = 0
		Me._txtSeq_2.Name = "_txtSeq_2"
		Me._txtSeq_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSeq_2.Size = New System.Drawing.Size(113, 23)
		Me._txtSeq_2.TabIndex = 34
		Me._txtSeq_2.Text = "1"
		Me._txtSeq_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.lblMaxSeq.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxSeq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxSeq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxSeq.Location = New System.Drawing.Point(48, 238)
		Me.lblMaxSeq.Name = "lblMaxSeq"
		Me.lblMaxSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxSeq.Size = New System.Drawing.Size(183, 21)
		Me.lblMaxSeq.TabIndex = 231
		Me.lblMaxSeq.Text = "Maximum Seq. Number"
		Me.lblSeqInc.BackColor = System.Drawing.SystemColors.Control
		Me.lblSeqInc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSeqInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeqInc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSeqInc.Location = New System.Drawing.Point(48, 214)
		Me.lblSeqInc.Name = "lblSeqInc"
		Me.lblSeqInc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSeqInc.Size = New System.Drawing.Size(183, 21)
		Me.lblSeqInc.TabIndex = 230
		Me.lblSeqInc.Text = "Seq. Increment"
		Me._lblStartSeq_0.BackColor = System.Drawing.SystemColors.Control
		Me._lblStartSeq_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblStartSeq_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblStartSeq_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStartSeq.SetIndex(Me._lblStartSeq_0, CType(0, Short))
		Me._lblStartSeq_0.Location = New System.Drawing.Point(48, 189)
		Me._lblStartSeq_0.Name = "_lblStartSeq_0"
		Me._lblStartSeq_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblStartSeq_0.Size = New System.Drawing.Size(183, 21)
		Me._lblStartSeq_0.TabIndex = 229
		Me._lblStartSeq_0.Text = "Starting Seq. Number"
		Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcOutput.Controls.Add(Me.fraArcCenters)
		Me.fraArcOutput.Controls.Add(Me._fraArc_1)
		Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcOutput.Location = New System.Drawing.Point(484, 26)
		Me.fraArcOutput.Name = "fraArcOutput"
		Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcOutput.Size = New System.Drawing.Size(454, 269)
		Me.fraArcOutput.TabIndex = 232
		Me.fraArcOutput.TabStop = False
		Me.fraArcOutput.Text = "Arcs"
		Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenters.Controls.Add(Me._optArcCenter_4)
		Me.fraArcCenters.Controls.Add(Me._optArcCenter_1)
		Me.fraArcCenters.Controls.Add(Me._optArcCenter_3)
		Me.fraArcCenters.Controls.Add(Me._optArcCenter_2)
		Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenters.Location = New System.Drawing.Point(12, 19)
		Me.fraArcCenters.Name = "fraArcCenters"
		Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenters.Size = New System.Drawing.Size(425, 109)
		Me.fraArcCenters.TabIndex = 235
		Me.fraArcCenters.TabStop = False
		Me.fraArcCenters.Text = "Arc Centers"
		Me._optArcCenter_4.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_4, CType(4, Short))
		Me._optArcCenter_4.Location = New System.Drawing.Point(12, 77)
		Me._optArcCenter_4.Name = "_optArcCenter_4"
		Me._optArcCenter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_4.Size = New System.Drawing.Size(397, 21)
		Me._optArcCenter_4.TabIndex = 39
		Me._optArcCenter_4.TabStop = True
		Me._optArcCenter_4.Text = "Incremental Distance From Center to Start"
		Me._optArcCenter_4.UseVisualStyleBackColor = False
		Me._optArcCenter_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_1, CType(1, Short))
		Me._optArcCenter_1.Location = New System.Drawing.Point(12, 22)
		Me._optArcCenter_1.Name = "_optArcCenter_1"
		Me._optArcCenter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_1.Size = New System.Drawing.Size(397, 21)
		Me._optArcCenter_1.TabIndex = 36
		Me._optArcCenter_1.TabStop = True
		Me._optArcCenter_1.Text = "Absolute Center"
		Me._optArcCenter_1.UseVisualStyleBackColor = False
		Me._optArcCenter_3.BackColor = System.Drawing.SystemColors.Control
		Me._optArcCenter_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArcCenter_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArcCenter_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.SetIndex(Me._optArcCenter_3, CType(3, Short))
		Me._optArcCenter_3.Location = New System.Drawing.Point(12, 59)
		Me._optArcCenter_3.Name = "_optArcCenter_3"
		Me._optArcCenter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_3.Size = New System.Drawing.Size(397, 21)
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
		Me._optArcCenter_2.Location = New System.Drawing.Point(12, 41)
		Me._optArcCenter_2.Name = "_optArcCenter_2"
		Me._optArcCenter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArcCenter_2.Size = New System.Drawing.Size(397, 21)
		Me._optArcCenter_2.TabIndex = 37
		Me._optArcCenter_2.TabStop = True
		Me._optArcCenter_2.Text = "Incremental Distance From Start to Center"
		Me._optArcCenter_2.UseVisualStyleBackColor = False
		Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraArc_1.Controls.Add(Me.txtArcRound)
		Me._fraArc_1.Controls.Add(Me.chkSmallArc)
		Me._fraArc_1.Controls.Add(Me._lblArcRound_1)
		Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArc.SetIndex(Me._fraArc_1, CType(1, Short))
		Me._fraArc_1.Location = New System.Drawing.Point(12, 141)
		Me._fraArc_1.Name = "_fraArc_1"
		Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraArc_1.Size = New System.Drawing.Size(425, 113)
		Me._fraArc_1.TabIndex = 233
		Me._fraArc_1.TabStop = False
		Me._fraArc_1.Text = "Arc Reselution"
		Me.txtArcRound.AcceptsReturn = True
		Me.txtArcRound.BackColor = System.Drawing.SystemColors.Window
		Me.txtArcRound.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtArcRound.Enabled = False
		Me.txtArcRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtArcRound.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtArcRound.Location = New System.Drawing.Point(206, 45)
		Me.txtArcRound.MaxLength = 0
		Me.txtArcRound.Name = "txtArcRound"
		Me.txtArcRound.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtArcRound.Size = New System.Drawing.Size(113, 23)
		Me.txtArcRound.TabIndex = 41
		Me.txtArcRound.Text = ".00005"
		Me.txtArcRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.chkSmallArc.BackColor = System.Drawing.SystemColors.Control
		Me.chkSmallArc.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSmallArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSmallArc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSmallArc.Location = New System.Drawing.Point(12, 24)
		Me.chkSmallArc.Name = "chkSmallArc"
		Me.chkSmallArc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSmallArc.Size = New System.Drawing.Size(188, 21)
		Me.chkSmallArc.TabIndex = 40
		Me.chkSmallArc.Text = "Small Arc Checking"
		Me.chkSmallArc.UseVisualStyleBackColor = False
		Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblArcRound.SetIndex(Me._lblArcRound_1, CType(1, Short))
		Me._lblArcRound_1.Location = New System.Drawing.Point(94, 49)
		Me._lblArcRound_1.Name = "_lblArcRound_1"
		Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
		Me._lblArcRound_1.TabIndex = 234
		Me._lblArcRound_1.Text = "Arc Rounding Point"
		Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
	End Sub
#End Region 
End Class
