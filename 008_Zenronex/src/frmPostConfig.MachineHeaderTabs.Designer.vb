Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.SSTab1.Controls.Add(_SSTab1_TabPage6)
		Me.SSTab1.Controls.Add(_SSTab1_TabPage7)
		Me.SSTab1.Controls.Add(_SSTab1_TabPage8)
		Me.SSTab1.Controls.Add(_SSTab1_TabPage9)
		Me.SSTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTab1.Location = New System.Drawing.Point(0, 62)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 0
		Me.SSTab1.Size = New System.Drawing.Size(1167, 909)
		Me.SSTab1.TabIndex = 0
		Me._SSTab1_TabPage0.Controls.Add(lblMachineCode)
		Me._SSTab1_TabPage0.Controls.Add(fraMachName)
		Me._SSTab1_TabPage0.Controls.Add(txtMachCode)
		Me._SSTab1_TabPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "Machine"
		Me.lblMachineCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineCode.Location = New System.Drawing.Point(14, 440)
		Me.lblMachineCode.Name = "lblMachineCode"
		Me.lblMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineCode.Size = New System.Drawing.Size(129, 27)
		Me.lblMachineCode.TabIndex = 228
		Me.lblMachineCode.Text = "Machine Code:"
		Me.fraMachName.BackColor = System.Drawing.SystemColors.Control
		Me.fraMachName.Controls.Add(fraMachine)
		Me.fraMachName.Controls.Add(fraCAMWorksVersion)
		Me.fraMachName.Controls.Add(fraLibraryVersion)
		Me.fraMachName.Controls.Add(fraPostLicense)
		Me.fraMachName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMachName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMachName.Location = New System.Drawing.Point(16, 26)
		Me.fraMachName.Name = "fraMachName"
		Me.fraMachName.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMachName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMachName.Size = New System.Drawing.Size(527, 411)
		Me.fraMachName.TabIndex = 256
		Me.fraMachName.TabStop = False
		Me.fraMachName.Text = "Post Descriptors"
		Me.fraMachine.Controls.Add(lblMachineName)
		Me.fraMachine.Controls.Add(lblTraverse)
		Me.fraMachine.Controls.Add(txtController)
		Me.fraMachine.Controls.Add(txtTraverse)
		Me.fraMachine.Controls.Add(lblControllerNAme)
		Me.fraMachine.Controls.Add(txtMachineName)
		Me.fraMachine.Location = New System.Drawing.Point(14, 23)
		Me.fraMachine.Name = "fraMachine"
		Me.fraMachine.Size = New System.Drawing.Size(496, 115)
		Me.fraMachine.TabIndex = 271
		Me.fraMachine.TabStop = False
		Me.fraMachine.Text = "Machine Info."
		Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineName.Location = New System.Drawing.Point(24, 21)
		Me.lblMachineName.Name = "lblMachineName"
		Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineName.Size = New System.Drawing.Size(109, 20)
		Me.lblMachineName.TabIndex = 258
		Me.lblMachineName.Text = "Machine Name"
		Me.lblTraverse.BackColor = System.Drawing.SystemColors.Control
		Me.lblTraverse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTraverse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTraverse.Location = New System.Drawing.Point(24, 70)
		Me.lblTraverse.Name = "lblTraverse"
		Me.lblTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTraverse.Size = New System.Drawing.Size(109, 19)
		Me.lblTraverse.TabIndex = 260
		Me.lblTraverse.Text = "Traverse Rate"
		Me.txtController.AcceptsReturn = True
		Me.txtController.BackColor = System.Drawing.SystemColors.Window
		Me.txtController.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtController.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtController.Location = New System.Drawing.Point(213, 46)
		Me.txtController.MaxLength = 0
		Me.txtController.Name = "txtController"
		Me.txtController.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtController.Size = New System.Drawing.Size(241, 23)
		Me.txtController.TabIndex = 2
		Me.txtTraverse.AcceptsReturn = True
		Me.txtTraverse.BackColor = System.Drawing.SystemColors.Window
		Me.txtTraverse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTraverse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTraverse.Location = New System.Drawing.Point(213, 71)
		Me.txtTraverse.MaxLength = 0
		Me.txtTraverse.Name = "txtTraverse"
		Me.txtTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTraverse.Size = New System.Drawing.Size(241, 23)
		Me.txtTraverse.TabIndex = 3
		Me.lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
		Me.lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblControllerNAme.Location = New System.Drawing.Point(24, 47)
		Me.lblControllerNAme.Name = "lblControllerNAme"
		Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblControllerNAme.Size = New System.Drawing.Size(109, 19)
		Me.lblControllerNAme.TabIndex = 259
		Me.lblControllerNAme.Text = "Controller Name"
		Me.txtMachineName.AcceptsReturn = True
		Me.txtMachineName.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachineName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachineName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachineName.Location = New System.Drawing.Point(213, 21)
		Me.txtMachineName.MaxLength = 0
		Me.txtMachineName.Name = "txtMachineName"
		Me.txtMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachineName.Size = New System.Drawing.Size(241, 23)
		Me.txtMachineName.TabIndex = 1
		Me.fraCAMWorksVersion.Controls.Add(chkCAMWorksVersion)
		Me.fraCAMWorksVersion.Controls.Add(txtCAMWorksVersion)
		Me.fraCAMWorksVersion.Controls.Add(chkCAMWorksVersionDate)
		Me.fraCAMWorksVersion.Controls.Add(txtCAMWorksVersionDate)
		Me.fraCAMWorksVersion.Location = New System.Drawing.Point(14, 144)
		Me.fraCAMWorksVersion.Name = "fraCAMWorksVersion"
		Me.fraCAMWorksVersion.Size = New System.Drawing.Size(496, 77)
		Me.fraCAMWorksVersion.TabIndex = 270
		Me.fraCAMWorksVersion.TabStop = False
		Me.fraCAMWorksVersion.Text = "CAMWorks Version"
		Me.chkCAMWorksVersion.AutoSize = True
		Me.chkCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCAMWorksVersion.Location = New System.Drawing.Point(9, 19)
		Me.chkCAMWorksVersion.Name = "chkCAMWorksVersion"
		Me.chkCAMWorksVersion.Size = New System.Drawing.Size(151, 21)
		Me.chkCAMWorksVersion.TabIndex = 261
		Me.chkCAMWorksVersion.Text = "CAMWorks Version"
		Me.chkCAMWorksVersion.UseVisualStyleBackColor = True
		Me.txtCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAMWorksVersion.Location = New System.Drawing.Point(215, 18)
		Me.txtCAMWorksVersion.Name = "txtCAMWorksVersion"
		Me.txtCAMWorksVersion.Size = New System.Drawing.Size(241, 23)
		Me.txtCAMWorksVersion.TabIndex = 262
		Me.chkCAMWorksVersionDate.AutoSize = True
		Me.chkCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCAMWorksVersionDate.Location = New System.Drawing.Point(9, 41)
		Me.chkCAMWorksVersionDate.Name = "chkCAMWorksVersionDate"
		Me.chkCAMWorksVersionDate.Size = New System.Drawing.Size(185, 21)
		Me.chkCAMWorksVersionDate.TabIndex = 263
		Me.chkCAMWorksVersionDate.Text = "CAMWorks Version Date"
		Me.chkCAMWorksVersionDate.UseVisualStyleBackColor = True
		Me.txtCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAMWorksVersionDate.Location = New System.Drawing.Point(215, 43)
		Me.txtCAMWorksVersionDate.Name = "txtCAMWorksVersionDate"
		Me.txtCAMWorksVersionDate.Size = New System.Drawing.Size(241, 23)
		Me.txtCAMWorksVersionDate.TabIndex = 264
		Me.fraLibraryVersion.Controls.Add(chkLibraryVersion)
		Me.fraLibraryVersion.Controls.Add(txtLibraryVersion)
		Me.fraLibraryVersion.Controls.Add(txtLibrarySubVersion)
		Me.fraLibraryVersion.Controls.Add(chkLibrarySubVersion)
		Me.fraLibraryVersion.Location = New System.Drawing.Point(13, 227)
		Me.fraLibraryVersion.Name = "fraLibraryVersion"
		Me.fraLibraryVersion.Size = New System.Drawing.Size(497, 74)
		Me.fraLibraryVersion.TabIndex = 269
		Me.fraLibraryVersion.TabStop = False
		Me.fraLibraryVersion.Text = "Post Library Version"
		Me.chkLibraryVersion.AutoSize = True
		Me.chkLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLibraryVersion.Location = New System.Drawing.Point(10, 19)
		Me.chkLibraryVersion.Name = "chkLibraryVersion"
		Me.chkLibraryVersion.Size = New System.Drawing.Size(126, 21)
		Me.chkLibraryVersion.TabIndex = 265
		Me.chkLibraryVersion.Text = "Library Version"
		Me.chkLibraryVersion.UseVisualStyleBackColor = True
		Me.txtLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibraryVersion.Location = New System.Drawing.Point(215, 17)
		Me.txtLibraryVersion.Name = "txtLibraryVersion"
		Me.txtLibraryVersion.Size = New System.Drawing.Size(241, 23)
		Me.txtLibraryVersion.TabIndex = 266
		Me.txtLibrarySubVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibrarySubVersion.Location = New System.Drawing.Point(215, 42)
		Me.txtLibrarySubVersion.Name = "txtLibrarySubVersion"
		Me.txtLibrarySubVersion.Size = New System.Drawing.Size(241, 23)
		Me.txtLibrarySubVersion.TabIndex = 268
		Me.chkLibrarySubVersion.AutoSize = True
		Me.chkLibrarySubVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLibrarySubVersion.Location = New System.Drawing.Point(10, 41)
		Me.chkLibrarySubVersion.Name = "chkLibrarySubVersion"
		Me.chkLibrarySubVersion.Size = New System.Drawing.Size(155, 21)
		Me.chkLibrarySubVersion.TabIndex = 267
		Me.chkLibrarySubVersion.Text = "Library Sub Version"
		Me.chkLibrarySubVersion.UseVisualStyleBackColor = True
		Me.fraPostLicense.Controls.Add(chkLicenseExperationDate)
		Me.fraPostLicense.Controls.Add(chkSysLicense)
		Me.fraPostLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostLicense.Location = New System.Drawing.Point(11, 312)
		Me.fraPostLicense.Name = "fraPostLicense"
		Me.fraPostLicense.Size = New System.Drawing.Size(424, 82)
		Me.fraPostLicense.TabIndex = 258
		Me.fraPostLicense.TabStop = False
		Me.fraPostLicense.Text = "Post License"
		Me.chkLicenseExperationDate.AutoSize = True
		Me.chkLicenseExperationDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLicenseExperationDate.Location = New System.Drawing.Point(12, 44)
		Me.chkLicenseExperationDate.Name = "chkLicenseExperationDate"
		Me.chkLicenseExperationDate.Size = New System.Drawing.Size(305, 21)
		Me.chkLicenseExperationDate.TabIndex = 271
		Me.chkLicenseExperationDate.Text = "Show License Expiration Date In CAMWorks"
		Me.chkLicenseExperationDate.UseVisualStyleBackColor = True
		Me.chkSysLicense.AutoSize = True
		Me.chkSysLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSysLicense.Location = New System.Drawing.Point(12, 25)
		Me.chkSysLicense.Name = "chkSysLicense"
		Me.chkSysLicense.Size = New System.Drawing.Size(309, 21)
		Me.chkSysLicense.TabIndex = 269
		Me.chkSysLicense.Text = "Show System License Number in CAMWorks"
		Me.chkSysLicense.UseVisualStyleBackColor = True
		Me.txtMachCode.AcceptsReturn = True
		Me.txtMachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachCode.Location = New System.Drawing.Point(16, 469)
		Me.txtMachCode.MaxLength = 0
		Me.txtMachCode.Multiline = True
		Me.txtMachCode.Name = "txtMachCode"
		Me.txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMachCode.Size = New System.Drawing.Size(454, 156)
		Me.txtMachCode.TabIndex = 257
		Me.txtMachCode.TabStop = False
		Me.txtMachCode.WordWrap = False
		Me._SSTab1_TabPage1.Controls.Add(fraFormat)
		Me._SSTab1_TabPage1.Controls.Add(_fraMisc_0)
		Me._SSTab1_TabPage1.Controls.Add(fraArcs)
		Me._SSTab1_TabPage1.Controls.Add(txtHeaderCode)
		Me._SSTab1_TabPage1.Controls.Add(lblHeaderCode)
		Me._SSTab1_TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(1159, 883)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Header"
		Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
		Me.fraFormat.Controls.Add(fraMetric)
		Me.fraFormat.Controls.Add(fraInteger)
		Me.fraFormat.Controls.Add(fraGlobal)
		Me.fraFormat.Controls.Add(fraNumber)
		Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFormat.Location = New System.Drawing.Point(3, 26)
		Me.fraFormat.Name = "fraFormat"
		Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFormat.Size = New System.Drawing.Size(366, 194)
		Me.fraFormat.TabIndex = 248
		Me.fraFormat.TabStop = False
		Me.fraFormat.Text = "Format"
		Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
		Me.fraMetric.Controls.Add(_cboMetric_1)
		Me.fraMetric.Controls.Add(lblShiftPlaces)
		Me.fraMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMetric.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMetric.Location = New System.Drawing.Point(172, 118)
		Me.fraMetric.Name = "fraMetric"
		Me.fraMetric.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMetric.Size = New System.Drawing.Size(177, 60)
		Me.fraMetric.TabIndex = 255
		Me.fraMetric.TabStop = False
		Me.fraMetric.Text = "Metric Place Shift"
		Me._cboMetric_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboMetric_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboMetric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboMetric_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMetric.SetIndex(_cboMetric_1, CType(1, Short))
		Me._cboMetric_1.Location = New System.Drawing.Point(120, 20)
		Me._cboMetric_1.Name = "_cboMetric_1"
		Me._cboMetric_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboMetric_1.Size = New System.Drawing.Size(41, 25)
		Me._cboMetric_1.TabIndex = 12
		Me.lblShiftPlaces.BackColor = System.Drawing.SystemColors.Control
		Me.lblShiftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblShiftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblShiftPlaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblShiftPlaces.Location = New System.Drawing.Point(12, 24)
		Me.lblShiftPlaces.Name = "lblShiftPlaces"
		Me.lblShiftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblShiftPlaces.Size = New System.Drawing.Size(101, 21)
		Me.lblShiftPlaces.TabIndex = 429
		Me.lblShiftPlaces.Text = "Shift Places"
		Me.fraInteger.BackColor = System.Drawing.SystemColors.Control
		Me.fraInteger.Controls.Add(_chkIntFormat_2)
		Me.fraInteger.Controls.Add(_chkIntFormat_1)
		Me.fraInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraInteger.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInteger.Location = New System.Drawing.Point(12, 110)
		Me.fraInteger.Name = "fraInteger"
		Me.fraInteger.Padding = New System.Windows.Forms.Padding(0)
		Me.fraInteger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInteger.Size = New System.Drawing.Size(146, 68)
		Me.fraInteger.TabIndex = 254
		Me.fraInteger.TabStop = False
		Me.fraInteger.Text = "Integer Format"
		Me._chkIntFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(_chkIntFormat_2, CType(2, Short))
		Me._chkIntFormat_2.Location = New System.Drawing.Point(12, 38)
		Me._chkIntFormat_2.Name = "_chkIntFormat_2"
		Me._chkIntFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_2.Size = New System.Drawing.Size(97, 21)
		Me._chkIntFormat_2.TabIndex = 8
		Me._chkIntFormat_2.Text = "Trailing Zeros"
		Me._chkIntFormat_2.UseVisualStyleBackColor = False
		Me._chkIntFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkIntFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkIntFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkIntFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntFormat.SetIndex(_chkIntFormat_1, CType(1, Short))
		Me._chkIntFormat_1.Location = New System.Drawing.Point(12, 20)
		Me._chkIntFormat_1.Name = "_chkIntFormat_1"
		Me._chkIntFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkIntFormat_1.Size = New System.Drawing.Size(97, 21)
		Me._chkIntFormat_1.TabIndex = 7
		Me._chkIntFormat_1.Text = "Leading Zeros"
		Me._chkIntFormat_1.UseVisualStyleBackColor = False
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.Add(_cboGlobal_3)
		Me.fraGlobal.Controls.Add(_cboGlobal_2)
		Me.fraGlobal.Controls.Add(_cboGlobal_1)
		Me.fraGlobal.Controls.Add(lblIntLeft)
		Me.fraGlobal.Controls.Add(lblRightDec)
		Me.fraGlobal.Controls.Add(lblLeftDec)
		Me.fraGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGlobal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGlobal.Location = New System.Drawing.Point(170, 20)
		Me.fraGlobal.Name = "fraGlobal"
		Me.fraGlobal.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGlobal.Size = New System.Drawing.Size(177, 94)
		Me.fraGlobal.TabIndex = 250
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "Global Places"
		Me._cboGlobal_3.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_3, CType(3, Short))
		Me._cboGlobal_3.Location = New System.Drawing.Point(120, 63)
		Me._cboGlobal_3.Name = "_cboGlobal_3"
		Me._cboGlobal_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_3.Size = New System.Drawing.Size(41, 25)
		Me._cboGlobal_3.TabIndex = 11
		Me._cboGlobal_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_2, CType(2, Short))
		Me._cboGlobal_2.Location = New System.Drawing.Point(120, 40)
		Me._cboGlobal_2.Name = "_cboGlobal_2"
		Me._cboGlobal_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_2.Size = New System.Drawing.Size(41, 25)
		Me._cboGlobal_2.TabIndex = 10
		Me._cboGlobal_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboGlobal_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboGlobal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboGlobal_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboGlobal.SetIndex(_cboGlobal_1, CType(1, Short))
		Me._cboGlobal_1.Location = New System.Drawing.Point(120, 18)
		Me._cboGlobal_1.Name = "_cboGlobal_1"
		Me._cboGlobal_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboGlobal_1.Size = New System.Drawing.Size(41, 25)
		Me._cboGlobal_1.TabIndex = 9
		Me.lblIntLeft.BackColor = System.Drawing.SystemColors.Control
		Me.lblIntLeft.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblIntLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIntLeft.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblIntLeft.Location = New System.Drawing.Point(16, 65)
		Me.lblIntLeft.Name = "lblIntLeft"
		Me.lblIntLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblIntLeft.Size = New System.Drawing.Size(101, 21)
		Me.lblIntLeft.TabIndex = 253
		Me.lblIntLeft.Text = "Interger Left Places"
		Me.lblRightDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblRightDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRightDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRightDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRightDec.Location = New System.Drawing.Point(16, 43)
		Me.lblRightDec.Name = "lblRightDec"
		Me.lblRightDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRightDec.Size = New System.Drawing.Size(101, 21)
		Me.lblRightDec.TabIndex = 252
		Me.lblRightDec.Text = "Right Places"
		Me.lblLeftDec.BackColor = System.Drawing.SystemColors.Control
		Me.lblLeftDec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLeftDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeftDec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeftDec.Location = New System.Drawing.Point(16, 21)
		Me.lblLeftDec.Name = "lblLeftDec"
		Me.lblLeftDec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLeftDec.Size = New System.Drawing.Size(101, 21)
		Me.lblLeftDec.TabIndex = 251
		Me.lblLeftDec.Text = "Left Places"
		Me.fraNumber.BackColor = System.Drawing.SystemColors.Control
		Me.fraNumber.Controls.Add(_chkNumFormat_1)
		Me.fraNumber.Controls.Add(_chkNumFormat_3)
		Me.fraNumber.Controls.Add(_chkNumFormat_2)
		Me.fraNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraNumber.Location = New System.Drawing.Point(12, 20)
		Me.fraNumber.Name = "fraNumber"
		Me.fraNumber.Padding = New System.Windows.Forms.Padding(0)
		Me.fraNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraNumber.Size = New System.Drawing.Size(146, 84)
		Me.fraNumber.TabIndex = 249
		Me.fraNumber.TabStop = False
		Me.fraNumber.Text = "Number Format"
		Me._chkNumFormat_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_1, CType(1, Short))
		Me._chkNumFormat_1.Location = New System.Drawing.Point(12, 19)
		Me._chkNumFormat_1.Name = "_chkNumFormat_1"
		Me._chkNumFormat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_1.Size = New System.Drawing.Size(97, 21)
		Me._chkNumFormat_1.TabIndex = 4
		Me._chkNumFormat_1.Text = "Leading Zeros"
		Me._chkNumFormat_1.UseVisualStyleBackColor = False
		Me._chkNumFormat_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_3, CType(3, Short))
		Me._chkNumFormat_3.Location = New System.Drawing.Point(12, 56)
		Me._chkNumFormat_3.Name = "_chkNumFormat_3"
		Me._chkNumFormat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_3.Size = New System.Drawing.Size(97, 21)
		Me._chkNumFormat_3.TabIndex = 6
		Me._chkNumFormat_3.Text = "Decimals"
		Me._chkNumFormat_3.UseVisualStyleBackColor = False
		Me._chkNumFormat_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkNumFormat_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkNumFormat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chkNumFormat_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumFormat.SetIndex(_chkNumFormat_2, CType(2, Short))
		Me._chkNumFormat_2.Location = New System.Drawing.Point(12, 38)
		Me._chkNumFormat_2.Name = "_chkNumFormat_2"
		Me._chkNumFormat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkNumFormat_2.Size = New System.Drawing.Size(97, 21)
		Me._chkNumFormat_2.TabIndex = 5
		Me._chkNumFormat_2.Text = "Trailing Zeros"
		Me._chkNumFormat_2.UseVisualStyleBackColor = False
		Me._fraMisc_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraMisc_0.Controls.Add(chkTurnBaxisSimultaneus)
		Me._fraMisc_0.Controls.Add(chkGenericPost)
		Me._fraMisc_0.Controls.Add(chkAllowMAXRPMOper)
		Me._fraMisc_0.Controls.Add(chkAllowPartMAXRPM)
		Me._fraMisc_0.Controls.Add(chkAllowFirstFeedSyncCannedCycle)
		Me._fraMisc_0.Controls.Add(chkAllowBaxisOffsetRear)
		Me._fraMisc_0.Controls.Add(chkSortByTurret)
		Me._fraMisc_0.Controls.Add(fraSystem)
		Me._fraMisc_0.Controls.Add(chkDualSpindle)
		Me._fraMisc_0.Controls.Add(txtMaxLine)
		Me._fraMisc_0.Controls.Add(chkSpaces)
		Me._fraMisc_0.Controls.Add(lblMaxLine)
		Me._fraMisc_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMisc_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMisc.SetIndex(_fraMisc_0, CType(0, Short))
		Me._fraMisc_0.Location = New System.Drawing.Point(12, 226)
		Me._fraMisc_0.Name = "_fraMisc_0"
		Me._fraMisc_0.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMisc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMisc_0.Size = New System.Drawing.Size(838, 192)
		Me._fraMisc_0.TabIndex = 247
		Me._fraMisc_0.TabStop = False
		Me._fraMisc_0.Text = "Miscellaneous"
		Me.chkTurnBaxisSimultaneus.AutoSize = True
		Me.chkTurnBaxisSimultaneus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnBaxisSimultaneus.Location = New System.Drawing.Point(12, 164)
		Me.chkTurnBaxisSimultaneus.Name = "chkTurnBaxisSimultaneus"
		Me.chkTurnBaxisSimultaneus.Size = New System.Drawing.Size(322, 22)
		Me.chkTurnBaxisSimultaneus.TabIndex = 486
		Me.chkTurnBaxisSimultaneus.Text = "Allow B Axis Simultaneous Cutting in Turning"
		Me.chkTurnBaxisSimultaneus.UseVisualStyleBackColor = True
		Me.chkGenericPost.BackColor = System.Drawing.SystemColors.Control
		Me.chkGenericPost.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGenericPost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGenericPost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGenericPost.Location = New System.Drawing.Point(12, 146)
		Me.chkGenericPost.Name = "chkGenericPost"
		Me.chkGenericPost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGenericPost.Size = New System.Drawing.Size(385, 21)
		Me.chkGenericPost.TabIndex = 485
		Me.chkGenericPost.Text = "Eureka Generic Post"
		Me.chkGenericPost.UseVisualStyleBackColor = False
		Me.chkAllowMAXRPMOper.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowMAXRPMOper.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowMAXRPMOper.Enabled = False
		Me.chkAllowMAXRPMOper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowMAXRPMOper.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowMAXRPMOper.Location = New System.Drawing.Point(12, 109)
		Me.chkAllowMAXRPMOper.Name = "chkAllowMAXRPMOper"
		Me.chkAllowMAXRPMOper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowMAXRPMOper.Size = New System.Drawing.Size(385, 21)
		Me.chkAllowMAXRPMOper.TabIndex = 484
		Me.chkAllowMAXRPMOper.Text = "Allow Oper. Max. RPM From TechDB"
		Me.chkAllowMAXRPMOper.UseVisualStyleBackColor = False
		Me.chkAllowPartMAXRPM.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowPartMAXRPM.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowPartMAXRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowPartMAXRPM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowPartMAXRPM.Location = New System.Drawing.Point(12, 91)
		Me.chkAllowPartMAXRPM.Name = "chkAllowPartMAXRPM"
		Me.chkAllowPartMAXRPM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowPartMAXRPM.Size = New System.Drawing.Size(385, 21)
		Me.chkAllowPartMAXRPM.TabIndex = 483
		Me.chkAllowPartMAXRPM.Text = "Allow Part Max. RPM From TechDB"
		Me.chkAllowPartMAXRPM.UseVisualStyleBackColor = False
		Me.chkAllowFirstFeedSyncCannedCycle.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowFirstFeedSyncCannedCycle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowFirstFeedSyncCannedCycle.Enabled = False
		Me.chkAllowFirstFeedSyncCannedCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowFirstFeedSyncCannedCycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowFirstFeedSyncCannedCycle.Location = New System.Drawing.Point(12, 54)
		Me.chkAllowFirstFeedSyncCannedCycle.Name = "chkAllowFirstFeedSyncCannedCycle"
		Me.chkAllowFirstFeedSyncCannedCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowFirstFeedSyncCannedCycle.Size = New System.Drawing.Size(418, 21)
		Me.chkAllowFirstFeedSyncCannedCycle.TabIndex = 482
		Me.chkAllowFirstFeedSyncCannedCycle.Text = "Allow First Feed Move For Syncing on Canned Cycle"
		Me.chkAllowFirstFeedSyncCannedCycle.UseVisualStyleBackColor = False
		Me.chkAllowBaxisOffsetRear.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowBaxisOffsetRear.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowBaxisOffsetRear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowBaxisOffsetRear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowBaxisOffsetRear.Location = New System.Drawing.Point(12, 73)
		Me.chkAllowBaxisOffsetRear.Name = "chkAllowBaxisOffsetRear"
		Me.chkAllowBaxisOffsetRear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowBaxisOffsetRear.Size = New System.Drawing.Size(385, 21)
		Me.chkAllowBaxisOffsetRear.TabIndex = 481
		Me.chkAllowBaxisOffsetRear.Text = "Allow B Axis Offset Rear Turret"
		Me.chkAllowBaxisOffsetRear.UseVisualStyleBackColor = False
		Me.chkSortByTurret.BackColor = System.Drawing.SystemColors.Control
		Me.chkSortByTurret.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSortByTurret.Enabled = False
		Me.chkSortByTurret.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSortByTurret.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSortByTurret.Location = New System.Drawing.Point(12, 36)
		Me.chkSortByTurret.Name = "chkSortByTurret"
		Me.chkSortByTurret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSortByTurret.Size = New System.Drawing.Size(385, 21)
		Me.chkSortByTurret.TabIndex = 480
		Me.chkSortByTurret.Text = "Sort By Turret For Syncing"
		Me.chkSortByTurret.UseVisualStyleBackColor = False
		Me.fraSystem.BackColor = System.Drawing.SystemColors.Control
		Me.fraSystem.Controls.Add(opt8Axis)
		Me.fraSystem.Controls.Add(opt6Axis)
		Me.fraSystem.Controls.Add(opt2Axis)
		Me.fraSystem.Controls.Add(opt4Axis)
		Me.fraSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSystem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSystem.Location = New System.Drawing.Point(577, 15)
		Me.fraSystem.Name = "fraSystem"
		Me.fraSystem.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSystem.Size = New System.Drawing.Size(242, 115)
		Me.fraSystem.TabIndex = 479
		Me.fraSystem.TabStop = False
		Me.fraSystem.Text = "Number Of Turrets"
		Me.opt8Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt8Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt8Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt8Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt8Axis.Location = New System.Drawing.Point(12, 81)
		Me.opt8Axis.Name = "opt8Axis"
		Me.opt8Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt8Axis.Size = New System.Drawing.Size(194, 21)
		Me.opt8Axis.TabIndex = 28
		Me.opt8Axis.TabStop = True
		Me.opt8Axis.Text = "4 Turrets (8 axis)"
		Me.opt8Axis.UseVisualStyleBackColor = False
		Me.opt6Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt6Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt6Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt6Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt6Axis.Location = New System.Drawing.Point(12, 60)
		Me.opt6Axis.Name = "opt6Axis"
		Me.opt6Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt6Axis.Size = New System.Drawing.Size(194, 21)
		Me.opt6Axis.TabIndex = 27
		Me.opt6Axis.TabStop = True
		Me.opt6Axis.Text = "3 Turrets (6 axis)"
		Me.opt6Axis.UseVisualStyleBackColor = False
		Me.opt2Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt2Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt2Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt2Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt2Axis.Location = New System.Drawing.Point(12, 21)
		Me.opt2Axis.Name = "opt2Axis"
		Me.opt2Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt2Axis.Size = New System.Drawing.Size(194, 21)
		Me.opt2Axis.TabIndex = 25
		Me.opt2Axis.TabStop = True
		Me.opt2Axis.Text = "1 Turret (2 axis)"
		Me.opt2Axis.UseVisualStyleBackColor = False
		Me.opt4Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt4Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt4Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt4Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt4Axis.Location = New System.Drawing.Point(12, 41)
		Me.opt4Axis.Name = "opt4Axis"
		Me.opt4Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt4Axis.Size = New System.Drawing.Size(194, 21)
		Me.opt4Axis.TabIndex = 26
		Me.opt4Axis.TabStop = True
		Me.opt4Axis.Text = "2 Turrets (4 axis)"
		Me.opt4Axis.UseVisualStyleBackColor = False
		Me.chkDualSpindle.BackColor = System.Drawing.SystemColors.Control
		Me.chkDualSpindle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDualSpindle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDualSpindle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDualSpindle.Location = New System.Drawing.Point(12, 18)
		Me.chkDualSpindle.Name = "chkDualSpindle"
		Me.chkDualSpindle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDualSpindle.Size = New System.Drawing.Size(385, 21)
		Me.chkDualSpindle.TabIndex = 21
		Me.chkDualSpindle.Text = "Dual Spindle"
		Me.chkDualSpindle.UseVisualStyleBackColor = False
		Me.txtMaxLine.AcceptsReturn = True
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(695, 136)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxLine.Size = New System.Drawing.Size(49, 23)
		Me.txtMaxLine.TabIndex = 22
		Me.txtMaxLine.Text = "100"
		Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
		Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaces.Location = New System.Drawing.Point(12, 128)
		Me.chkSpaces.Name = "chkSpaces"
		Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaces.Size = New System.Drawing.Size(385, 21)
		Me.chkSpaces.TabIndex = 20
		Me.chkSpaces.Text = "Spaces Between Commands"
		Me.chkSpaces.UseVisualStyleBackColor = False
		Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxLine.Location = New System.Drawing.Point(575, 140)
		Me.lblMaxLine.Name = "lblMaxLine"
		Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxLine.Size = New System.Drawing.Size(116, 21)
		Me.lblMaxLine.TabIndex = 404
		Me.lblMaxLine.Text = "Maximum Line Length"
		Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcs.Controls.Add(fraArcQuadrants)
		Me.fraArcs.Controls.Add(fraArcCenter)
		Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcs.Location = New System.Drawing.Point(383, 26)
		Me.fraArcs.Name = "fraArcs"
		Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcs.Size = New System.Drawing.Size(467, 194)
		Me.fraArcs.TabIndex = 244
		Me.fraArcs.TabStop = False
		Me.fraArcs.Text = "Arcs"
		Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcQuadrants.Controls.Add(_optQuad_5)
		Me.fraArcQuadrants.Controls.Add(_optQuad_4)
		Me.fraArcQuadrants.Controls.Add(_optQuad_3)
		Me.fraArcQuadrants.Controls.Add(_optQuad_2)
		Me.fraArcQuadrants.Controls.Add(_optQuad_1)
		Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcQuadrants.Location = New System.Drawing.Point(204, 20)
		Me.fraArcQuadrants.Name = "fraArcQuadrants"
		Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcQuadrants.Size = New System.Drawing.Size(247, 131)
		Me.fraArcQuadrants.TabIndex = 246
		Me.fraArcQuadrants.TabStop = False
		Me.fraArcQuadrants.Text = "Arc Quadrants"
		Me._optQuad_5.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_5, CType(5, Short))
		Me._optQuad_5.Location = New System.Drawing.Point(16, 91)
		Me._optQuad_5.Name = "_optQuad_5"
		Me._optQuad_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_5.Size = New System.Drawing.Size(217, 21)
		Me._optQuad_5.TabIndex = 19
		Me._optQuad_5.TabStop = True
		Me._optQuad_5.Text = "Simulate with Linear Moves"
		Me._optQuad_5.UseVisualStyleBackColor = False
		Me._optQuad_4.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_4, CType(4, Short))
		Me._optQuad_4.Location = New System.Drawing.Point(16, 73)
		Me._optQuad_4.Name = "_optQuad_4"
		Me._optQuad_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_4.Size = New System.Drawing.Size(217, 21)
		Me._optQuad_4.TabIndex = 18
		Me._optQuad_4.TabStop = True
		Me._optQuad_4.Text = "360 Degrees (Full)"
		Me._optQuad_4.UseVisualStyleBackColor = False
		Me._optQuad_3.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_3, CType(3, Short))
		Me._optQuad_3.Location = New System.Drawing.Point(16, 55)
		Me._optQuad_3.Name = "_optQuad_3"
		Me._optQuad_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_3.Size = New System.Drawing.Size(217, 21)
		Me._optQuad_3.TabIndex = 17
		Me._optQuad_3.TabStop = True
		Me._optQuad_3.Text = "359 Degrees Max."
		Me._optQuad_3.UseVisualStyleBackColor = False
		Me._optQuad_2.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_2, CType(2, Short))
		Me._optQuad_2.Location = New System.Drawing.Point(16, 37)
		Me._optQuad_2.Name = "_optQuad_2"
		Me._optQuad_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_2.Size = New System.Drawing.Size(217, 21)
		Me._optQuad_2.TabIndex = 16
		Me._optQuad_2.TabStop = True
		Me._optQuad_2.Text = "180 Degrees Max."
		Me._optQuad_2.UseVisualStyleBackColor = False
		Me._optQuad_1.BackColor = System.Drawing.SystemColors.Control
		Me._optQuad_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optQuad_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optQuad_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad.SetIndex(_optQuad_1, CType(1, Short))
		Me._optQuad_1.Location = New System.Drawing.Point(16, 19)
		Me._optQuad_1.Name = "_optQuad_1"
		Me._optQuad_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optQuad_1.Size = New System.Drawing.Size(228, 21)
		Me._optQuad_1.TabIndex = 15
		Me._optQuad_1.TabStop = True
		Me._optQuad_1.Text = "90 Degrees Max. (Quadrant)"
		Me._optQuad_1.UseVisualStyleBackColor = False
		Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenter.Controls.Add(_optArc_2)
		Me.fraArcCenter.Controls.Add(_optArc_1)
		Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenter.Location = New System.Drawing.Point(12, 20)
		Me.fraArcCenter.Name = "fraArcCenter"
		Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenter.Size = New System.Drawing.Size(178, 131)
		Me.fraArcCenter.TabIndex = 245
		Me.fraArcCenter.TabStop = False
		Me.fraArcCenter.Text = "Arc Centers"
		Me._optArc_2.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(_optArc_2, CType(2, Short))
		Me._optArc_2.Location = New System.Drawing.Point(12, 40)
		Me._optArc_2.Name = "_optArc_2"
		Me._optArc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_2.Size = New System.Drawing.Size(145, 21)
		Me._optArc_2.TabIndex = 14
		Me._optArc_2.TabStop = True
		Me._optArc_2.Text = "Radial - X,Y,R"
		Me._optArc_2.UseVisualStyleBackColor = False
		Me._optArc_1.BackColor = System.Drawing.SystemColors.Control
		Me._optArc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optArc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optArc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArc.SetIndex(_optArc_1, CType(1, Short))
		Me._optArc_1.Location = New System.Drawing.Point(12, 21)
		Me._optArc_1.Name = "_optArc_1"
		Me._optArc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optArc_1.Size = New System.Drawing.Size(145, 21)
		Me._optArc_1.TabIndex = 13
		Me._optArc_1.TabStop = True
		Me._optArc_1.Text = "Center - X,Y,I,J"
		Me._optArc_1.UseVisualStyleBackColor = False
		Me.txtHeaderCode.AcceptsReturn = True
		Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeaderCode.Location = New System.Drawing.Point(12, 454)
		Me.txtHeaderCode.MaxLength = 0
		Me.txtHeaderCode.Multiline = True
		Me.txtHeaderCode.Name = "txtHeaderCode"
		Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtHeaderCode.Size = New System.Drawing.Size(838, 133)
		Me.txtHeaderCode.TabIndex = 243
		Me.txtHeaderCode.TabStop = False
		Me.txtHeaderCode.WordWrap = False
		Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeaderCode.Location = New System.Drawing.Point(12, 430)
		Me.lblHeaderCode.Name = "lblHeaderCode"
		Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeaderCode.Size = New System.Drawing.Size(97, 21)
		Me.lblHeaderCode.TabIndex = 236
		Me.lblHeaderCode.Text = "Header  Code:"
		Me._SSTab1_TabPage2.Controls.Add(txtGeneralLibrary)
	End Sub
#End Region 
End Class
