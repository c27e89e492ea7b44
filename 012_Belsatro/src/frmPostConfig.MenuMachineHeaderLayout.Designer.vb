Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.cmdG71ODRoughAB = New System.Windows.Forms.Button
		Me.cmdG70FinishAB = New System.Windows.Forms.Button
		Me.cmdG41G42ABC = New System.Windows.Forms.Button
		Me.cmdG42ABC = New System.Windows.Forms.Button
		Me.cmdG41ABC = New System.Windows.Forms.Button
		Me.cmdG96G97ABC = New System.Windows.Forms.Button
		Me.cmdG91BC = New System.Windows.Forms.Button
		Me.cmdG90BC = New System.Windows.Forms.Button
		Me.cmdG02G03ABC = New System.Windows.Forms.Button
		Me.cmdG32A = New System.Windows.Forms.Button
		Me.cmdMaxRPM = New System.Windows.Forms.Button
		Me.cmdFront1XPreset = New System.Windows.Forms.Button
		Me.cmdG40ABC = New System.Windows.Forms.Button
		Me.cmdG30ABC = New System.Windows.Forms.Button
		Me.cmdG28ABC = New System.Windows.Forms.Button
		Me.cmdFront1ZPreset = New System.Windows.Forms.Button
		Me.cmdRear1XPreset = New System.Windows.Forms.Button
		Me.cmdRear1ZPreset = New System.Windows.Forms.Button
		Me.cmdG04ABC = New System.Windows.Forms.Button
		Me.cmdG01ABC = New System.Windows.Forms.Button
		Me.cmdG00ABC = New System.Windows.Forms.Button
		Me.cmdColonProgramNumber = New System.Windows.Forms.Button
		Me.cmdSeqNumber = New System.Windows.Forms.Button
		Me.cmdTemplateCommand = New System.Windows.Forms.Button
		Me.txtWindow = New System.Windows.Forms.TextBox
		Me.fraMainSections = New System.Windows.Forms.GroupBox
		Me.optTurnCannedCycles = New System.Windows.Forms.RadioButton
		Me.optTurnTool = New System.Windows.Forms.RadioButton
		Me.optTurnMisc = New System.Windows.Forms.RadioButton
		Me.optTurnRapidMoves = New System.Windows.Forms.RadioButton
		Me.optTurnTurningMoves = New System.Windows.Forms.RadioButton
		Me.optTurnSystemCycles = New System.Windows.Forms.RadioButton
		Me.lstSectionList = New System.Windows.Forms.ListBox
		Me.lblSectionList = New System.Windows.Forms.Label
		Me.lblSection = New System.Windows.Forms.Label
		Me.MillSections = New System.Windows.Forms.TabPage
		Me.cmdRevisionMill = New System.Windows.Forms.Button
		Me.cmdFZMill = New System.Windows.Forms.Button
		Me.cmdFYMill = New System.Windows.Forms.Button
		Me.cmdDateMill = New System.Windows.Forms.Button
		Me.cmdOperationNumberMill = New System.Windows.Forms.Button
		Me.cmdCustomerNameMill = New System.Windows.Forms.Button
		Me.cmdProgrammerMill = New System.Windows.Forms.Button
		Me.cmdPartNameMill = New System.Windows.Forms.Button
		Me.cmdPartNumberMill = New System.Windows.Forms.Button
		Me.cmdBlankLineMill = New System.Windows.Forms.Button
		Me.cmdOProgramNumberMill = New System.Windows.Forms.Button
		Me.cmdG20G21Mill = New System.Windows.Forms.Button
		Me.cmdEOLMill = New System.Windows.Forms.Button
		Me.cmdProgramNameMill = New System.Windows.Forms.Button
		Me.cmdToolSeqMill = New System.Windows.Forms.Button
		Me.cmdRMill = New System.Windows.Forms.Button
		Me.cmdZOffsetMill = New System.Windows.Forms.Button
		Me.cmdYOffsetMill = New System.Windows.Forms.Button
		Me.cmdXOffsetMill = New System.Windows.Forms.Button
		Me.cmdNextToolMill = New System.Windows.Forms.Button
		Me.cmdLastToolMill = New System.Windows.Forms.Button
		Me.cmdFirstToolMill = New System.Windows.Forms.Button
		Me.cmdToolCommentMill = New System.Windows.Forms.Button
		Me.cmdQShiftMill = New System.Windows.Forms.Button
		Me.cmdQPeckMill = New System.Windows.Forms.Button
		Me.cmdZClearMill = New System.Windows.Forms.Button
		Me.cmdZRapidMill = New System.Windows.Forms.Button
		Me.cmdZDepthMill = New System.Windows.Forms.Button
		Me.cmdRClearMill = New System.Windows.Forms.Button
		Me.cmdZMill = New System.Windows.Forms.Button
		Me.cmdYMill = New System.Windows.Forms.Button
		Me.cmdXMill = New System.Windows.Forms.Button
		Me.cmdTMill = New System.Windows.Forms.Button
		Me.cmdSMill = New System.Windows.Forms.Button
		Me.cmdPMill = New System.Windows.Forms.Button
		Me.cmdLMill = New System.Windows.Forms.Button
		Me.cmdJMill = New System.Windows.Forms.Button
		Me.cmdIMill = New System.Windows.Forms.Button
		Me.cmdHMill = New System.Windows.Forms.Button
		Me.cmdFMill = New System.Windows.Forms.Button
		Me.cmdDMill = New System.Windows.Forms.Button
		Me.cmdCMill = New System.Windows.Forms.Button
		Me.cmdBMill = New System.Windows.Forms.Button
		Me.cmdAMill = New System.Windows.Forms.Button
		Me.cmdMiscMCodeMill = New System.Windows.Forms.Button
		Me.txtCodeMill = New System.Windows.Forms.TextBox
		Me.cmdMiscGCodeMill = New System.Windows.Forms.Button
		Me.cmdM14Mill = New System.Windows.Forms.Button
		Me.cmdM13Mill = New System.Windows.Forms.Button
		Me.cmdM07M08M09Mill = New System.Windows.Forms.Button
		Me.cmdM03M04Mill = New System.Windows.Forms.Button
		Me.cmdM99Mill = New System.Windows.Forms.Button
		Me.cmdM98Mill = New System.Windows.Forms.Button
		Me.cmdM30Mill = New System.Windows.Forms.Button
		Me.cmdM19Mill = New System.Windows.Forms.Button
		Me.cmdM09Mill = New System.Windows.Forms.Button
		Me.cmdM08Mill = New System.Windows.Forms.Button
		Me.cmdM07Mill = New System.Windows.Forms.Button
		Me.cmdM06Mill = New System.Windows.Forms.Button
		Me.cmdM05Mill = New System.Windows.Forms.Button
		Me.cmdM04Mill = New System.Windows.Forms.Button
		Me.cmdM03Mill = New System.Windows.Forms.Button
		Me.cmdM02Mill = New System.Windows.Forms.Button
		Me.cmdM01Mill = New System.Windows.Forms.Button
		Me.cmdM00Mill = New System.Windows.Forms.Button
		Me.frmModal = New System.Windows.Forms.GroupBox
		Me.optNoneModalMill = New System.Windows.Forms.RadioButton
		Me.optModalMill = New System.Windows.Forms.RadioButton
		Me.cmdPercentMill = New System.Windows.Forms.Button
		Me.cmdFXMill = New System.Windows.Forms.Button
		Me.cmdM13M14Mill = New System.Windows.Forms.Button
		Me.cmdX0Mill = New System.Windows.Forms.Button
		Me.cmdY0Mill = New System.Windows.Forms.Button
		Me.cmdZ0Mill = New System.Windows.Forms.Button
		Me.cmdRotaryAMill = New System.Windows.Forms.Button
		Me.cmdRotaryBMill = New System.Windows.Forms.Button
		Me.cmdRotaryCMill = New System.Windows.Forms.Button
		Me.cmdColonSubRoutineNumber = New System.Windows.Forms.Button
		Me.cmdSubRoutineNumber = New System.Windows.Forms.Button
		Me.cmdOperationNameMill = New System.Windows.Forms.Button
		Me.cmdG52Mill = New System.Windows.Forms.Button
		Me.cmdG21Mill = New System.Windows.Forms.Button
		Me.cmdG20Mill = New System.Windows.Forms.Button
		Me.cmdG90G91Mill = New System.Windows.Forms.Button
		Me.cmdG98G99Mill = New System.Windows.Forms.Button
		Me.cmdG99Mill = New System.Windows.Forms.Button
		Me.cmdG98Mill = New System.Windows.Forms.Button
		Me.cmdG89Mill = New System.Windows.Forms.Button
		Me.cmdG88Mill = New System.Windows.Forms.Button
		Me.cmdG87Mill = New System.Windows.Forms.Button
		Me.cmdG86Mill = New System.Windows.Forms.Button
		Me.cmdG85Mill = New System.Windows.Forms.Button
		Me.cmdG84Mill = New System.Windows.Forms.Button
		Me.cmdG83Mill = New System.Windows.Forms.Button
		Me.cmdG82Mill = New System.Windows.Forms.Button
		Me.cmdG81Mill = New System.Windows.Forms.Button
		Me.cmdG76Mill = New System.Windows.Forms.Button
		Me.cmdG74Mill = New System.Windows.Forms.Button
		Me.cmdG73Mill = New System.Windows.Forms.Button
		Me.cmdG54G59Mill = New System.Windows.Forms.Button
		Me.cmdG59Mill = New System.Windows.Forms.Button
		Me.cmdG58Mill = New System.Windows.Forms.Button
		Me.cmdG57Mill = New System.Windows.Forms.Button
		Me.cmdG56Mill = New System.Windows.Forms.Button
		Me.cmdG55Mill = New System.Windows.Forms.Button
		Me.cmdG41G42Mill = New System.Windows.Forms.Button
		Me.cmdG42Mill = New System.Windows.Forms.Button
		Me.cmdG41Mill = New System.Windows.Forms.Button
		Me.cmdG92Mill = New System.Windows.Forms.Button
		Me.cmdG91Mill = New System.Windows.Forms.Button
		Me.cmdG90Mill = New System.Windows.Forms.Button
		Me.cmdG80Mill = New System.Windows.Forms.Button
		Me.cmdG02G03Mill = New System.Windows.Forms.Button
		Me.cmdG54Mill = New System.Windows.Forms.Button
		Me.cmdG49Mill = New System.Windows.Forms.Button
		Me.cmdG43Mill = New System.Windows.Forms.Button
		Me.cmdG40Mill = New System.Windows.Forms.Button
		Me.cmdG30Mill = New System.Windows.Forms.Button
		Me.cmdG28Mill = New System.Windows.Forms.Button
		Me.cmdG19Mill = New System.Windows.Forms.Button
		Me.cmdG18Mill = New System.Windows.Forms.Button
		Me.cmdG17Mill = New System.Windows.Forms.Button
		Me.cmdG04Mill = New System.Windows.Forms.Button
		Me.cmdG01Mill = New System.Windows.Forms.Button
		Me.cmdG00Mill = New System.Windows.Forms.Button
		Me.cmdColonProgramNumberMill = New System.Windows.Forms.Button
		Me.cmdSeqNumberMill = New System.Windows.Forms.Button
		Me.cmdTemplateCommandMill = New System.Windows.Forms.Button
		Me.cmdClearMillText = New System.Windows.Forms.Button
		Me.txtMillSections = New System.Windows.Forms.TextBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.optMillTool = New System.Windows.Forms.RadioButton
		Me.optMillMisc = New System.Windows.Forms.RadioButton
		Me.optMillRapid = New System.Windows.Forms.RadioButton
		Me.optMillFeed = New System.Windows.Forms.RadioButton
		Me.optMillCannedDrill = New System.Windows.Forms.RadioButton
		Me.MillSectionList = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblMillSection = New System.Windows.Forms.Label
		Me.dlgOpenOpen = New System.Windows.Forms.OpenFileDialog
		Me.optSpindleOp = New System.Windows.Forms.RadioButton
		Me.optProgramStart = New System.Windows.Forms.RadioButton
		Me.optMillDrillRapid = New System.Windows.Forms.RadioButton
		Me.cmdG70G71Mill = New System.Windows.Forms.Button
		Me.cmdG70Mill = New System.Windows.Forms.Button
		Me.cmdG71Mill = New System.Windows.Forms.Button
		Me.cmdG94G95Mill = New System.Windows.Forms.Button
		Me.cmdG94Mill = New System.Windows.Forms.Button
		Me.cmdG95Mill = New System.Windows.Forms.Button
		Me.cmdG50Mill = New System.Windows.Forms.Button
		Me.cmdSaveMillSections = New System.Windows.Forms.Button
		Me.dlgSaveAsSave = New System.Windows.Forms.SaveFileDialog
		Me.optProbing = New System.Windows.Forms.RadioButton
		Me.MainMenu1.SuspendLayout()
		Me.tbrToolBar.SuspendLayout()
		Me.TabControl.SuspendLayout()
		Me.MachineTab.SuspendLayout()
		Me.fraPostLicense.SuspendLayout()
		Me.fraLibraryVersion.SuspendLayout()
		Me.fraCAMWorksVersion.SuspendLayout()
		Me.fraMachName.SuspendLayout()
		Me.HeaderTab.SuspendLayout()
		Me.fraTurrets.SuspendLayout()
		Me.fraSystem.SuspendLayout()
		Me.fraArcs.SuspendLayout()
		Me.fraArcQuadrants.SuspendLayout()
		Me.fraArcCenter.SuspendLayout()
		Me.fraFormat.SuspendLayout()
		Me.fraMetric.SuspendLayout()
		Me.fraInteger.SuspendLayout()
		Me.fraGlobal.SuspendLayout()
		Me.fraNumber.SuspendLayout()
		Me._fraMisc_0.SuspendLayout()
		Me.fraMill.SuspendLayout()
		Me.fraBoth.SuspendLayout()
		Me.fraTurn.SuspendLayout()
		Me.MiscellaneousOptions.SuspendLayout()
		Me.fraPostMisc.SuspendLayout()
		Me.fraXSign.SuspendLayout()
		Me.fraTail.SuspendLayout()
		Me.fraGCodeStyle.SuspendLayout()
		Me.fraConfig.SuspendLayout()
		Me.fraMultiTurret.SuspendLayout()
		Me.fraRadDiam.SuspendLayout()
		Me.fraMiscSeq.SuspendLayout()
		Me.fraMiscSeqOut.SuspendLayout()
		Me.fraArcOutput.SuspendLayout()
		Me.fraArcCenters.SuspendLayout()
		Me.fraMaxRadius.SuspendLayout()
		Me.MillMultiaxis.SuspendLayout()
		Me.fraRotaryAxisDirection.SuspendLayout()
		Me.fraSecondRotaryDirection.SuspendLayout()
		Me.fraFirstRotaryDirection.SuspendLayout()
		Me.fraSpindleDirection.SuspendLayout()
		Me.fraMachineLimits.SuspendLayout()
		Me.fraSecondRotaryLimits.SuspendLayout()
		Me.fraFirstRotaryLimits.SuspendLayout()
		Me.fraBasePoints.SuspendLayout()
		Me.fraCoord.SuspendLayout()
		Me.frm5AxisType.SuspendLayout()
		Me.Turning.SuspendLayout()
		Me.fraTurning.SuspendLayout()
		Me.fraTurnMisc.SuspendLayout()
		Me.fraRough.SuspendLayout()
		Me.fraProfile.SuspendLayout()
		Me.Special.SuspendLayout()
		Me.fraSpecial.SuspendLayout()
		Me.fraCutoff.SuspendLayout()
		Me.fraGroove.SuspendLayout()
		Me.fraDrill.SuspendLayout()
		Me.fraThread.SuspendLayout()
		Me.TurnOptional.SuspendLayout()
		Me.fraOptional.SuspendLayout()
		Me.fraTailstock.SuspendLayout()
		Me.fraBarPuller.SuspendLayout()
		Me.Mill2D.SuspendLayout()
		Me._fra2Axis_0.SuspendLayout()
		Me._fra2Axis_4.SuspendLayout()
		Me._fra2Axis_1.SuspendLayout()
		Me._fra2Axis_3.SuspendLayout()
		Me._fra2Axis_2.SuspendLayout()
		Me.Mill3D.SuspendLayout()
		Me.fraSurface.SuspendLayout()
		Me.fraPencilCut.SuspendLayout()
		Me._fraMillFree_1.SuspendLayout()
		Me._fraMillCurve_1.SuspendLayout()
		Me._fraMillTopo_1.SuspendLayout()
		Me._fraMillRough_1.SuspendLayout()
		Me._fraMillUV_1.SuspendLayout()
		Me._fraMillSlice_1.SuspendLayout()
		Me.DrillTap.SuspendLayout()
		Me.fraGunDrilling.SuspendLayout()
		Me.fraGunDrillingSupport.SuspendLayout()
		Me.fraTapping.SuspendLayout()
		Me._fraOperRevTap_1.SuspendLayout()
		Me.fraOperTap.SuspendLayout()
		Me.fradrilling.SuspendLayout()
		Me.fraOperDrill.SuspendLayout()
		Me.fraOperSpotDrill.SuspendLayout()
		Me.fraPecking.SuspendLayout()
		Me.FraOperVarPeck.SuspendLayout()
		Me.fraOperPeckDrill.SuspendLayout()
		Me.fraOperSpeedPeck.SuspendLayout()
		Me.BoreReam.SuspendLayout()
		Me.fraboring.SuspendLayout()
		Me._fraOperBackBore_1.SuspendLayout()
		Me._fraOperBoreDwell_1.SuspendLayout()
		Me._fraOperFineBore_1.SuspendLayout()
		Me._fraOperBoring_1.SuspendLayout()
		Me.fraReaming.SuspendLayout()
		Me._fraOperReam_1.SuspendLayout()
		Me._fraOperReamDwell_1.SuspendLayout()
		Me.PostOperations.SuspendLayout()
		Me.fraPostOperations.SuspendLayout()
		Me.fraSubSpindleOperations.SuspendLayout()
		Me.fraTurnSubSpindleOperation.SuspendLayout()
		Me.fraMillSubSpindleOperation.SuspendLayout()
		Me.fraProgramOptionalStop.SuspendLayout()
		Me.fraOptionalStop.SuspendLayout()
		Me.fraProgramStop.SuspendLayout()
		Me.fraMillTurnSetupOperations.SuspendLayout()
		Me.fraTurnSetupOperation.SuspendLayout()
		Me.fraMillSetupOperation.SuspendLayout()
		Me.AbsolutePresetSetupQuestions.SuspendLayout()
		Me.fraFront2Setup.SuspendLayout()
		Me.fraFront2SubSpindle.SuspendLayout()
		Me.fraFront2MainSpindle.SuspendLayout()
		Me.fraFront1Setup.SuspendLayout()
		Me.fraFront1SubSpindle.SuspendLayout()
		Me.fraFront1MainSpindle.SuspendLayout()
		Me.fraRear2Setup.SuspendLayout()
		Me.fraRear2SubSpindle.SuspendLayout()
		Me.fraRear2MainSpindle.SuspendLayout()
		Me.fraRear1Setup.SuspendLayout()
		Me.fraRear1SubSpindle.SuspendLayout()
		Me.fraRear1MainSpindle.SuspendLayout()
		Me.Setup.SuspendLayout()
		Me._fraSetup_3.SuspendLayout()
		Me._fraSetup_1.SuspendLayout()
		Me._fraSetup_2.SuspendLayout()
		Me._fraSetup_10.SuspendLayout()
		Me._fraSetup_11.SuspendLayout()
		Me._fraSetup_12.SuspendLayout()
		Me._fraSetup_13.SuspendLayout()
		Me._fraSetup_14.SuspendLayout()
		Me._fraSetup_15.SuspendLayout()
		Me._fraSetup_9.SuspendLayout()
		Me._fraSetup_17.SuspendLayout()
		Me.TurnSections.SuspendLayout()
		Me.fraModal.SuspendLayout()
		Me.fraMainSections.SuspendLayout()
		Me.MillSections.SuspendLayout()
		Me.frmModal.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(795, 24)
		Me.MainMenu1.TabIndex = 408
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuClose, Me.mnuOpen, Me.barFile1, Me.mnuSave, Me.mnsSaveAs, Me.barFile2, Me.mnuDelete, Me.barFile3, Me.mnuCompile, Me.barFile4, Me.mnuPreferences, Me.barFile5, Me.mnuECEditor, Me.barFile6, Me.mnuExit, Me.barFile7, Me.mnuFileArray1, Me.mnuFileArray2, Me.mnuFileArray3, Me.mnuFileArray4})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(37, 20)
		Me.mnuFile.Text = "&File"
		Me.mnuNew.Name = "mnuNew"
		Me.mnuNew.Size = New System.Drawing.Size(223, 22)
		Me.mnuNew.Text = "&New"
		Me.mnuNew.Visible = False
		Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
		Me.mnuClose.Name = "mnuClose"
		Me.mnuClose.Size = New System.Drawing.Size(223, 22)
		Me.mnuClose.Text = "C&lose"
		Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.mnuOpen.Name = "mnuOpen"
		Me.mnuOpen.Size = New System.Drawing.Size(223, 22)
		Me.mnuOpen.Text = "&Open..."
		Me.barFile1.Name = "barFile1"
		Me.barFile1.Size = New System.Drawing.Size(220, 6)
		Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.mnuSave.Name = "mnuSave"
		Me.mnuSave.Size = New System.Drawing.Size(223, 22)
		Me.mnuSave.Text = "&Save Source..."
		Me.mnsSaveAs.Name = "mnsSaveAs"
		Me.mnsSaveAs.Size = New System.Drawing.Size(223, 22)
		Me.mnsSaveAs.Text = "Save Source &As..."
		Me.barFile2.Name = "barFile2"
		Me.barFile2.Size = New System.Drawing.Size(220, 6)
		Me.mnuDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
		Me.mnuDelete.Name = "mnuDelete"
		Me.mnuDelete.Size = New System.Drawing.Size(223, 22)
		Me.mnuDelete.Text = "&Delete..."
		Me.barFile3.Name = "barFile3"
		Me.barFile3.Size = New System.Drawing.Size(220, 6)
		Me.mnuCompile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
		Me.mnuCompile.Name = "mnuCompile"
		Me.mnuCompile.Size = New System.Drawing.Size(223, 22)
		Me.mnuCompile.Text = "&Compile Post"
		Me.barFile4.Name = "barFile4"
		Me.barFile4.Size = New System.Drawing.Size(220, 6)
		Me.mnuPreferences.Name = "mnuPreferences"
		Me.mnuPreferences.Size = New System.Drawing.Size(223, 22)
		Me.mnuPreferences.Text = "&Preferences..."
		Me.barFile5.Name = "barFile5"
		Me.barFile5.Size = New System.Drawing.Size(220, 6)
		Me.mnuECEditor.Name = "mnuECEditor"
		Me.mnuECEditor.Size = New System.Drawing.Size(223, 22)
		Me.mnuECEditor.Text = "EC Post Editor"
		Me.barFile6.Name = "barFile6"
		Me.barFile6.Size = New System.Drawing.Size(220, 6)
		Me.mnuExit.ShortcutKeys = System.Windows.Forms.Keys.None
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(223, 22)
		Me.mnuExit.Text = "E&xit"
		Me.barFile7.Name = "barFile7"
		Me.barFile7.Size = New System.Drawing.Size(220, 6)
		Me.barFile7.Visible = False
		Me.mnuFileArray1.Name = "mnuFileArray1"
		Me.mnuFileArray1.Size = New System.Drawing.Size(223, 22)
		Me.mnuFileArray1.Text = "File"
		Me.mnuFileArray1.Visible = False
		Me.mnuFileArray2.Name = "mnuFileArray2"
		Me.mnuFileArray2.Size = New System.Drawing.Size(223, 22)
		Me.mnuFileArray2.Text = "File"
		Me.mnuFileArray2.Visible = False
		Me.mnuFileArray3.Name = "mnuFileArray3"
		Me.mnuFileArray3.Size = New System.Drawing.Size(223, 22)
		Me.mnuFileArray3.Text = "File"
		Me.mnuFileArray3.Visible = False
		Me.mnuFileArray4.Name = "mnuFileArray4"
		Me.mnuFileArray4.Size = New System.Drawing.Size(223, 22)
		Me.mnuFileArray4.Text = "File"
		Me.mnuFileArray4.Visible = False
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.barFile11, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
		Me.mnuEdit.Text = "&Edit"
		Me.mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Back), System.Windows.Forms.Keys)
		Me.mnuUndo.Name = "mnuUndo"
		Me.mnuUndo.Size = New System.Drawing.Size(158, 22)
		Me.mnuUndo.Text = "&Undo"
		Me.barFile11.Name = "barFile11"
		Me.barFile11.Size = New System.Drawing.Size(155, 6)
		Me.mnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
		Me.mnuCut.Name = "mnuCut"
		Me.mnuCut.Size = New System.Drawing.Size(158, 22)
		Me.mnuCut.Text = "Cu&t"
		Me.mnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
		Me.mnuCopy.Name = "mnuCopy"
		Me.mnuCopy.Size = New System.Drawing.Size(158, 22)
		Me.mnuCopy.Text = "&Copy"
		Me.mnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
		Me.mnuPaste.Name = "mnuPaste"
		Me.mnuPaste.Size = New System.Drawing.Size(158, 22)
		Me.mnuPaste.Text = "&Paste"
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.helpBar1, Me.mnuAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
		Me.mnuHelp.Text = "&Help"
		Me.mnuContents.Name = "mnuContents"
		Me.mnuContents.Size = New System.Drawing.Size(221, 22)
		Me.mnuContents.Text = "&Milling Contents and Index"
		Me.mnuTurnContents.Name = "mnuTurnContents"
		Me.mnuTurnContents.Size = New System.Drawing.Size(221, 22)
		Me.mnuTurnContents.Text = "&Turning Contents and Index"
		Me.mnuEDMPostReference.Name = "mnuEDMPostReference"
		Me.mnuEDMPostReference.Size = New System.Drawing.Size(221, 22)
		Me.mnuEDMPostReference.Text = "EDM Post Reference"
		Me.mnuAllCommands.Name = "mnuAllCommands"
		Me.mnuAllCommands.Size = New System.Drawing.Size(221, 22)
		Me.mnuAllCommands.Text = "Complete Reference Guide"
		Me.helpBar1.Name = "helpBar1"
		Me.helpBar1.Size = New System.Drawing.Size(218, 6)
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(221, 22)
		Me.mnuAbout.Text = "&About Universal Post..."
		Me.tbrToolBar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbrToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseSource, Me.Open, Me.SaveFile, Me.Delete, Me.Print, Me.ToolStripSeparator1, Me.Cut, Me.Copy, Me.Paste, Me.ToolStripSeparator2, Me.Undo, Me.ToolStripSeparator3, Me.Help})
		Me.tbrToolBar.Location = New System.Drawing.Point(0, 24)
		Me.tbrToolBar.Name = "tbrToolBar"
		Me.tbrToolBar.Size = New System.Drawing.Size(795, 25)
		Me.tbrToolBar.TabIndex = 409
		Me.tbrToolBar.Text = "ToolStrip1"
		Me.CloseSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.CloseSource.Name = "CloseSource"
		Me.CloseSource.Size = New System.Drawing.Size(45, 22)
		Me.CloseSource.Text = "Close"
		Me.CloseSource.ToolTipText = "Close"
		Me.Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Open.Name = "Open"
		Me.Open.Size = New System.Drawing.Size(38, 22)
		Me.Open.Text = "Open"
		Me.Open.ToolTipText = "Open Source"
		Me.SaveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.SaveFile.Name = "SaveFile"
		Me.SaveFile.Size = New System.Drawing.Size(38, 22)
		Me.SaveFile.Text = "Save"
		Me.SaveFile.ToolTipText = "Save Source"
		Me.Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Delete.Name = "Delete"
		Me.Delete.Size = New System.Drawing.Size(52, 22)
		Me.Delete.Text = "Delete"
		Me.Delete.ToolTipText = "Delete Source"
		Me.Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Print.Enabled = False
		Me.Print.Name = "Print"
		Me.Print.Size = New System.Drawing.Size(45, 22)
		Me.Print.Text = "Print"
		Me.Print.ToolTipText = "Print"
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
		Me.Cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Cut.Name = "Cut"
		Me.Cut.Size = New System.Drawing.Size(31, 22)
		Me.Cut.Text = "Cut"
		Me.Cut.ToolTipText = "Cut"
		Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Copy.Name = "Copy"
		Me.Copy.Size = New System.Drawing.Size(38, 22)
		Me.Copy.Text = "Copy"
		Me.Copy.ToolTipText = "Copy"
		Me.Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Paste.Name = "Paste"
		Me.Paste.Size = New System.Drawing.Size(45, 22)
		Me.Paste.Text = "Paste"
		Me.Paste.ToolTipText = "Paste"
		Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
		Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
		Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Undo.Name = "Undo"
		Me.Undo.Size = New System.Drawing.Size(38, 22)
		Me.Undo.Text = "Undo"
		Me.Undo.ToolTipText = "Undo"
		Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
		Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
		Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.Help.Enabled = False
		Me.Help.Name = "Help"
		Me.Help.Size = New System.Drawing.Size(38, 22)
		Me.Help.Text = "Help"
		Me.Help.ToolTipText = "Reserved for future use"
		Me.TabControl.Controls.Add(Me.MachineTab)
		Me.TabControl.Controls.Add(Me.HeaderTab)
		Me.TabControl.Controls.Add(Me.MiscellaneousOptions)
		Me.TabControl.Controls.Add(Me.MillMultiaxis)
		Me.TabControl.Controls.Add(Me.Turning)
		Me.TabControl.Controls.Add(Me.Special)
		Me.TabControl.Controls.Add(Me.TurnOptional)
		Me.TabControl.Controls.Add(Me.Mill2D)
		Me.TabControl.Controls.Add(Me.Mill3D)
		Me.TabControl.Controls.Add(Me.DrillTap)
		Me.TabControl.Controls.Add(Me.BoreReam)
		Me.TabControl.Controls.Add(Me.PostOperations)
		Me.TabControl.Controls.Add(Me.AbsolutePresetSetupQuestions)
		Me.TabControl.Controls.Add(Me.Setup)
		Me.TabControl.Controls.Add(Me.TurnSections)
		Me.TabControl.Controls.Add(Me.MillSections)
		Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabControl.Location = New System.Drawing.Point(0, 49)
		Me.TabControl.Multiline = True
		Me.TabControl.Name = "TabControl"
		Me.TabControl.SelectedIndex = 0
		Me.TabControl.Size = New System.Drawing.Size(838, 792)
		Me.TabControl.TabIndex = 0
		Me.MachineTab.Controls.Add(Me.lblMachineCode)
		Me.MachineTab.Controls.Add(Me.fraMachName)
		Me.MachineTab.Controls.Add(Me.fraCAMWorksVersion)
		Me.MachineTab.Controls.Add(Me.fraLibraryVersion)
		Me.MachineTab.Controls.Add(Me.fraPostLicense)
		Me.MachineTab.Controls.Add(Me.txtMachCode)
		Me.MachineTab.Location = New System.Drawing.Point(4, 40)
		Me.MachineTab.Name = "MachineTab"
		Me.MachineTab.Size = New System.Drawing.Size(830, 748)
		Me.MachineTab.TabIndex = 0
		Me.MachineTab.Text = "Machine"
		Me.lblMachineCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineCode.Location = New System.Drawing.Point(16, 452)
		Me.lblMachineCode.Name = "lblMachineCode"
		Me.lblMachineCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineCode.Size = New System.Drawing.Size(229, 12)
		Me.lblMachineCode.TabIndex = 258
		Me.lblMachineCode.Text = "Machine Code:"
		Me.fraMachName.BackColor = System.Drawing.SystemColors.Control
		Me.fraMachName.Controls.Add(Me.txtTraverse)
		Me.fraMachName.Controls.Add(Me.txtMachineName)
		Me.fraMachName.Controls.Add(Me.txtController)
		Me.fraMachName.Controls.Add(Me.lblTraverse)
		Me.fraMachName.Controls.Add(Me.lblControllerNAme)
		Me.fraMachName.Controls.Add(Me.lblMachineName)
		Me.fraMachName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMachName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMachName.Location = New System.Drawing.Point(16, 16)
		Me.fraMachName.Name = "fraMachName"
		Me.fraMachName.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMachName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMachName.Size = New System.Drawing.Size(496, 105)
		Me.fraMachName.TabIndex = 289
		Me.fraMachName.TabStop = False
		Me.fraMachName.Text = "Machine Name"
		Me.txtTraverse.AcceptsReturn = True
		Me.txtTraverse.BackColor = System.Drawing.SystemColors.Window
		Me.txtTraverse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTraverse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTraverse.Location = New System.Drawing.Point(213, 71)
		Me.txtTraverse.MaxLength = 0
		Me.txtTraverse.Name = "txtTraverse"
		Me.txtTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTraverse.Size = New System.Drawing.Size(241, 20)
		Me.txtTraverse.TabIndex = 3
		Me.txtMachineName.AcceptsReturn = True
		Me.txtMachineName.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachineName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachineName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachineName.Location = New System.Drawing.Point(213, 21)
		Me.txtMachineName.MaxLength = 0
		Me.txtMachineName.Name = "txtMachineName"
		Me.txtMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachineName.Size = New System.Drawing.Size(241, 20)
		Me.txtMachineName.TabIndex = 1
		Me.txtController.AcceptsReturn = True
		Me.txtController.BackColor = System.Drawing.SystemColors.Window
		Me.txtController.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtController.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtController.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtController.Location = New System.Drawing.Point(213, 46)
		Me.txtController.MaxLength = 0
		Me.txtController.Name = "txtController"
		Me.txtController.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtController.Size = New System.Drawing.Size(241, 20)
		Me.txtController.TabIndex = 2
		Me.lblTraverse.BackColor = System.Drawing.SystemColors.Control
		Me.lblTraverse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTraverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTraverse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTraverse.Location = New System.Drawing.Point(24, 71)
		Me.lblTraverse.Name = "lblTraverse"
		Me.lblTraverse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTraverse.Size = New System.Drawing.Size(150, 19)
		Me.lblTraverse.TabIndex = 262
		Me.lblTraverse.Text = "Traverse Rate"
		Me.lblControllerNAme.BackColor = System.Drawing.SystemColors.Control
		Me.lblControllerNAme.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblControllerNAme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControllerNAme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblControllerNAme.Location = New System.Drawing.Point(24, 47)
		Me.lblControllerNAme.Name = "lblControllerNAme"
		Me.lblControllerNAme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblControllerNAme.Size = New System.Drawing.Size(150, 19)
		Me.lblControllerNAme.TabIndex = 261
		Me.lblControllerNAme.Text = "Controller Name"
		Me.lblMachineName.BackColor = System.Drawing.SystemColors.Control
		Me.lblMachineName.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMachineName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMachineName.Location = New System.Drawing.Point(24, 21)
		Me.lblMachineName.Name = "lblMachineName"
		Me.lblMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMachineName.Size = New System.Drawing.Size(150, 19)
		Me.lblMachineName.TabIndex = 260
		Me.lblMachineName.Text = "Machine Name"
		Me.fraCAMWorksVersion.BackColor = System.Drawing.SystemColors.Control
		Me.fraCAMWorksVersion.Controls.Add(Me.chkCAMWorksVersion)
		Me.fraCAMWorksVersion.Controls.Add(Me.txtCAMWorksVersion)
		Me.fraCAMWorksVersion.Controls.Add(Me.chkCAMWorksVersionDate)
		Me.fraCAMWorksVersion.Controls.Add(Me.txtCAMWorksVersionDate)
		Me.fraCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraCAMWorksVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCAMWorksVersion.Location = New System.Drawing.Point(16, 129)
		Me.fraCAMWorksVersion.Name = "fraCAMWorksVersion"
		Me.fraCAMWorksVersion.Padding = New System.Windows.Forms.Padding(0)
		Me.fraCAMWorksVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCAMWorksVersion.Size = New System.Drawing.Size(496, 72)
		Me.fraCAMWorksVersion.TabIndex = 270
		Me.fraCAMWorksVersion.TabStop = False
		Me.fraCAMWorksVersion.Text = "Version"
		Me.chkCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCAMWorksVersion.Location = New System.Drawing.Point(9, 19)
		Me.chkCAMWorksVersion.Name = "chkCAMWorksVersion"
		Me.chkCAMWorksVersion.Size = New System.Drawing.Size(185, 21)
		Me.chkCAMWorksVersion.TabIndex = 4
		Me.chkCAMWorksVersion.Text = "Version"
		Me.chkCAMWorksVersion.UseVisualStyleBackColor = True
		Me.txtCAMWorksVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAMWorksVersion.Location = New System.Drawing.Point(213, 18)
		Me.txtCAMWorksVersion.Name = "txtCAMWorksVersion"
		Me.txtCAMWorksVersion.Size = New System.Drawing.Size(241, 20)
		Me.txtCAMWorksVersion.TabIndex = 5
		Me.chkCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkCAMWorksVersionDate.Location = New System.Drawing.Point(9, 41)
		Me.chkCAMWorksVersionDate.Name = "chkCAMWorksVersionDate"
		Me.chkCAMWorksVersionDate.Size = New System.Drawing.Size(185, 21)
		Me.chkCAMWorksVersionDate.TabIndex = 6
		Me.chkCAMWorksVersionDate.Text = "Version Date"
		Me.chkCAMWorksVersionDate.UseVisualStyleBackColor = True
		Me.txtCAMWorksVersionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAMWorksVersionDate.Location = New System.Drawing.Point(213, 43)
		Me.txtCAMWorksVersionDate.Name = "txtCAMWorksVersionDate"
		Me.txtCAMWorksVersionDate.Size = New System.Drawing.Size(241, 20)
		Me.txtCAMWorksVersionDate.TabIndex = 7
		Me.fraLibraryVersion.BackColor = System.Drawing.SystemColors.Control
		Me.fraLibraryVersion.Controls.Add(Me.chkLibraryVersion)
		Me.fraLibraryVersion.Controls.Add(Me.txtLibraryVersion)
		Me.fraLibraryVersion.Controls.Add(Me.chkLibrarySubVersion)
		Me.fraLibraryVersion.Controls.Add(Me.txtLibrarySubVersion)
		Me.fraLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraLibraryVersion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraLibraryVersion.Location = New System.Drawing.Point(16, 209)
		Me.fraLibraryVersion.Name = "fraLibraryVersion"
		Me.fraLibraryVersion.Padding = New System.Windows.Forms.Padding(0)
		Me.fraLibraryVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraLibraryVersion.Size = New System.Drawing.Size(496, 72)
		Me.fraLibraryVersion.TabIndex = 269
		Me.fraLibraryVersion.TabStop = False
		Me.fraLibraryVersion.Text = "Post Library Version"
		Me.chkLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLibraryVersion.Location = New System.Drawing.Point(9, 19)
		Me.chkLibraryVersion.Name = "chkLibraryVersion"
		Me.chkLibraryVersion.Size = New System.Drawing.Size(185, 21)
		Me.chkLibraryVersion.TabIndex = 8
		Me.chkLibraryVersion.Text = "Library Version"
		Me.chkLibraryVersion.UseVisualStyleBackColor = True
		Me.txtLibraryVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibraryVersion.Location = New System.Drawing.Point(213, 18)
		Me.txtLibraryVersion.Name = "txtLibraryVersion"
		Me.txtLibraryVersion.Size = New System.Drawing.Size(241, 20)
		Me.txtLibraryVersion.TabIndex = 9
		Me.chkLibrarySubVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLibrarySubVersion.Location = New System.Drawing.Point(9, 41)
		Me.chkLibrarySubVersion.Name = "chkLibrarySubVersion"
		Me.chkLibrarySubVersion.Size = New System.Drawing.Size(185, 21)
		Me.chkLibrarySubVersion.TabIndex = 10
		Me.chkLibrarySubVersion.Text = "Library Sub Version"
		Me.chkLibrarySubVersion.UseVisualStyleBackColor = True
		Me.txtLibrarySubVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLibrarySubVersion.Location = New System.Drawing.Point(213, 43)
		Me.txtLibrarySubVersion.Name = "txtLibrarySubVersion"
		Me.txtLibrarySubVersion.Size = New System.Drawing.Size(241, 20)
		Me.txtLibrarySubVersion.TabIndex = 11
		Me.fraPostLicense.BackColor = System.Drawing.SystemColors.Control
		Me.fraPostLicense.Controls.Add(Me.chkSysLicense)
		Me.fraPostLicense.Controls.Add(Me.chkLicenseExperationDate)
		Me.fraPostLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraPostLicense.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraPostLicense.Location = New System.Drawing.Point(16, 289)
		Me.fraPostLicense.Name = "fraPostLicense"
		Me.fraPostLicense.Padding = New System.Windows.Forms.Padding(0)
		Me.fraPostLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraPostLicense.Size = New System.Drawing.Size(496, 72)
		Me.fraPostLicense.TabIndex = 258
		Me.fraPostLicense.TabStop = False
		Me.fraPostLicense.Text = "Post License"
		Me.chkSysLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkSysLicense.Location = New System.Drawing.Point(9, 19)
		Me.chkSysLicense.Name = "chkSysLicense"
		Me.chkSysLicense.Size = New System.Drawing.Size(320, 21)
		Me.chkSysLicense.TabIndex = 12
		Me.chkSysLicense.Text = "Show System License Number"
		Me.chkSysLicense.UseVisualStyleBackColor = True
		Me.chkLicenseExperationDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLicenseExperationDate.Location = New System.Drawing.Point(9, 41)
		Me.chkLicenseExperationDate.Name = "chkLicenseExperationDate"
		Me.chkLicenseExperationDate.Size = New System.Drawing.Size(320, 21)
		Me.chkLicenseExperationDate.TabIndex = 13
		Me.chkLicenseExperationDate.Text = "Show License Expiration Date"
		Me.chkLicenseExperationDate.UseVisualStyleBackColor = True
		Me.txtMachCode.AcceptsReturn = True
		Me.txtMachCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachCode.Location = New System.Drawing.Point(16, 469)
		Me.txtMachCode.MaxLength = 0
		Me.txtMachCode.Multiline = True
		Me.txtMachCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtMachCode.TabStop = False
		Me.txtMachCode.WordWrap = False
		Me.txtMachCode.Name = "txtMachCode"
		Me.txtMachCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMachCode.Size = New System.Drawing.Size(454, 156)
		Me.txtMachCode.TabIndex = 257
		Me.HeaderTab.Controls.Add(Me.fraFormat)
		Me.HeaderTab.Controls.Add(Me.fraArcs)
		Me.HeaderTab.Controls.Add(Me.fraTurrets)
		Me.HeaderTab.Controls.Add(Me.lblHeaderCode)
		Me.HeaderTab.Controls.Add(Me.txtHeaderCode)
		Me.HeaderTab.Controls.Add(Me._fraMisc_0)
		Me.HeaderTab.Location = New System.Drawing.Point(4, 40)
		Me.HeaderTab.Name = "HeaderTab"
		Me.HeaderTab.Size = New System.Drawing.Size(830, 748)
		Me.HeaderTab.TabIndex = 1
		Me.HeaderTab.Text = "Header"
		Me.fraTurrets.BackColor = System.Drawing.SystemColors.Control
		Me.fraTurrets.Controls.Add(Me.fraSystem)
		Me.fraTurrets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraTurrets.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraTurrets.Location = New System.Drawing.Point(17, 352)
		Me.fraTurrets.Name = "fraTurrets"
		Me.fraTurrets.Padding = New System.Windows.Forms.Padding(0)
		Me.fraTurrets.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraTurrets.Size = New System.Drawing.Size(345, 94)
		Me.fraTurrets.TabIndex = 248
		Me.fraTurrets.TabStop = False
		Me.fraTurrets.Text = "Turrets"
		Me.fraSystem.BackColor = System.Drawing.SystemColors.Control
		Me.fraSystem.Controls.Add(Me.opt2Axis)
		Me.fraSystem.Controls.Add(Me.opt4Axis)
		Me.fraSystem.Controls.Add(Me.opt6Axis)
		Me.fraSystem.Controls.Add(Me.opt8Axis)
		Me.fraSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraSystem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraSystem.Location = New System.Drawing.Point(8, 16)
		Me.fraSystem.Name = "fraSystem"
		Me.fraSystem.Padding = New System.Windows.Forms.Padding(0)
		Me.fraSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraSystem.Size = New System.Drawing.Size(329, 70)
		Me.fraSystem.TabIndex = 479
		Me.fraSystem.TabStop = False
		Me.fraSystem.Text = "Number Of Turrets"
		Me.opt8Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt8Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt8Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt8Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt8Axis.Location = New System.Drawing.Point(170, 41)
		Me.opt8Axis.Name = "opt8Axis"
		Me.opt8Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt8Axis.Size = New System.Drawing.Size(150, 21)
		Me.opt8Axis.TabIndex = 28
		Me.opt8Axis.TabStop = True
		Me.opt8Axis.Text = "4 Turrets (8 axis)"
		Me.opt8Axis.UseVisualStyleBackColor = False
		Me.opt6Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt6Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt6Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt6Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt6Axis.Location = New System.Drawing.Point(170, 19)
		Me.opt6Axis.Name = "opt6Axis"
		Me.opt6Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt6Axis.Size = New System.Drawing.Size(150, 21)
		Me.opt6Axis.TabIndex = 27
		Me.opt6Axis.TabStop = True
		Me.opt6Axis.Text = "3 Turrets (6 axis)"
		Me.opt6Axis.UseVisualStyleBackColor = False
		Me.opt2Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt2Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt2Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt2Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt2Axis.Location = New System.Drawing.Point(12, 19)
		Me.opt2Axis.Name = "opt2Axis"
		Me.opt2Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt2Axis.Size = New System.Drawing.Size(150, 21)
		Me.opt2Axis.TabIndex = 25
		Me.opt2Axis.TabStop = True
		Me.opt2Axis.Text = "1 Turret (2 axis)"
		Me.opt2Axis.UseVisualStyleBackColor = False
		Me.opt4Axis.BackColor = System.Drawing.SystemColors.Control
		Me.opt4Axis.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt4Axis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opt4Axis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opt4Axis.Location = New System.Drawing.Point(12, 41)
		Me.opt4Axis.Name = "opt4Axis"
		Me.opt4Axis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt4Axis.Size = New System.Drawing.Size(150, 21)
		Me.opt4Axis.TabIndex = 26
		Me.opt4Axis.TabStop = True
		Me.opt4Axis.Text = "2 Turrets (4 axis)"
		Me.opt4Axis.UseVisualStyleBackColor = False
		Me.fraArcs.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcs.Controls.Add(Me.fraArcQuadrants)
		Me.fraArcs.Controls.Add(Me.fraArcCenter)
		Me.fraArcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcs.Location = New System.Drawing.Point(17, 192)
		Me.fraArcs.Name = "fraArcs"
		Me.fraArcs.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcs.Size = New System.Drawing.Size(345, 154)
		Me.fraArcs.TabIndex = 244
		Me.fraArcs.TabStop = False
		Me.fraArcs.Text = "Arcs"
		Me.fraArcQuadrants.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcQuadrants.Controls.Add(Me.optQuad90)
		Me.fraArcQuadrants.Controls.Add(Me.optQuad180)
		Me.fraArcQuadrants.Controls.Add(Me.optQuad359)
		Me.fraArcQuadrants.Controls.Add(Me.optQuad360)
		Me.fraArcQuadrants.Controls.Add(Me.optQuadLines)
		Me.fraArcQuadrants.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcQuadrants.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcQuadrants.Location = New System.Drawing.Point(150, 18)
		Me.fraArcQuadrants.Name = "fraArcQuadrants"
		Me.fraArcQuadrants.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcQuadrants.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcQuadrants.Size = New System.Drawing.Size(187, 128)
		Me.fraArcQuadrants.TabIndex = 246
		Me.fraArcQuadrants.TabStop = False
		Me.fraArcQuadrants.Text = "Arc Quadrants"
		Me.optQuadLines.BackColor = System.Drawing.SystemColors.Control
		Me.optQuadLines.Cursor = System.Windows.Forms.Cursors.Default
		Me.optQuadLines.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optQuadLines.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuadLines.Location = New System.Drawing.Point(12, 103)
		Me.optQuadLines.Name = "optQuadLines"
		Me.optQuadLines.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optQuadLines.Size = New System.Drawing.Size(170, 19)
		Me.optQuadLines.TabIndex = 22
		Me.optQuadLines.TabStop = True
		Me.optQuadLines.Text = "Simulate with Linear Moves"
		Me.optQuadLines.UseVisualStyleBackColor = False
		Me.optQuad360.BackColor = System.Drawing.SystemColors.Control
		Me.optQuad360.Cursor = System.Windows.Forms.Cursors.Default
		Me.optQuad360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optQuad360.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad360.Location = New System.Drawing.Point(12, 83)
		Me.optQuad360.Name = "optQuad360"
		Me.optQuad360.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optQuad360.Size = New System.Drawing.Size(170, 19)
		Me.optQuad360.TabIndex = 21
		Me.optQuad360.TabStop = True
		Me.optQuad360.Text = "360 Degrees (Full)"
		Me.optQuad360.UseVisualStyleBackColor = False
		Me.optQuad359.BackColor = System.Drawing.SystemColors.Control
		Me.optQuad359.Cursor = System.Windows.Forms.Cursors.Default
		Me.optQuad359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optQuad359.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad359.Location = New System.Drawing.Point(12, 63)
		Me.optQuad359.Name = "optQuad359"
		Me.optQuad359.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optQuad359.Size = New System.Drawing.Size(170, 19)
		Me.optQuad359.TabIndex = 20
		Me.optQuad359.TabStop = True
		Me.optQuad359.Text = "359 Degrees Max."
		Me.optQuad359.UseVisualStyleBackColor = False
		Me.optQuad180.BackColor = System.Drawing.SystemColors.Control
		Me.optQuad180.Cursor = System.Windows.Forms.Cursors.Default
		Me.optQuad180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optQuad180.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad180.Location = New System.Drawing.Point(12, 43)
		Me.optQuad180.Name = "optQuad180"
		Me.optQuad180.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optQuad180.Size = New System.Drawing.Size(170, 19)
		Me.optQuad180.TabIndex = 19
		Me.optQuad180.TabStop = True
		Me.optQuad180.Text = "180 Degrees Max."
		Me.optQuad180.UseVisualStyleBackColor = False
		Me.optQuad90.BackColor = System.Drawing.SystemColors.Control
		Me.optQuad90.Cursor = System.Windows.Forms.Cursors.Default
		Me.optQuad90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optQuad90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optQuad90.Location = New System.Drawing.Point(12, 23)
		Me.optQuad90.Name = "optQuad90"
		Me.optQuad90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optQuad90.Size = New System.Drawing.Size(170, 19)
		Me.optQuad90.TabIndex = 18
		Me.optQuad90.TabStop = True
		Me.optQuad90.Text = "90 Degrees Max. (Quadrant)"
		Me.optQuad90.UseVisualStyleBackColor = False
		Me.fraArcCenter.BackColor = System.Drawing.SystemColors.Control
		Me.fraArcCenter.Controls.Add(Me.optArcCenter)
		Me.fraArcCenter.Controls.Add(Me.optArcRadial)
		Me.fraArcCenter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraArcCenter.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraArcCenter.Location = New System.Drawing.Point(8, 18)
		Me.fraArcCenter.Name = "fraArcCenter"
		Me.fraArcCenter.Padding = New System.Windows.Forms.Padding(0)
		Me.fraArcCenter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraArcCenter.Size = New System.Drawing.Size(136, 60)
		Me.fraArcCenter.TabIndex = 245
		Me.fraArcCenter.TabStop = False
		Me.fraArcCenter.Text = "Arc Centers"
		Me.optArcRadial.BackColor = System.Drawing.SystemColors.Control
		Me.optArcRadial.Cursor = System.Windows.Forms.Cursors.Default
		Me.optArcRadial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optArcRadial.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optArcRadial.Location = New System.Drawing.Point(12, 35)
		Me.optArcRadial.Name = "optArcRadial"
		Me.optArcRadial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optArcRadial.Size = New System.Drawing.Size(101, 15)
		Me.optArcRadial.TabIndex = 14
	End Sub
#End Region
End Class
