Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.lblControllerNAme.Name = "lblControllerNAme"
        Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblControllerNAme.Size = New System.Drawing.Size(109, 12)
        Me.lblControllerNAme.TabIndex = 259
        Me.lblControllerNAme.Text = "Controller Name"
        Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
        Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachineName.Location = New System.Drawing.Point(16, 22)
        Me.lblMachineName.Name = "lblMachineName"
        Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMachineName.Size = New System.Drawing.Size(109, 12)
        Me.lblMachineName.TabIndex = 258
        Me.lblMachineName.Text = "Machine Name"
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
        Me.txtMachCode.TabIndex = 257
        Me.txtMachCode.TabStop = False
        Me.txtMachCode.WordWrap = False
        Me._SSTab1_TabPage1.Controls.Add(Me.fraFormat)
        Me._SSTab1_TabPage1.Controls.Add(Me._fraMisc_0)
        Me._SSTab1_TabPage1.Controls.Add(Me.fraArcs)
        Me._SSTab1_TabPage1.Controls.Add(Me.txtHeaderCode)
        Me._SSTab1_TabPage1.Controls.Add(Me.lblHeaderCode)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Header"
        Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
        Me.fraFormat.Controls.Add(Me.fraMetric)
        Me.fraFormat.Controls.Add(Me.fraInteger)
        Me.fraFormat.Controls.Add(Me.fraGlobal)
        Me.fraFormat.Controls.Add(Me.fraNumber)
        Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFormat.Location = New System.Drawing.Point(12, 26)
        Me.fraFormat.Name = "fraFormat"
        Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFormat.Size = New System.Drawing.Size(325, 168)
        Me.fraFormat.TabIndex = 248
        Me.fraFormat.TabStop = False
        Me.fraFormat.Text = "Format"
        Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
        Me.fraMetric.Controls.Add(Me._cboMetric_1)
        Me.fraMetric.Controls.Add(Me.lblShiftPlaces)
        Me.fraMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMetric.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMetric.Location = New System.Drawing.Point(136, 108)
        Me.fraMetric.Name = "fraMetric"
        Me.fraMetric.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMetric.Size = New System.Drawing.Size(177, 49)
        Me.fraMetric.TabIndex = 255
        Me.fraMetric.TabStop = False
        Me.fraMetric.Text = "Metric Place Shift"
        Me._cboMetric_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboMetric_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboMetric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboMetric_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMetric.SetIndex(_cboMetric_1, CType(1, Short))
        Me._cboMetric_1.Location = New System.Drawing.Point(120, 15)
        Me._cboMetric_1.Name = "_cboMetric_1"
        Me._cboMetric_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboMetric_1.Size = New System.Drawing.Size(41, 21)
        Me._cboMetric_1.TabIndex = 12
        Me.lblShiftPlaces.BackColor = System.Drawing.SystemColors.Control
        Me.lblShiftPlaces.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShiftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShiftPlaces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblShiftPlaces.Location = New System.Drawing.Point(12, 19)
        Me.lblShiftPlaces.Name = "lblShiftPlaces"
        Me.lblShiftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShiftPlaces.Size = New System.Drawing.Size(101, 12)
        Me.lblShiftPlaces.TabIndex = 429
        Me.lblShiftPlaces.Text = "Shift Places"
        Me.fraInteger.BackColor = System.Drawing.SystemColors.Control
        Me.fraInteger.Controls.Add(Me._chkIntFormat_2)
        Me.fraInteger.Controls.Add(Me._chkIntFormat_1)
        Me.fraInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraInteger.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraInteger.Location = New System.Drawing.Point(12, 100)
        Me.fraInteger.Name = "fraInteger"
        Me.fraInteger.Padding = New System.Windows.Forms.Padding(0)
        Me.fraInteger.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraInteger.Size = New System.Drawing.Size(113, 57)
        Me.fraInteger.TabIndex = 254
        Me.fraInteger.TabStop = False
        Me.fraInteger.Text = "Integer Format"
        Me._chkIntFormat_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkIntFormat_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIntFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIntFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIntFormat.SetIndex(_chkIntFormat_2, CType(2, Short))
        Me._chkIntFormat_2.Location = New System.Drawing.Point(12, 30)
        Me._chkIntFormat_2.Name = "_chkIntFormat_2"
        Me._chkIntFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIntFormat_2.Size = New System.Drawing.Size(97, 15)
        Me._chkIntFormat_2.TabIndex = 8
        Me._chkIntFormat_2.Text = "Trailing Zeros"
        Me._chkIntFormat_2.UseVisualStyleBackColor = False
        Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIntFormat.SetIndex(_chkIntFormat_1, CType(1, Short))
        Me._chkIntFormat_1.Location = New System.Drawing.Point(12, 15)
        Me._chkIntFormat_1.Name = "_chkIntFormat_1"
        Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkIntFormat_1.Size = New System.Drawing.Size(97, 15)
        Me._chkIntFormat_1.TabIndex = 7
        Me._chkIntFormat_1.Text = "Leading Zeros"
        Me._chkIntFormat_1.UseVisualStyleBackColor = False
        Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
        Me.fraGlobal.Controls.Add(Me._cboGlobal_3)
        Me.fraGlobal.Controls.Add(Me._cboGlobal_2)
        Me.fraGlobal.Controls.Add(Me._cboGlobal_1)
        Me.fraGlobal.Controls.Add(Me.lblIntLeft)
        Me.fraGlobal.Controls.Add(Me.lblRightDec)
        Me.fraGlobal.Controls.Add(Me.lblLeftDec)
        Me.fraGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraGlobal.Location = New System.Drawing.Point(136, 15)
        Me.fraGlobal.Name = "fraGlobal"
        Me.fraGlobal.Padding = New System.Windows.Forms.Padding(0)
        Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGlobal.Size = New System.Drawing.Size(177, 86)
        Me.fraGlobal.TabIndex = 250
        Me.fraGlobal.TabStop = False
        Me.fraGlobal.Text = "Global Places"
        Me._cboGlobal_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboGlobal_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGlobal_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGlobal_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGlobal.SetIndex(_cboGlobal_3, CType(3, Short))
        Me._cboGlobal_3.Location = New System.Drawing.Point(120, 56)
        Me._cboGlobal_3.Name = "_cboGlobal_3"
        Me._cboGlobal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGlobal_3.Size = New System.Drawing.Size(41, 21)
        Me._cboGlobal_3.TabIndex = 11
        Me._cboGlobal_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboGlobal_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGlobal_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGlobal_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGlobal.SetIndex(_cboGlobal_2, CType(2, Short))
        Me._cboGlobal_2.Location = New System.Drawing.Point(120, 33)
        Me._cboGlobal_2.Name = "_cboGlobal_2"
        Me._cboGlobal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGlobal_2.Size = New System.Drawing.Size(41, 21)
        Me._cboGlobal_2.TabIndex = 10
        Me._cboGlobal_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboGlobal_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboGlobal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cboGlobal_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboGlobal.SetIndex(_cboGlobal_1, CType(1, Short))
        Me._cboGlobal_1.Location = New System.Drawing.Point(120, 11)
        Me._cboGlobal_1.Name = "_cboGlobal_1"
        Me._cboGlobal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboGlobal_1.Size = New System.Drawing.Size(41, 21)
        Me._cboGlobal_1.TabIndex = 9
        Me.lblIntLeft.BackColor = System.Drawing.SystemColors.Control
        Me.lblIntLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIntLeft.Location = New System.Drawing.Point(16, 59)
        Me.lblIntLeft.Name = "lblIntLeft"
        Me.lblIntLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntLeft.Size = New System.Drawing.Size(101, 16)
        Me.lblIntLeft.TabIndex = 253
        Me.lblIntLeft.Text = "Interger Left Places"
        Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
        Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRightDec.Location = New System.Drawing.Point(16, 37)
        Me.lblRightDec.Name = "lblRightDec"
        Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRightDec.Size = New System.Drawing.Size(101, 16)
        Me.lblRightDec.TabIndex = 252
        Me.lblRightDec.Text = "Right Places"
        Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
        Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLeftDec.Location = New System.Drawing.Point(16, 15)
        Me.lblLeftDec.Name = "lblLeftDec"
        Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLeftDec.Size = New System.Drawing.Size(101, 16)
        Me.lblLeftDec.TabIndex = 251
        Me.lblLeftDec.Text = "Left Places"
        Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
        Me.fraNumber.Controls.Add(Me._chkNumFormat_1)
        Me.fraNumber.Controls.Add(Me._chkNumFormat_3)
        Me.fraNumber.Controls.Add(Me._chkNumFormat_2)
        Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNumber.Location = New System.Drawing.Point(12, 15)
        Me.fraNumber.Name = "fraNumber"
        Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
        Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraNumber.Size = New System.Drawing.Size(113, 75)
        Me.fraNumber.TabIndex = 249
        Me.fraNumber.TabStop = False
        Me.fraNumber.Text = "Number Format"
        Me._chkNumFormat_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkNumFormat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkNumFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkNumFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNumFormat.SetIndex(_chkNumFormat_1, CType(1, Short))
        Me._chkNumFormat_1.Location = New System.Drawing.Point(12, 15)
        Me._chkNumFormat_1.Name = "_chkNumFormat_1"
        Me._chkNumFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkNumFormat_1.Size = New System.Drawing.Size(97, 15)
        Me._chkNumFormat_1.TabIndex = 4
        Me._chkNumFormat_1.Text = "Leading Zeros"
        Me._chkNumFormat_1.UseVisualStyleBackColor = False
        Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNumFormat.SetIndex(_chkNumFormat_3, CType(3, Short))
        Me._chkNumFormat_3.Location = New System.Drawing.Point(12, 45)
        Me._chkNumFormat_3.Name = "_chkNumFormat_3"
        Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkNumFormat_3.Size = New System.Drawing.Size(97, 15)
        Me._chkNumFormat_3.TabIndex = 6
        Me._chkNumFormat_3.Text = "Decimals"
        Me._chkNumFormat_3.UseVisualStyleBackColor = False
        Me._chkNumFormat_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkNumFormat_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkNumFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkNumFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNumFormat.SetIndex(_chkNumFormat_2, CType(2, Short))
        Me._chkNumFormat_2.Location = New System.Drawing.Point(12, 30)
        Me._chkNumFormat_2.Name = "_chkNumFormat_2"
        Me._chkNumFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkNumFormat_2.Size = New System.Drawing.Size(97, 15)
        Me._chkNumFormat_2.TabIndex = 5
        Me._chkNumFormat_2.Text = "Trailing Zeros"
        Me._chkNumFormat_2.UseVisualStyleBackColor = False
        Me._fraMisc_0.BackColor = System.Drawing.SystemColors.Control
        Me._fraMisc_0.Controls.Add(Me.fraSystem)
        Me._fraMisc_0.Controls.Add(Me.fraMacroCall)
        Me._fraMisc_0.Controls.Add(Me.chkDualSpindle)
        Me._fraMisc_0.Controls.Add(Me.txtMaxLine)
        Me._fraMisc_0.Controls.Add(Me.chkSpaces)
        Me._fraMisc_0.Controls.Add(Me.lblMaxLine)
        Me._fraMisc_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._fraMisc_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMisc.SetIndex(_fraMisc_0, CType(0, Short))
        Me._fraMisc_0.Location = New System.Drawing.Point(12, 201)
        Me._fraMisc_0.Name = "_fraMisc_0"
        Me._fraMisc_0.Padding = New System.Windows.Forms.Padding(0)
        Me._fraMisc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._fraMisc_0.Size = New System.Drawing.Size(681, 86)
        Me._fraMisc_0.TabIndex = 247
        Me._fraMisc_0.TabStop = False
        Me._fraMisc_0.Text = "Miscellaneous"
        Me.fraSystem.BackColor = System.Drawing.SystemColors.Control
        Me.fraSystem.Controls.Add(Me.opt2Axis)
        Me.fraSystem.Controls.Add(Me.opt4Axis)
        Me.fraSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSystem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSystem.Location = New System.Drawing.Point(444, 15)
        Me.fraSystem.Name = "fraSystem"
        Me.fraSystem.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraSystem.Size = New System.Drawing.Size(225, 57)
        Me.fraSystem.TabIndex = 479
        Me.fraSystem.TabStop = False
        Me.fraSystem.Text = "Lathe System Type"
        Me.opt2Axis.BackColor = System.Drawing.SystemColors.Control
        Me.opt2Axis.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt2Axis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Axis.Location = New System.Drawing.Point(12, 15)
        Me.opt2Axis.Name = "opt2Axis"
        Me.opt2Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Axis.Size = New System.Drawing.Size(89, 15)
        Me.opt2Axis.TabIndex = 25
        Me.opt2Axis.TabStop = True
        Me.opt2Axis.Text = "2 Axis"
        Me.opt2Axis.UseVisualStyleBackColor = False
        Me.opt4Axis.BackColor = System.Drawing.SystemColors.Control
        Me.opt4Axis.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt4Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt4Axis.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt4Axis.Location = New System.Drawing.Point(12, 30)
        Me.opt4Axis.Name = "opt4Axis"
        Me.opt4Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt4Axis.Size = New System.Drawing.Size(89, 15)
        Me.opt4Axis.TabIndex = 26
        Me.opt4Axis.TabStop = True
        Me.opt4Axis.Text = "4 Axis"
        Me.opt4Axis.UseVisualStyleBackColor = False
        Me.fraMacroCall.BackColor = System.Drawing.SystemColors.Control
        Me.fraMacroCall.Controls.Add(Me._optMacroCall_2)
        Me.fraMacroCall.Controls.Add(Me._optMacroCall_1)
        Me.fraMacroCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMacroCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraMacroCall.Location = New System.Drawing.Point(212, 15)
        Me.fraMacroCall.Name = "fraMacroCall"
        Me.fraMacroCall.Padding = New System.Windows.Forms.Padding(0)
        Me.fraMacroCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMacroCall.Size = New System.Drawing.Size(217, 57)
        Me.fraMacroCall.TabIndex = 478
        Me.fraMacroCall.TabStop = False
        Me.fraMacroCall.Text = "Macro Calls"
        Me._optMacroCall_2.BackColor = System.Drawing.SystemColors.Control
        Me._optMacroCall_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMacroCall_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMacroCall_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMacroCall.SetIndex(_optMacroCall_2, CType(2, Short))
        Me._optMacroCall_2.Location = New System.Drawing.Point(12, 30)
        Me._optMacroCall_2.Name = "_optMacroCall_2"
        Me._optMacroCall_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMacroCall_2.Size = New System.Drawing.Size(93, 15)
        Me._optMacroCall_2.TabIndex = 24
        Me._optMacroCall_2.TabStop = True
        Me._optMacroCall_2.Text = "False"
        Me._optMacroCall_2.UseVisualStyleBackColor = False
        Me._optMacroCall_1.BackColor = System.Drawing.SystemColors.Control
        Me._optMacroCall_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optMacroCall_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optMacroCall_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMacroCall.SetIndex(_optMacroCall_1, CType(1, Short))
        Me._optMacroCall_1.Location = New System.Drawing.Point(12, 15)
        Me._optMacroCall_1.Name = "_optMacroCall_1"
        Me._optMacroCall_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optMacroCall_1.Size = New System.Drawing.Size(93, 15)
        Me._optMacroCall_1.TabIndex = 23
        Me._optMacroCall_1.TabStop = True
        Me._optMacroCall_1.Text = "True"
        Me._optMacroCall_1.UseVisualStyleBackColor = False
        Me.chkDualSpindle.BackColor = System.Drawing.SystemColors.Control
        Me.chkDualSpindle.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDualSpindle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDualSpindle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDualSpindle.Location = New System.Drawing.Point(12, 30)
        Me.chkDualSpindle.Name = "chkDualSpindle"
        Me.chkDualSpindle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDualSpindle.Size = New System.Drawing.Size(169, 15)
        Me.chkDualSpindle.TabIndex = 21
        Me.chkDualSpindle.Text = "Dual Spindle"
        Me.chkDualSpindle.UseVisualStyleBackColor = False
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
        Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
        Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSpaces.Location = New System.Drawing.Point(12, 15)
        Me.chkSpaces.Name = "chkSpaces"
        Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSpaces.Size = New System.Drawing.Size(169, 15)
        Me.chkSpaces.TabIndex = 20
        Me.chkSpaces.Text = "Spaces Between Commands"
        Me.chkSpaces.UseVisualStyleBackColor = False
        Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxLine.Location = New System.Drawing.Point(12, 56)
        Me.lblMaxLine.Name = "lblMaxLine"
        Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxLine.Size = New System.Drawing.Size(113, 12)
        Me.lblMaxLine.TabIndex = 404
        Me.lblMaxLine.Text = "Maximum Line Length"
        Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcs.Controls.Add(Me.fraArcQuadrants)
        Me.fraArcs.Controls.Add(Me.fraArcCenter)
        Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcs.Location = New System.Drawing.Point(348, 26)
        Me.fraArcs.Name = "fraArcs"
        Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcs.Size = New System.Drawing.Size(345, 168)
        Me.fraArcs.TabIndex = 244
        Me.fraArcs.TabStop = False
        Me.fraArcs.Text = "Arcs"
        Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_5)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_4)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_3)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_2)
        Me.fraArcQuadrants.Controls.Add(Me._optQuad_1)
        Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcQuadrants.Location = New System.Drawing.Point(144, 15)
        Me.fraArcQuadrants.Name = "fraArcQuadrants"
        Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcQuadrants.Size = New System.Drawing.Size(189, 94)
        Me.fraArcQuadrants.TabIndex = 246
        Me.fraArcQuadrants.TabStop = False
        Me.fraArcQuadrants.Text = "Arc Quadrants"
        Me._optQuad_5.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(_optQuad_5, CType(5, Short))
        Me._optQuad_5.Location = New System.Drawing.Point(16, 74)
        Me._optQuad_5.Name = "_optQuad_5"
        Me._optQuad_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_5.Size = New System.Drawing.Size(169, 15)
        Me._optQuad_5.TabIndex = 19
        Me._optQuad_5.TabStop = True
        Me._optQuad_5.Text = "Simulate with Linear Moves"
        Me._optQuad_5.UseVisualStyleBackColor = False
        Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(_optQuad_4, CType(4, Short))
        Me._optQuad_4.Location = New System.Drawing.Point(16, 59)
        Me._optQuad_4.Name = "_optQuad_4"
        Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_4.Size = New System.Drawing.Size(169, 15)
        Me._optQuad_4.TabIndex = 18
        Me._optQuad_4.TabStop = True
        Me._optQuad_4.Text = "360 Degrees (Full)"
        Me._optQuad_4.UseVisualStyleBackColor = False
        Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(_optQuad_3, CType(3, Short))
        Me._optQuad_3.Location = New System.Drawing.Point(16, 45)
        Me._optQuad_3.Name = "_optQuad_3"
        Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_3.Size = New System.Drawing.Size(169, 15)
        Me._optQuad_3.TabIndex = 17
        Me._optQuad_3.TabStop = True
        Me._optQuad_3.Text = "359 Degrees Max."
        Me._optQuad_3.UseVisualStyleBackColor = False
        Me._optQuad_2.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(_optQuad_2, CType(2, Short))
        Me._optQuad_2.Location = New System.Drawing.Point(16, 30)
        Me._optQuad_2.Name = "_optQuad_2"
        Me._optQuad_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_2.Size = New System.Drawing.Size(169, 15)
        Me._optQuad_2.TabIndex = 16
        Me._optQuad_2.TabStop = True
        Me._optQuad_2.Text = "180 Degrees Max."
        Me._optQuad_2.UseVisualStyleBackColor = False
        Me._optQuad_1.BackColor = System.Drawing.SystemColors.Control
        Me._optQuad_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optQuad_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optQuad_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optQuad.SetIndex(_optQuad_1, CType(1, Short))
        Me._optQuad_1.Location = New System.Drawing.Point(16, 15)
        Me._optQuad_1.Name = "_optQuad_1"
        Me._optQuad_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optQuad_1.Size = New System.Drawing.Size(169, 15)
        Me._optQuad_1.TabIndex = 15
        Me._optQuad_1.TabStop = True
        Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
        Me._optQuad_1.UseVisualStyleBackColor = False
        Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
        Me.fraArcCenter.Controls.Add(Me._optArc_2)
        Me.fraArcCenter.Controls.Add(Me._optArc_1)
        Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraArcCenter.Location = New System.Drawing.Point(12, 15)
        Me.fraArcCenter.Name = "fraArcCenter"
        Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
        Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraArcCenter.Size = New System.Drawing.Size(121, 94)
        Me.fraArcCenter.TabIndex = 245
        Me.fraArcCenter.TabStop = False
        Me.fraArcCenter.Text = "Arc Centers"
        Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
        Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArc.SetIndex(_optArc_2, CType(2, Short))
        Me._optArc_2.Location = New System.Drawing.Point(16, 30)
        Me._optArc_2.Name = "_optArc_2"
        Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArc_2.Size = New System.Drawing.Size(101, 15)
        Me._optArc_2.TabIndex = 14
        Me._optArc_2.TabStop = True
        Me._optArc_2.Text = "Radial - X,Y,R"
        Me._optArc_2.UseVisualStyleBackColor = False
        Me._optArc_1.BackColor = System.Drawing.SystemColors.Control
        Me._optArc_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optArc_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optArc.SetIndex(_optArc_1, CType(1, Short))
        Me._optArc_1.Location = New System.Drawing.Point(16, 15)
        Me._optArc_1.Name = "_optArc_1"
        Me._optArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optArc_1.Size = New System.Drawing.Size(101, 15)
        Me._optArc_1.TabIndex = 13
        Me._optArc_1.TabStop = True
        Me._optArc_1.Text = "Center - X,Y,I,J"
        Me._optArc_1.UseVisualStyleBackColor = False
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
        Me.txtHeaderCode.TabIndex = 243
        Me.txtHeaderCode.TabStop = False
        Me.txtHeaderCode.WordWrap = False
        Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeaderCode.Location = New System.Drawing.Point(12, 312)
        Me.lblHeaderCode.Name = "lblHeaderCode"
        Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeaderCode.Size = New System.Drawing.Size(97, 12)
        Me.lblHeaderCode.TabIndex = 236
        Me.lblHeaderCode.Text = "Header  Code:"
        Me._SSTab1_TabPage2.Controls.Add(Me.lblMiscCode)
        Me._SSTab1_TabPage2.Controls.Add(Me.lblLibrary)
        Me._SSTab1_TabPage2.Controls.Add(Me.txtMiscCode)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraPostMisc)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraMiscSeq)
        Me._SSTab1_TabPage2.Controls.Add(Me.fraArcOutput)
        Me._SSTab1_TabPage2.Controls.Add(Me.txtLibrary)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(789, 744)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Misc."
        Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMiscCode.Location = New System.Drawing.Point(12, 457)
        Me.lblMiscCode.Name = "lblMiscCode"
        Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMiscCode.Size = New System.Drawing.Size(177, 12)
        Me.lblMiscCode.TabIndex = 241
        Me.lblMiscCode.Text = "Miscellaneous Code:"
        Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
        Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLibrary.Location = New System.Drawing.Point(380, 475)
        Me.lblLibrary.Name = "lblLibrary"
        Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLibrary.Size = New System.Drawing.Size(85, 12)
        Me.lblLibrary.TabIndex = 428
        Me.lblLibrary.Text = "Library File "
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
        Me.txtMiscCode.TabIndex = 223
        Me.txtMiscCode.TabStop = False
        Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
        Me.fraPostMisc.Controls.Add(Me.fraXGauge)
        Me.fraPostMisc.Controls.Add(Me.fraZGauge)
        Me.fraPostMisc.Controls.Add(Me.fraTail)
        Me.fraPostMisc.Controls.Add(Me.fraGCodeStyle)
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
        Me.fraPostMisc.TabIndex = 225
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
        Me.fraXGauge.TabIndex = 477
        Me.fraXGauge.TabStop = False
        Me.fraXGauge.Text = "X Gauge Length"
        Me._optXGauge_3.BackColor = System.Drawing.SystemColors.Control
        Me._optXGauge_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXGauge.SetIndex(_optXGauge_3, CType(3, Short))
        Me._optXGauge_3.Location = New System.Drawing.Point(12, 45)
        Me._optXGauge_3.Name = "_optXGauge_3"
        Me._optXGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXGauge_3.Size = New System.Drawing.Size(153, 16)
        Me._optXGauge_3.TabIndex = 59
        Me._optXGauge_3.TabStop = True
        Me._optXGauge_3.Text = "Neither Add or Subtract"
        Me._optXGauge_3.UseVisualStyleBackColor = False
        Me._optXGauge_2.BackColor = System.Drawing.SystemColors.Control
        Me._optXGauge_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXGauge.SetIndex(_optXGauge_2, CType(2, Short))
        Me._optXGauge_2.Location = New System.Drawing.Point(12, 30)
        Me._optXGauge_2.Name = "_optXGauge_2"
        Me._optXGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXGauge_2.Size = New System.Drawing.Size(153, 16)
        Me._optXGauge_2.TabIndex = 58
        Me._optXGauge_2.TabStop = True
        Me._optXGauge_2.Text = "Add to Output"
        Me._optXGauge_2.UseVisualStyleBackColor = False
        Me._optXGauge_1.BackColor = System.Drawing.SystemColors.Control
        Me._optXGauge_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optXGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optXGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optXGauge.SetIndex(_optXGauge_1, CType(1, Short))
        Me._optXGauge_1.Location = New System.Drawing.Point(12, 15)
        Me._optXGauge_1.Name = "_optXGauge_1"
        Me._optXGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optXGauge_1.Size = New System.Drawing.Size(153, 16)
        Me._optXGauge_1.TabIndex = 57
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
        Me.fraZGauge.TabIndex = 476
        Me.fraZGauge.TabStop = False
        Me.fraZGauge.Text = "Z Gauge Length"
        Me._optZGauge_3.BackColor = System.Drawing.SystemColors.Control
        Me._optZGauge_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optZGauge_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optZGauge_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZGauge.SetIndex(_optZGauge_3, CType(3, Short))
        Me._optZGauge_3.Location = New System.Drawing.Point(12, 45)
        Me._optZGauge_3.Name = "_optZGauge_3"
        Me._optZGauge_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optZGauge_3.Size = New System.Drawing.Size(157, 16)
        Me._optZGauge_3.TabIndex = 56
        Me._optZGauge_3.TabStop = True
        Me._optZGauge_3.Text = "Neither Add or Subtract"
        Me._optZGauge_3.UseVisualStyleBackColor = False
        Me._optZGauge_2.BackColor = System.Drawing.SystemColors.Control
        Me._optZGauge_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optZGauge_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optZGauge_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZGauge.SetIndex(_optZGauge_2, CType(2, Short))
        Me._optZGauge_2.Location = New System.Drawing.Point(12, 30)
        Me._optZGauge_2.Name = "_optZGauge_2"
        Me._optZGauge_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optZGauge_2.Size = New System.Drawing.Size(157, 16)
        Me._optZGauge_2.TabIndex = 55
        Me._optZGauge_2.TabStop = True
        Me._optZGauge_2.Text = "Add to Output"
        Me._optZGauge_2.UseVisualStyleBackColor = False
        Me._optZGauge_1.BackColor = System.Drawing.SystemColors.Control
        Me._optZGauge_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optZGauge_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optZGauge_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZGauge.SetIndex(_optZGauge_1, CType(1, Short))
        Me._optZGauge_1.Location = New System.Drawing.Point(12, 15)
        Me._optZGauge_1.Name = "_optZGauge_1"
        Me._optZGauge_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optZGauge_1.Size = New System.Drawing.Size(157, 16)
        Me._optZGauge_1.TabIndex = 54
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
        Me.fraTail.TabIndex = 473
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
        Me.lblTailOut.TabIndex = 475
        Me.lblTailOut.Text = "Parts Catcher Reverse"
        Me.lblTailIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblTailIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTailIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTailIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTailIn.Location = New System.Drawing.Point(16, 22)
        Me.lblTailIn.Name = "lblTailIn"
        Me.lblTailIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTailIn.Size = New System.Drawing.Size(121, 12)
        Me.lblTailIn.TabIndex = 474
        Me.lblTailIn.Text = "Parts Catcher Forward"
        Me.fraGCodeStyle.BackColor = System.Drawing.SystemColors.Control
        Me.fraGCodeStyle.Controls.Add(Me.optC)
        Me.fraGCodeStyle.Controls.Add(Me.optB)
        Me.fraGCodeStyle.Controls.Add(Me.optA)
        Me.fraGCodeStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGCodeStyle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraGCodeStyle.Location = New System.Drawing.Point(248, 15)
        Me.fraGCodeStyle.Name = "fraGCodeStyle"
        Me.fraGCodeStyle.Padding = New System.Windows.Forms.Padding(0)
        Me.fraGCodeStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGCodeStyle.Size = New System.Drawing.Size(113, 83)
        Me.fraGCodeStyle.TabIndex = 472
        Me.fraGCodeStyle.TabStop = False
        Me.fraGCodeStyle.Text = "G Code Style"
        Me.optC.BackColor = System.Drawing.SystemColors.Control
        Me.optC.Cursor = System.Windows.Forms.Cursors.Default
        Me.optC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optC.Location = New System.Drawing.Point(12, 45)
        Me.optC.Name = "optC"
        Me.optC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optC.Size = New System.Drawing.Size(81, 16)
        Me.optC.TabIndex = 50
        Me.optC.TabStop = True
        Me.optC.Text = "Style ""C"""
        Me.optC.UseVisualStyleBackColor = False
        Me.optB.BackColor = System.Drawing.SystemColors.Control
        Me.optB.Cursor = System.Windows.Forms.Cursors.Default
        Me.optB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optB.Location = New System.Drawing.Point(12, 30)
        Me.optB.Name = "optB"
        Me.optB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optB.Size = New System.Drawing.Size(81, 16)
        Me.optB.TabIndex = 49
        Me.optB.TabStop = True
        Me.optB.Text = "Style ""B"""
        Me.optB.UseVisualStyleBackColor = False
        Me.optA.BackColor = System.Drawing.SystemColors.Control
        Me.optA.Cursor = System.Windows.Forms.Cursors.Default
        Me.optA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optA.Location = New System.Drawing.Point(12, 15)
        Me.optA.Name = "optA"
        Me.optA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optA.Size = New System.Drawing.Size(81, 16)
        Me.optA.TabIndex = 48
        Me.optA.TabStop = True
        Me.optA.Text = "Style ""A"""
        Me.optA.UseVisualStyleBackColor = False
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
        Me.fraConfig.Size = New System.Drawing.Size(225, 83)
        Me.fraConfig.TabIndex = 454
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
    End Sub
#End Region
End Class
