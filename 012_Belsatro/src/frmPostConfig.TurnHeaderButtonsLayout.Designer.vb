Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart13()
		TurnSections.Controls.Add(cmdFront1SubZPreset)
		TurnSections.Controls.Add(cmdRear1SubXPreset)
		TurnSections.Controls.Add(cmdRear1SubZPreset)
		TurnSections.Controls.Add(cmdRevision)
		TurnSections.Controls.Add(cmdG21SemiAutothreadC)
		TurnSections.Controls.Add(cmdG94G95BC)
		TurnSections.Controls.Add(cmdXFinish)
		TurnSections.Controls.Add(cmdThreadFirstCut)
		TurnSections.Controls.Add(cmdThreadHeight)
		TurnSections.Controls.Add(cmdTaper)
		TurnSections.Controls.Add(cmdQSeq)
		TurnSections.Controls.Add(cmdPSeq)
		TurnSections.Controls.Add(cmdZFinish)
		TurnSections.Controls.Add(cmdCutAmount)
		TurnSections.Controls.Add(cmdInfeedAngle)
		TurnSections.Controls.Add(cmdBarXRapid)
		TurnSections.Controls.Add(cmdBarXDepth)
		TurnSections.Controls.Add(cmdBarZRapid)
		TurnSections.Controls.Add(cmdFront2SubXPreset)
		TurnSections.Controls.Add(cmdDate)
		TurnSections.Controls.Add(cmdOperationNumber)
		TurnSections.Controls.Add(cmdCustomerName)
		TurnSections.Controls.Add(cmdProgrammer)
		TurnSections.Controls.Add(cmdPartName)
		TurnSections.Controls.Add(cmdPartNumber)
		TurnSections.Controls.Add(cmdBlankLine)
		TurnSections.Controls.Add(cmdOProgramNumber)
		TurnSections.Controls.Add(cmdG20G21AB)
		TurnSections.Controls.Add(cmdEOL)
		TurnSections.Controls.Add(cmdProgramName)
		TurnSections.Controls.Add(cmdToolSeq)
		TurnSections.Controls.Add(cmdR)
		TurnSections.Controls.Add(cmdG94BC)
		TurnSections.Controls.Add(cmdG92SemiAutothreadA)
		TurnSections.Controls.Add(cmdG78CannedThreadC)
		TurnSections.Controls.Add(cmdNextTool)
		TurnSections.Controls.Add(cmdLastTool)
		TurnSections.Controls.Add(cmdFirstTool)
		TurnSections.Controls.Add(cmdToolComment)
		TurnSections.Controls.Add(cmdG72FinishC)
		TurnSections.Controls.Add(cmdSubPeck)
		TurnSections.Controls.Add(cmdG74FaceRoughC)
		TurnSections.Controls.Add(cmdG70G71C)
		TurnSections.Controls.Add(cmdG76DrillingC)
		TurnSections.Controls.Add(cmdG73ODRoughC)
		TurnSections.Controls.Add(cmdZ)
		TurnSections.Controls.Add(cmdPartsCatcherIn)
		TurnSections.Controls.Add(cmdX)
		TurnSections.Controls.Add(cmdT)
		TurnSections.Controls.Add(cmdS)
		TurnSections.Controls.Add(cmdP)
		TurnSections.Controls.Add(cmdBarFeed)
		TurnSections.Controls.Add(cmdK)
		TurnSections.Controls.Add(cmdI)
		TurnSections.Controls.Add(cmdG71C)
		TurnSections.Controls.Add(cmdF)
		TurnSections.Controls.Add(cmdG70C)
		TurnSections.Controls.Add(cmdBarZPullout)
		TurnSections.Controls.Add(cmdPartsCatcherOut)
		TurnSections.Controls.Add(cmdBarZDepth)
		TurnSections.Controls.Add(cmdMiscMCode)
		TurnSections.Controls.Add(txtCode)
		TurnSections.Controls.Add(cmdMiscGCode)
		TurnSections.Controls.Add(cmdM14)
		TurnSections.Controls.Add(cmdM13)
		TurnSections.Controls.Add(cmdM07M08M09)
		TurnSections.Controls.Add(cmdM03M04)
		TurnSections.Controls.Add(cmdM99)
		TurnSections.Controls.Add(cmdM98)
		TurnSections.Controls.Add(cmdM30)
		TurnSections.Controls.Add(cmdM19)
		TurnSections.Controls.Add(cmdM09)
		TurnSections.Controls.Add(cmdM08)
		TurnSections.Controls.Add(cmdM07)
		TurnSections.Controls.Add(cmdM06)
		TurnSections.Controls.Add(cmdM05)
		TurnSections.Controls.Add(cmdM04)
		TurnSections.Controls.Add(cmdM03)
		TurnSections.Controls.Add(cmdM02)
		TurnSections.Controls.Add(cmdM01)
		TurnSections.Controls.Add(cmdM00)
		TurnSections.Controls.Add(fraModal)
		TurnSections.Controls.Add(cmdPercent)
		TurnSections.Controls.Add(cmdG33BC)
		TurnSections.Controls.Add(cmdM13M14)
		TurnSections.Controls.Add(cmdXZero)
		TurnSections.Controls.Add(cmdWZero)
		TurnSections.Controls.Add(cmdZZero)
		TurnSections.Controls.Add(cmdUZero)
		TurnSections.Controls.Add(cmdG95BC)
		TurnSections.Controls.Add(cmdG92PresetBC)
		TurnSections.Controls.Add(cmdOperationName)
		TurnSections.Controls.Add(cmdG50PresetA)
		TurnSections.Controls.Add(cmdG21AB)
		TurnSections.Controls.Add(cmdG20AB)
		TurnSections.Controls.Add(cmdG90G91BC)
		TurnSections.Controls.Add(cmdG98G99A)
		TurnSections.Controls.Add(cmdG99A)
		TurnSections.Controls.Add(cmdG98A)
		TurnSections.Controls.Add(cmdG97ABC)
		TurnSections.Controls.Add(cmdG96ABC)
		TurnSections.Controls.Add(cmdG76CannedThreadAB)
		TurnSections.Controls.Add(cmdG74DrillingAB)
		TurnSections.Controls.Add(cmdG72FaceRoughAB)
		TurnSections.Controls.Add(cmdG71ODRoughAB)
		TurnSections.Controls.Add(cmdG70FinishAB)
		TurnSections.Controls.Add(cmdG41G42ABC)
		TurnSections.Controls.Add(cmdG42ABC)
		TurnSections.Controls.Add(cmdG41ABC)
		TurnSections.Controls.Add(cmdG96G97ABC)
		TurnSections.Controls.Add(cmdG91BC)
		TurnSections.Controls.Add(cmdG90BC)
		TurnSections.Controls.Add(cmdG02G03ABC)
		TurnSections.Controls.Add(cmdG32A)
		TurnSections.Controls.Add(cmdMaxRPM)
		TurnSections.Controls.Add(cmdFront1XPreset)
		TurnSections.Controls.Add(cmdG40ABC)
		TurnSections.Controls.Add(cmdG30ABC)
		TurnSections.Controls.Add(cmdG28ABC)
		TurnSections.Controls.Add(cmdFront1ZPreset)
		TurnSections.Controls.Add(cmdRear1XPreset)
		TurnSections.Controls.Add(cmdRear1ZPreset)
		TurnSections.Controls.Add(cmdG04ABC)
		TurnSections.Controls.Add(cmdG01ABC)
		TurnSections.Controls.Add(cmdG00ABC)
		TurnSections.Controls.Add(cmdColonProgramNumber)
		TurnSections.Controls.Add(cmdSeqNumber)
		TurnSections.Controls.Add(cmdTemplateCommand)
		TurnSections.Controls.Add(txtWindow)
		TurnSections.Controls.Add(fraMainSections)
		TurnSections.Controls.Add(lstSectionList)
		TurnSections.Controls.Add(lblSectionList)
		TurnSections.Controls.Add(lblSection)
		TurnSections.Location = New System.Drawing.Point(4, 40)
		TurnSections.Name = "TurnSections"
		TurnSections.Size = New System.Drawing.Size(787, 730)
		TurnSections.TabIndex = 12
		TurnSections.Text = "Turn Sections"
		cmdSaveTurnSection.BackColor = System.Drawing.SystemColors.Control
		cmdSaveTurnSection.Cursor = System.Windows.Forms.Cursors.Default
		cmdSaveTurnSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdSaveTurnSection.ForeColor = System.Drawing.SystemColors.ControlText
		cmdSaveTurnSection.Location = New System.Drawing.Point(603, 14)
		cmdSaveTurnSection.Name = "cmdSaveTurnSection"
		cmdSaveTurnSection.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdSaveTurnSection.Size = New System.Drawing.Size(94, 20)
		cmdSaveTurnSection.TabIndex = 643
		cmdSaveTurnSection.TabStop = False
		cmdSaveTurnSection.Text = "Save Section"
		cmdSaveTurnSection.UseVisualStyleBackColor = False
		cmdG78SemiAutothreadB.BackColor = System.Drawing.SystemColors.Control
		cmdG78SemiAutothreadB.Cursor = System.Windows.Forms.Cursors.Default
		cmdG78SemiAutothreadB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG78SemiAutothreadB.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG78SemiAutothreadB.Location = New System.Drawing.Point(169, 487)
		cmdG78SemiAutothreadB.Name = "cmdG78SemiAutothreadB"
		cmdG78SemiAutothreadB.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG78SemiAutothreadB.Size = New System.Drawing.Size(53, 20)
		cmdG78SemiAutothreadB.TabIndex = 642
		cmdG78SemiAutothreadB.TabStop = False
		cmdG78SemiAutothreadB.Text = "G78"
		cmdG78SemiAutothreadB.UseVisualStyleBackColor = False
		cmdCodeClear.BackColor = System.Drawing.SystemColors.Control
		cmdCodeClear.Cursor = System.Windows.Forms.Cursors.Default
		cmdCodeClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdCodeClear.ForeColor = System.Drawing.SystemColors.ControlText
		cmdCodeClear.Location = New System.Drawing.Point(699, 14)
		cmdCodeClear.Name = "cmdCodeClear"
		cmdCodeClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdCodeClear.Size = New System.Drawing.Size(77, 20)
		cmdCodeClear.TabIndex = 640
		cmdCodeClear.TabStop = False
		cmdCodeClear.Text = "Clear"
		cmdCodeClear.UseVisualStyleBackColor = False
		cmdFront2SubZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront2SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront2SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront2SubZPreset.Location = New System.Drawing.Point(256, 323)
		cmdFront2SubZPreset.Name = "cmdFront2SubZPreset"
		cmdFront2SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront2SubZPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront2SubZPreset.TabIndex = 639
		cmdFront2SubZPreset.TabStop = False
		cmdFront2SubZPreset.Text = "Front2 Sub Z Pre"
		cmdFront2SubZPreset.UseVisualStyleBackColor = False
		cmdRear2SubXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear2SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear2SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear2SubXPreset.Location = New System.Drawing.Point(169, 323)
		cmdRear2SubXPreset.Name = "cmdRear2SubXPreset"
		cmdRear2SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear2SubXPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear2SubXPreset.TabIndex = 638
		cmdRear2SubXPreset.TabStop = False
		cmdRear2SubXPreset.Text = "Rear2 Sub X Pre"
		cmdRear2SubXPreset.UseVisualStyleBackColor = False
		cmdFront2MainXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront2MainXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront2MainXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront2MainXPreset.Location = New System.Drawing.Point(256, 302)
		cmdFront2MainXPreset.Name = "cmdFront2MainXPreset"
		cmdFront2MainXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront2MainXPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront2MainXPreset.TabIndex = 637
		cmdFront2MainXPreset.TabStop = False
		cmdFront2MainXPreset.Text = "Front2 X Pre"
		cmdFront2MainXPreset.UseVisualStyleBackColor = False
		cmdFront2MainZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront2MainZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront2MainZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront2MainZPreset.Location = New System.Drawing.Point(169, 302)
		cmdFront2MainZPreset.Name = "cmdFront2MainZPreset"
		cmdFront2MainZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront2MainZPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront2MainZPreset.TabIndex = 636
		cmdFront2MainZPreset.TabStop = False
		cmdFront2MainZPreset.Text = "Front2 Z Pre"
		cmdFront2MainZPreset.UseVisualStyleBackColor = False
		cmdRear2SubZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear2SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear2SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear2SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear2SubZPreset.Location = New System.Drawing.Point(343, 302)
		cmdRear2SubZPreset.Name = "cmdRear2SubZPreset"
		cmdRear2SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear2SubZPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear2SubZPreset.TabIndex = 635
		cmdRear2SubZPreset.TabStop = False
		cmdRear2SubZPreset.Text = "Rear2 Sub Z Pre"
		cmdRear2SubZPreset.UseVisualStyleBackColor = False
		cmdRear2MainXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear2MainXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear2MainXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear2MainXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear2MainXPreset.Location = New System.Drawing.Point(343, 281)
		cmdRear2MainXPreset.Name = "cmdRear2MainXPreset"
		cmdRear2MainXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear2MainXPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear2MainXPreset.TabIndex = 634
		cmdRear2MainXPreset.TabStop = False
		cmdRear2MainXPreset.Text = "Rear2 X Pre"
		cmdRear2MainXPreset.UseVisualStyleBackColor = False
		cmdRear2MainZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear2MainZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear2MainZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear2MainZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear2MainZPreset.Location = New System.Drawing.Point(256, 281)
		cmdRear2MainZPreset.Name = "cmdRear2MainZPreset"
		cmdRear2MainZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear2MainZPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear2MainZPreset.TabIndex = 633
		cmdRear2MainZPreset.TabStop = False
		cmdRear2MainZPreset.Text = "Rear2 Z Pre"
		cmdRear2MainZPreset.UseVisualStyleBackColor = False
		cmdFront1SubXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront1SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront1SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront1SubXPreset.Location = New System.Drawing.Point(169, 281)
		cmdFront1SubXPreset.Name = "cmdFront1SubXPreset"
		cmdFront1SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront1SubXPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront1SubXPreset.TabIndex = 632
		cmdFront1SubXPreset.TabStop = False
		cmdFront1SubXPreset.Text = "Sub U Pre"
		cmdFront1SubXPreset.UseVisualStyleBackColor = False
		cmdFront1SubZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront1SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront1SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront1SubZPreset.Location = New System.Drawing.Point(343, 260)
		cmdFront1SubZPreset.Name = "cmdFront1SubZPreset"
		cmdFront1SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront1SubZPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront1SubZPreset.TabIndex = 631
		cmdFront1SubZPreset.TabStop = False
		cmdFront1SubZPreset.Text = "Sub W Pre"
		cmdFront1SubZPreset.UseVisualStyleBackColor = False
		cmdRear1SubXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear1SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear1SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear1SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear1SubXPreset.Location = New System.Drawing.Point(256, 260)
		cmdRear1SubXPreset.Name = "cmdRear1SubXPreset"
		cmdRear1SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear1SubXPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear1SubXPreset.TabIndex = 630
		cmdRear1SubXPreset.TabStop = False
		cmdRear1SubXPreset.Text = "Sub X Pre"
		cmdRear1SubXPreset.UseVisualStyleBackColor = False
		cmdRear1SubZPreset.BackColor = System.Drawing.SystemColors.Control
		cmdRear1SubZPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdRear1SubZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRear1SubZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRear1SubZPreset.Location = New System.Drawing.Point(169, 260)
		cmdRear1SubZPreset.Name = "cmdRear1SubZPreset"
		cmdRear1SubZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRear1SubZPreset.Size = New System.Drawing.Size(87, 20)
		cmdRear1SubZPreset.TabIndex = 629
		cmdRear1SubZPreset.TabStop = False
		cmdRear1SubZPreset.Text = "Sub Z Pre"
		cmdRear1SubZPreset.UseVisualStyleBackColor = False
		cmdRevision.BackColor = System.Drawing.SystemColors.Control
		cmdRevision.Cursor = System.Windows.Forms.Cursors.Default
		cmdRevision.Enabled = False
		cmdRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdRevision.ForeColor = System.Drawing.SystemColors.ControlText
		cmdRevision.Location = New System.Drawing.Point(489, 317)
		cmdRevision.Name = "cmdRevision"
		cmdRevision.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdRevision.Size = New System.Drawing.Size(145, 20)
		cmdRevision.TabIndex = 628
		cmdRevision.Text = "Revision"
		cmdRevision.UseVisualStyleBackColor = False
		cmdG21SemiAutothreadC.BackColor = System.Drawing.SystemColors.Control
		cmdG21SemiAutothreadC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG21SemiAutothreadC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG21SemiAutothreadC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG21SemiAutothreadC.Location = New System.Drawing.Point(168, 487)
		cmdG21SemiAutothreadC.Name = "cmdG21SemiAutothreadC"
		cmdG21SemiAutothreadC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG21SemiAutothreadC.Size = New System.Drawing.Size(53, 20)
		cmdG21SemiAutothreadC.TabIndex = 627
		cmdG21SemiAutothreadC.TabStop = False
		cmdG21SemiAutothreadC.Text = "G21"
		cmdG21SemiAutothreadC.UseVisualStyleBackColor = False
		cmdG94G95BC.BackColor = System.Drawing.SystemColors.Control
		cmdG94G95BC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG94G95BC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG94G95BC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG94G95BC.Location = New System.Drawing.Point(273, 509)
		cmdG94G95BC.Name = "cmdG94G95BC"
		cmdG94G95BC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG94G95BC.Size = New System.Drawing.Size(157, 20)
		cmdG94G95BC.TabIndex = 625
		cmdG94G95BC.TabStop = False
		cmdG94G95BC.Text = "G94 or G95"
		cmdG94G95BC.UseVisualStyleBackColor = False
		cmdXFinish.BackColor = System.Drawing.SystemColors.Control
		cmdXFinish.Cursor = System.Windows.Forms.Cursors.Default
		cmdXFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdXFinish.ForeColor = System.Drawing.SystemColors.ControlText
		cmdXFinish.Location = New System.Drawing.Point(489, 217)
		cmdXFinish.Name = "cmdXFinish"
		cmdXFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdXFinish.Size = New System.Drawing.Size(97, 20)
		cmdXFinish.TabIndex = 624
		cmdXFinish.TabStop = False
		cmdXFinish.Text = "X Finish"
		cmdXFinish.UseVisualStyleBackColor = False
		cmdThreadFirstCut.BackColor = System.Drawing.SystemColors.Control
		cmdThreadFirstCut.Cursor = System.Windows.Forms.Cursors.Default
		cmdThreadFirstCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdThreadFirstCut.ForeColor = System.Drawing.SystemColors.ControlText
		cmdThreadFirstCut.Location = New System.Drawing.Point(657, 179)
		cmdThreadFirstCut.Name = "cmdThreadFirstCut"
		cmdThreadFirstCut.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdThreadFirstCut.Size = New System.Drawing.Size(121, 20)
		cmdThreadFirstCut.TabIndex = 623
		cmdThreadFirstCut.TabStop = False
		cmdThreadFirstCut.Text = "Thread First Cut"
		cmdThreadFirstCut.UseVisualStyleBackColor = False
		cmdThreadHeight.BackColor = System.Drawing.SystemColors.Control
		cmdThreadHeight.Cursor = System.Windows.Forms.Cursors.Default
		cmdThreadHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdThreadHeight.ForeColor = System.Drawing.SystemColors.ControlText
		cmdThreadHeight.Location = New System.Drawing.Point(489, 199)
		cmdThreadHeight.Name = "cmdThreadHeight"
		cmdThreadHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdThreadHeight.Size = New System.Drawing.Size(97, 20)
		cmdThreadHeight.TabIndex = 622
		cmdThreadHeight.TabStop = False
		cmdThreadHeight.Text = "Thread Height"
		cmdThreadHeight.UseVisualStyleBackColor = False
		cmdTaper.BackColor = System.Drawing.SystemColors.Control
		cmdTaper.Cursor = System.Windows.Forms.Cursors.Default
		cmdTaper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdTaper.ForeColor = System.Drawing.SystemColors.ControlText
		cmdTaper.Location = New System.Drawing.Point(729, 159)
		cmdTaper.Name = "cmdTaper"
		cmdTaper.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdTaper.Size = New System.Drawing.Size(49, 20)
		cmdTaper.TabIndex = 621
		cmdTaper.TabStop = False
		cmdTaper.Text = "Taper"
		cmdTaper.UseVisualStyleBackColor = False
		cmdQSeq.BackColor = System.Drawing.SystemColors.Control
		cmdQSeq.Cursor = System.Windows.Forms.Cursors.Default
		cmdQSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdQSeq.ForeColor = System.Drawing.SystemColors.ControlText
		cmdQSeq.Location = New System.Drawing.Point(681, 159)
		cmdQSeq.Name = "cmdQSeq"
		cmdQSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdQSeq.Size = New System.Drawing.Size(49, 20)
		cmdQSeq.TabIndex = 620
		cmdQSeq.TabStop = False
		cmdQSeq.Text = "Q Seq"
		cmdQSeq.UseVisualStyleBackColor = False
		cmdPSeq.BackColor = System.Drawing.SystemColors.Control
		cmdPSeq.Cursor = System.Windows.Forms.Cursors.Default
		cmdPSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdPSeq.ForeColor = System.Drawing.SystemColors.ControlText
		cmdPSeq.Location = New System.Drawing.Point(633, 159)
		cmdPSeq.Name = "cmdPSeq"
		cmdPSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdPSeq.Size = New System.Drawing.Size(49, 20)
		cmdPSeq.TabIndex = 619
		cmdPSeq.TabStop = False
		cmdPSeq.Text = "P Seq"
		cmdPSeq.UseVisualStyleBackColor = False
		cmdZFinish.BackColor = System.Drawing.SystemColors.Control
		cmdZFinish.Cursor = System.Windows.Forms.Cursors.Default
		cmdZFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdZFinish.ForeColor = System.Drawing.SystemColors.ControlText
		cmdZFinish.Location = New System.Drawing.Point(681, 199)
		cmdZFinish.Name = "cmdZFinish"
		cmdZFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdZFinish.Size = New System.Drawing.Size(97, 20)
		cmdZFinish.TabIndex = 618
		cmdZFinish.TabStop = False
		cmdZFinish.Text = "Z Finish"
		cmdZFinish.UseVisualStyleBackColor = False
		cmdCutAmount.BackColor = System.Drawing.SystemColors.Control
		cmdCutAmount.Cursor = System.Windows.Forms.Cursors.Default
		cmdCutAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdCutAmount.ForeColor = System.Drawing.SystemColors.ControlText
		cmdCutAmount.Location = New System.Drawing.Point(561, 179)
		cmdCutAmount.Name = "cmdCutAmount"
		cmdCutAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdCutAmount.Size = New System.Drawing.Size(97, 20)
		cmdCutAmount.TabIndex = 617
		cmdCutAmount.TabStop = False
		cmdCutAmount.Text = "Cut Amount"
		cmdCutAmount.UseVisualStyleBackColor = False
		cmdInfeedAngle.BackColor = System.Drawing.SystemColors.Control
		cmdInfeedAngle.Cursor = System.Windows.Forms.Cursors.Default
		cmdInfeedAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdInfeedAngle.ForeColor = System.Drawing.SystemColors.ControlText
		cmdInfeedAngle.Location = New System.Drawing.Point(585, 199)
		cmdInfeedAngle.Name = "cmdInfeedAngle"
		cmdInfeedAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdInfeedAngle.Size = New System.Drawing.Size(97, 20)
		cmdInfeedAngle.TabIndex = 616
		cmdInfeedAngle.TabStop = False
		cmdInfeedAngle.Text = "Infeed Angle"
		cmdInfeedAngle.UseVisualStyleBackColor = False
		cmdBarXRapid.BackColor = System.Drawing.SystemColors.Control
		cmdBarXRapid.Cursor = System.Windows.Forms.Cursors.Default
		cmdBarXRapid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdBarXRapid.ForeColor = System.Drawing.SystemColors.ControlText
		cmdBarXRapid.Location = New System.Drawing.Point(681, 237)
		cmdBarXRapid.Name = "cmdBarXRapid"
		cmdBarXRapid.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdBarXRapid.Size = New System.Drawing.Size(97, 20)
		cmdBarXRapid.TabIndex = 615
		cmdBarXRapid.TabStop = False
		cmdBarXRapid.Text = "Bar X Rapid"
		cmdBarXRapid.UseVisualStyleBackColor = False
		cmdBarXDepth.BackColor = System.Drawing.SystemColors.Control
		cmdBarXDepth.Cursor = System.Windows.Forms.Cursors.Default
		cmdBarXDepth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdBarXDepth.ForeColor = System.Drawing.SystemColors.ControlText
		cmdBarXDepth.Location = New System.Drawing.Point(585, 237)
		cmdBarXDepth.Name = "cmdBarXDepth"
		cmdBarXDepth.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdBarXDepth.Size = New System.Drawing.Size(97, 20)
		cmdBarXDepth.TabIndex = 614
		cmdBarXDepth.TabStop = False
		cmdBarXDepth.Text = "Bar X Depth"
		cmdBarXDepth.UseVisualStyleBackColor = False
		cmdBarZRapid.BackColor = System.Drawing.SystemColors.Control
		cmdBarZRapid.Cursor = System.Windows.Forms.Cursors.Default
		cmdBarZRapid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdBarZRapid.ForeColor = System.Drawing.SystemColors.ControlText
		cmdBarZRapid.Location = New System.Drawing.Point(681, 217)
		cmdBarZRapid.Name = "cmdBarZRapid"
		cmdBarZRapid.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdBarZRapid.Size = New System.Drawing.Size(97, 20)
		cmdBarZRapid.TabIndex = 613
		cmdBarZRapid.TabStop = False
		cmdBarZRapid.Text = "Bar Z Rapid"
		cmdBarZRapid.UseVisualStyleBackColor = False
		cmdFront2SubXPreset.BackColor = System.Drawing.SystemColors.Control
		cmdFront2SubXPreset.Cursor = System.Windows.Forms.Cursors.Default
		cmdFront2SubXPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFront2SubXPreset.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFront2SubXPreset.Location = New System.Drawing.Point(343, 323)
		cmdFront2SubXPreset.Name = "cmdFront2SubXPreset"
		cmdFront2SubXPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFront2SubXPreset.Size = New System.Drawing.Size(87, 20)
		cmdFront2SubXPreset.TabIndex = 612
		cmdFront2SubXPreset.TabStop = False
		cmdFront2SubXPreset.Text = "Front2 Sub X Pre"
		cmdFront2SubXPreset.UseVisualStyleBackColor = False
		cmdDate.BackColor = System.Drawing.SystemColors.Control
		cmdDate.Cursor = System.Windows.Forms.Cursors.Default
		cmdDate.Enabled = False
		cmdDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdDate.ForeColor = System.Drawing.SystemColors.ControlText
		cmdDate.Location = New System.Drawing.Point(373, 219)
		cmdDate.Name = "cmdDate"
		cmdDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdDate.Size = New System.Drawing.Size(57, 20)
		cmdDate.TabIndex = 611
		cmdDate.TabStop = False
		cmdDate.Text = "Date"
		cmdDate.UseVisualStyleBackColor = False
		cmdOperationNumber.BackColor = System.Drawing.SystemColors.Control
		cmdOperationNumber.Cursor = System.Windows.Forms.Cursors.Default
		cmdOperationNumber.Enabled = False
		cmdOperationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdOperationNumber.ForeColor = System.Drawing.SystemColors.ControlText
		cmdOperationNumber.Location = New System.Drawing.Point(273, 219)
		cmdOperationNumber.Name = "cmdOperationNumber"
		cmdOperationNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdOperationNumber.Size = New System.Drawing.Size(101, 20)
		cmdOperationNumber.TabIndex = 610
		cmdOperationNumber.TabStop = False
		cmdOperationNumber.Text = "Oper. Number"
		cmdOperationNumber.UseVisualStyleBackColor = False
		cmdCustomerName.BackColor = System.Drawing.SystemColors.Control
		cmdCustomerName.Cursor = System.Windows.Forms.Cursors.Default
		cmdCustomerName.Enabled = False
		cmdCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdCustomerName.ForeColor = System.Drawing.SystemColors.ControlText
		cmdCustomerName.Location = New System.Drawing.Point(169, 219)
		cmdCustomerName.Name = "cmdCustomerName"
		cmdCustomerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdCustomerName.Size = New System.Drawing.Size(105, 20)
		cmdCustomerName.TabIndex = 609
		cmdCustomerName.TabStop = False
		cmdCustomerName.Text = "Customer Name"
		cmdCustomerName.UseVisualStyleBackColor = False
		cmdProgrammer.BackColor = System.Drawing.SystemColors.Control
		cmdProgrammer.Cursor = System.Windows.Forms.Cursors.Default
		cmdProgrammer.Enabled = False
		cmdProgrammer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdProgrammer.ForeColor = System.Drawing.SystemColors.ControlText
		cmdProgrammer.Location = New System.Drawing.Point(337, 199)
		cmdProgrammer.Name = "cmdProgrammer"
		cmdProgrammer.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdProgrammer.Size = New System.Drawing.Size(93, 20)
		cmdProgrammer.TabIndex = 608
		cmdProgrammer.TabStop = False
		cmdProgrammer.Text = "Programmer"
		cmdProgrammer.UseVisualStyleBackColor = False
		cmdPartName.BackColor = System.Drawing.SystemColors.Control
		cmdPartName.Cursor = System.Windows.Forms.Cursors.Default
		cmdPartName.Enabled = False
		cmdPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdPartName.ForeColor = System.Drawing.SystemColors.ControlText
		cmdPartName.Location = New System.Drawing.Point(257, 199)
		cmdPartName.Name = "cmdPartName"
		cmdPartName.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdPartName.Size = New System.Drawing.Size(81, 20)
		cmdPartName.TabIndex = 607
		cmdPartName.TabStop = False
		cmdPartName.Text = "Part Name"
		cmdPartName.UseVisualStyleBackColor = False
		cmdPartNumber.BackColor = System.Drawing.SystemColors.Control
		cmdPartNumber.Cursor = System.Windows.Forms.Cursors.Default
		cmdPartNumber.Enabled = False
		cmdPartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdPartNumber.ForeColor = System.Drawing.SystemColors.ControlText
		cmdPartNumber.Location = New System.Drawing.Point(169, 199)
		cmdPartNumber.Name = "cmdPartNumber"
		cmdPartNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdPartNumber.Size = New System.Drawing.Size(89, 20)
		cmdPartNumber.TabIndex = 606
		cmdPartNumber.TabStop = False
		cmdPartNumber.Text = "Part Number"
		cmdPartNumber.UseVisualStyleBackColor = False
		cmdBlankLine.BackColor = System.Drawing.SystemColors.Control
		cmdBlankLine.Cursor = System.Windows.Forms.Cursors.Default
		cmdBlankLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdBlankLine.ForeColor = System.Drawing.SystemColors.ControlText
		cmdBlankLine.Location = New System.Drawing.Point(365, 139)
		cmdBlankLine.Name = "cmdBlankLine"
		cmdBlankLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdBlankLine.Size = New System.Drawing.Size(65, 20)
		cmdBlankLine.TabIndex = 605
		cmdBlankLine.TabStop = False
		cmdBlankLine.Text = "Blank"
		cmdBlankLine.UseVisualStyleBackColor = False
		cmdOProgramNumber.BackColor = System.Drawing.SystemColors.Control
		cmdOProgramNumber.Cursor = System.Windows.Forms.Cursors.Default
		cmdOProgramNumber.Enabled = False
		cmdOProgramNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdOProgramNumber.ForeColor = System.Drawing.SystemColors.ControlText
		cmdOProgramNumber.Location = New System.Drawing.Point(169, 159)
		cmdOProgramNumber.Name = "cmdOProgramNumber"
		cmdOProgramNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdOProgramNumber.Size = New System.Drawing.Size(129, 20)
		cmdOProgramNumber.TabIndex = 507
		cmdOProgramNumber.TabStop = False
		cmdOProgramNumber.Text = "O Program No."
		cmdOProgramNumber.UseVisualStyleBackColor = False
		cmdG20G21AB.BackColor = System.Drawing.SystemColors.Control
		cmdG20G21AB.Cursor = System.Windows.Forms.Cursors.Default
		cmdG20G21AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG20G21AB.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG20G21AB.Location = New System.Drawing.Point(170, 375)
		cmdG20G21AB.Name = "cmdG20G21AB"
		cmdG20G21AB.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG20G21AB.Size = New System.Drawing.Size(105, 20)
		cmdG20G21AB.TabIndex = 506
		cmdG20G21AB.TabStop = False
		cmdG20G21AB.Text = "G20 or G21"
		cmdG20G21AB.UseVisualStyleBackColor = False
		cmdEOL.BackColor = System.Drawing.SystemColors.Control
		cmdEOL.Cursor = System.Windows.Forms.Cursors.Default
		cmdEOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdEOL.ForeColor = System.Drawing.SystemColors.ControlText
		cmdEOL.Location = New System.Drawing.Point(297, 139)
		cmdEOL.Name = "cmdEOL"
		cmdEOL.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdEOL.Size = New System.Drawing.Size(69, 20)
		cmdEOL.TabIndex = 504
		cmdEOL.TabStop = False
		cmdEOL.Text = "EOL"
		cmdEOL.UseVisualStyleBackColor = False
		cmdProgramName.BackColor = System.Drawing.SystemColors.Control
		cmdProgramName.Cursor = System.Windows.Forms.Cursors.Default
		cmdProgramName.Enabled = False
		cmdProgramName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdProgramName.ForeColor = System.Drawing.SystemColors.ControlText
		cmdProgramName.Location = New System.Drawing.Point(297, 179)
		cmdProgramName.Name = "cmdProgramName"
		cmdProgramName.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdProgramName.Size = New System.Drawing.Size(133, 20)
		cmdProgramName.TabIndex = 604
		cmdProgramName.TabStop = False
		cmdProgramName.Text = "Program Name"
		cmdProgramName.UseVisualStyleBackColor = False
		cmdToolSeq.BackColor = System.Drawing.SystemColors.Control
		cmdToolSeq.Cursor = System.Windows.Forms.Cursors.Default
		cmdToolSeq.Enabled = False
		cmdToolSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdToolSeq.ForeColor = System.Drawing.SystemColors.ControlText
		cmdToolSeq.Location = New System.Drawing.Point(169, 179)
		cmdToolSeq.Name = "cmdToolSeq"
		cmdToolSeq.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdToolSeq.Size = New System.Drawing.Size(129, 20)
		cmdToolSeq.TabIndex = 603
		cmdToolSeq.TabStop = False
		cmdToolSeq.Text = "Tool Sequence"
		cmdToolSeq.UseVisualStyleBackColor = False
		cmdR.BackColor = System.Drawing.SystemColors.Control
		cmdR.Cursor = System.Windows.Forms.Cursors.Default
		cmdR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdR.ForeColor = System.Drawing.SystemColors.ControlText
		cmdR.Location = New System.Drawing.Point(585, 139)
		cmdR.Name = "cmdR"
		cmdR.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdR.Size = New System.Drawing.Size(25, 20)
		cmdR.TabIndex = 602
		cmdR.TabStop = False
		cmdR.Text = "R"
		cmdR.UseVisualStyleBackColor = False
		cmdG94BC.BackColor = System.Drawing.SystemColors.Control
		cmdG94BC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG94BC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG94BC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG94BC.Location = New System.Drawing.Point(168, 509)
		cmdG94BC.Name = "cmdG94BC"
		cmdG94BC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG94BC.Size = New System.Drawing.Size(53, 20)
		cmdG94BC.TabIndex = 601
		cmdG94BC.TabStop = False
		cmdG94BC.Text = "G94"
		cmdG94BC.UseVisualStyleBackColor = False
		cmdG92SemiAutothreadA.BackColor = System.Drawing.SystemColors.Control
		cmdG92SemiAutothreadA.Cursor = System.Windows.Forms.Cursors.Default
		cmdG92SemiAutothreadA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG92SemiAutothreadA.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG92SemiAutothreadA.Location = New System.Drawing.Point(168, 487)
		cmdG92SemiAutothreadA.Name = "cmdG92SemiAutothreadA"
		cmdG92SemiAutothreadA.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG92SemiAutothreadA.Size = New System.Drawing.Size(53, 20)
		cmdG92SemiAutothreadA.TabIndex = 600
		cmdG92SemiAutothreadA.TabStop = False
		cmdG92SemiAutothreadA.Text = "G92"
		cmdG92SemiAutothreadA.UseVisualStyleBackColor = False
		cmdG78CannedThreadC.BackColor = System.Drawing.SystemColors.Control
		cmdG78CannedThreadC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG78CannedThreadC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG78CannedThreadC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG78CannedThreadC.Location = New System.Drawing.Point(274, 443)
		cmdG78CannedThreadC.Name = "cmdG78CannedThreadC"
		cmdG78CannedThreadC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG78CannedThreadC.Size = New System.Drawing.Size(53, 20)
		cmdG78CannedThreadC.TabIndex = 599
		cmdG78CannedThreadC.TabStop = False
		cmdG78CannedThreadC.Text = "G78"
		cmdG78CannedThreadC.UseVisualStyleBackColor = False
		cmdNextTool.BackColor = System.Drawing.SystemColors.Control
		cmdNextTool.Cursor = System.Windows.Forms.Cursors.Default
		cmdNextTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdNextTool.ForeColor = System.Drawing.SystemColors.ControlText
		cmdNextTool.Location = New System.Drawing.Point(561, 257)
		cmdNextTool.Name = "cmdNextTool"
		cmdNextTool.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdNextTool.Size = New System.Drawing.Size(73, 20)
		cmdNextTool.TabIndex = 598
		cmdNextTool.TabStop = False
		cmdNextTool.Text = "Next Tool"
		cmdNextTool.UseVisualStyleBackColor = False
		cmdLastTool.BackColor = System.Drawing.SystemColors.Control
		cmdLastTool.Cursor = System.Windows.Forms.Cursors.Default
		cmdLastTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdLastTool.ForeColor = System.Drawing.SystemColors.ControlText
		cmdLastTool.Location = New System.Drawing.Point(633, 257)
		cmdLastTool.Name = "cmdLastTool"
		cmdLastTool.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdLastTool.Size = New System.Drawing.Size(73, 20)
		cmdLastTool.TabIndex = 597
		cmdLastTool.TabStop = False
		cmdLastTool.Text = "Last Tool"
		cmdLastTool.UseVisualStyleBackColor = False
		cmdFirstTool.BackColor = System.Drawing.SystemColors.Control
		cmdFirstTool.Cursor = System.Windows.Forms.Cursors.Default
		cmdFirstTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdFirstTool.ForeColor = System.Drawing.SystemColors.ControlText
		cmdFirstTool.Location = New System.Drawing.Point(705, 257)
		cmdFirstTool.Name = "cmdFirstTool"
		cmdFirstTool.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdFirstTool.Size = New System.Drawing.Size(73, 20)
		cmdFirstTool.TabIndex = 596
		cmdFirstTool.TabStop = False
		cmdFirstTool.Text = "First Tool"
		cmdFirstTool.UseVisualStyleBackColor = False
		cmdToolComment.BackColor = System.Drawing.SystemColors.Control
		cmdToolComment.Cursor = System.Windows.Forms.Cursors.Default
		cmdToolComment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdToolComment.ForeColor = System.Drawing.SystemColors.ControlText
		cmdToolComment.Location = New System.Drawing.Point(489, 297)
		cmdToolComment.Name = "cmdToolComment"
		cmdToolComment.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdToolComment.Size = New System.Drawing.Size(145, 20)
		cmdToolComment.TabIndex = 595
		cmdToolComment.TabStop = False
		cmdToolComment.Text = "Tool Comment"
		cmdToolComment.UseVisualStyleBackColor = False
		cmdG72FinishC.BackColor = System.Drawing.SystemColors.Control
		cmdG72FinishC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG72FinishC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG72FinishC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG72FinishC.Location = New System.Drawing.Point(326, 420)
		cmdG72FinishC.Name = "cmdG72FinishC"
		cmdG72FinishC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG72FinishC.Size = New System.Drawing.Size(53, 20)
		cmdG72FinishC.TabIndex = 594
		cmdG72FinishC.TabStop = False
		cmdG72FinishC.Text = "G72"
		cmdG72FinishC.UseVisualStyleBackColor = False
		cmdSubPeck.BackColor = System.Drawing.SystemColors.Control
		cmdSubPeck.Cursor = System.Windows.Forms.Cursors.Default
		cmdSubPeck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdSubPeck.ForeColor = System.Drawing.SystemColors.ControlText
		cmdSubPeck.Location = New System.Drawing.Point(489, 179)
		cmdSubPeck.Name = "cmdSubPeck"
		cmdSubPeck.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdSubPeck.Size = New System.Drawing.Size(73, 20)
		cmdSubPeck.TabIndex = 593
		cmdSubPeck.TabStop = False
		cmdSubPeck.Text = "Sub Peck"
		cmdSubPeck.UseVisualStyleBackColor = False
		cmdG74FaceRoughC.BackColor = System.Drawing.SystemColors.Control
		cmdG74FaceRoughC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG74FaceRoughC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG74FaceRoughC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG74FaceRoughC.Location = New System.Drawing.Point(168, 443)
		cmdG74FaceRoughC.Name = "cmdG74FaceRoughC"
		cmdG74FaceRoughC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG74FaceRoughC.Size = New System.Drawing.Size(53, 20)
		cmdG74FaceRoughC.TabIndex = 592
		cmdG74FaceRoughC.TabStop = False
		cmdG74FaceRoughC.Text = "G74"
		cmdG74FaceRoughC.UseVisualStyleBackColor = False
		cmdG70G71C.BackColor = System.Drawing.SystemColors.Control
		cmdG70G71C.Cursor = System.Windows.Forms.Cursors.Default
		cmdG70G71C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG70G71C.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG70G71C.Location = New System.Drawing.Point(170, 375)
		cmdG70G71C.Name = "cmdG70G71C"
		cmdG70G71C.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG70G71C.Size = New System.Drawing.Size(105, 20)
		cmdG70G71C.TabIndex = 591
		cmdG70G71C.TabStop = False
		cmdG70G71C.Text = "G70 or G71"
		cmdG70G71C.UseVisualStyleBackColor = False
		cmdG76DrillingC.BackColor = System.Drawing.SystemColors.Control
		cmdG76DrillingC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG76DrillingC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG76DrillingC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG76DrillingC.Location = New System.Drawing.Point(222, 443)
		cmdG76DrillingC.Name = "cmdG76DrillingC"
		cmdG76DrillingC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG76DrillingC.Size = New System.Drawing.Size(53, 20)
		cmdG76DrillingC.TabIndex = 590
		cmdG76DrillingC.TabStop = False
		cmdG76DrillingC.Text = "G76"
		cmdG76DrillingC.UseVisualStyleBackColor = False
		cmdG73ODRoughC.BackColor = System.Drawing.SystemColors.Control
		cmdG73ODRoughC.Cursor = System.Windows.Forms.Cursors.Default
		cmdG73ODRoughC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdG73ODRoughC.ForeColor = System.Drawing.SystemColors.ControlText
		cmdG73ODRoughC.Location = New System.Drawing.Point(377, 420)
		cmdG73ODRoughC.Name = "cmdG73ODRoughC"
		cmdG73ODRoughC.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdG73ODRoughC.Size = New System.Drawing.Size(53, 20)
		cmdG73ODRoughC.TabIndex = 589
		cmdG73ODRoughC.TabStop = False
		cmdG73ODRoughC.Text = "G73"
		cmdG73ODRoughC.UseVisualStyleBackColor = False
		cmdZ.BackColor = System.Drawing.SystemColors.Control
		cmdZ.Cursor = System.Windows.Forms.Cursors.Default
		cmdZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		cmdZ.ForeColor = System.Drawing.SystemColors.ControlText
		cmdZ.Location = New System.Drawing.Point(681, 139)
		cmdZ.Name = "cmdZ"
		cmdZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdZ.Size = New System.Drawing.Size(25, 20)
	End Sub
#End Region

End Class
