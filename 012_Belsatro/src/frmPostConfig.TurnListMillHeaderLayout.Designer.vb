Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
		Me.cmdFront1ZPreset.Size = New System.Drawing.Size(66, 20)
		Me.cmdFront1ZPreset.TabIndex = 514
		Me.cmdFront1ZPreset.TabStop = False
		Me.cmdFront1ZPreset.Text = "W Pre"
		Me.cmdFront1ZPreset.UseVisualStyleBackColor = False
		Me.cmdRear1XPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear1XPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear1XPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear1XPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear1XPreset.Location = New System.Drawing.Point(234, 239)
		Me.cmdRear1XPreset.Name = "cmdRear1XPreset"
		Me.cmdRear1XPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear1XPreset.Size = New System.Drawing.Size(66, 20)
		Me.cmdRear1XPreset.TabIndex = 513
		Me.cmdRear1XPreset.TabStop = False
		Me.cmdRear1XPreset.Text = "X Pre"
		Me.cmdRear1XPreset.UseVisualStyleBackColor = False
		Me.cmdRear1ZPreset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRear1ZPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRear1ZPreset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRear1ZPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRear1ZPreset.Location = New System.Drawing.Point(169, 239)
		Me.cmdRear1ZPreset.Name = "cmdRear1ZPreset"
		Me.cmdRear1ZPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRear1ZPreset.Size = New System.Drawing.Size(66, 20)
		Me.cmdRear1ZPreset.TabIndex = 512
		Me.cmdRear1ZPreset.TabStop = False
		Me.cmdRear1ZPreset.Text = "Z Pre"
		Me.cmdRear1ZPreset.UseVisualStyleBackColor = False
		Me.cmdG04ABC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG04ABC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG04ABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG04ABC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG04ABC.Location = New System.Drawing.Point(377, 353)
		Me.cmdG04ABC.Name = "cmdG04ABC"
		Me.cmdG04ABC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG04ABC.Size = New System.Drawing.Size(53, 20)
		Me.cmdG04ABC.TabIndex = 511
		Me.cmdG04ABC.TabStop = False
		Me.cmdG04ABC.Text = "G04"
		Me.cmdG04ABC.UseVisualStyleBackColor = False
		Me.cmdG01ABC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG01ABC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG01ABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG01ABC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG01ABC.Location = New System.Drawing.Point(221, 353)
		Me.cmdG01ABC.Name = "cmdG01ABC"
		Me.cmdG01ABC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG01ABC.Size = New System.Drawing.Size(53, 20)
		Me.cmdG01ABC.TabIndex = 510
		Me.cmdG01ABC.TabStop = False
		Me.cmdG01ABC.Text = "G01"
		Me.cmdG01ABC.UseVisualStyleBackColor = False
		Me.cmdG00ABC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG00ABC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG00ABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG00ABC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG00ABC.Location = New System.Drawing.Point(169, 353)
		Me.cmdG00ABC.Name = "cmdG00ABC"
		Me.cmdG00ABC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG00ABC.Size = New System.Drawing.Size(53, 20)
		Me.cmdG00ABC.TabIndex = 509
		Me.cmdG00ABC.TabStop = False
		Me.cmdG00ABC.Text = "G00"
		Me.cmdG00ABC.UseVisualStyleBackColor = False
		Me.cmdColonProgramNumber.BackColor = System.Drawing.SystemColors.Control
		Me.cmdColonProgramNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdColonProgramNumber.Enabled = False
		Me.cmdColonProgramNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdColonProgramNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdColonProgramNumber.Location = New System.Drawing.Point(297, 159)
		Me.cmdColonProgramNumber.Name = "cmdColonProgramNumber"
		Me.cmdColonProgramNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdColonProgramNumber.Size = New System.Drawing.Size(133, 20)
		Me.cmdColonProgramNumber.TabIndex = 508
		Me.cmdColonProgramNumber.TabStop = False
		Me.cmdColonProgramNumber.Text = ": Program No."
		Me.cmdColonProgramNumber.UseVisualStyleBackColor = False
		Me.cmdSeqNumber.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSeqNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSeqNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSeqNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSeqNumber.Location = New System.Drawing.Point(229, 139)
		Me.cmdSeqNumber.Name = "cmdSeqNumber"
		Me.cmdSeqNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSeqNumber.Size = New System.Drawing.Size(69, 20)
		Me.cmdSeqNumber.TabIndex = 505
		Me.cmdSeqNumber.TabStop = False
		Me.cmdSeqNumber.Text = "N"
		Me.cmdSeqNumber.UseVisualStyleBackColor = False
		Me.cmdTemplateCommand.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTemplateCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTemplateCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTemplateCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTemplateCommand.Location = New System.Drawing.Point(169, 139)
		Me.cmdTemplateCommand.Name = "cmdTemplateCommand"
		Me.cmdTemplateCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTemplateCommand.Size = New System.Drawing.Size(61, 20)
		Me.cmdTemplateCommand.TabIndex = 503
		Me.cmdTemplateCommand.TabStop = False
		Me.cmdTemplateCommand.Text = ":T:"
		Me.cmdTemplateCommand.UseVisualStyleBackColor = False
		Me.txtWindow.AcceptsReturn = True
		Me.txtWindow.BackColor = System.Drawing.SystemColors.Window
		Me.txtWindow.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtWindow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWindow.Location = New System.Drawing.Point(168, 37)
		Me.txtWindow.MaxLength = 0
		Me.txtWindow.Multiline = True
		Me.txtWindow.Name = "txtWindow"
		Me.txtWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWindow.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtWindow.Size = New System.Drawing.Size(609, 90)
		Me.txtWindow.TabIndex = 432
		Me.txtWindow.TabStop = False
		Me.txtWindow.WordWrap = False
		Me.fraMainSections.BackColor = System.Drawing.SystemColors.Control
		Me.fraMainSections.Controls.Add(optProgramStart)
		Me.fraMainSections.Controls.Add(optTurnCannedCycles)
		Me.fraMainSections.Controls.Add(optTurnTool)
		Me.fraMainSections.Controls.Add(optTurnMisc)
		Me.fraMainSections.Controls.Add(optTurnRapidMoves)
		Me.fraMainSections.Controls.Add(optTurnTurningMoves)
		Me.fraMainSections.Controls.Add(optTurnSystemCycles)
		Me.fraMainSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainSections.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMainSections.Location = New System.Drawing.Point(8, 15)
		Me.fraMainSections.Name = "fraMainSections"
		Me.fraMainSections.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMainSections.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainSections.Size = New System.Drawing.Size(149, 146)
		Me.fraMainSections.TabIndex = 433
		Me.fraMainSections.TabStop = False
		Me.fraMainSections.Text = "Turn Sections"
		Me.optProgramStart.AutoSize = True
		Me.optProgramStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optProgramStart.Location = New System.Drawing.Point(8, 14)
		Me.optProgramStart.Name = "optProgramStart"
		Me.optProgramStart.Size = New System.Drawing.Size(89, 17)
		Me.optProgramStart.TabIndex = 210
		Me.optProgramStart.TabStop = True
		Me.optProgramStart.Text = "Program Start"
		Me.optProgramStart.UseVisualStyleBackColor = True
		Me.optTurnCannedCycles.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnCannedCycles.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnCannedCycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnCannedCycles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnCannedCycles.Location = New System.Drawing.Point(8, 104)
		Me.optTurnCannedCycles.Name = "optTurnCannedCycles"
		Me.optTurnCannedCycles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnCannedCycles.Size = New System.Drawing.Size(133, 16)
		Me.optTurnCannedCycles.TabIndex = 209
		Me.optTurnCannedCycles.Text = "Canned Cycles"
		Me.optTurnCannedCycles.UseVisualStyleBackColor = False
		Me.optTurnTool.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnTool.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnTool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnTool.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnTool.Location = New System.Drawing.Point(8, 30)
		Me.optTurnTool.Name = "optTurnTool"
		Me.optTurnTool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnTool.Size = New System.Drawing.Size(133, 16)
		Me.optTurnTool.TabIndex = 204
		Me.optTurnTool.Text = "Tool"
		Me.optTurnTool.UseVisualStyleBackColor = False
		Me.optTurnMisc.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnMisc.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnMisc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnMisc.Location = New System.Drawing.Point(8, 45)
		Me.optTurnMisc.Name = "optTurnMisc"
		Me.optTurnMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnMisc.Size = New System.Drawing.Size(133, 16)
		Me.optTurnMisc.TabIndex = 205
		Me.optTurnMisc.Text = "Miscellaneuous"
		Me.optTurnMisc.UseVisualStyleBackColor = False
		Me.optTurnRapidMoves.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnRapidMoves.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnRapidMoves.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnRapidMoves.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnRapidMoves.Location = New System.Drawing.Point(8, 60)
		Me.optTurnRapidMoves.Name = "optTurnRapidMoves"
		Me.optTurnRapidMoves.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnRapidMoves.Size = New System.Drawing.Size(133, 16)
		Me.optTurnRapidMoves.TabIndex = 206
		Me.optTurnRapidMoves.Text = "Rapid Moves"
		Me.optTurnRapidMoves.UseVisualStyleBackColor = False
		Me.optTurnTurningMoves.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnTurningMoves.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnTurningMoves.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnTurningMoves.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnTurningMoves.Location = New System.Drawing.Point(8, 74)
		Me.optTurnTurningMoves.Name = "optTurnTurningMoves"
		Me.optTurnTurningMoves.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnTurningMoves.Size = New System.Drawing.Size(133, 16)
		Me.optTurnTurningMoves.TabIndex = 207
		Me.optTurnTurningMoves.Text = "Turning Moves"
		Me.optTurnTurningMoves.UseVisualStyleBackColor = False
		Me.optTurnSystemCycles.BackColor = System.Drawing.SystemColors.Control
		Me.optTurnSystemCycles.Cursor = System.Windows.Forms.Cursors.Default
		Me.optTurnSystemCycles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optTurnSystemCycles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optTurnSystemCycles.Location = New System.Drawing.Point(8, 89)
		Me.optTurnSystemCycles.Name = "optTurnSystemCycles"
		Me.optTurnSystemCycles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optTurnSystemCycles.Size = New System.Drawing.Size(133, 16)
		Me.optTurnSystemCycles.TabIndex = 208
		Me.optTurnSystemCycles.Text = "System Cycles"
		Me.optTurnSystemCycles.UseVisualStyleBackColor = False
		Me.lstSectionList.BackColor = System.Drawing.SystemColors.Window
		Me.lstSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lstSectionList.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstSectionList.HorizontalScrollbar = True
		Me.lstSectionList.Location = New System.Drawing.Point(8, 224)
		Me.lstSectionList.Name = "lstSectionList"
		Me.lstSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstSectionList.Size = New System.Drawing.Size(149, 290)
		Me.lstSectionList.TabIndex = 431
		Me.lstSectionList.TabStop = False
		Me.lblSectionList.BackColor = System.Drawing.SystemColors.Control
		Me.lblSectionList.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSectionList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSectionList.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSectionList.Location = New System.Drawing.Point(8, 207)
		Me.lblSectionList.Name = "lblSectionList"
		Me.lblSectionList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSectionList.Size = New System.Drawing.Size(149, 12)
		Me.lblSectionList.TabIndex = 435
		Me.lblSectionList.Text = "Section List"
		Me.lblSection.BackColor = System.Drawing.SystemColors.Control
		Me.lblSection.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSection.Location = New System.Drawing.Point(168, 22)
		Me.lblSection.Name = "lblSection"
		Me.lblSection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSection.Size = New System.Drawing.Size(435, 12)
		Me.lblSection.TabIndex = 434
		Me.MillSections.BackColor = System.Drawing.SystemColors.Control
		Me.MillSections.Controls.Add(cmdSaveMillSections)
		Me.MillSections.Controls.Add(cmdG50Mill)
		Me.MillSections.Controls.Add(cmdG95Mill)
		Me.MillSections.Controls.Add(cmdG94Mill)
		Me.MillSections.Controls.Add(cmdG94G95Mill)
		Me.MillSections.Controls.Add(cmdG71Mill)
		Me.MillSections.Controls.Add(cmdG70Mill)
		Me.MillSections.Controls.Add(cmdG70G71Mill)
		Me.MillSections.Controls.Add(cmdRevisionMill)
		Me.MillSections.Controls.Add(cmdFZMill)
		Me.MillSections.Controls.Add(cmdFYMill)
		Me.MillSections.Controls.Add(cmdDateMill)
		Me.MillSections.Controls.Add(cmdOperationNumberMill)
		Me.MillSections.Controls.Add(cmdCustomerNameMill)
		Me.MillSections.Controls.Add(cmdProgrammerMill)
		Me.MillSections.Controls.Add(cmdPartNameMill)
		Me.MillSections.Controls.Add(cmdPartNumberMill)
		Me.MillSections.Controls.Add(cmdBlankLineMill)
		Me.MillSections.Controls.Add(cmdOProgramNumberMill)
		Me.MillSections.Controls.Add(cmdG20G21Mill)
		Me.MillSections.Controls.Add(cmdEOLMill)
		Me.MillSections.Controls.Add(cmdProgramNameMill)
		Me.MillSections.Controls.Add(cmdToolSeqMill)
		Me.MillSections.Controls.Add(cmdRMill)
		Me.MillSections.Controls.Add(cmdZOffsetMill)
		Me.MillSections.Controls.Add(cmdYOffsetMill)
		Me.MillSections.Controls.Add(cmdXOffsetMill)
		Me.MillSections.Controls.Add(cmdNextToolMill)
		Me.MillSections.Controls.Add(cmdLastToolMill)
		Me.MillSections.Controls.Add(cmdFirstToolMill)
		Me.MillSections.Controls.Add(cmdToolCommentMill)
		Me.MillSections.Controls.Add(cmdQShiftMill)
		Me.MillSections.Controls.Add(cmdQPeckMill)
		Me.MillSections.Controls.Add(cmdZClearMill)
		Me.MillSections.Controls.Add(cmdZRapidMill)
		Me.MillSections.Controls.Add(cmdZDepthMill)
		Me.MillSections.Controls.Add(cmdRClearMill)
		Me.MillSections.Controls.Add(cmdZMill)
		Me.MillSections.Controls.Add(cmdYMill)
		Me.MillSections.Controls.Add(cmdXMill)
		Me.MillSections.Controls.Add(cmdTMill)
		Me.MillSections.Controls.Add(cmdSMill)
		Me.MillSections.Controls.Add(cmdPMill)
		Me.MillSections.Controls.Add(cmdLMill)
		Me.MillSections.Controls.Add(cmdJMill)
		Me.MillSections.Controls.Add(cmdIMill)
		Me.MillSections.Controls.Add(cmdHMill)
		Me.MillSections.Controls.Add(cmdFMill)
		Me.MillSections.Controls.Add(cmdDMill)
		Me.MillSections.Controls.Add(cmdCMill)
		Me.MillSections.Controls.Add(cmdBMill)
		Me.MillSections.Controls.Add(cmdAMill)
		Me.MillSections.Controls.Add(cmdMiscMCodeMill)
		Me.MillSections.Controls.Add(txtCodeMill)
		Me.MillSections.Controls.Add(cmdMiscGCodeMill)
		Me.MillSections.Controls.Add(cmdM14Mill)
		Me.MillSections.Controls.Add(cmdM13Mill)
		Me.MillSections.Controls.Add(cmdM07M08M09Mill)
		Me.MillSections.Controls.Add(cmdM03M04Mill)
		Me.MillSections.Controls.Add(cmdM99Mill)
		Me.MillSections.Controls.Add(cmdM98Mill)
		Me.MillSections.Controls.Add(cmdM30Mill)
		Me.MillSections.Controls.Add(cmdM19Mill)
		Me.MillSections.Controls.Add(cmdM09Mill)
		Me.MillSections.Controls.Add(cmdM08Mill)
		Me.MillSections.Controls.Add(cmdM07Mill)
		Me.MillSections.Controls.Add(cmdM06Mill)
		Me.MillSections.Controls.Add(cmdM05Mill)
		Me.MillSections.Controls.Add(cmdM04Mill)
		Me.MillSections.Controls.Add(cmdM03Mill)
		Me.MillSections.Controls.Add(cmdM02Mill)
		Me.MillSections.Controls.Add(cmdM01Mill)
		Me.MillSections.Controls.Add(cmdM00Mill)
		Me.MillSections.Controls.Add(frmModal)
		Me.MillSections.Controls.Add(cmdPercentMill)
		Me.MillSections.Controls.Add(cmdFXMill)
		Me.MillSections.Controls.Add(cmdM13M14Mill)
		Me.MillSections.Controls.Add(cmdX0Mill)
		Me.MillSections.Controls.Add(cmdY0Mill)
		Me.MillSections.Controls.Add(cmdZ0Mill)
		Me.MillSections.Controls.Add(cmdRotaryAMill)
		Me.MillSections.Controls.Add(cmdRotaryBMill)
		Me.MillSections.Controls.Add(cmdRotaryCMill)
		Me.MillSections.Controls.Add(cmdColonSubRoutineNumber)
		Me.MillSections.Controls.Add(cmdSubRoutineNumber)
		Me.MillSections.Controls.Add(cmdOperationNameMill)
		Me.MillSections.Controls.Add(cmdG52Mill)
		Me.MillSections.Controls.Add(cmdG21Mill)
		Me.MillSections.Controls.Add(cmdG20Mill)
		Me.MillSections.Controls.Add(cmdG90G91Mill)
		Me.MillSections.Controls.Add(cmdG98G99Mill)
		Me.MillSections.Controls.Add(cmdG99Mill)
		Me.MillSections.Controls.Add(cmdG98Mill)
		Me.MillSections.Controls.Add(cmdG89Mill)
		Me.MillSections.Controls.Add(cmdG88Mill)
		Me.MillSections.Controls.Add(cmdG87Mill)
		Me.MillSections.Controls.Add(cmdG86Mill)
		Me.MillSections.Controls.Add(cmdG85Mill)
		Me.MillSections.Controls.Add(cmdG84Mill)
		Me.MillSections.Controls.Add(cmdG83Mill)
		Me.MillSections.Controls.Add(cmdG82Mill)
		Me.MillSections.Controls.Add(cmdG81Mill)
		Me.MillSections.Controls.Add(cmdG76Mill)
		Me.MillSections.Controls.Add(cmdG74Mill)
		Me.MillSections.Controls.Add(cmdG73Mill)
		Me.MillSections.Controls.Add(cmdG54G59Mill)
		Me.MillSections.Controls.Add(cmdG59Mill)
		Me.MillSections.Controls.Add(cmdG58Mill)
		Me.MillSections.Controls.Add(cmdG57Mill)
		Me.MillSections.Controls.Add(cmdG56Mill)
		Me.MillSections.Controls.Add(cmdG55Mill)
		Me.MillSections.Controls.Add(cmdG41G42Mill)
		Me.MillSections.Controls.Add(cmdG42Mill)
		Me.MillSections.Controls.Add(cmdG41Mill)
		Me.MillSections.Controls.Add(cmdG92Mill)
		Me.MillSections.Controls.Add(cmdG91Mill)
		Me.MillSections.Controls.Add(cmdG90Mill)
		Me.MillSections.Controls.Add(cmdG80Mill)
		Me.MillSections.Controls.Add(cmdG02G03Mill)
		Me.MillSections.Controls.Add(cmdG54Mill)
		Me.MillSections.Controls.Add(cmdG49Mill)
		Me.MillSections.Controls.Add(cmdG43Mill)
		Me.MillSections.Controls.Add(cmdG40Mill)
		Me.MillSections.Controls.Add(cmdG30Mill)
		Me.MillSections.Controls.Add(cmdG28Mill)
		Me.MillSections.Controls.Add(cmdG19Mill)
		Me.MillSections.Controls.Add(cmdG18Mill)
		Me.MillSections.Controls.Add(cmdG17Mill)
		Me.MillSections.Controls.Add(cmdG04Mill)
		Me.MillSections.Controls.Add(cmdG01Mill)
		Me.MillSections.Controls.Add(cmdG00Mill)
		Me.MillSections.Controls.Add(cmdColonProgramNumberMill)
		Me.MillSections.Controls.Add(cmdSeqNumberMill)
		Me.MillSections.Controls.Add(cmdTemplateCommandMill)
		Me.MillSections.Controls.Add(cmdClearMillText)
		Me.MillSections.Controls.Add(txtMillSections)
		Me.MillSections.Controls.Add(GroupBox1)
		Me.MillSections.Controls.Add(MillSectionList)
		Me.MillSections.Controls.Add(Label1)
		Me.MillSections.Controls.Add(lblMillSection)
		Me.MillSections.Location = New System.Drawing.Point(4, 40)
		Me.MillSections.Name = "MillSections"
		Me.MillSections.Size = New System.Drawing.Size(787, 730)
		Me.MillSections.TabIndex = 14
		Me.MillSections.Text = "Mill Sections"
		Me.cmdSaveMillSections.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSaveMillSections.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSaveMillSections.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSaveMillSections.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSaveMillSections.Location = New System.Drawing.Point(602, 15)
		Me.cmdSaveMillSections.Name = "cmdSaveMillSections"
		Me.cmdSaveMillSections.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSaveMillSections.Size = New System.Drawing.Size(94, 20)
		Me.cmdSaveMillSections.TabIndex = 648
		Me.cmdSaveMillSections.TabStop = False
		Me.cmdSaveMillSections.Text = "Save Section"
		Me.cmdSaveMillSections.UseVisualStyleBackColor = False
		Me.cmdG50Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG50Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG50Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG50Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG50Mill.Location = New System.Drawing.Point(271, 473)
		Me.cmdG50Mill.Name = "cmdG50Mill"
		Me.cmdG50Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG50Mill.Size = New System.Drawing.Size(53, 20)
		Me.cmdG50Mill.TabIndex = 647
		Me.cmdG50Mill.TabStop = False
		Me.cmdG50Mill.Text = "G50"
		Me.cmdG50Mill.UseVisualStyleBackColor = False
		Me.cmdG95Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG95Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG95Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG95Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG95Mill.Location = New System.Drawing.Point(375, 473)
		Me.cmdG95Mill.Name = "cmdG95Mill"
		Me.cmdG95Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG95Mill.Size = New System.Drawing.Size(53, 20)
		Me.cmdG95Mill.TabIndex = 646
		Me.cmdG95Mill.TabStop = False
		Me.cmdG95Mill.Text = "G95"
		Me.cmdG95Mill.UseVisualStyleBackColor = False
		Me.cmdG94Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG94Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG94Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG94Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG94Mill.Location = New System.Drawing.Point(323, 473)
		Me.cmdG94Mill.Name = "cmdG94Mill"
		Me.cmdG94Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG94Mill.Size = New System.Drawing.Size(53, 20)
		Me.cmdG94Mill.TabIndex = 645
		Me.cmdG94Mill.TabStop = False
		Me.cmdG94Mill.Text = "G94"
		Me.cmdG94Mill.UseVisualStyleBackColor = False
		Me.cmdG94G95Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG94G95Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG94G95Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG94G95Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG94G95Mill.Location = New System.Drawing.Point(166, 495)
		Me.cmdG94G95Mill.Name = "cmdG94G95Mill"
		Me.cmdG94G95Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG94G95Mill.Size = New System.Drawing.Size(261, 20)
		Me.cmdG94G95Mill.TabIndex = 644
		Me.cmdG94G95Mill.TabStop = False
		Me.cmdG94G95Mill.Text = "G94 or G95"
		Me.cmdG94G95Mill.UseVisualStyleBackColor = False
		Me.cmdG71Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG71Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG71Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG71Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG71Mill.Location = New System.Drawing.Point(219, 317)
		Me.cmdG71Mill.Name = "cmdG71Mill"
		Me.cmdG71Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG71Mill.Size = New System.Drawing.Size(53, 20)
		Me.cmdG71Mill.TabIndex = 643
		Me.cmdG71Mill.TabStop = False
		Me.cmdG71Mill.Text = "G71"
		Me.cmdG71Mill.UseVisualStyleBackColor = False
		Me.cmdG70Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG70Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG70Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG70Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG70Mill.Location = New System.Drawing.Point(167, 317)
		Me.cmdG70Mill.Name = "cmdG70Mill"
		Me.cmdG70Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG70Mill.Size = New System.Drawing.Size(53, 20)
		Me.cmdG70Mill.TabIndex = 642
		Me.cmdG70Mill.TabStop = False
		Me.cmdG70Mill.Text = "G70"
		Me.cmdG70Mill.UseVisualStyleBackColor = False
		Me.cmdG70G71Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG70G71Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG70G71Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG70G71Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG70G71Mill.Location = New System.Drawing.Point(323, 295)
		Me.cmdG70G71Mill.Name = "cmdG70G71Mill"
		Me.cmdG70G71Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG70G71Mill.Size = New System.Drawing.Size(105, 20)
		Me.cmdG70G71Mill.TabIndex = 641
		Me.cmdG70G71Mill.TabStop = False
		Me.cmdG70G71Mill.Text = "G70 or G71"
		Me.cmdG70G71Mill.UseVisualStyleBackColor = False
		Me.cmdRevisionMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRevisionMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRevisionMill.Enabled = False
		Me.cmdRevisionMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRevisionMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRevisionMill.Location = New System.Drawing.Point(487, 273)
		Me.cmdRevisionMill.Name = "cmdRevisionMill"
		Me.cmdRevisionMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRevisionMill.Size = New System.Drawing.Size(97, 20)
		Me.cmdRevisionMill.TabIndex = 640
		Me.cmdRevisionMill.Text = "Revision"
		Me.cmdRevisionMill.UseVisualStyleBackColor = False
		Me.cmdFZMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFZMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFZMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFZMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFZMill.Location = New System.Drawing.Point(743, 162)
		Me.cmdFZMill.Name = "cmdFZMill"
		Me.cmdFZMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFZMill.Size = New System.Drawing.Size(33, 20)
		Me.cmdFZMill.TabIndex = 639
		Me.cmdFZMill.Text = "FZ"
		Me.cmdFZMill.UseVisualStyleBackColor = False
		Me.cmdFYMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFYMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFYMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFYMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFYMill.Location = New System.Drawing.Point(711, 162)
		Me.cmdFYMill.Name = "cmdFYMill"
		Me.cmdFYMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFYMill.Size = New System.Drawing.Size(33, 20)
		Me.cmdFYMill.TabIndex = 638
		Me.cmdFYMill.Text = "FY"
		Me.cmdFYMill.UseVisualStyleBackColor = False
		Me.cmdDateMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDateMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDateMill.Enabled = False
		Me.cmdDateMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDateMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDateMill.Location = New System.Drawing.Point(371, 242)
		Me.cmdDateMill.Name = "cmdDateMill"
		Me.cmdDateMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDateMill.Size = New System.Drawing.Size(57, 20)
		Me.cmdDateMill.TabIndex = 637
		Me.cmdDateMill.TabStop = False
		Me.cmdDateMill.Text = "Date"
		Me.cmdDateMill.UseVisualStyleBackColor = False
		Me.cmdOperationNumberMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOperationNumberMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOperationNumberMill.Enabled = False
		Me.cmdOperationNumberMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOperationNumberMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOperationNumberMill.Location = New System.Drawing.Point(271, 242)
		Me.cmdOperationNumberMill.Name = "cmdOperationNumberMill"
		Me.cmdOperationNumberMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOperationNumberMill.Size = New System.Drawing.Size(101, 20)
		Me.cmdOperationNumberMill.TabIndex = 636
		Me.cmdOperationNumberMill.TabStop = False
		Me.cmdOperationNumberMill.Text = "Oper. Number"
		Me.cmdOperationNumberMill.UseVisualStyleBackColor = False
		Me.cmdCustomerNameMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCustomerNameMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCustomerNameMill.Enabled = False
		Me.cmdCustomerNameMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCustomerNameMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCustomerNameMill.Location = New System.Drawing.Point(167, 242)
		Me.cmdCustomerNameMill.Name = "cmdCustomerNameMill"
		Me.cmdCustomerNameMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCustomerNameMill.Size = New System.Drawing.Size(105, 20)
		Me.cmdCustomerNameMill.TabIndex = 635
		Me.cmdCustomerNameMill.TabStop = False
		Me.cmdCustomerNameMill.Text = "Customer Name"
		Me.cmdCustomerNameMill.UseVisualStyleBackColor = False
		Me.cmdProgrammerMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdProgrammerMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdProgrammerMill.Enabled = False
		Me.cmdProgrammerMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdProgrammerMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdProgrammerMill.Location = New System.Drawing.Point(335, 221)
		Me.cmdProgrammerMill.Name = "cmdProgrammerMill"
		Me.cmdProgrammerMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdProgrammerMill.Size = New System.Drawing.Size(93, 20)
		Me.cmdProgrammerMill.TabIndex = 634
		Me.cmdProgrammerMill.TabStop = False
		Me.cmdProgrammerMill.Text = "Programmer"
		Me.cmdProgrammerMill.UseVisualStyleBackColor = False
		Me.cmdPartNameMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPartNameMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPartNameMill.Enabled = False
		Me.cmdPartNameMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPartNameMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPartNameMill.Location = New System.Drawing.Point(255, 221)
		Me.cmdPartNameMill.Name = "cmdPartNameMill"
		Me.cmdPartNameMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPartNameMill.Size = New System.Drawing.Size(81, 20)
		Me.cmdPartNameMill.TabIndex = 633
		Me.cmdPartNameMill.TabStop = False
		Me.cmdPartNameMill.Text = "Part Name"
		Me.cmdPartNameMill.UseVisualStyleBackColor = False
		Me.cmdPartNumberMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPartNumberMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPartNumberMill.Enabled = False
		Me.cmdPartNumberMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPartNumberMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPartNumberMill.Location = New System.Drawing.Point(167, 221)
		Me.cmdPartNumberMill.Name = "cmdPartNumberMill"
		Me.cmdPartNumberMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPartNumberMill.Size = New System.Drawing.Size(89, 20)
		Me.cmdPartNumberMill.TabIndex = 632
		Me.cmdPartNumberMill.TabStop = False
		Me.cmdPartNumberMill.Text = "Part Number"
		Me.cmdPartNumberMill.UseVisualStyleBackColor = False
		Me.cmdBlankLineMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdBlankLineMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdBlankLineMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdBlankLineMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdBlankLineMill.Location = New System.Drawing.Point(363, 140)
		Me.cmdBlankLineMill.Name = "cmdBlankLineMill"
		Me.cmdBlankLineMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdBlankLineMill.Size = New System.Drawing.Size(65, 20)
		Me.cmdBlankLineMill.TabIndex = 631
		Me.cmdBlankLineMill.TabStop = False
		Me.cmdBlankLineMill.Text = "Blank"
		Me.cmdBlankLineMill.UseVisualStyleBackColor = False
		Me.cmdOProgramNumberMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOProgramNumberMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOProgramNumberMill.Enabled = False
		Me.cmdOProgramNumberMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdOProgramNumberMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOProgramNumberMill.Location = New System.Drawing.Point(167, 180)
		Me.cmdOProgramNumberMill.Name = "cmdOProgramNumberMill"
		Me.cmdOProgramNumberMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdOProgramNumberMill.Size = New System.Drawing.Size(129, 20)
		Me.cmdOProgramNumberMill.TabIndex = 519
		Me.cmdOProgramNumberMill.TabStop = False
		Me.cmdOProgramNumberMill.Text = "O Program No."
		Me.cmdOProgramNumberMill.UseVisualStyleBackColor = False
		Me.cmdG20G21Mill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdG20G21Mill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdG20G21Mill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdG20G21Mill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdG20G21Mill.Location = New System.Drawing.Point(322, 295)
		Me.cmdG20G21Mill.Name = "cmdG20G21Mill"
		Me.cmdG20G21Mill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdG20G21Mill.Size = New System.Drawing.Size(105, 20)
		Me.cmdG20G21Mill.TabIndex = 518
		Me.cmdG20G21Mill.TabStop = False
		Me.cmdG20G21Mill.Text = "G20 or G21"
		Me.cmdG20G21Mill.UseVisualStyleBackColor = False
		Me.cmdEOLMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdEOLMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEOLMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdEOLMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEOLMill.Location = New System.Drawing.Point(295, 140)
		Me.cmdEOLMill.Name = "cmdEOLMill"
		Me.cmdEOLMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEOLMill.Size = New System.Drawing.Size(69, 20)
		Me.cmdEOLMill.TabIndex = 516
		Me.cmdEOLMill.TabStop = False
		Me.cmdEOLMill.Text = "EOL"
		Me.cmdEOLMill.UseVisualStyleBackColor = False
		Me.cmdProgramNameMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdProgramNameMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdProgramNameMill.Enabled = False
		Me.cmdProgramNameMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdProgramNameMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdProgramNameMill.Location = New System.Drawing.Point(295, 160)
		Me.cmdProgramNameMill.Name = "cmdProgramNameMill"
		Me.cmdProgramNameMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdProgramNameMill.Size = New System.Drawing.Size(133, 20)
		Me.cmdProgramNameMill.TabIndex = 630
		Me.cmdProgramNameMill.TabStop = False
		Me.cmdProgramNameMill.Text = "Program Name"
		Me.cmdProgramNameMill.UseVisualStyleBackColor = False
		Me.cmdToolSeqMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdToolSeqMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdToolSeqMill.Enabled = False
		Me.cmdToolSeqMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdToolSeqMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdToolSeqMill.Location = New System.Drawing.Point(167, 160)
		Me.cmdToolSeqMill.Name = "cmdToolSeqMill"
		Me.cmdToolSeqMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdToolSeqMill.Size = New System.Drawing.Size(129, 20)
		Me.cmdToolSeqMill.TabIndex = 629
		Me.cmdToolSeqMill.TabStop = False
		Me.cmdToolSeqMill.Text = "Tool Sequence"
		Me.cmdToolSeqMill.UseVisualStyleBackColor = False
		Me.cmdRMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRMill.Location = New System.Drawing.Point(727, 140)
		Me.cmdRMill.Name = "cmdRMill"
		Me.cmdRMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRMill.Size = New System.Drawing.Size(25, 20)
		Me.cmdRMill.TabIndex = 628
		Me.cmdRMill.TabStop = False
		Me.cmdRMill.Text = "R"
		Me.cmdRMill.UseVisualStyleBackColor = False
		Me.cmdZOffsetMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdZOffsetMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZOffsetMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdZOffsetMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZOffsetMill.Location = New System.Drawing.Point(703, 206)
		Me.cmdZOffsetMill.Name = "cmdZOffsetMill"
		Me.cmdZOffsetMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdZOffsetMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdZOffsetMill.TabIndex = 627
		Me.cmdZOffsetMill.TabStop = False
		Me.cmdZOffsetMill.Text = "Z Offset"
		Me.cmdZOffsetMill.UseVisualStyleBackColor = False
		Me.cmdYOffsetMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdYOffsetMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYOffsetMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYOffsetMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYOffsetMill.Location = New System.Drawing.Point(631, 206)
		Me.cmdYOffsetMill.Name = "cmdYOffsetMill"
		Me.cmdYOffsetMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYOffsetMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdYOffsetMill.TabIndex = 626
		Me.cmdYOffsetMill.TabStop = False
		Me.cmdYOffsetMill.Text = "Y Offset"
		Me.cmdYOffsetMill.UseVisualStyleBackColor = False
		Me.cmdXOffsetMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdXOffsetMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdXOffsetMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdXOffsetMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdXOffsetMill.Location = New System.Drawing.Point(559, 206)
		Me.cmdXOffsetMill.Name = "cmdXOffsetMill"
		Me.cmdXOffsetMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdXOffsetMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdXOffsetMill.TabIndex = 625
		Me.cmdXOffsetMill.TabStop = False
		Me.cmdXOffsetMill.Text = "X Offset"
		Me.cmdXOffsetMill.UseVisualStyleBackColor = False
		Me.cmdNextToolMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNextToolMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNextToolMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNextToolMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNextToolMill.Location = New System.Drawing.Point(631, 229)
		Me.cmdNextToolMill.Name = "cmdNextToolMill"
		Me.cmdNextToolMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNextToolMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdNextToolMill.TabIndex = 624
		Me.cmdNextToolMill.TabStop = False
		Me.cmdNextToolMill.Text = "Next Tool"
		Me.cmdNextToolMill.UseVisualStyleBackColor = False
		Me.cmdLastToolMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLastToolMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLastToolMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLastToolMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLastToolMill.Location = New System.Drawing.Point(703, 229)
		Me.cmdLastToolMill.Name = "cmdLastToolMill"
		Me.cmdLastToolMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLastToolMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdLastToolMill.TabIndex = 623
		Me.cmdLastToolMill.TabStop = False
		Me.cmdLastToolMill.Text = "Last Tool"
		Me.cmdLastToolMill.UseVisualStyleBackColor = False
		Me.cmdFirstToolMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFirstToolMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFirstToolMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFirstToolMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFirstToolMill.Location = New System.Drawing.Point(559, 229)
		Me.cmdFirstToolMill.Name = "cmdFirstToolMill"
		Me.cmdFirstToolMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFirstToolMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdFirstToolMill.TabIndex = 622
		Me.cmdFirstToolMill.TabStop = False
		Me.cmdFirstToolMill.Text = "First Tool"
		Me.cmdFirstToolMill.UseVisualStyleBackColor = False
		Me.cmdToolCommentMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdToolCommentMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdToolCommentMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdToolCommentMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdToolCommentMill.Location = New System.Drawing.Point(583, 273)
		Me.cmdToolCommentMill.Name = "cmdToolCommentMill"
		Me.cmdToolCommentMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdToolCommentMill.Size = New System.Drawing.Size(97, 20)
		Me.cmdToolCommentMill.TabIndex = 621
		Me.cmdToolCommentMill.TabStop = False
		Me.cmdToolCommentMill.Text = "Tool Comment"
		Me.cmdToolCommentMill.UseVisualStyleBackColor = False
		Me.cmdQShiftMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdQShiftMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQShiftMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdQShiftMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQShiftMill.Location = New System.Drawing.Point(703, 184)
		Me.cmdQShiftMill.Name = "cmdQShiftMill"
		Me.cmdQShiftMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQShiftMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdQShiftMill.TabIndex = 620
		Me.cmdQShiftMill.TabStop = False
		Me.cmdQShiftMill.Text = "Q Shift"
		Me.cmdQShiftMill.UseVisualStyleBackColor = False
		Me.cmdQPeckMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdQPeckMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdQPeckMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdQPeckMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdQPeckMill.Location = New System.Drawing.Point(631, 184)
		Me.cmdQPeckMill.Name = "cmdQPeckMill"
		Me.cmdQPeckMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdQPeckMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdQPeckMill.TabIndex = 619
		Me.cmdQPeckMill.TabStop = False
		Me.cmdQPeckMill.Text = "Q Peck"
		Me.cmdQPeckMill.UseVisualStyleBackColor = False
		Me.cmdZClearMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdZClearMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZClearMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdZClearMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZClearMill.Location = New System.Drawing.Point(487, 206)
		Me.cmdZClearMill.Name = "cmdZClearMill"
		Me.cmdZClearMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdZClearMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdZClearMill.TabIndex = 618
		Me.cmdZClearMill.TabStop = False
		Me.cmdZClearMill.Text = "Z Clear"
		Me.cmdZClearMill.UseVisualStyleBackColor = False
		Me.cmdZRapidMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdZRapidMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZRapidMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdZRapidMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZRapidMill.Location = New System.Drawing.Point(487, 184)
		Me.cmdZRapidMill.Name = "cmdZRapidMill"
		Me.cmdZRapidMill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdZRapidMill.Size = New System.Drawing.Size(73, 20)
		Me.cmdZRapidMill.TabIndex = 617
		Me.cmdZRapidMill.TabStop = False
		Me.cmdZRapidMill.Text = "Z Rapid"
		Me.cmdZRapidMill.UseVisualStyleBackColor = False
		Me.cmdZDepthMill.BackColor = System.Drawing.SystemColors.Control
		Me.cmdZDepthMill.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdZDepthMill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdZDepthMill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdZDepthMill.Location = New System.Drawing.Point(487, 229)
		Me.cmdZDepthMill.Name = "cmdZDepthMill"
		Me.cmdZDepthMill.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
