Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDummy = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile3 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCompile = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile4 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuPreferences = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile8 = New System.Windows.Forms.ToolStripSeparator
		Me._mnuMPSEditor_1 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuMPSEditor_2 = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile9 = New System.Windows.Forms.ToolStripSeparator
		Me._mnuEDMEditor_1 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuEDMEditor_2 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuEDMEditor_3 = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile10 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuECEditor = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile6 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
		Me.barFile7 = New System.Windows.Forms.ToolStripSeparator
		Me._mnuFileArray_0 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuFileArray_1 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuFileArray_2 = New System.Windows.Forms.ToolStripMenuItem
		Me._mnuFileArray_3 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem
		Me.EditBar1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuContents = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuTurnContents = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEDMPostReference = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAllCommands = New System.Windows.Forms.ToolStripMenuItem
		Me.helpBar1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.fraCAMWorksVersion = New System.Windows.Forms.GroupBox
		Me.lblCAMWorksVersion = New System.Windows.Forms.Label
		Me.txtCAMWorksVersion = New System.Windows.Forms.TextBox
		Me.txtCAMWorksVersionDate = New System.Windows.Forms.TextBox
		Me.chkCAMWorksVersionDate = New System.Windows.Forms.CheckBox
		Me.lblCAMWorksVersionDate = New System.Windows.Forms.Label
		Me.chkCAMWorksVersion = New System.Windows.Forms.CheckBox
		Me.fraLibraryVersion = New System.Windows.Forms.GroupBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.txtLibraryVersion = New System.Windows.Forms.TextBox
		Me.chkLibrarySubVersion = New System.Windows.Forms.CheckBox
		Me.txtLibrarySubVersion = New System.Windows.Forms.TextBox
		Me.chkLibraryVersion = New System.Windows.Forms.CheckBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.fraMachName = New System.Windows.Forms.GroupBox
		Me.txtTraverse = New System.Windows.Forms.TextBox
		Me.txtMillHome = New System.Windows.Forms.TextBox
		Me.txtMachineName = New System.Windows.Forms.TextBox
		Me.txtController = New System.Windows.Forms.TextBox
		Me.lblTraverse = New System.Windows.Forms.Label
		Me.lblMillHome = New System.Windows.Forms.Label
		Me.lblControllerNAme = New System.Windows.Forms.Label
		Me.lblMachineName = New System.Windows.Forms.Label
		Me.fraPostLicense = New System.Windows.Forms.GroupBox
		Me.chkSysLicense = New System.Windows.Forms.CheckBox
		Me.chkLicenseExperationDate = New System.Windows.Forms.CheckBox
		Me.lblMachineCode = New System.Windows.Forms.Label
		Me.txtMachCode = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me.fraMulti = New System.Windows.Forms.GroupBox
		Me.txt5thUnlock = New System.Windows.Forms.TextBox
		Me.txt5thLock = New System.Windows.Forms.TextBox
		Me.lbl5thUnlock = New System.Windows.Forms.Label
		Me.lbl5thLock = New System.Windows.Forms.Label
		Me.txt4thUnlock = New System.Windows.Forms.TextBox
		Me.lbl4thUnlock = New System.Windows.Forms.Label
		Me.txt4thLock = New System.Windows.Forms.TextBox
		Me.lbl4thLock = New System.Windows.Forms.Label
		Me.chkReverseFeedrate = New System.Windows.Forms.CheckBox
		Me.chk5thLock = New System.Windows.Forms.CheckBox
		Me.chk4thLock = New System.Windows.Forms.CheckBox
		Me.cmdKinFile = New System.Windows.Forms.Button
		Me.fra5AxisMultiaxis = New System.Windows.Forms.GroupBox
		Me.chk5AxisMultiaxis = New System.Windows.Forms.CheckBox
		Me.chk4AxisMultiaxis = New System.Windows.Forms.CheckBox
		Me.fra5AxisPreposition = New System.Windows.Forms.GroupBox
		Me.chk5AxisPreposition = New System.Windows.Forms.CheckBox
		Me.chk4AxisPreposition = New System.Windows.Forms.CheckBox
		Me._fraMultiType_2 = New System.Windows.Forms.GroupBox
		Me._optMulti_5 = New System.Windows.Forms.RadioButton
		Me._optMulti_4 = New System.Windows.Forms.RadioButton
		Me._fraMultiType_1 = New System.Windows.Forms.GroupBox
		Me._optMulti_3 = New System.Windows.Forms.RadioButton
		Me._optMulti_2 = New System.Windows.Forms.RadioButton
		Me._optMulti_1 = New System.Windows.Forms.RadioButton
		Me.txtTiltTrailing = New System.Windows.Forms.TextBox
		Me.txtRotateTrailing = New System.Windows.Forms.TextBox
		Me.txtTilt = New System.Windows.Forms.TextBox
		Me.txtRotation = New System.Windows.Forms.TextBox
		Me.lblTiltTrailing = New System.Windows.Forms.Label
		Me.lblRotateTrailing = New System.Windows.Forms.Label
		Me.lblTilt = New System.Windows.Forms.Label
		Me.lblRotation = New System.Windows.Forms.Label
		Me.fraFormat = New System.Windows.Forms.GroupBox
		Me.fraMetric = New System.Windows.Forms.GroupBox
		Me._cboMetric_1 = New System.Windows.Forms.ComboBox
		Me.lblShiftPlaces = New System.Windows.Forms.Label
		Me.fraInteger = New System.Windows.Forms.GroupBox
		Me._chkIntFormat_2 = New System.Windows.Forms.CheckBox
		Me._chkIntFormat_1 = New System.Windows.Forms.CheckBox
		Me.fraGlobal = New System.Windows.Forms.GroupBox
		Me._cboGlobal_3 = New System.Windows.Forms.ComboBox
		Me._cboGlobal_2 = New System.Windows.Forms.ComboBox
		Me._cboGlobal_1 = New System.Windows.Forms.ComboBox
		Me.lblIntLeft = New System.Windows.Forms.Label
		Me.lblRightDec = New System.Windows.Forms.Label
		Me.lblLeftDec = New System.Windows.Forms.Label
		Me.fraNumber = New System.Windows.Forms.GroupBox
		Me._chkNumFormat_1 = New System.Windows.Forms.CheckBox
		Me._chkNumFormat_3 = New System.Windows.Forms.CheckBox
		Me._chkNumFormat_2 = New System.Windows.Forms.CheckBox
		Me.fraMisc = New System.Windows.Forms.GroupBox
		Me.fra3AxisRapidPlaneType = New System.Windows.Forms.GroupBox
		Me.optTLPSafeZ = New System.Windows.Forms.RadioButton
		Me.optTLPStartZ = New System.Windows.Forms.RadioButton
		Me.optAsDefined = New System.Windows.Forms.RadioButton
		Me.chkCylindrical = New System.Windows.Forms.CheckBox
		Me.chkProbe = New System.Windows.Forms.CheckBox
		Me.chkGenericPost = New System.Windows.Forms.CheckBox
		Me.chkMill3AxisOnly = New System.Windows.Forms.CheckBox
		Me.chkNoSetFile = New System.Windows.Forms.CheckBox
		Me.chkWorldCoordinates = New System.Windows.Forms.CheckBox
		Me.chkGunDrillingCannedCycles = New System.Windows.Forms.CheckBox
		Me.chkLongCodeGunDrilling = New System.Windows.Forms.CheckBox
		Me.chkLongCodeDrilling = New System.Windows.Forms.CheckBox
		Me.chkLengthDiameterOffsets = New System.Windows.Forms.CheckBox
		Me.txtMaxLine = New System.Windows.Forms.TextBox
		Me.chkSpaces = New System.Windows.Forms.CheckBox
		Me.lblMaxLine = New System.Windows.Forms.Label
		Me.fraArcs = New System.Windows.Forms.GroupBox
		Me.fraArcQuadrants = New System.Windows.Forms.GroupBox
		Me._optQuad_5 = New System.Windows.Forms.RadioButton
		Me._optQuad_4 = New System.Windows.Forms.RadioButton
		Me._optQuad_3 = New System.Windows.Forms.RadioButton
		Me._optQuad_2 = New System.Windows.Forms.RadioButton
		Me._optQuad_1 = New System.Windows.Forms.RadioButton
		Me.fraArcCenter = New System.Windows.Forms.GroupBox
		Me._optArc_2 = New System.Windows.Forms.RadioButton
		Me._optArc_1 = New System.Windows.Forms.RadioButton
		Me.fraMacros = New System.Windows.Forms.GroupBox
		Me.fraMacroRotate = New System.Windows.Forms.GroupBox
		Me._chkMacroRotate_1 = New System.Windows.Forms.CheckBox
		Me._chkMacroRotate_3 = New System.Windows.Forms.CheckBox
		Me._chkMacroRotate_2 = New System.Windows.Forms.CheckBox
		Me.fraMacroCall = New System.Windows.Forms.GroupBox
		Me._optMacroCall_2 = New System.Windows.Forms.RadioButton
		Me._optMacroCall_1 = New System.Windows.Forms.RadioButton
		Me.txtHeaderCode = New System.Windows.Forms.TextBox
		Me.lblHeaderCode = New System.Windows.Forms.Label
		Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		Me.lblMiscCode = New System.Windows.Forms.Label
		Me.lblLibrary = New System.Windows.Forms.Label
		Me.txtMiscCode = New System.Windows.Forms.TextBox
		Me.fraPostMisc = New System.Windows.Forms.GroupBox
		Me.chkMillOperSetup = New System.Windows.Forms.CheckBox
		Me.chkWorkCoordinate = New System.Windows.Forms.CheckBox
		Me.chkCoolantGunDrilling = New System.Windows.Forms.CheckBox
		Me.chkRapidMovesDuring = New System.Windows.Forms.CheckBox
		Me._chkMMisc_1 = New System.Windows.Forms.CheckBox
		Me.fraFeedRate = New System.Windows.Forms.GroupBox
		Me.optIpr = New System.Windows.Forms.RadioButton
		Me.optIpm = New System.Windows.Forms.RadioButton
		Me.chkDebug = New System.Windows.Forms.CheckBox
		Me._chkMMisc_3 = New System.Windows.Forms.CheckBox
		Me._txtMMisc_1 = New System.Windows.Forms.TextBox
		Me._txtMMisc_2 = New System.Windows.Forms.TextBox
		Me.lblToolPreload = New System.Windows.Forms.Label
		Me.lblCompNumber = New System.Windows.Forms.Label
		Me.fraMiscSeq = New System.Windows.Forms.GroupBox
		Me._txtSeq_1 = New System.Windows.Forms.TextBox
		Me.fraMiscSeqOut = New System.Windows.Forms.GroupBox
		Me._optSeq_6 = New System.Windows.Forms.RadioButton
		Me._optSeq_5 = New System.Windows.Forms.RadioButton
		Me._optSeq_4 = New System.Windows.Forms.RadioButton
		Me._optSeq_3 = New System.Windows.Forms.RadioButton
		Me._optSeq_2 = New System.Windows.Forms.RadioButton
		Me._optSeq_1 = New System.Windows.Forms.RadioButton
		Me._txtSeq_3 = New System.Windows.Forms.TextBox
		Me._txtSeq_2 = New System.Windows.Forms.TextBox
		Me.lblMaxSeq = New System.Windows.Forms.Label
		Me.lblSeqInc = New System.Windows.Forms.Label
		Me._lblStartSeq_0 = New System.Windows.Forms.Label
		Me.fraArcOutput = New System.Windows.Forms.GroupBox
		Me.fraArcCenters = New System.Windows.Forms.GroupBox
		Me._optArcCenter_4 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_1 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_3 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_2 = New System.Windows.Forms.RadioButton
		Me._fraArc_1 = New System.Windows.Forms.GroupBox
		Me.txtMaxArcRadius = New System.Windows.Forms.TextBox
		Me.lblMaxArcRadius = New System.Windows.Forms.Label
		Me.chkMaxArcRadius = New System.Windows.Forms.CheckBox
		Me.txtArcRound = New System.Windows.Forms.TextBox
		Me.chkSmallArc = New System.Windows.Forms.CheckBox
		Me._lblArcRound_1 = New System.Windows.Forms.Label
		Me.txtLibrary = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
		Me.lblMillOperCode = New System.Windows.Forms.Label
		Me._fra2Axis_0 = New System.Windows.Forms.GroupBox
		Me.fraProbe = New System.Windows.Forms.GroupBox
		Me.chkProbeWorkCoord = New System.Windows.Forms.CheckBox
		Me._fra2Axis_4 = New System.Windows.Forms.GroupBox
		Me._chkMisc_3 = New System.Windows.Forms.CheckBox
		Me._chkMisc_2 = New System.Windows.Forms.CheckBox
		Me._chkMisc_1 = New System.Windows.Forms.CheckBox
		Me._chkMisc_4 = New System.Windows.Forms.CheckBox
		Me._chkMisc_5 = New System.Windows.Forms.CheckBox
		Me._fra2Axis_1 = New System.Windows.Forms.GroupBox
		Me._chkPocket_5 = New System.Windows.Forms.CheckBox
		Me._chkPocket_4 = New System.Windows.Forms.CheckBox
		Me._chkPocket_1 = New System.Windows.Forms.CheckBox
		Me._chkPocket_2 = New System.Windows.Forms.CheckBox
		Me._chkPocket_3 = New System.Windows.Forms.CheckBox
		Me._fra2Axis_3 = New System.Windows.Forms.GroupBox
		Me._chkLace_5 = New System.Windows.Forms.CheckBox
		Me._chkLace_4 = New System.Windows.Forms.CheckBox
		Me._chkLace_1 = New System.Windows.Forms.CheckBox
		Me._chkLace_2 = New System.Windows.Forms.CheckBox
		Me._chkLace_3 = New System.Windows.Forms.CheckBox
		Me._fra2Axis_2 = New System.Windows.Forms.GroupBox
		Me._chkProfile_7 = New System.Windows.Forms.CheckBox
		Me._chkProfile_6 = New System.Windows.Forms.CheckBox
		Me._chkProfile_1 = New System.Windows.Forms.CheckBox
		Me._chkProfile_2 = New System.Windows.Forms.CheckBox
		Me._chkProfile_3 = New System.Windows.Forms.CheckBox
		Me._chkProfile_4 = New System.Windows.Forms.CheckBox
		Me._chkProfile_5 = New System.Windows.Forms.CheckBox
		Me.txtMillCode = New System.Windows.Forms.TextBox
		Me._cmdSelect_1 = New System.Windows.Forms.Button
		Me._cmdUnSelect_1 = New System.Windows.Forms.Button
		Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage
		Me.lblMill3DCode = New System.Windows.Forms.Label
		Me.fraSurface = New System.Windows.Forms.GroupBox
		Me.fraPencilCut = New System.Windows.Forms.GroupBox
		Me._chkPencil_1 = New System.Windows.Forms.CheckBox
		Me._chkPencil_2 = New System.Windows.Forms.CheckBox
		Me._chkPencil_3 = New System.Windows.Forms.CheckBox
		Me._chkPencil_4 = New System.Windows.Forms.CheckBox
		Me._chkPencil_5 = New System.Windows.Forms.CheckBox
		Me._fraMillFree_1 = New System.Windows.Forms.GroupBox
		Me._chkFree_5 = New System.Windows.Forms.CheckBox
		Me._chkFree_4 = New System.Windows.Forms.CheckBox
		Me._chkFree_3 = New System.Windows.Forms.CheckBox
		Me._chkFree_2 = New System.Windows.Forms.CheckBox
		Me._chkFree_1 = New System.Windows.Forms.CheckBox
		Me._fraMillCurve_1 = New System.Windows.Forms.GroupBox
		Me._chkCurve_5 = New System.Windows.Forms.CheckBox
		Me._chkCurve_4 = New System.Windows.Forms.CheckBox
		Me._chkCurve_3 = New System.Windows.Forms.CheckBox
		Me._chkCurve_2 = New System.Windows.Forms.CheckBox
		Me._chkCurve_1 = New System.Windows.Forms.CheckBox
		Me._fraMillTopo_1 = New System.Windows.Forms.GroupBox
		Me._chkTopo_5 = New System.Windows.Forms.CheckBox
		Me._chkTopo_4 = New System.Windows.Forms.CheckBox
		Me._chkTopo_3 = New System.Windows.Forms.CheckBox
		Me._chkTopo_2 = New System.Windows.Forms.CheckBox
		Me._chkTopo_1 = New System.Windows.Forms.CheckBox
		Me._fraMillRough_1 = New System.Windows.Forms.GroupBox
		Me._chkRough_5 = New System.Windows.Forms.CheckBox
		Me._chkRough_4 = New System.Windows.Forms.CheckBox
		Me._chkRough_3 = New System.Windows.Forms.CheckBox
		Me._chkRough_2 = New System.Windows.Forms.CheckBox
		Me._chkRough_1 = New System.Windows.Forms.CheckBox
		Me._fraMillUV_1 = New System.Windows.Forms.GroupBox
		Me._chkUV_5 = New System.Windows.Forms.CheckBox
		Me._chkUV_4 = New System.Windows.Forms.CheckBox
		Me._chkUV_3 = New System.Windows.Forms.CheckBox
		Me._chkUV_2 = New System.Windows.Forms.CheckBox
		Me._chkUV_1 = New System.Windows.Forms.CheckBox
		Me._fraMillSlice_1 = New System.Windows.Forms.GroupBox
		Me._chkSlice_5 = New System.Windows.Forms.CheckBox
		Me._chkSlice_4 = New System.Windows.Forms.CheckBox
		Me._chkSlice_3 = New System.Windows.Forms.CheckBox
		Me._chkSlice_2 = New System.Windows.Forms.CheckBox
		Me._chkSlice_1 = New System.Windows.Forms.CheckBox
		Me.txtMill3DCode = New System.Windows.Forms.TextBox
		Me._cmdSelect_2 = New System.Windows.Forms.Button
		Me._cmdUnSelect_2 = New System.Windows.Forms.Button
		Me._SSTab1_TabPage5 = New System.Windows.Forms.TabPage
		Me.fraGunDrilling = New System.Windows.Forms.GroupBox
		Me.fraGunDrillingSupport = New System.Windows.Forms.GroupBox
		Me.chkGunLongCode = New System.Windows.Forms.CheckBox
		Me.chkGunCannedCycle = New System.Windows.Forms.CheckBox
		Me.chkGunYToolChangePos = New System.Windows.Forms.CheckBox
		Me.chkGunXToolChangePos = New System.Windows.Forms.CheckBox
		Me.chkGunAbsInc = New System.Windows.Forms.CheckBox
		Me.chkGunWorkCoord = New System.Windows.Forms.CheckBox
		Me.chkGunCoolant = New System.Windows.Forms.CheckBox
		Me.lblDrillCode = New System.Windows.Forms.Label
		Me.fraTapping = New System.Windows.Forms.GroupBox
		Me._fraOperRevTap_1 = New System.Windows.Forms.GroupBox
		Me._chkRevTap_6 = New System.Windows.Forms.CheckBox
		Me._chkRevTap_5 = New System.Windows.Forms.CheckBox
		Me._chkRevTap_4 = New System.Windows.Forms.CheckBox
		Me._chkRevTap_3 = New System.Windows.Forms.CheckBox
		Me._chkRevTap_2 = New System.Windows.Forms.CheckBox
		Me._chkRevTap_1 = New System.Windows.Forms.CheckBox
		Me.fraOperTap = New System.Windows.Forms.GroupBox
		Me._chkTap_6 = New System.Windows.Forms.CheckBox
		Me._chkTap_5 = New System.Windows.Forms.CheckBox
		Me._chkTap_4 = New System.Windows.Forms.CheckBox
		Me._chkTap_1 = New System.Windows.Forms.CheckBox
		Me._chkTap_2 = New System.Windows.Forms.CheckBox
		Me._chkTap_3 = New System.Windows.Forms.CheckBox
		Me.fradrilling = New System.Windows.Forms.GroupBox
		Me.fraOperDrill = New System.Windows.Forms.GroupBox
		Me._chkDrill_5 = New System.Windows.Forms.CheckBox
		Me._chkDrill_4 = New System.Windows.Forms.CheckBox
		Me._chkDrill_3 = New System.Windows.Forms.CheckBox
		Me._chkDrill_2 = New System.Windows.Forms.CheckBox
		Me._chkDrill_1 = New System.Windows.Forms.CheckBox
		Me.fraOperSpotDrill = New System.Windows.Forms.GroupBox
		Me._chkSpotDrill_6 = New System.Windows.Forms.CheckBox
		Me._chkSpotDrill_5 = New System.Windows.Forms.CheckBox
		Me._chkSpotDrill_4 = New System.Windows.Forms.CheckBox
		Me._chkSpotDrill_3 = New System.Windows.Forms.CheckBox
		Me._chkSpotDrill_2 = New System.Windows.Forms.CheckBox
		Me._chkSpotDrill_1 = New System.Windows.Forms.CheckBox
		Me.txtDrillCode = New System.Windows.Forms.TextBox
		Me.fraPecking = New System.Windows.Forms.GroupBox
		Me.FraOperVarPeck = New System.Windows.Forms.GroupBox
		Me._chkVarPeck_6 = New System.Windows.Forms.CheckBox
		Me._chkVarPeck_5 = New System.Windows.Forms.CheckBox
		Me._chkVarPeck_4 = New System.Windows.Forms.CheckBox
		Me._chkVarPeck_1 = New System.Windows.Forms.CheckBox
		Me._chkVarPeck_2 = New System.Windows.Forms.CheckBox
		Me._chkVarPeck_3 = New System.Windows.Forms.CheckBox
		Me.fraOperPeckDrill = New System.Windows.Forms.GroupBox
		Me._chkPeckDrill_5 = New System.Windows.Forms.CheckBox
		Me._chkPeckDrill_4 = New System.Windows.Forms.CheckBox
		Me._chkPeckDrill_1 = New System.Windows.Forms.CheckBox
		Me._chkPeckDrill_2 = New System.Windows.Forms.CheckBox
		Me._chkPeckDrill_3 = New System.Windows.Forms.CheckBox
		Me.fraOperSpeedPeck = New System.Windows.Forms.GroupBox
		Me._chkSpeedPeck_1 = New System.Windows.Forms.CheckBox
		Me._chkSpeedPeck_2 = New System.Windows.Forms.CheckBox
		Me._chkSpeedPeck_3 = New System.Windows.Forms.CheckBox
		Me._chkSpeedPeck_4 = New System.Windows.Forms.CheckBox
		Me._chkSpeedPeck_5 = New System.Windows.Forms.CheckBox
		Me._cmdSelect_3 = New System.Windows.Forms.Button
		Me._cmdUnSelect_3 = New System.Windows.Forms.Button
		Me._SSTab1_TabPage6 = New System.Windows.Forms.TabPage
		Me.lblBoreCode = New System.Windows.Forms.Label
		Me.fraboring = New System.Windows.Forms.GroupBox
		Me._fraOperBackBore_1 = New System.Windows.Forms.GroupBox
		Me._chkBackBore_6 = New System.Windows.Forms.CheckBox
		Me._chkBackBore_5 = New System.Windows.Forms.CheckBox
		Me._chkBackBore_4 = New System.Windows.Forms.CheckBox
		Me._chkBackBore_3 = New System.Windows.Forms.CheckBox
		Me._chkBackBore_2 = New System.Windows.Forms.CheckBox
		Me._chkBackBore_1 = New System.Windows.Forms.CheckBox
		Me._fraOperBoreDwell_1 = New System.Windows.Forms.GroupBox
		Me._chkBoreDwell_6 = New System.Windows.Forms.CheckBox
		Me._chkBoreDwell_5 = New System.Windows.Forms.CheckBox
		Me._chkBoreDwell_4 = New System.Windows.Forms.CheckBox
		Me._chkBoreDwell_3 = New System.Windows.Forms.CheckBox
		Me._chkBoreDwell_2 = New System.Windows.Forms.CheckBox
		Me._chkBoreDwell_1 = New System.Windows.Forms.CheckBox
		Me._fraOperFineBore_1 = New System.Windows.Forms.GroupBox
		Me._chkFineBore_7 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_6 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_5 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_4 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_3 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_2 = New System.Windows.Forms.CheckBox
		Me._chkFineBore_1 = New System.Windows.Forms.CheckBox
		Me._fraOperBoring_1 = New System.Windows.Forms.GroupBox
		Me._chkBore_5 = New System.Windows.Forms.CheckBox
		Me._chkBore_4 = New System.Windows.Forms.CheckBox
		Me._chkBore_3 = New System.Windows.Forms.CheckBox
		Me._chkBore_2 = New System.Windows.Forms.CheckBox
		Me._chkBore_1 = New System.Windows.Forms.CheckBox
		Me.fraReaming = New System.Windows.Forms.GroupBox
		Me._fraOperReam_1 = New System.Windows.Forms.GroupBox
		Me._chkReam_5 = New System.Windows.Forms.CheckBox
		Me._chkReam_4 = New System.Windows.Forms.CheckBox
		Me._chkReam_3 = New System.Windows.Forms.CheckBox
		Me._chkReam_2 = New System.Windows.Forms.CheckBox
		Me._chkReam_1 = New System.Windows.Forms.CheckBox
		Me._fraOperReamDwell_1 = New System.Windows.Forms.GroupBox
		Me._chkReamDwell_6 = New System.Windows.Forms.CheckBox
		Me._chkReamDwell_5 = New System.Windows.Forms.CheckBox
		Me._chkReamDwell_4 = New System.Windows.Forms.CheckBox
		Me._chkReamDwell_3 = New System.Windows.Forms.CheckBox
		Me._chkReamDwell_2 = New System.Windows.Forms.CheckBox
		Me._chkReamDwell_1 = New System.Windows.Forms.CheckBox
		Me.txtBoreCode = New System.Windows.Forms.TextBox
		Me._cmdSelect_4 = New System.Windows.Forms.Button
		Me._cmdUnSelect_4 = New System.Windows.Forms.Button
		Me._SSTab1_TabPage7 = New System.Windows.Forms.TabPage
		Me.fraMaxArcDeviation = New System.Windows.Forms.GroupBox
		Me.txtMaxArcDeviation = New System.Windows.Forms.TextBox
		Me.lblMaxArcDeviation = New System.Windows.Forms.Label
		Me.chkMaxArcDeviation = New System.Windows.Forms.CheckBox
		Me.fraHeadLength = New System.Windows.Forms.GroupBox
		Me.txtHeadLength = New System.Windows.Forms.TextBox
		Me.lblHeadLength = New System.Windows.Forms.Label
		Me.chkHeadLength = New System.Windows.Forms.CheckBox
		Me._fraSetup_12 = New System.Windows.Forms.GroupBox
		Me.chkRevision = New System.Windows.Forms.CheckBox
		Me.txtRevision = New System.Windows.Forms.TextBox
		Me._lblSetup_12 = New System.Windows.Forms.Label
		Me._fraSetup_11 = New System.Windows.Forms.GroupBox
		Me.chkDate = New System.Windows.Forms.CheckBox
		Me.txtDate = New System.Windows.Forms.TextBox
		Me._lblSetup_11 = New System.Windows.Forms.Label
		Me._fraSetup_10 = New System.Windows.Forms.GroupBox
		Me.chkOperationNumber = New System.Windows.Forms.CheckBox
		Me.txtOperationNumber = New System.Windows.Forms.TextBox
		Me._lblSetup_10 = New System.Windows.Forms.Label
		Me._fraSetup_9 = New System.Windows.Forms.GroupBox
		Me.chkProgrammer = New System.Windows.Forms.CheckBox
		Me.txtProgrammer = New System.Windows.Forms.TextBox
		Me._lblSetup_9 = New System.Windows.Forms.Label
		Me._fraSetup_8 = New System.Windows.Forms.GroupBox
		Me.chkCustomerName = New System.Windows.Forms.CheckBox
		Me.txtCustomerName = New System.Windows.Forms.TextBox
		Me._lblSetup_8 = New System.Windows.Forms.Label
		Me._fraSetup_7 = New System.Windows.Forms.GroupBox
		Me.txtPartName = New System.Windows.Forms.TextBox
		Me.chkPartName = New System.Windows.Forms.CheckBox
		Me._lblSetup_7 = New System.Windows.Forms.Label
		Me._fraSetup_6 = New System.Windows.Forms.GroupBox
		Me.txtPartNumber = New System.Windows.Forms.TextBox
		Me.chkPartNumber = New System.Windows.Forms.CheckBox
		Me._lblSetup_6 = New System.Windows.Forms.Label
		Me._fraSetup_2 = New System.Windows.Forms.GroupBox
		Me.txtProName = New System.Windows.Forms.TextBox
		Me.chkProName = New System.Windows.Forms.CheckBox
		Me._lblSetup_2 = New System.Windows.Forms.Label
		Me._fraSetup_5 = New System.Windows.Forms.GroupBox
		Me.txtCoord = New System.Windows.Forms.TextBox
		Me.chkCoord = New System.Windows.Forms.CheckBox
		Me._lblSetup_5 = New System.Windows.Forms.Label
		Me.txtSetupCode = New System.Windows.Forms.TextBox
		Me._fraSetup_1 = New System.Windows.Forms.GroupBox
		Me.txtSetupProDefault = New System.Windows.Forms.TextBox
		Me.chkSetupProNum = New System.Windows.Forms.CheckBox
		Me._lblSetup_1 = New System.Windows.Forms.Label
		Me._fraSetup_3 = New System.Windows.Forms.GroupBox
		Me.txtSetupMatDefault = New System.Windows.Forms.TextBox
		Me.chkSetupMat = New System.Windows.Forms.CheckBox
		Me._lblSetup_3 = New System.Windows.Forms.Label
		Me._fraSetup_4 = New System.Windows.Forms.GroupBox
		Me.txtSetupThickDefault = New System.Windows.Forms.TextBox
		Me.chkSetupThick = New System.Windows.Forms.CheckBox
		Me._lblSetup_4 = New System.Windows.Forms.Label
		Me.lblSetupCode = New System.Windows.Forms.Label
		Me.lblSectionName = New System.Windows.Forms.Label
		Me._SSTab1_TabPage8 = New System.Windows.Forms.TabPage
		Me.cmdPostOpUnselect = New System.Windows.Forms.Button
		Me.cmdPostOpSelect = New System.Windows.Forms.Button
		Me.fraMillOperSetup = New System.Windows.Forms.GroupBox
		Me.chkMillOperCoolant = New System.Windows.Forms.CheckBox
		Me.chkMillOperCoord = New System.Windows.Forms.CheckBox
		Me.chkMillOperAbsInc = New System.Windows.Forms.CheckBox
		Me.fraProgramOptionalStop = New System.Windows.Forms.GroupBox
		Me.fraProStop = New System.Windows.Forms.GroupBox
		Me._chkOperCW_1 = New System.Windows.Forms.CheckBox
		Me.lblProgramStop = New System.Windows.Forms.Label
		Me.lblProStop = New System.Windows.Forms.Label
		Me.fraOptStop = New System.Windows.Forms.GroupBox
		Me._chkOperCW_2 = New System.Windows.Forms.CheckBox
		Me.txtMachineCode = New System.Windows.Forms.TextBox
		Me.cmdMachineCancel = New System.Windows.Forms.Button
		Me.lblOptionalStop = New System.Windows.Forms.Label
		Me.lblOptStop = New System.Windows.Forms.Label
		Me.lblAttachCode = New System.Windows.Forms.Label
		Me.txtAttachCode = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage9 = New System.Windows.Forms.TabPage
		Me.lblSection = New System.Windows.Forms.Label
		Me.lblSectionList = New System.Windows.Forms.Label
		Me.lstSectionList = New System.Windows.Forms.ListBox
		Me.fraMainSections = New System.Windows.Forms.GroupBox
		Me.optProbing = New System.Windows.Forms.RadioButton
		Me.optCylindrical = New System.Windows.Forms.RadioButton
		Me._optSection_6 = New System.Windows.Forms.RadioButton
		Me._optSection_1 = New System.Windows.Forms.RadioButton
		Me._optSection_2 = New System.Windows.Forms.RadioButton
		Me._optSection_3 = New System.Windows.Forms.RadioButton
		Me._optSection_4 = New System.Windows.Forms.RadioButton
		Me._optSection_5 = New System.Windows.Forms.RadioButton
		Me._optSection_7 = New System.Windows.Forms.RadioButton
		Me._optSection_8 = New System.Windows.Forms.RadioButton
		Me.txtWindow = New System.Windows.Forms.TextBox
		Me.cmdCodeClear = New System.Windows.Forms.Button
		Me._cmdCode_1 = New System.Windows.Forms.Button
		Me._cmdCode_2 = New System.Windows.Forms.Button
		Me._cmdCode_5 = New System.Windows.Forms.Button
		Me._cmdCode_9 = New System.Windows.Forms.Button
		Me._cmdCode_10 = New System.Windows.Forms.Button
		Me._cmdCode_12 = New System.Windows.Forms.Button
		Me._cmdCode_13 = New System.Windows.Forms.Button
		Me._cmdCode_14 = New System.Windows.Forms.Button
		Me._cmdCode_15 = New System.Windows.Forms.Button
		Me._cmdCode_19 = New System.Windows.Forms.Button
		Me._cmdCode_20 = New System.Windows.Forms.Button
		Me._cmdCode_21 = New System.Windows.Forms.Button
		Me._cmdCode_25 = New System.Windows.Forms.Button
		Me._cmdCode_26 = New System.Windows.Forms.Button
		Me._cmdCode_27 = New System.Windows.Forms.Button
		Me._cmdCode_11 = New System.Windows.Forms.Button
		Me._cmdCode_37 = New System.Windows.Forms.Button
		Me._cmdCode_47 = New System.Windows.Forms.Button
		Me._cmdCode_49 = New System.Windows.Forms.Button
		Me._cmdCode_50 = New System.Windows.Forms.Button
		Me._cmdCode_22 = New System.Windows.Forms.Button
		Me._cmdCode_23 = New System.Windows.Forms.Button
		Me._cmdCode_24 = New System.Windows.Forms.Button
		Me._cmdCode_28 = New System.Windows.Forms.Button
		Me._cmdCode_29 = New System.Windows.Forms.Button
		Me._cmdCode_30 = New System.Windows.Forms.Button
		Me._cmdCode_31 = New System.Windows.Forms.Button
		Me._cmdCode_32 = New System.Windows.Forms.Button
		Me._cmdCode_33 = New System.Windows.Forms.Button
		Me._cmdCode_34 = New System.Windows.Forms.Button
		Me._cmdCode_35 = New System.Windows.Forms.Button
		Me._cmdCode_36 = New System.Windows.Forms.Button
		Me._cmdCode_38 = New System.Windows.Forms.Button
		Me._cmdCode_39 = New System.Windows.Forms.Button
		Me._cmdCode_40 = New System.Windows.Forms.Button
		Me._cmdCode_41 = New System.Windows.Forms.Button
		Me._cmdCode_42 = New System.Windows.Forms.Button
		Me._cmdCode_43 = New System.Windows.Forms.Button
		Me._cmdCode_44 = New System.Windows.Forms.Button
		Me._cmdCode_45 = New System.Windows.Forms.Button
		Me._cmdCode_46 = New System.Windows.Forms.Button
		Me._cmdCode_51 = New System.Windows.Forms.Button
		Me._cmdCode_53 = New System.Windows.Forms.Button
		Me._cmdCode_52 = New System.Windows.Forms.Button
		Me._cmdCode_48 = New System.Windows.Forms.Button
		Me._cmdCode_17 = New System.Windows.Forms.Button
		Me._cmdCode_18 = New System.Windows.Forms.Button
		Me._cmdCode_54 = New System.Windows.Forms.Button
		Me._cmdCode_8 = New System.Windows.Forms.Button
		Me._cmdCode_6 = New System.Windows.Forms.Button
		Me._cmdCode_7 = New System.Windows.Forms.Button
		Me._cmdCode_112 = New System.Windows.Forms.Button
		Me._cmdCode_111 = New System.Windows.Forms.Button
		Me._cmdCode_110 = New System.Windows.Forms.Button
		Me._cmdCode_109 = New System.Windows.Forms.Button
		Me._cmdCode_108 = New System.Windows.Forms.Button
		Me._cmdCode_107 = New System.Windows.Forms.Button
		Me._cmdCode_73 = New System.Windows.Forms.Button
		Me._cmdCode_93 = New System.Windows.Forms.Button
		Me._cmdCode_84 = New System.Windows.Forms.Button
		Me.frmModal = New System.Windows.Forms.GroupBox
		Me._optModal_2 = New System.Windows.Forms.RadioButton
		Me._optModal_1 = New System.Windows.Forms.RadioButton
		Me._cmdCode_55 = New System.Windows.Forms.Button
		Me._cmdCode_56 = New System.Windows.Forms.Button
		Me._cmdCode_57 = New System.Windows.Forms.Button
		Me._cmdCode_58 = New System.Windows.Forms.Button
		Me._cmdCode_59 = New System.Windows.Forms.Button
		Me._cmdCode_60 = New System.Windows.Forms.Button
		Me._cmdCode_61 = New System.Windows.Forms.Button
		Me._cmdCode_62 = New System.Windows.Forms.Button
		Me._cmdCode_63 = New System.Windows.Forms.Button
		Me._cmdCode_64 = New System.Windows.Forms.Button
		Me._cmdCode_67 = New System.Windows.Forms.Button
		Me._cmdCode_68 = New System.Windows.Forms.Button
		Me._cmdCode_69 = New System.Windows.Forms.Button
		Me._cmdCode_70 = New System.Windows.Forms.Button
		Me._cmdCode_71 = New System.Windows.Forms.Button
		Me._cmdCode_72 = New System.Windows.Forms.Button
		Me._cmdCode_65 = New System.Windows.Forms.Button
		Me._cmdCode_66 = New System.Windows.Forms.Button
		Me._cmdCode_74 = New System.Windows.Forms.Button
		Me.txtCode = New System.Windows.Forms.TextBox
		Me._cmdCode_75 = New System.Windows.Forms.Button
		Me._cmdCode_76 = New System.Windows.Forms.Button
		Me._cmdCode_77 = New System.Windows.Forms.Button
		Me._cmdCode_78 = New System.Windows.Forms.Button
		Me._cmdCode_79 = New System.Windows.Forms.Button
		Me._cmdCode_80 = New System.Windows.Forms.Button
		Me._cmdCode_81 = New System.Windows.Forms.Button
		Me._cmdCode_82 = New System.Windows.Forms.Button
		Me._cmdCode_83 = New System.Windows.Forms.Button
		Me._cmdCode_85 = New System.Windows.Forms.Button
		Me._cmdCode_86 = New System.Windows.Forms.Button
		Me._cmdCode_87 = New System.Windows.Forms.Button
		Me._cmdCode_88 = New System.Windows.Forms.Button
		Me._cmdCode_89 = New System.Windows.Forms.Button
		Me._cmdCode_90 = New System.Windows.Forms.Button
		Me._cmdCode_91 = New System.Windows.Forms.Button
		Me._cmdCode_96 = New System.Windows.Forms.Button
		Me._cmdCode_99 = New System.Windows.Forms.Button
		Me._cmdCode_97 = New System.Windows.Forms.Button
		Me._cmdCode_98 = New System.Windows.Forms.Button
		Me._cmdCode_94 = New System.Windows.Forms.Button
		Me._cmdCode_95 = New System.Windows.Forms.Button
		Me._cmdCode_106 = New System.Windows.Forms.Button
		Me._cmdCode_103 = New System.Windows.Forms.Button
		Me._cmdCode_105 = New System.Windows.Forms.Button
		Me._cmdCode_104 = New System.Windows.Forms.Button
		Me._cmdCode_100 = New System.Windows.Forms.Button
		Me._cmdCode_101 = New System.Windows.Forms.Button
		Me._cmdCode_102 = New System.Windows.Forms.Button
		Me._cmdCode_92 = New System.Windows.Forms.Button
		Me._cmdCode_113 = New System.Windows.Forms.Button
		Me._cmdCode_114 = New System.Windows.Forms.Button
		Me._cmdCode_3 = New System.Windows.Forms.Button
		Me._cmdCode_16 = New System.Windows.Forms.Button
		Me._cmdCode_4 = New System.Windows.Forms.Button
		Me._cmdCode_115 = New System.Windows.Forms.Button
		Me._cmdCode_116 = New System.Windows.Forms.Button
		Me._cmdCode_117 = New System.Windows.Forms.Button
		Me._cmdCode_119 = New System.Windows.Forms.Button
		Me._cmdCode_118 = New System.Windows.Forms.Button
		Me._cmdCode_120 = New System.Windows.Forms.Button
		Me._cmdCode_121 = New System.Windows.Forms.Button
		Me._cmdCode_122 = New System.Windows.Forms.Button
		Me._cmdCode_123 = New System.Windows.Forms.Button
		Me._cmdCode_124 = New System.Windows.Forms.Button
		Me.dlgSaveSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgOpenOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgDeleteOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgDeleteSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgDeleteFont = New System.Windows.Forms.FontDialog
		Me.dlgDeleteColor = New System.Windows.Forms.ColorDialog
		Me.dlgDeletePrint = New System.Windows.Forms.PrintDialog
		Me.dlgSaveAsSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgCompileOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgCompileSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgCompileFont = New System.Windows.Forms.FontDialog
		Me.dlgCompileColor = New System.Windows.Forms.ColorDialog
		Me.dlgCompilePrint = New System.Windows.Forms.PrintDialog
		Me.dlgHelpOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgHelpSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgHelpFont = New System.Windows.Forms.FontDialog
		Me.dlgHelpColor = New System.Windows.Forms.ColorDialog
		Me.dlgHelpPrint = New System.Windows.Forms.PrintDialog
		Me.tmrCheckKey = New System.Windows.Forms.Timer(Me.components)
		Me.cboGlobal = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboMetric = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.chkBackBore = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkBore = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkBoreDwell = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkCurve = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkDrill = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkFineBore = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkFree = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkIntFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkLace = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkMMisc = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkMacro = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkMacroRotate = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkMisc = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkNumFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkOperCW = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkPeckDrill = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkPencil = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkPocket = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkProfile = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkReam = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkReamDwell = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkRevTap = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkRough = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkSlice = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkSpeedPeck = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkSpotDrill = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkTap = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkTopo = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkUV = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkVarPeck = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.cmdCode = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdUnSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.fra2Axis = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraArc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillCurve = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillFree = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillRough = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillSlice = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillTopo = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMillUV = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMultiType = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperBackBore = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperBoreDwell = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperBoring = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperFineBore = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperReam = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperReamDwell = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraOperRevTap = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraSetup = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.lblArcRound = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSetup = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblStartSeq = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.mnuEDMEditor = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.mnuFileArray = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.mnuMPSEditor = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.opt5Axis = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optArc = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optArcCenter = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optMacroCall = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optModal = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optMulti = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optQuad = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optSection = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optSeq = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optXAxis = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optYAxis = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.txtMMisc = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSeq = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tbrToolBar = New System.Windows.Forms.ToolStrip
		Me.CloseSource = New System.Windows.Forms.ToolStripButton
		Me.Open = New System.Windows.Forms.ToolStripButton
		Me.Save = New System.Windows.Forms.ToolStripButton
		Me.Delete = New System.Windows.Forms.ToolStripButton
		Me.Print = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.Cut = New System.Windows.Forms.ToolStripButton
		Me.Copy = New System.Windows.Forms.ToolStripButton
		Me.Paste = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.Undo = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Me.Help = New System.Windows.Forms.ToolStripButton
		Me.optWorldCoordinates = New System.Windows.Forms.RadioButton
		Me.MainMenu1.SuspendLayout()
		Me.SSTab1.SuspendLayout()
		Me._SSTab1_TabPage0.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.fraCAMWorksVersion.SuspendLayout()
		Me.fraLibraryVersion.SuspendLayout()
		Me.fraMachName.SuspendLayout()
		Me.fraPostLicense.SuspendLayout()
		Me._SSTab1_TabPage1.SuspendLayout()
		Me.fraMulti.SuspendLayout()
		Me.fra5AxisMultiaxis.SuspendLayout()
		Me.fra5AxisPreposition.SuspendLayout()
		Me._fraMultiType_2.SuspendLayout()
		Me._fraMultiType_1.SuspendLayout()
		Me.fraFormat.SuspendLayout()
		Me.fraMetric.SuspendLayout()
		Me.fraInteger.SuspendLayout()
		Me.fraGlobal.SuspendLayout()
		Me.fraNumber.SuspendLayout()
		Me.fraMisc.SuspendLayout()
		Me.fra3AxisRapidPlaneType.SuspendLayout()
		Me.fraArcs.SuspendLayout()
		Me.fraArcQuadrants.SuspendLayout()
		Me.fraArcCenter.SuspendLayout()
		Me.fraMacros.SuspendLayout()
		Me.fraMacroRotate.SuspendLayout()
		Me.fraMacroCall.SuspendLayout()
		Me._SSTab1_TabPage2.SuspendLayout()
		Me.fraPostMisc.SuspendLayout()
		Me.fraFeedRate.SuspendLayout()
		Me.fraMiscSeq.SuspendLayout()
		Me.fraMiscSeqOut.SuspendLayout()
		Me.fraArcOutput.SuspendLayout()
		Me.fraArcCenters.SuspendLayout()
		Me._fraArc_1.SuspendLayout()
		Me._SSTab1_TabPage3.SuspendLayout()
		Me._fra2Axis_0.SuspendLayout()
		Me.fraProbe.SuspendLayout()
		Me._fra2Axis_4.SuspendLayout()
		Me._fra2Axis_1.SuspendLayout()
		Me._fra2Axis_3.SuspendLayout()
		Me._fra2Axis_2.SuspendLayout()
		Me._SSTab1_TabPage4.SuspendLayout()
		Me.fraSurface.SuspendLayout()
		Me.fraPencilCut.SuspendLayout()
		Me._fraMillFree_1.SuspendLayout()
		Me._fraMillCurve_1.SuspendLayout()
		Me._fraMillTopo_1.SuspendLayout()
		Me._fraMillRough_1.SuspendLayout()
		Me._fraMillUV_1.SuspendLayout()
		Me._fraMillSlice_1.SuspendLayout()
		Me._SSTab1_TabPage5.SuspendLayout()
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
		Me._SSTab1_TabPage6.SuspendLayout()
		Me.fraboring.SuspendLayout()
		Me._fraOperBackBore_1.SuspendLayout()
		Me._fraOperBoreDwell_1.SuspendLayout()
		Me._fraOperFineBore_1.SuspendLayout()
		Me._fraOperBoring_1.SuspendLayout()
		Me.fraReaming.SuspendLayout()
		Me._fraOperReam_1.SuspendLayout()
		Me._fraOperReamDwell_1.SuspendLayout()
		Me._SSTab1_TabPage7.SuspendLayout()
		Me.fraMaxArcDeviation.SuspendLayout()
		Me.fraHeadLength.SuspendLayout()
		Me._fraSetup_12.SuspendLayout()
		Me._fraSetup_11.SuspendLayout()
		Me._fraSetup_10.SuspendLayout()
		Me._fraSetup_9.SuspendLayout()
		Me._fraSetup_8.SuspendLayout()
		Me._fraSetup_7.SuspendLayout()
		Me._fraSetup_6.SuspendLayout()
		Me._fraSetup_2.SuspendLayout()
		Me._fraSetup_5.SuspendLayout()
		Me._fraSetup_1.SuspendLayout()
		Me._fraSetup_3.SuspendLayout()
		Me._fraSetup_4.SuspendLayout()
		Me._SSTab1_TabPage8.SuspendLayout()
		Me.fraMillOperSetup.SuspendLayout()
		Me.fraProgramOptionalStop.SuspendLayout()
		Me.fraProStop.SuspendLayout()
		Me.fraOptStop.SuspendLayout()
		Me._SSTab1_TabPage9.SuspendLayout()
		Me.fraMainSections.SuspendLayout()
		Me.frmModal.SuspendLayout()
		CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkBackBore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkBore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkBoreDwell, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkCurve, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkFineBore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkFree, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkLace, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMacro, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMacroRotate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPeckDrill, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPencil, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkPocket, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkReam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkReamDwell, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRevTap, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRough, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkSlice, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkSpeedPeck, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkSpotDrill, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkTap, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkTopo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkUV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkVarPeck, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fra2Axis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillCurve, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillFree, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillRough, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillSlice, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillTopo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMillUV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMultiType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperBackBore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperBoreDwell, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperBoring, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperFineBore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperReam, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperReamDwell, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraOperRevTap, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuEDMEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuMPSEditor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.opt5Axis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optModal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optMulti, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optQuad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optSection, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optXAxis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optYAxis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbrToolBar.SuspendLayout()
		Me.SuspendLayout()
		Call InitializeComponentPart2()
		Call InitializeComponentPart3()
		Call InitializeComponentPart4()
		Call InitializeComponentPart5()
		Call InitializeComponentPart6()
		Call InitializeComponentPart7()
		Call InitializeComponentPart8()
		Call InitializeComponentPart9()
		Call InitializeComponentPart10()
		Call InitializeComponentPart11()
	End Sub
#End Region 
End Class
