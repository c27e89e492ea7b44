Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'txtMachineName
		'
		Me.txtMachineName.Size = New System.Drawing.Size(241, 20)
		Me.txtMachineName.TabIndex = 1
		'
		'txtController
		'
		Me.txtController.AcceptsReturn = True
		Me.txtController.BackColor = System.Drawing.SystemColors.Window
		Me.txtController.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtController.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtController.Location = New System.Drawing.Point(128, 41)
		Me.txtController.MaxLength = 0
		Me.txtController.Name = "txtController"
		Me.txtController.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtController.Size = New System.Drawing.Size(241, 20)
		Me.txtController.TabIndex = 2
		'
		'lblTraverse
		'
		Me.lblTraverse.BackColor = System.Drawing.SystemColors.Control
		Me.lblTraverse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTraverse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTraverse.Location = New System.Drawing.Point(16, 67)
		Me.lblTraverse.Name = "lblTraverse"
		Me.lblTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTraverse.Size = New System.Drawing.Size(109, 12)
		Me.lblTraverse.TabIndex = 266
		Me.lblTraverse.Text = "Traverse Rate"
		'
		'lblControllerNAme
		'
		Me.lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
		Me.lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblControllerNAme.Location = New System.Drawing.Point(16, 45)
		Me.lblControllerNAme.Name = "lblControllerNAme"
		Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblControllerNAme.Size = New System.Drawing.Size(109, 12)
		Me.lblControllerNAme.TabIndex = 265
		Me.lblControllerNAme.Text = "Controller Name"
		'
		'lblMachineName
		'
		Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineName.Location = New System.Drawing.Point(16, 22)
		Me.lblMachineName.Name = "lblMachineName"
		Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineName.Size = New System.Drawing.Size(109, 12)
		Me.lblMachineName.TabIndex = 264
		Me.lblMachineName.Text = "Machine Name"
		'
		'txtMachCode
		'
		Me.txtMachCode.AcceptsReturn = True
		Me.txtMachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachCode.Location = New System.Drawing.Point(16, 182)
		Me.txtMachCode.MaxLength = 0
		Me.txtMachCode.Multiline = True
		Me.txtMachCode.Name = "txtMachCode"
		Me.txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMachCode.Size = New System.Drawing.Size(389, 235)
		Me.txtMachCode.TabIndex = 263
		Me.txtMachCode.TabStop = False
		Me.txtMachCode.WordWrap = False
		'
		'_SSTab1_TabPage1
		'
		Me._SSTab1_TabPage1.Controls.Add(lblHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(txtHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(fraArcs)
		Me._SSTab1_TabPage1.Controls.Add(_fraMisc_0)
		Me._SSTab1_TabPage1.Controls.Add(fraFormat)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Header"
		'
		'lblHeaderCode
		'
		Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeaderCode.Location = New System.Drawing.Point(12, 312)
		Me.lblHeaderCode.Name = "lblHeaderCode"
		Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeaderCode.Size = New System.Drawing.Size(97, 12)
		Me.lblHeaderCode.TabIndex = 242
		Me.lblHeaderCode.Text = "Header  Code:"
		'
		'txtHeaderCode
		'
		Me.txtHeaderCode.AcceptsReturn = True
		Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeaderCode.Location = New System.Drawing.Point(12, 327)
		Me.txtHeaderCode.MaxLength = 0
		Me.txtHeaderCode.Multiline = True
		Me.txtHeaderCode.Name = "txtHeaderCode"
		Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtHeaderCode.Size = New System.Drawing.Size(325, 161)
		Me.txtHeaderCode.TabIndex = 249
		Me.txtHeaderCode.TabStop = False
		Me.txtHeaderCode.WordWrap = False
		'
		'fraArcs
		'
		Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcs.Controls.Add(fraArcQuadrants)
		Me.fraArcs.Controls.Add(fraArcCenter)
		Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcs.Location = New System.Drawing.Point(348, 26)
		Me.fraArcs.Name = "fraArcs"
		Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcs.Size = New System.Drawing.Size(345, 168)
		Me.fraArcs.TabIndex = 250
		Me.fraArcs.TabStop = False
		Me.fraArcs.Text = "Arcs"
		'
		'fraArcQuadrants
		'
		Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcQuadrants.Controls.Add(_optQuad_5)
		Me.fraArcQuadrants.Controls.Add(_optQuad_4)
		Me.fraArcQuadrants.Controls.Add(_optQuad_3)
		Me.fraArcQuadrants.Controls.Add(_optQuad_2)
		Me.fraArcQuadrants.Controls.Add(_optQuad_1)
		Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcQuadrants.Location = New System.Drawing.Point(144, 15)
		Me.fraArcQuadrants.Name = "fraArcQuadrants"
		Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcQuadrants.Size = New System.Drawing.Size(189, 94)
		Me.fraArcQuadrants.TabIndex = 252
		Me.fraArcQuadrants.TabStop = False
		Me.fraArcQuadrants.Text = "Arc Quadrants"
		'
		'_optQuad_5
		'
		Me._optQuad_5.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_5, CType(5, Short))
		Me._optQuad_5.Location = New System.Drawing.Point(16, 74)
		Me._optQuad_5.Name = "_optQuad_5"
		Me._optQuad_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_5.Size = New System.Drawing.Size(169, 16)
		Me._optQuad_5.TabIndex = 19
		Me._optQuad_5.TabStop = True
		Me._optQuad_5.Text = "Simulate with Linear Moves"
		Me._optQuad_5.UseVisualStyleBackColor = False
		'
		'_optQuad_4
		'
		Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_4, CType(4, Short))
		Me._optQuad_4.Location = New System.Drawing.Point(16, 59)
		Me._optQuad_4.Name = "_optQuad_4"
		Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_4.Size = New System.Drawing.Size(169, 16)
		Me._optQuad_4.TabIndex = 18
		Me._optQuad_4.TabStop = True
		Me._optQuad_4.Text = "360 Degrees (Full)"
		Me._optQuad_4.UseVisualStyleBackColor = False
		'
		'_optQuad_3
		'
		Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_3, CType(3, Short))
		Me._optQuad_3.Location = New System.Drawing.Point(16, 45)
		Me._optQuad_3.Name = "_optQuad_3"
		Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_3.Size = New System.Drawing.Size(169, 16)
		Me._optQuad_3.TabIndex = 17
		Me._optQuad_3.TabStop = True
		Me._optQuad_3.Text = "359 Degrees Max."
		Me._optQuad_3.UseVisualStyleBackColor = False
		'
		'_optQuad_2
		'
		Me._optQuad_2.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_2, CType(2, Short))
		Me._optQuad_2.Location = New System.Drawing.Point(16, 30)
		Me._optQuad_2.Name = "_optQuad_2"
		Me._optQuad_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_2.Size = New System.Drawing.Size(169, 16)
		Me._optQuad_2.TabIndex = 16
		Me._optQuad_2.TabStop = True
		Me._optQuad_2.Text = "180 Degrees Max."
		Me._optQuad_2.UseVisualStyleBackColor = False
		'
		'_optQuad_1
		'
		Me._optQuad_1.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(Me._optQuad_1, CType(1, Short))
		Me._optQuad_1.Location = New System.Drawing.Point(16, 15)
		Me._optQuad_1.Name = "_optQuad_1"
		Me._optQuad_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_1.Size = New System.Drawing.Size(169, 16)
		Me._optQuad_1.TabIndex = 15
		Me._optQuad_1.TabStop = True
		Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
		Me._optQuad_1.UseVisualStyleBackColor = False
		'
		'fraArcCenter
		'
		Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenter.Controls.Add(_optArc_2)
		Me.fraArcCenter.Controls.Add(_optArc_1)
		Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenter.Location = New System.Drawing.Point(12, 15)
		Me.fraArcCenter.Name = "fraArcCenter"
		Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenter.Size = New System.Drawing.Size(121, 94)
		Me.fraArcCenter.TabIndex = 251
		Me.fraArcCenter.TabStop = False
		Me.fraArcCenter.Text = "Arc Centers"
		'
		'_optArc_2
		'
		Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(Me._optArc_2, CType(2, Short))
		Me._optArc_2.Location = New System.Drawing.Point(16, 30)
		Me._optArc_2.Name = "_optArc_2"
		Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_2.Size = New System.Drawing.Size(99, 16)
		Me._optArc_2.TabIndex = 14
		Me._optArc_2.TabStop = True
		Me._optArc_2.Text = "Radial - X,Y,R"
		Me._optArc_2.UseVisualStyleBackColor = False
		'
		'_optArc_1
		'
		Me._optArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(Me._optArc_1, CType(1, Short))
		Me._optArc_1.Location = New System.Drawing.Point(16, 15)
		Me._optArc_1.Name = "_optArc_1"
		Me._optArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_1.Size = New System.Drawing.Size(99, 16)
		Me._optArc_1.TabIndex = 13
		Me._optArc_1.TabStop = True
		Me._optArc_1.Text = "Center - X,Y,I,J"
		Me._optArc_1.UseVisualStyleBackColor = False
		'
		'_fraMisc_0
		'
		Me._fraMisc_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraMisc_0.Controls.Add(fraSystem)
		Me._fraMisc_0.Controls.Add(fraMacroCall)
		Me._fraMisc_0.Controls.Add(chkDualSpindle)
		Me._fraMisc_0.Controls.Add(txtMaxLine)
		Me._fraMisc_0.Controls.Add(chkSpaces)
		Me._fraMisc_0.Controls.Add(lblMaxLine)
		Me._fraMisc_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMisc_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMisc.SetIndex(Me._fraMisc_0, CType(0, Short))
		Me._fraMisc_0.Location = New System.Drawing.Point(12, 201)
		Me._fraMisc_0.Name = "_fraMisc_0"
		Me._fraMisc_0.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMisc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMisc_0.Size = New System.Drawing.Size(681, 86)
		Me._fraMisc_0.TabIndex = 253
		Me._fraMisc_0.TabStop = False
		Me._fraMisc_0.Text = "Miscellaneous"
		'
		'fraSystem
		'
		Me.fraSystem.BackColor = System.Drawing.SystemColors.Control
		Me.fraSystem.Controls.Add(opt2Axis)
		Me.fraSystem.Controls.Add(opt4Axis)
		Me.fraSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSystem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSystem.Location = New System.Drawing.Point(444, 15)
		Me.fraSystem.Name = "fraSystem"
		Me.fraSystem.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSystem.Size = New System.Drawing.Size(225, 57)
		Me.fraSystem.TabIndex = 484
		Me.fraSystem.TabStop = False
		Me.fraSystem.Text = "Lathe System Type"
		'
		'opt2Axis
		'
		Me.opt2Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt2Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt2Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt2Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt2Axis.Location = New System.Drawing.Point(12, 15)
		Me.opt2Axis.Name = "opt2Axis"
		Me.opt2Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt2Axis.Size = New System.Drawing.Size(89, 16)
		Me.opt2Axis.TabIndex = 25
		Me.opt2Axis.TabStop = True
		Me.opt2Axis.Text = "2 Axis"
		Me.opt2Axis.UseVisualStyleBackColor = False
		'
		'opt4Axis
		'
		Me.opt4Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt4Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt4Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt4Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt4Axis.Location = New System.Drawing.Point(12, 30)
		Me.opt4Axis.Name = "opt4Axis"
		Me.opt4Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt4Axis.Size = New System.Drawing.Size(89, 16)
		Me.opt4Axis.TabIndex = 26
		Me.opt4Axis.TabStop = True
		Me.opt4Axis.Text = "4 Axis"
		Me.opt4Axis.UseVisualStyleBackColor = False
		'
		'fraMacroCall
		'
		Me.fraMacroCall.BackColor = System.Drawing.SystemColors.Control
		Me.fraMacroCall.Controls.Add(_optMacroCall_2)
		Me.fraMacroCall.Controls.Add(_optMacroCall_1)
		Me.fraMacroCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMacroCall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMacroCall.Location = New System.Drawing.Point(212, 15)
		Me.fraMacroCall.Name = "fraMacroCall"
		Me.fraMacroCall.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMacroCall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMacroCall.Size = New System.Drawing.Size(217, 57)
		Me.fraMacroCall.TabIndex = 483
		Me.fraMacroCall.TabStop = False
		Me.fraMacroCall.Text = "Macro Calls"
		'
		'_optMacroCall_2
		'
		Me._optMacroCall_2.BackColor = System.Drawing.SystemColors.Control
		Me._optMacroCall_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMacroCall_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMacroCall_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMacroCall.SetIndex(Me._optMacroCall_2, CType(2, Short))
		Me._optMacroCall_2.Location = New System.Drawing.Point(12, 30)
		Me._optMacroCall_2.Name = "_optMacroCall_2"
		Me._optMacroCall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMacroCall_2.Size = New System.Drawing.Size(93, 16)
		Me._optMacroCall_2.TabIndex = 24
		Me._optMacroCall_2.TabStop = True
		Me._optMacroCall_2.Text = "False"
		Me._optMacroCall_2.UseVisualStyleBackColor = False
		'
		'_optMacroCall_1
		'
		Me._optMacroCall_1.BackColor = System.Drawing.SystemColors.Control
		Me._optMacroCall_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optMacroCall_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optMacroCall_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optMacroCall.SetIndex(Me._optMacroCall_1, CType(1, Short))
		Me._optMacroCall_1.Location = New System.Drawing.Point(12, 15)
		Me._optMacroCall_1.Name = "_optMacroCall_1"
		Me._optMacroCall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optMacroCall_1.Size = New System.Drawing.Size(93, 16)
		Me._optMacroCall_1.TabIndex = 23
		Me._optMacroCall_1.TabStop = True
		Me._optMacroCall_1.Text = "True"
		Me._optMacroCall_1.UseVisualStyleBackColor = False
		'
		'chkDualSpindle
		'
		Me.chkDualSpindle.BackColor = System.Drawing.SystemColors.Control
		Me.chkDualSpindle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDualSpindle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDualSpindle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDualSpindle.Location = New System.Drawing.Point(12, 30)
		Me.chkDualSpindle.Name = "chkDualSpindle"
		Me.chkDualSpindle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDualSpindle.Size = New System.Drawing.Size(117, 16)
		Me.chkDualSpindle.TabIndex = 21
		Me.chkDualSpindle.Text = "Dual Spindle"
		Me.chkDualSpindle.UseVisualStyleBackColor = False
		'
		'txtMaxLine
		'
		Me.txtMaxLine.AcceptsReturn = True
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(132, 52)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxLine.Size = New System.Drawing.Size(49, 20)
		Me.txtMaxLine.TabIndex = 22
		Me.txtMaxLine.Text = "100"
		'
		'chkSpaces
		'
		Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
		Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaces.Location = New System.Drawing.Point(12, 15)
		Me.chkSpaces.Name = "chkSpaces"
		Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaces.Size = New System.Drawing.Size(169, 16)
		Me.chkSpaces.TabIndex = 20
		Me.chkSpaces.Text = "Spaces Between Commands"
		Me.chkSpaces.UseVisualStyleBackColor = False
		'
		'lblMaxLine
		'
		Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxLine.Location = New System.Drawing.Point(12, 56)
		Me.lblMaxLine.Name = "lblMaxLine"
		Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxLine.Size = New System.Drawing.Size(113, 12)
		Me.lblMaxLine.TabIndex = 410
		Me.lblMaxLine.Text = "Maximum Line Length"
		'
		'fraFormat
		'
		Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
		Me.fraFormat.Controls.Add(fraMetric)
		Me.fraFormat.Controls.Add(fraInteger)
		Me.fraFormat.Controls.Add(fraGlobal)
		Me.fraFormat.Controls.Add(fraNumber)
		Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFormat.Location = New System.Drawing.Point(12, 26)
		Me.fraFormat.Name = "fraFormat"
		Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFormat.Size = New System.Drawing.Size(325, 168)
		Me.fraFormat.TabIndex = 254
		Me.fraFormat.TabStop = False
		Me.fraFormat.Text = "Format"
		'
		'fraMetric
		'
		Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
		Me.fraMetric.Controls.Add(_cboMetric_1)
		Me.fraMetric.Controls.Add(lblShiftPlaces)
		Me.fraMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMetric.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMetric.Location = New System.Drawing.Point(136, 108)
		Me.fraMetric.Name = "fraMetric"
		Me.fraMetric.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMetric.Size = New System.Drawing.Size(177, 49)
		Me.fraMetric.TabIndex = 261
		Me.fraMetric.TabStop = False
		Me.fraMetric.Text = "Metric Place Shift"
		'
		'_cboMetric_1
		'
		Me._cboMetric_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboMetric_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboMetric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboMetric_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMetric.SetIndex(Me._cboMetric_1, CType(1, Short))
		Me._cboMetric_1.Location = New System.Drawing.Point(120, 15)
		Me._cboMetric_1.Name = "_cboMetric_1"
		Me._cboMetric_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboMetric_1.Size = New System.Drawing.Size(41, 21)
		Me._cboMetric_1.TabIndex = 12
		'
		'lblShiftPlaces
		'
		Me.lblShiftPlaces.BackColor = System.Drawing.SystemColors.Control
		Me.lblShiftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblShiftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblShiftPlaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblShiftPlaces.Location = New System.Drawing.Point(12, 19)
		Me.lblShiftPlaces.Name = "lblShiftPlaces"
		Me.lblShiftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblShiftPlaces.Size = New System.Drawing.Size(101, 12)
		Me.lblShiftPlaces.TabIndex = 435
		Me.lblShiftPlaces.Text = "Shift Places"
		'
		'fraInteger
		'
		Me.fraInteger.BackColor = System.Drawing.SystemColors.Control
		Me.fraInteger.Controls.Add(_chkIntFormat_2)
		Me.fraInteger.Controls.Add(_chkIntFormat_1)
		Me.fraInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraInteger.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInteger.Location = New System.Drawing.Point(12, 100)
		Me.fraInteger.Name = "fraInteger"
		Me.fraInteger.Padding = New System.Windows.Forms.Padding(0)
		Me.fraInteger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInteger.Size = New System.Drawing.Size(113, 57)
		Me.fraInteger.TabIndex = 260
		Me.fraInteger.TabStop = False
		Me.fraInteger.Text = "Integer Format"
		'
		'_chkIntFormat_2
		'
		Me._chkIntFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(Me._chkIntFormat_2, CType(2, Short))
		Me._chkIntFormat_2.Location = New System.Drawing.Point(12, 30)
		Me._chkIntFormat_2.Name = "_chkIntFormat_2"
		Me._chkIntFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_2.Size = New System.Drawing.Size(97, 16)
		Me._chkIntFormat_2.TabIndex = 8
		Me._chkIntFormat_2.Text = "Trailing Zeros"
		Me._chkIntFormat_2.UseVisualStyleBackColor = False
		'
		'_chkIntFormat_1
		'
		Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(Me._chkIntFormat_1, CType(1, Short))
		Me._chkIntFormat_1.Location = New System.Drawing.Point(12, 15)
		Me._chkIntFormat_1.Name = "_chkIntFormat_1"
		Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_1.Size = New System.Drawing.Size(97, 16)
		Me._chkIntFormat_1.TabIndex = 7
		Me._chkIntFormat_1.Text = "Leading Zeros"
		Me._chkIntFormat_1.UseVisualStyleBackColor = False
		'
		'fraGlobal
		'
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.Add(_cboGlobal_3)
		Me.fraGlobal.Controls.Add(_cboGlobal_2)
		Me.fraGlobal.Controls.Add(_cboGlobal_1)
		Me.fraGlobal.Controls.Add(lblIntLeft)
		Me.fraGlobal.Controls.Add(lblRightDec)
		Me.fraGlobal.Controls.Add(lblLeftDec)
		Me.fraGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGlobal.Location = New System.Drawing.Point(136, 15)
		Me.fraGlobal.Name = "fraGlobal"
		Me.fraGlobal.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGlobal.Size = New System.Drawing.Size(177, 86)
		Me.fraGlobal.TabIndex = 256
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "Global Places"
		'
		'_cboGlobal_3
		'
		Me._cboGlobal_3.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_3, CType(3, Short))
		Me._cboGlobal_3.Location = New System.Drawing.Point(120, 56)
		Me._cboGlobal_3.Name = "_cboGlobal_3"
		Me._cboGlobal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_3.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_3.TabIndex = 11
		'
		'_cboGlobal_2
		'
		Me._cboGlobal_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_2, CType(2, Short))
		Me._cboGlobal_2.Location = New System.Drawing.Point(120, 33)
		Me._cboGlobal_2.Name = "_cboGlobal_2"
		Me._cboGlobal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_2.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_2.TabIndex = 10
		'
		'_cboGlobal_1
		'
		Me._cboGlobal_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(Me._cboGlobal_1, CType(1, Short))
		Me._cboGlobal_1.Location = New System.Drawing.Point(120, 11)
		Me._cboGlobal_1.Name = "_cboGlobal_1"
		Me._cboGlobal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_1.Size = New System.Drawing.Size(41, 21)
		Me._cboGlobal_1.TabIndex = 9
		'
		'lblIntLeft
		'
		Me.lblIntLeft.BackColor = System.Drawing.SystemColors.Control
		Me.lblIntLeft.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIntLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIntLeft.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIntLeft.Location = New System.Drawing.Point(16, 59)
		Me.lblIntLeft.Name = "lblIntLeft"
		Me.lblIntLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIntLeft.Size = New System.Drawing.Size(101, 16)
		Me.lblIntLeft.TabIndex = 259
		Me.lblIntLeft.Text = "Interger Left Places"
		'
		'lblRightDec
		'
		Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRightDec.Location = New System.Drawing.Point(16, 37)
		Me.lblRightDec.Name = "lblRightDec"
		Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRightDec.Size = New System.Drawing.Size(101, 16)
		Me.lblRightDec.TabIndex = 258
		Me.lblRightDec.Text = "Right Places"
		'
		'lblLeftDec
		'
		Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeftDec.Location = New System.Drawing.Point(16, 15)
		Me.lblLeftDec.Name = "lblLeftDec"
		Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLeftDec.Size = New System.Drawing.Size(101, 16)
		Me.lblLeftDec.TabIndex = 257
		Me.lblLeftDec.Text = "Left Places"
		'
		'fraNumber
		'
		Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
		Me.fraNumber.Controls.Add(_chkNumFormat_1)
		Me.fraNumber.Controls.Add(_chkNumFormat_3)
		Me.fraNumber.Controls.Add(_chkNumFormat_2)
		Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraNumber.Location = New System.Drawing.Point(12, 15)
		Me.fraNumber.Name = "fraNumber"
		Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
		Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraNumber.Size = New System.Drawing.Size(113, 75)
		Me.fraNumber.TabIndex = 255
		Me.fraNumber.TabStop = False
		Me.fraNumber.Text = "Number Format"
		'
		'_chkNumFormat_1
		'
		Me._chkNumFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_1, CType(1, Short))
		Me._chkNumFormat_1.Location = New System.Drawing.Point(12, 15)
		Me._chkNumFormat_1.Name = "_chkNumFormat_1"
		Me._chkNumFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_1.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_1.TabIndex = 4
		Me._chkNumFormat_1.Text = "Leading Zeros"
		Me._chkNumFormat_1.UseVisualStyleBackColor = False
		'
		'_chkNumFormat_3
		'
		Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_3, CType(3, Short))
		Me._chkNumFormat_3.Location = New System.Drawing.Point(12, 45)
		Me._chkNumFormat_3.Name = "_chkNumFormat_3"
		Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_3.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_3.TabIndex = 6
		Me._chkNumFormat_3.Text = "Decimals"
		Me._chkNumFormat_3.UseVisualStyleBackColor = False
		'
		'_chkNumFormat_2
		'
		Me._chkNumFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(Me._chkNumFormat_2, CType(2, Short))
		Me._chkNumFormat_2.Location = New System.Drawing.Point(12, 30)
		Me._chkNumFormat_2.Name = "_chkNumFormat_2"
		Me._chkNumFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_2.Size = New System.Drawing.Size(97, 16)
		Me._chkNumFormat_2.TabIndex = 5
		Me._chkNumFormat_2.Text = "Trailing Zeros"
		Me._chkNumFormat_2.UseVisualStyleBackColor = False
		'
		'_SSTab1_TabPage2
		'
		Me._SSTab1_TabPage2.Controls.Add(txtLibrary)
		Me._SSTab1_TabPage2.Controls.Add(fraArcOutput)
		Me._SSTab1_TabPage2.Controls.Add(fraMiscSeq)
		Me._SSTab1_TabPage2.Controls.Add(fraPostMisc)
		Me._SSTab1_TabPage2.Controls.Add(txtMiscCode)
		Me._SSTab1_TabPage2.Controls.Add(lblLibrary)
		Me._SSTab1_TabPage2.Controls.Add(lblMiscCode)
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "Misc."
		'
		'txtLibrary
		'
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
		Me.txtLibrary.TabIndex = 433
		Me.txtLibrary.TabStop = False
		'
		'fraArcOutput
		'
		Me.fraArcOutput.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcOutput.Controls.Add(fraArcCenters)
		Me.fraArcOutput.Controls.Add(_fraArc_1)
		Me.fraArcOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcOutput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcOutput.Location = New System.Drawing.Point(336, 26)
		Me.fraArcOutput.Name = "fraArcOutput"
		Me.fraArcOutput.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcOutput.Size = New System.Drawing.Size(349, 209)
		Me.fraArcOutput.TabIndex = 238
		Me.fraArcOutput.TabStop = False
		Me.fraArcOutput.Text = "Arcs"
		'
		'fraArcCenters
		'
		Me.fraArcCenters.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenters.Controls.Add(_optArcCenter_4)
		Me.fraArcCenters.Controls.Add(_optArcCenter_1)
		Me.fraArcCenters.Controls.Add(_optArcCenter_3)
		Me.fraArcCenters.Controls.Add(_optArcCenter_2)
		Me.fraArcCenters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenters.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenters.Location = New System.Drawing.Point(12, 15)
		Me.fraArcCenters.Name = "fraArcCenters"
		Me.fraArcCenters.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenters.Size = New System.Drawing.Size(325, 109)
		Me.fraArcCenters.TabIndex = 241
		Me.fraArcCenters.TabStop = False
		Me.fraArcCenters.Text = "Arc Centers"
		'
		'_optArcCenter_4
		'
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
		'
		'_optArcCenter_1
		'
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
		'
		'_optArcCenter_3
		'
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
		'
		'_optArcCenter_2
		'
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
		'
		'_fraArc_1
		'
		Me._fraArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._fraArc_1.Controls.Add(txtArcRound)
		Me._fraArc_1.Controls.Add(chkSmallArc)
		Me._fraArc_1.Controls.Add(_lblArcRound_1)
		Me._fraArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArc.SetIndex(Me._fraArc_1, CType(1, Short))
		Me._fraArc_1.Location = New System.Drawing.Point(12, 126)
		Me._fraArc_1.Name = "_fraArc_1"
		Me._fraArc_1.Padding = New System.Windows.Forms.Padding(0)
		Me._fraArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraArc_1.Size = New System.Drawing.Size(325, 71)
		Me._fraArc_1.TabIndex = 239
		Me._fraArc_1.TabStop = False
		Me._fraArc_1.Text = "Arc Reselution"
		'
		'txtArcRound
		'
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
		'
		'chkSmallArc
		'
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
		'
		'_lblArcRound_1
		'
		Me._lblArcRound_1.BackColor = System.Drawing.SystemColors.Control
		Me._lblArcRound_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblArcRound_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblArcRound_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblArcRound.SetIndex(Me._lblArcRound_1, CType(1, Short))
		Me._lblArcRound_1.Location = New System.Drawing.Point(60, 41)
		Me._lblArcRound_1.Name = "_lblArcRound_1"
		Me._lblArcRound_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblArcRound_1.Size = New System.Drawing.Size(109, 16)
		Me._lblArcRound_1.TabIndex = 240
		Me._lblArcRound_1.Text = "Arc Rounding Point"
		'
		'fraMiscSeq
		'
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
		Me.fraMiscSeq.TabIndex = 232
		Me.fraMiscSeq.TabStop = False
		Me.fraMiscSeq.Text = "Sequence"
		'
		'_txtSeq_1
		'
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
		'
		'fraMiscSeqOut
		'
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
		Me.fraMiscSeqOut.TabIndex = 233
		Me.fraMiscSeqOut.TabStop = False
		Me.fraMiscSeqOut.Text = "Sequence Output"
		'
		'_optSeq_6
		'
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
		'
		'_optSeq_5
		'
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
		'
		'_optSeq_4
		'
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
		'
		'_optSeq_3
		'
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
		'
		'_optSeq_2
		'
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
		'
		'_optSeq_1
		'
		Me._optSeq_1.BackColor = System.Drawing.SystemColors.Control
		Me._optSeq_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optSeq_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
