Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		'This method is required for the Windows Form Designer.
		'Do not modify it using the code editor.
		Me.optArcRadial.TabStop = True
		Me.optArcRadial.Text = "Radial - X,Y,R"
		Me.optArcRadial.UseVisualStyleBackColor = False
		Me.optArcCenter.BackColor = System.Drawing.SystemColors.Control
		Me.optArcCenter.Cursor = System.Windows.Forms.Cursors.Default
		Me.optArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcCenter.Location = New System.Drawing.Point(12, 15)
		Me.optArcCenter.Name = "optArcCenter"
		Me.optArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optArcCenter.Size = New System.Drawing.Size(101, 15)
		Me.optArcCenter.TabIndex = 13
		Me.optArcCenter.TabStop = True
		Me.optArcCenter.Text = "Center - X,Y,I,J"
		Me.optArcCenter.UseVisualStyleBackColor = False
		Me.fraFormat.BackColor = System.Drawing.SystemColors.Control
		Me.fraFormat.Controls.Add(fraMetric)
		Me.fraFormat.Controls.Add(fraInteger)
		Me.fraFormat.Controls.Add(fraGlobal)
		Me.fraFormat.Controls.Add(fraNumber)
		Me.fraFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraFormat.Location = New System.Drawing.Point(17, 18)
		Me.fraFormat.Name = "fraFormat"
		Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
		Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraFormat.Size = New System.Drawing.Size(345, 168)
		Me.fraFormat.TabIndex = 252
		Me.fraFormat.TabStop = False
		Me.fraFormat.Text = "Format"
		Me.fraMetric.BackColor = System.Drawing.SystemColors.Control
		Me.fraMetric.Controls.Add(cboMetric)
		Me.fraMetric.Controls.Add(lblShiftPlaces)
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
		Me.cboMetric.BackColor = System.Drawing.SystemColors.Window
		Me.cboMetric.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboMetric.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboMetric.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMetric.Location = New System.Drawing.Point(120, 15)
		Me.cboMetric.Name = "cboMetric"
		Me.cboMetric.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboMetric.Size = New System.Drawing.Size(41, 23)
		Me.cboMetric.TabIndex = 12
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
		Me.fraInteger.Controls.Add(chkIntTrailingFormat)
		Me.fraInteger.Controls.Add(chkIntLeadingFormat)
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
		Me.chkIntTrailingFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chkIntTrailingFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkIntTrailingFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkIntTrailingFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntTrailingFormat.Location = New System.Drawing.Point(12, 30)
		Me.chkIntTrailingFormat.Name = "chkIntTrailingFormat"
		Me.chkIntTrailingFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIntTrailingFormat.Size = New System.Drawing.Size(97, 15)
		Me.chkIntTrailingFormat.TabIndex = 8
		Me.chkIntTrailingFormat.Text = "Trailing Zeros"
		Me.chkIntTrailingFormat.UseVisualStyleBackColor = False
		Me.chkIntLeadingFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chkIntLeadingFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkIntLeadingFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkIntLeadingFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIntLeadingFormat.Location = New System.Drawing.Point(12, 15)
		Me.chkIntLeadingFormat.Name = "chkIntLeadingFormat"
		Me.chkIntLeadingFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIntLeadingFormat.Size = New System.Drawing.Size(97, 15)
		Me.chkIntLeadingFormat.TabIndex = 7
		Me.chkIntLeadingFormat.Text = "Leading Zeros"
		Me.chkIntLeadingFormat.UseVisualStyleBackColor = False
		Me.fraGlobal.BackColor = System.Drawing.SystemColors.Control
		Me.fraGlobal.Controls.Add(cboIntLeftPlaces)
		Me.fraGlobal.Controls.Add(cboRightPlaces)
		Me.fraGlobal.Controls.Add(cboLeftPlaces)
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
		Me.fraGlobal.TabIndex = 250
		Me.fraGlobal.TabStop = False
		Me.fraGlobal.Text = "Global Places"
		Me.cboIntLeftPlaces.BackColor = System.Drawing.SystemColors.Window
		Me.cboIntLeftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboIntLeftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboIntLeftPlaces.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboIntLeftPlaces.Location = New System.Drawing.Point(120, 56)
		Me.cboIntLeftPlaces.Name = "cboIntLeftPlaces"
		Me.cboIntLeftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboIntLeftPlaces.Size = New System.Drawing.Size(41, 23)
		Me.cboIntLeftPlaces.TabIndex = 11
		Me.cboRightPlaces.BackColor = System.Drawing.SystemColors.Window
		Me.cboRightPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboRightPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboRightPlaces.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboRightPlaces.Location = New System.Drawing.Point(120, 33)
		Me.cboRightPlaces.Name = "cboRightPlaces"
		Me.cboRightPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboRightPlaces.Size = New System.Drawing.Size(41, 23)
		Me.cboRightPlaces.TabIndex = 10
		Me.cboLeftPlaces.BackColor = System.Drawing.SystemColors.Window
		Me.cboLeftPlaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboLeftPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboLeftPlaces.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboLeftPlaces.Location = New System.Drawing.Point(120, 11)
		Me.cboLeftPlaces.Name = "cboLeftPlaces"
		Me.cboLeftPlaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboLeftPlaces.Size = New System.Drawing.Size(41, 23)
		Me.cboLeftPlaces.TabIndex = 9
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
		Me.fraNumber.Controls.Add(chkNumLeadingFormat)
		Me.fraNumber.Controls.Add(chkNumDecimalFormat)
		Me.fraNumber.Controls.Add(chkNumTrailingFormat)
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
		Me.chkNumLeadingFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chkNumLeadingFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkNumLeadingFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNumLeadingFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumLeadingFormat.Location = New System.Drawing.Point(12, 15)
		Me.chkNumLeadingFormat.Name = "chkNumLeadingFormat"
		Me.chkNumLeadingFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkNumLeadingFormat.Size = New System.Drawing.Size(97, 15)
		Me.chkNumLeadingFormat.TabIndex = 4
		Me.chkNumLeadingFormat.Text = "Leading Zeros"
		Me.chkNumLeadingFormat.UseVisualStyleBackColor = False
		Me.chkNumDecimalFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chkNumDecimalFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkNumDecimalFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNumDecimalFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumDecimalFormat.Location = New System.Drawing.Point(12, 45)
		Me.chkNumDecimalFormat.Name = "chkNumDecimalFormat"
		Me.chkNumDecimalFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkNumDecimalFormat.Size = New System.Drawing.Size(97, 15)
		Me.chkNumDecimalFormat.TabIndex = 6
		Me.chkNumDecimalFormat.Text = "Decimals"
		Me.chkNumDecimalFormat.UseVisualStyleBackColor = False
		Me.chkNumTrailingFormat.BackColor = System.Drawing.SystemColors.Control
		Me.chkNumTrailingFormat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkNumTrailingFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNumTrailingFormat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNumTrailingFormat.Location = New System.Drawing.Point(12, 30)
		Me.chkNumTrailingFormat.Name = "chkNumTrailingFormat"
		Me.chkNumTrailingFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkNumTrailingFormat.Size = New System.Drawing.Size(97, 15)
		Me.chkNumTrailingFormat.TabIndex = 5
		Me.chkNumTrailingFormat.Text = "Trailing Zeros"
		Me.chkNumTrailingFormat.UseVisualStyleBackColor = False
		Me._fraMisc_0.BackColor = System.Drawing.SystemColors.Control
		Me._fraMisc_0.Controls.Add(fraMill)
		Me._fraMisc_0.Controls.Add(fraBoth)
		Me._fraMisc_0.Controls.Add(fraTurn)
		Me._fraMisc_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fraMisc_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._fraMisc_0.Location = New System.Drawing.Point(381, 18)
		Me._fraMisc_0.Name = "_fraMisc_0"
		Me._fraMisc_0.Padding = New System.Windows.Forms.Padding(0)
		Me._fraMisc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._fraMisc_0.Size = New System.Drawing.Size(471, 581)
		Me._fraMisc_0.TabIndex = 251
		Me._fraMisc_0.TabStop = False
		Me._fraMisc_0.Text = "Miscellaneous"
		Me.fraMill.Controls.Add(chkProbing)
		Me.fraMill.Controls.Add(lblFaceArc)
		Me.fraMill.Controls.Add(cboFaceArc)
		Me.fraMill.Controls.Add(chkLiveYaxis)
		Me.fraMill.Controls.Add(chkMillAdvancedEntryRetract)
		Me.fraMill.Controls.Add(chkGunDrilling)
		Me.fraMill.Controls.Add(chkFacePolar)
		Me.fraMill.Controls.Add(chkGunDrillingCannedCycle)
		Me.fraMill.Controls.Add(lblFaceDrill)
		Me.fraMill.Controls.Add(chkODCylindrical)
		Me.fraMill.Controls.Add(cboFaceDrill)
		Me.fraMill.Controls.Add(chkLongCodeDrilling)
		Me.fraMill.Controls.Add(lblFaceMill)
		Me.fraMill.Controls.Add(lblODMill)
		Me.fraMill.Controls.Add(cboFaceMill)
		Me.fraMill.Controls.Add(cboODMill)
		Me.fraMill.Controls.Add(lblODArc)
		Me.fraMill.Controls.Add(cboODDrill)
		Me.fraMill.Controls.Add(cboODArc)
		Me.fraMill.Controls.Add(lblODDrill)
		Me.fraMill.Location = New System.Drawing.Point(12, 273)
		Me.fraMill.Name = "fraMill"
		Me.fraMill.Size = New System.Drawing.Size(386, 308)
		Me.fraMill.TabIndex = 517
		Me.fraMill.TabStop = False
		Me.fraMill.Text = "Mill"
		Me.chkProbing.BackColor = System.Drawing.SystemColors.Control
		Me.chkProbing.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkProbing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkProbing.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkProbing.Location = New System.Drawing.Point(10, 136)
		Me.chkProbing.Name = "chkProbing"
		Me.chkProbing.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkProbing.Size = New System.Drawing.Size(169, 20)
		Me.chkProbing.TabIndex = 517
		Me.chkProbing.Text = "Probe"
		Me.chkProbing.UseVisualStyleBackColor = False
		Me.lblFaceArc.AutoSize = True
		Me.lblFaceArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFaceArc.Location = New System.Drawing.Point(192, 223)
		Me.lblFaceArc.Name = "lblFaceArc"
		Me.lblFaceArc.Size = New System.Drawing.Size(55, 13)
		Me.lblFaceArc.TabIndex = 516
		Me.lblFaceArc.Text = "Face Arcs"
		Me.cboFaceArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboFaceArc.FormattingEnabled = True
		Me.cboFaceArc.Items.AddRange(New Object(){"Fixed", "Free", "Both"})
		Me.cboFaceArc.Location = New System.Drawing.Point(249, 220)
		Me.cboFaceArc.Name = "cboFaceArc"
		Me.cboFaceArc.Size = New System.Drawing.Size(121, 21)
		Me.cboFaceArc.TabIndex = 515
		Me.chkLiveYaxis.BackColor = System.Drawing.SystemColors.Control
		Me.chkLiveYaxis.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkLiveYaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLiveYaxis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLiveYaxis.Location = New System.Drawing.Point(10, 19)
		Me.chkLiveYaxis.Name = "chkLiveYaxis"
		Me.chkLiveYaxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkLiveYaxis.Size = New System.Drawing.Size(169, 20)
		Me.chkLiveYaxis.TabIndex = 487
		Me.chkLiveYaxis.Text = "Live Y Axis"
		Me.chkLiveYaxis.UseVisualStyleBackColor = False
		Me.chkMillAdvancedEntryRetract.BackColor = System.Drawing.SystemColors.Control
		Me.chkMillAdvancedEntryRetract.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkMillAdvancedEntryRetract.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkMillAdvancedEntryRetract.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkMillAdvancedEntryRetract.Location = New System.Drawing.Point(10, 36)
		Me.chkMillAdvancedEntryRetract.Name = "chkMillAdvancedEntryRetract"
		Me.chkMillAdvancedEntryRetract.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkMillAdvancedEntryRetract.Size = New System.Drawing.Size(169, 20)
		Me.chkMillAdvancedEntryRetract.TabIndex = 488
		Me.chkMillAdvancedEntryRetract.Text = "Mill Advanced Entry Retract"
		Me.chkMillAdvancedEntryRetract.UseVisualStyleBackColor = False
		Me.chkGunDrilling.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunDrilling.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunDrilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunDrilling.Location = New System.Drawing.Point(10, 53)
		Me.chkGunDrilling.Name = "chkGunDrilling"
		Me.chkGunDrilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunDrilling.Size = New System.Drawing.Size(169, 20)
		Me.chkGunDrilling.TabIndex = 489
		Me.chkGunDrilling.Text = "Allow Gun Drilling"
		Me.chkGunDrilling.UseVisualStyleBackColor = False
		Me.chkFacePolar.BackColor = System.Drawing.SystemColors.Control
		Me.chkFacePolar.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkFacePolar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkFacePolar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkFacePolar.Location = New System.Drawing.Point(10, 120)
		Me.chkFacePolar.Name = "chkFacePolar"
		Me.chkFacePolar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkFacePolar.Size = New System.Drawing.Size(169, 20)
		Me.chkFacePolar.TabIndex = 514
		Me.chkFacePolar.Text = "Mill Face Polar Ouput"
		Me.chkFacePolar.UseVisualStyleBackColor = False
		Me.chkGunDrillingCannedCycle.BackColor = System.Drawing.SystemColors.Control
		Me.chkGunDrillingCannedCycle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGunDrillingCannedCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGunDrillingCannedCycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGunDrillingCannedCycle.Location = New System.Drawing.Point(10, 70)
		Me.chkGunDrillingCannedCycle.Name = "chkGunDrillingCannedCycle"
		Me.chkGunDrillingCannedCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGunDrillingCannedCycle.Size = New System.Drawing.Size(181, 20)
		Me.chkGunDrillingCannedCycle.TabIndex = 490
		Me.chkGunDrillingCannedCycle.Text = "Allow Gun Drilling Canned Cycle"
		Me.chkGunDrillingCannedCycle.UseVisualStyleBackColor = False
		Me.lblFaceDrill.AutoSize = True
		Me.lblFaceDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFaceDrill.Location = New System.Drawing.Point(191, 197)
		Me.lblFaceDrill.Name = "lblFaceDrill"
		Me.lblFaceDrill.Size = New System.Drawing.Size(53, 13)
		Me.lblFaceDrill.TabIndex = 510
		Me.lblFaceDrill.Text = "Face Drilll"
		Me.chkODCylindrical.BackColor = System.Drawing.SystemColors.Control
		Me.chkODCylindrical.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkODCylindrical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkODCylindrical.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkODCylindrical.Location = New System.Drawing.Point(10, 104)
		Me.chkODCylindrical.Name = "chkODCylindrical"
		Me.chkODCylindrical.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkODCylindrical.Size = New System.Drawing.Size(169, 20)
		Me.chkODCylindrical.TabIndex = 513
		Me.chkODCylindrical.Text = "Mill OD Cylindrical Ouput"
		Me.chkODCylindrical.UseVisualStyleBackColor = False
		Me.cboFaceDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboFaceDrill.FormattingEnabled = True
		Me.cboFaceDrill.Items.AddRange(New Object(){"Fixed", "Free", "Both"})
		Me.cboFaceDrill.Location = New System.Drawing.Point(249, 193)
		Me.cboFaceDrill.Name = "cboFaceDrill"
		Me.cboFaceDrill.Size = New System.Drawing.Size(121, 21)
		Me.cboFaceDrill.TabIndex = 509
		Me.chkLongCodeDrilling.BackColor = System.Drawing.SystemColors.Control
		Me.chkLongCodeDrilling.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkLongCodeDrilling.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLongCodeDrilling.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLongCodeDrilling.Location = New System.Drawing.Point(10, 87)
		Me.chkLongCodeDrilling.Name = "chkLongCodeDrilling"
		Me.chkLongCodeDrilling.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkLongCodeDrilling.Size = New System.Drawing.Size(169, 20)
		Me.chkLongCodeDrilling.TabIndex = 491
		Me.chkLongCodeDrilling.Text = "Long Code Drilling"
		Me.chkLongCodeDrilling.UseVisualStyleBackColor = False
		Me.lblFaceMill.AutoSize = True
		Me.lblFaceMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFaceMill.Location = New System.Drawing.Point(191, 171)
		Me.lblFaceMill.Name = "lblFaceMill"
		Me.lblFaceMill.Size = New System.Drawing.Size(49, 13)
		Me.lblFaceMill.TabIndex = 508
		Me.lblFaceMill.Text = "Face Mill"
		Me.lblODMill.AutoSize = True
		Me.lblODMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblODMill.Location = New System.Drawing.Point(7, 168)
		Me.lblODMill.Name = "lblODMill"
		Me.lblODMill.Size = New System.Drawing.Size(41, 13)
		Me.lblODMill.TabIndex = 502
		Me.lblODMill.Text = "OD Mill"
		Me.cboFaceMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboFaceMill.FormattingEnabled = True
		Me.cboFaceMill.Items.AddRange(New Object(){"Fixed", "Free", "Both", "X Plus Only"})
		Me.cboFaceMill.Location = New System.Drawing.Point(249, 167)
		Me.cboFaceMill.Name = "cboFaceMill"
		Me.cboFaceMill.Size = New System.Drawing.Size(121, 21)
		Me.cboFaceMill.TabIndex = 507
		Me.cboODMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboODMill.FormattingEnabled = True
		Me.cboODMill.Items.AddRange(New Object(){"Fixed", "Free", "Both"})
		Me.cboODMill.Location = New System.Drawing.Point(58, 166)
		Me.cboODMill.Name = "cboODMill"
		Me.cboODMill.Size = New System.Drawing.Size(120, 21)
		Me.cboODMill.TabIndex = 501
		Me.lblODArc.AutoSize = True
		Me.lblODArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblODArc.Location = New System.Drawing.Point(7, 223)
		Me.lblODArc.Name = "lblODArc"
		Me.lblODArc.Size = New System.Drawing.Size(47, 13)
		Me.lblODArc.TabIndex = 506
		Me.lblODArc.Text = "OD Arcs"
		Me.cboODDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboODDrill.FormattingEnabled = True
		Me.cboODDrill.Items.AddRange(New Object(){"Fixed", "Free", "Both"})
		Me.cboODDrill.Location = New System.Drawing.Point(58, 193)
		Me.cboODDrill.Name = "cboODDrill"
		Me.cboODDrill.Size = New System.Drawing.Size(120, 21)
		Me.cboODDrill.TabIndex = 503
		Me.cboODArc.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboODArc.FormattingEnabled = True
		Me.cboODArc.Items.AddRange(New Object(){"Fixed", "Free", "Both"})
		Me.cboODArc.Location = New System.Drawing.Point(58, 219)
		Me.cboODArc.Name = "cboODArc"
		Me.cboODArc.Size = New System.Drawing.Size(120, 21)
		Me.cboODArc.TabIndex = 505
		Me.lblODDrill.AutoSize = True
		Me.lblODDrill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblODDrill.Location = New System.Drawing.Point(7, 195)
		Me.lblODDrill.Name = "lblODDrill"
		Me.lblODDrill.Size = New System.Drawing.Size(43, 13)
		Me.lblODDrill.TabIndex = 504
		Me.lblODDrill.Text = "OD Drill"
		Me.fraBoth.Controls.Add(lblMaxLine)
		Me.fraBoth.Controls.Add(chkSpaces)
		Me.fraBoth.Controls.Add(txtMaxLine)
		Me.fraBoth.Controls.Add(chkDualSpindle)
		Me.fraBoth.Controls.Add(chkSortByTurret)
		Me.fraBoth.Controls.Add(chkNoSetFile)
		Me.fraBoth.Controls.Add(chkGenericPost)
		Me.fraBoth.Location = New System.Drawing.Point(12, 18)
		Me.fraBoth.Name = "fraBoth"
		Me.fraBoth.Size = New System.Drawing.Size(386, 127)
		Me.fraBoth.TabIndex = 516
		Me.fraBoth.TabStop = False
		Me.fraBoth.Text = "General"
		Me.lblMaxLine.BackColor = System.Drawing.SystemColors.Control
		Me.lblMaxLine.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxLine.Location = New System.Drawing.Point(6, 16)
		Me.lblMaxLine.Name = "lblMaxLine"
		Me.lblMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxLine.Size = New System.Drawing.Size(116, 15)
		Me.lblMaxLine.TabIndex = 404
		Me.lblMaxLine.Text = "Maximum Line Length"
		Me.chkSpaces.BackColor = System.Drawing.SystemColors.Control
		Me.chkSpaces.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSpaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSpaces.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSpaces.Location = New System.Drawing.Point(9, 64)
		Me.chkSpaces.Name = "chkSpaces"
		Me.chkSpaces.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSpaces.Size = New System.Drawing.Size(169, 20)
		Me.chkSpaces.TabIndex = 20
		Me.chkSpaces.Text = "Spaces Between Commands"
		Me.chkSpaces.UseVisualStyleBackColor = False
		Me.txtMaxLine.AcceptsReturn = True
		Me.txtMaxLine.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxLine.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxLine.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxLine.Location = New System.Drawing.Point(126, 12)
		Me.txtMaxLine.MaxLength = 0
		Me.txtMaxLine.Name = "txtMaxLine"
		Me.txtMaxLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxLine.Size = New System.Drawing.Size(49, 20)
		Me.txtMaxLine.TabIndex = 22
		Me.txtMaxLine.Text = "100"
		Me.chkDualSpindle.BackColor = System.Drawing.SystemColors.Control
		Me.chkDualSpindle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDualSpindle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDualSpindle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkDualSpindle.Location = New System.Drawing.Point(9, 34)
		Me.chkDualSpindle.Name = "chkDualSpindle"
		Me.chkDualSpindle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDualSpindle.Size = New System.Drawing.Size(117, 17)
		Me.chkDualSpindle.TabIndex = 21
		Me.chkDualSpindle.Text = "Dual Spindle"
		Me.chkDualSpindle.UseVisualStyleBackColor = False
		Me.chkSortByTurret.BackColor = System.Drawing.SystemColors.Control
		Me.chkSortByTurret.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSortByTurret.Enabled = False
		Me.chkSortByTurret.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSortByTurret.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSortByTurret.Location = New System.Drawing.Point(9, 50)
		Me.chkSortByTurret.Name = "chkSortByTurret"
		Me.chkSortByTurret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSortByTurret.Size = New System.Drawing.Size(160, 17)
		Me.chkSortByTurret.TabIndex = 480
		Me.chkSortByTurret.Text = "Sort By Turret For Syncing"
		Me.chkSortByTurret.UseVisualStyleBackColor = False
		Me.chkNoSetFile.BackColor = System.Drawing.SystemColors.Control
		Me.chkNoSetFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkNoSetFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkNoSetFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkNoSetFile.Location = New System.Drawing.Point(9, 98)
		Me.chkNoSetFile.Name = "chkNoSetFile"
		Me.chkNoSetFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkNoSetFile.Size = New System.Drawing.Size(169, 20)
		Me.chkNoSetFile.TabIndex = 485
		Me.chkNoSetFile.Text = "No Set File Output"
		Me.chkNoSetFile.UseVisualStyleBackColor = False
		Me.chkGenericPost.BackColor = System.Drawing.SystemColors.Control
		Me.chkGenericPost.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkGenericPost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkGenericPost.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkGenericPost.Location = New System.Drawing.Point(9, 81)
		Me.chkGenericPost.Name = "chkGenericPost"
		Me.chkGenericPost.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkGenericPost.Size = New System.Drawing.Size(169, 20)
		Me.chkGenericPost.TabIndex = 486
		Me.chkGenericPost.Text = "Eureka Generic Post"
		Me.chkGenericPost.UseVisualStyleBackColor = False
		Me.fraTurn.Controls.Add(chkAllowBaxisOffsetRear)
		Me.fraTurn.Controls.Add(chkAllowPartMAXRPM)
		Me.fraTurn.Controls.Add(chkAllowMAXRPMOper)
		Me.fraTurn.Controls.Add(chkTurnBaxisSimultaneus)
		Me.fraTurn.Controls.Add(chkAllowFirstFeedSyncCannedCycle)
		Me.fraTurn.Location = New System.Drawing.Point(12, 151)
		Me.fraTurn.Name = "fraTurn"
		Me.fraTurn.Size = New System.Drawing.Size(386, 116)
		Me.fraTurn.TabIndex = 515
		Me.fraTurn.TabStop = False
		Me.fraTurn.Text = "Turn"
		Me.chkAllowBaxisOffsetRear.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowBaxisOffsetRear.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowBaxisOffsetRear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowBaxisOffsetRear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowBaxisOffsetRear.Location = New System.Drawing.Point(10, 20)
		Me.chkAllowBaxisOffsetRear.Name = "chkAllowBaxisOffsetRear"
		Me.chkAllowBaxisOffsetRear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowBaxisOffsetRear.Size = New System.Drawing.Size(184, 17)
		Me.chkAllowBaxisOffsetRear.TabIndex = 481
		Me.chkAllowBaxisOffsetRear.Text = "Allow B Axis Offset Rear Turret"
		Me.chkAllowBaxisOffsetRear.UseVisualStyleBackColor = False
		Me.chkAllowPartMAXRPM.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowPartMAXRPM.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowPartMAXRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowPartMAXRPM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowPartMAXRPM.Location = New System.Drawing.Point(10, 53)
		Me.chkAllowPartMAXRPM.Name = "chkAllowPartMAXRPM"
		Me.chkAllowPartMAXRPM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowPartMAXRPM.Size = New System.Drawing.Size(211, 17)
		Me.chkAllowPartMAXRPM.TabIndex = 483
		Me.chkAllowPartMAXRPM.Text = "Allow Part Max. RPM From TechDB"
		Me.chkAllowPartMAXRPM.UseVisualStyleBackColor = False
		Me.chkAllowMAXRPMOper.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowMAXRPMOper.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowMAXRPMOper.Enabled = False
		Me.chkAllowMAXRPMOper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowMAXRPMOper.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowMAXRPMOper.Location = New System.Drawing.Point(10, 69)
		Me.chkAllowMAXRPMOper.Name = "chkAllowMAXRPMOper"
		Me.chkAllowMAXRPMOper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowMAXRPMOper.Size = New System.Drawing.Size(211, 17)
		Me.chkAllowMAXRPMOper.TabIndex = 484
		Me.chkAllowMAXRPMOper.Text = "Allow Oper. Max. RPM From TechDB"
		Me.chkAllowMAXRPMOper.UseVisualStyleBackColor = False
		Me.chkTurnBaxisSimultaneus.BackColor = System.Drawing.SystemColors.Control
		Me.chkTurnBaxisSimultaneus.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkTurnBaxisSimultaneus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkTurnBaxisSimultaneus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkTurnBaxisSimultaneus.Location = New System.Drawing.Point(10, 34)
		Me.chkTurnBaxisSimultaneus.Name = "chkTurnBaxisSimultaneus"
		Me.chkTurnBaxisSimultaneus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkTurnBaxisSimultaneus.Size = New System.Drawing.Size(268, 20)
		Me.chkTurnBaxisSimultaneus.TabIndex = 492
		Me.chkTurnBaxisSimultaneus.Text = "Allow B Axis Simultaneous Cutting in Turning"
		Me.chkTurnBaxisSimultaneus.UseVisualStyleBackColor = False
		Me.chkAllowFirstFeedSyncCannedCycle.BackColor = System.Drawing.SystemColors.Control
		Me.chkAllowFirstFeedSyncCannedCycle.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkAllowFirstFeedSyncCannedCycle.Enabled = False
		Me.chkAllowFirstFeedSyncCannedCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkAllowFirstFeedSyncCannedCycle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkAllowFirstFeedSyncCannedCycle.Location = New System.Drawing.Point(10, 85)
		Me.chkAllowFirstFeedSyncCannedCycle.Name = "chkAllowFirstFeedSyncCannedCycle"
		Me.chkAllowFirstFeedSyncCannedCycle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkAllowFirstFeedSyncCannedCycle.Size = New System.Drawing.Size(285, 17)
		Me.chkAllowFirstFeedSyncCannedCycle.TabIndex = 482
		Me.chkAllowFirstFeedSyncCannedCycle.Text = "Allow First Feed Move For Syncing on Canned Cycle"
		Me.chkAllowFirstFeedSyncCannedCycle.UseVisualStyleBackColor = False
		Me.txtHeaderCode.AcceptsReturn = True
		Me.txtHeaderCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeaderCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHeaderCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeaderCode.Location = New System.Drawing.Point(17, 466)
		Me.txtHeaderCode.MaxLength = 0
		Me.txtHeaderCode.Multiline = True
		Me.txtHeaderCode.Name = "txtHeaderCode"
		Me.txtHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeaderCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtHeaderCode.Size = New System.Drawing.Size(345, 133)
		Me.txtHeaderCode.TabIndex = 250
		Me.txtHeaderCode.TabStop = False
		Me.txtHeaderCode.WordWrap = False
		Me.lblHeaderCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeaderCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeaderCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeaderCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeaderCode.Location = New System.Drawing.Point(17, 451)
		Me.lblHeaderCode.Name = "lblHeaderCode"
		Me.lblHeaderCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeaderCode.Size = New System.Drawing.Size(97, 12)
		Me.lblHeaderCode.TabIndex = 249
		Me.lblHeaderCode.Text = "Header  Code:"
		Me.MiscellaneousOptions.BackColor = System.Drawing.SystemColors.Control
		Me.MiscellaneousOptions.Controls.Add(lblMiscCode)
		Me.MiscellaneousOptions.Controls.Add(lblLibrary)
		Me.MiscellaneousOptions.Controls.Add(txtMiscCode)
		Me.MiscellaneousOptions.Controls.Add(fraPostMisc)
		Me.MiscellaneousOptions.Controls.Add(fraMiscSeq)
		Me.MiscellaneousOptions.Controls.Add(fraArcOutput)
		Me.MiscellaneousOptions.Controls.Add(txtLibrary)
		Me.MiscellaneousOptions.Location = New System.Drawing.Point(4, 22)
		Me.MiscellaneousOptions.Name = "MiscellaneousOptions"
		Me.MiscellaneousOptions.Size = New System.Drawing.Size(830, 748)
		Me.MiscellaneousOptions.TabIndex = 2
		Me.MiscellaneousOptions.Text = "Misc."
		Me.lblMiscCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMiscCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMiscCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMiscCode.Location = New System.Drawing.Point(15, 513)
		Me.lblMiscCode.Name = "lblMiscCode"
		Me.lblMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMiscCode.Size = New System.Drawing.Size(177, 12)
		Me.lblMiscCode.TabIndex = 433
		Me.lblMiscCode.Text = "Miscellaneous Code:"
		Me.lblLibrary.BackColor = System.Drawing.SystemColors.Control
		Me.lblLibrary.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLibrary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLibrary.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLibrary.Location = New System.Drawing.Point(382, 531)
		Me.lblLibrary.Name = "lblLibrary"
		Me.lblLibrary.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLibrary.Size = New System.Drawing.Size(85, 12)
		Me.lblLibrary.TabIndex = 435
		Me.lblLibrary.Text = "Library File "
		Me.txtMiscCode.AcceptsReturn = True
		Me.txtMiscCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMiscCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMiscCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMiscCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMiscCode.Location = New System.Drawing.Point(15, 534)
		Me.txtMiscCode.MaxLength = 0
		Me.txtMiscCode.Multiline = True
		Me.txtMiscCode.Name = "txtMiscCode"
		Me.txtMiscCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMiscCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMiscCode.Size = New System.Drawing.Size(313, 104)
		Me.txtMiscCode.TabIndex = 429
		Me.txtMiscCode.TabStop = False
		Me.fraPostMisc.BackColor = System.Drawing.SystemColors.Control
		Me.fraPostMisc.Controls.Add(fraXSign)
		Me.fraPostMisc.Controls.Add(fraTail)
		Me.fraPostMisc.Controls.Add(fraGCodeStyle)
		Me.fraPostMisc.Controls.Add(fraConfig)
		Me.fraPostMisc.Controls.Add(fraRadDiam)
		Me.fraPostMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPostMisc.Location = New System.Drawing.Point(17, 227)
		Me.fraPostMisc.Name = "fraPostMisc"
		Me.fraPostMisc.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPostMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPostMisc.Size = New System.Drawing.Size(673, 275)
		Me.fraPostMisc.TabIndex = 430
		Me.fraPostMisc.TabStop = False
		Me.fraPostMisc.Text = "Miscellaneous"
		Me.fraXSign.Controls.Add(chkSignX)
		Me.fraXSign.Controls.Add(chkSignXFront)
		Me.fraXSign.Location = New System.Drawing.Point(267, 171)
		Me.fraXSign.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraXSign.Name = "fraXSign"
		Me.fraXSign.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.fraXSign.Size = New System.Drawing.Size(203, 93)
		Me.fraXSign.TabIndex = 474
		Me.fraXSign.TabStop = False
		Me.fraXSign.Text = "X Direction"
		Me.chkSignX.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignX.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignX.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignX.Location = New System.Drawing.Point(8, 19)
		Me.chkSignX.Name = "chkSignX"
		Me.chkSignX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignX.Size = New System.Drawing.Size(190, 16)
		Me.chkSignX.TabIndex = 43
		Me.chkSignX.Text = "Flip The Sign of Rear Turret X axis"
		Me.chkSignX.UseVisualStyleBackColor = False
		Me.chkSignXFront.BackColor = System.Drawing.SystemColors.Control
		Me.chkSignXFront.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkSignXFront.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSignXFront.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkSignXFront.Location = New System.Drawing.Point(8, 34)
		Me.chkSignXFront.Name = "chkSignXFront"
		Me.chkSignXFront.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkSignXFront.Size = New System.Drawing.Size(190, 16)
		Me.chkSignXFront.TabIndex = 46
		Me.chkSignXFront.Text = "Flip The Sign of Front Turret X axis"
		Me.chkSignXFront.UseVisualStyleBackColor = False
		Me.fraTail.BackColor = System.Drawing.SystemColors.Control
		Me.fraTail.Controls.Add(txtTailOut)
		Me.fraTail.Controls.Add(txtTailIn)
		Me.fraTail.Controls.Add(lblTailOut)
		Me.fraTail.Controls.Add(lblTailIn)
		Me.fraTail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTail.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTail.Location = New System.Drawing.Point(482, 14)
		Me.fraTail.Name = "fraTail"
		Me.fraTail.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTail.Size = New System.Drawing.Size(182, 151)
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
		Me.fraGCodeStyle.Controls.Add(optC)
		Me.fraGCodeStyle.Controls.Add(optB)
		Me.fraGCodeStyle.Controls.Add(optA)
		Me.fraGCodeStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraGCodeStyle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraGCodeStyle.Location = New System.Drawing.Point(482, 171)
		Me.fraGCodeStyle.Name = "fraGCodeStyle"
		Me.fraGCodeStyle.Padding = New System.Windows.Forms.Padding(0)
		Me.fraGCodeStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraGCodeStyle.Size = New System.Drawing.Size(182, 93)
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
		Me.fraConfig.Controls.Add(chkMultiaxis)
		Me.fraConfig.Controls.Add(fraMultiTurret)
		Me.fraConfig.Controls.Add(chkG50)
		Me.fraConfig.Controls.Add(chkWorkSubCoordinates)
		Me.fraConfig.Controls.Add(chkWorkCoordinate)
		Me.fraConfig.Controls.Add(chkTurnMillOperSetup)
		Me.fraConfig.Controls.Add(chkForceMaxRPMPerToolChange)
		Me.fraConfig.Controls.Add(chkOperMaxRPMModal)
	End Sub
#End Region 
End Class
