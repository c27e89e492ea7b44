Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		components = New System.ComponentModel.Container
		ToolTip1 = New System.Windows.Forms.ToolTip(components)
		MainMenu1 = New System.Windows.Forms.MenuStrip
        mnuFile = New System.Windows.Forms.ToolStripMenuItem
        mnuDummy = New System.Windows.Forms.ToolStripMenuItem
        mnuNew = New System.Windows.Forms.ToolStripMenuItem
		mnuOpen = New System.Windows.Forms.ToolStripMenuItem
		barFile1 = New System.Windows.Forms.ToolStripSeparator
		mnuSave = New System.Windows.Forms.ToolStripMenuItem
		mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
		barFile2 = New System.Windows.Forms.ToolStripSeparator
		mnuDelete = New System.Windows.Forms.ToolStripMenuItem
		barFile3 = New System.Windows.Forms.ToolStripSeparator
		mnuCompile = New System.Windows.Forms.ToolStripMenuItem
		barFile4 = New System.Windows.Forms.ToolStripSeparator
		mnuPreferences = New System.Windows.Forms.ToolStripMenuItem
		barFile8 = New System.Windows.Forms.ToolStripSeparator
		mnuECEditor = New System.Windows.Forms.ToolStripMenuItem
		barFile6 = New System.Windows.Forms.ToolStripSeparator
		mnuExit = New System.Windows.Forms.ToolStripMenuItem
		barFile7 = New System.Windows.Forms.ToolStripSeparator
		_mnuFileArray_0 = New System.Windows.Forms.ToolStripMenuItem
		_mnuFileArray_1 = New System.Windows.Forms.ToolStripMenuItem
		_mnuFileArray_2 = New System.Windows.Forms.ToolStripMenuItem
		_mnuFileArray_3 = New System.Windows.Forms.ToolStripMenuItem
		mnuEdit = New System.Windows.Forms.ToolStripMenuItem
		mnuUndo = New System.Windows.Forms.ToolStripMenuItem
		EditBar1 = New System.Windows.Forms.ToolStripSeparator
		mnuCut = New System.Windows.Forms.ToolStripMenuItem
		mnuCopy = New System.Windows.Forms.ToolStripMenuItem
		mnuPaste = New System.Windows.Forms.ToolStripMenuItem
		mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		mnuContents = New System.Windows.Forms.ToolStripMenuItem
		mnuTurnContents = New System.Windows.Forms.ToolStripMenuItem
		mnuEDMPostReference = New System.Windows.Forms.ToolStripMenuItem
		mnuAllCommands = New System.Windows.Forms.ToolStripMenuItem
		helpBar1 = New System.Windows.Forms.ToolStripSeparator
		mnuAbout = New System.Windows.Forms.ToolStripMenuItem
		SSTab1 = New System.Windows.Forms.TabControl
		_SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		lblMachineCode = New System.Windows.Forms.Label
		fraMachName = New System.Windows.Forms.GroupBox
		fraMachine = New System.Windows.Forms.GroupBox
		lblMachineName = New System.Windows.Forms.Label
		lblTraverse = New System.Windows.Forms.Label
		txtController = New System.Windows.Forms.TextBox
		txtTraverse = New System.Windows.Forms.TextBox
		lblControllerNAme = New System.Windows.Forms.Label
		txtMachineName = New System.Windows.Forms.TextBox
		fraCAMWorksVersion = New System.Windows.Forms.GroupBox
		chkCAMWorksVersion = New System.Windows.Forms.CheckBox
		txtCAMWorksVersion = New System.Windows.Forms.TextBox
		chkCAMWorksVersionDate = New System.Windows.Forms.CheckBox
		txtCAMWorksVersionDate = New System.Windows.Forms.TextBox
		fraLibraryVersion = New System.Windows.Forms.GroupBox
		chkLibraryVersion = New System.Windows.Forms.CheckBox
		txtLibraryVersion = New System.Windows.Forms.TextBox
		txtLibrarySubVersion = New System.Windows.Forms.TextBox
		chkLibrarySubVersion = New System.Windows.Forms.CheckBox
		fraPostLicense = New System.Windows.Forms.GroupBox
		chkLicenseExperationDate = New System.Windows.Forms.CheckBox
		chkSysLicense = New System.Windows.Forms.CheckBox
		txtMachCode = New System.Windows.Forms.TextBox
		_SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		fraFormat = New System.Windows.Forms.GroupBox
		fraMetric = New System.Windows.Forms.GroupBox
		_cboMetric_1 = New System.Windows.Forms.ComboBox
		lblShiftPlaces = New System.Windows.Forms.Label
		fraInteger = New System.Windows.Forms.GroupBox
		_chkIntFormat_2 = New System.Windows.Forms.CheckBox
		_chkIntFormat_1 = New System.Windows.Forms.CheckBox
		fraGlobal = New System.Windows.Forms.GroupBox
		_cboGlobal_3 = New System.Windows.Forms.ComboBox
		_cboGlobal_2 = New System.Windows.Forms.ComboBox
		_cboGlobal_1 = New System.Windows.Forms.ComboBox
		lblIntLeft = New System.Windows.Forms.Label
		lblRightDec = New System.Windows.Forms.Label
		lblLeftDec = New System.Windows.Forms.Label
		fraNumber = New System.Windows.Forms.GroupBox
		_chkNumFormat_1 = New System.Windows.Forms.CheckBox
		_chkNumFormat_3 = New System.Windows.Forms.CheckBox
		_chkNumFormat_2 = New System.Windows.Forms.CheckBox
		_fraMisc_0 = New System.Windows.Forms.GroupBox
		chkTurnBaxisSimultaneus = New System.Windows.Forms.CheckBox
		chkGenericPost = New System.Windows.Forms.CheckBox
		chkAllowMAXRPMOper = New System.Windows.Forms.CheckBox
		chkAllowPartMAXRPM = New System.Windows.Forms.CheckBox
		chkAllowFirstFeedSyncCannedCycle = New System.Windows.Forms.CheckBox
		chkAllowBaxisOffsetRear = New System.Windows.Forms.CheckBox
		chkSortByTurret = New System.Windows.Forms.CheckBox
		fraSystem = New System.Windows.Forms.GroupBox
		opt8Axis = New System.Windows.Forms.RadioButton
		opt6Axis = New System.Windows.Forms.RadioButton
		opt2Axis = New System.Windows.Forms.RadioButton
		opt4Axis = New System.Windows.Forms.RadioButton
		chkDualSpindle = New System.Windows.Forms.CheckBox
		txtMaxLine = New System.Windows.Forms.TextBox
		chkSpaces = New System.Windows.Forms.CheckBox
		lblMaxLine = New System.Windows.Forms.Label
		fraArcs = New System.Windows.Forms.GroupBox
		fraArcQuadrants = New System.Windows.Forms.GroupBox
		_optQuad_5 = New System.Windows.Forms.RadioButton
		_optQuad_4 = New System.Windows.Forms.RadioButton
		_optQuad_3 = New System.Windows.Forms.RadioButton
		_optQuad_2 = New System.Windows.Forms.RadioButton
		_optQuad_1 = New System.Windows.Forms.RadioButton
		fraArcCenter = New System.Windows.Forms.GroupBox
		_optArc_2 = New System.Windows.Forms.RadioButton
		_optArc_1 = New System.Windows.Forms.RadioButton
		txtHeaderCode = New System.Windows.Forms.TextBox
		lblHeaderCode = New System.Windows.Forms.Label
		_SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		txtGeneralLibrary = New System.Windows.Forms.TextBox
		lblMiscCode = New System.Windows.Forms.Label
		lblGeneralLibrary = New System.Windows.Forms.Label
		txtMiscCode = New System.Windows.Forms.TextBox
		lblMultiTurretLib = New System.Windows.Forms.Label
		txtMultiTurretLib = New System.Windows.Forms.TextBox
		fraPostMisc = New System.Windows.Forms.GroupBox
		fraXGauge = New System.Windows.Forms.GroupBox
		_optXGauge_3 = New System.Windows.Forms.RadioButton
		_optXGauge_2 = New System.Windows.Forms.RadioButton
		_optXGauge_1 = New System.Windows.Forms.RadioButton
		fraZGauge = New System.Windows.Forms.GroupBox
		_optZGauge_3 = New System.Windows.Forms.RadioButton
		_optZGauge_2 = New System.Windows.Forms.RadioButton
		_optZGauge_1 = New System.Windows.Forms.RadioButton
		fraTail = New System.Windows.Forms.GroupBox
		txtTailOut = New System.Windows.Forms.TextBox
		txtTailIn = New System.Windows.Forms.TextBox
		lblTailOut = New System.Windows.Forms.Label
		lblTailIn = New System.Windows.Forms.Label
		fraGCodeStyle = New System.Windows.Forms.GroupBox
		optC = New System.Windows.Forms.RadioButton
		optB = New System.Windows.Forms.RadioButton
		optA = New System.Windows.Forms.RadioButton
		fraConfig = New System.Windows.Forms.GroupBox
		chkWorkSubCoordinates = New System.Windows.Forms.CheckBox
		chkWorkCoordinate = New System.Windows.Forms.CheckBox
		chkTurnOperSetup = New System.Windows.Forms.CheckBox
		chkSeqPerTurret = New System.Windows.Forms.CheckBox
		chkFilePerTurret = New System.Windows.Forms.CheckBox
		chkForceMaxRPMPerToolChange = New System.Windows.Forms.CheckBox
		chkOperMaxRPMModal = New System.Windows.Forms.CheckBox
		chkSignIFront = New System.Windows.Forms.CheckBox
		chkSignXFront = New System.Windows.Forms.CheckBox
		chkDebug = New System.Windows.Forms.CheckBox
		chkSignI = New System.Windows.Forms.CheckBox
		chkSignX = New System.Windows.Forms.CheckBox
		chkFlipArc = New System.Windows.Forms.CheckBox
		fraRadDiam = New System.Windows.Forms.GroupBox
		optDiam = New System.Windows.Forms.RadioButton
		optRad = New System.Windows.Forms.RadioButton
		fraMiscSeq = New System.Windows.Forms.GroupBox
		_txtSeq_1 = New System.Windows.Forms.TextBox
		fraMiscSeqOut = New System.Windows.Forms.GroupBox
		_optSeq_6 = New System.Windows.Forms.RadioButton
		_optSeq_5 = New System.Windows.Forms.RadioButton
		_optSeq_4 = New System.Windows.Forms.RadioButton
		_optSeq_3 = New System.Windows.Forms.RadioButton
		_optSeq_2 = New System.Windows.Forms.RadioButton
		_optSeq_1 = New System.Windows.Forms.RadioButton
		_txtSeq_3 = New System.Windows.Forms.TextBox
		_txtSeq_2 = New System.Windows.Forms.TextBox
		lblMaxSeq = New System.Windows.Forms.Label
		lblSeqInc = New System.Windows.Forms.Label
		_lblStartSeq_0 = New System.Windows.Forms.Label
		fraArcOutput = New System.Windows.Forms.GroupBox
		fraArcCenters = New System.Windows.Forms.GroupBox
		_optArcCenter_4 = New System.Windows.Forms.RadioButton
		_optArcCenter_1 = New System.Windows.Forms.RadioButton
		_optArcCenter_3 = New System.Windows.Forms.RadioButton
		_optArcCenter_2 = New System.Windows.Forms.RadioButton
		_fraArc_1 = New System.Windows.Forms.GroupBox
		txtArcRound = New System.Windows.Forms.TextBox
		chkSmallArc = New System.Windows.Forms.CheckBox
		_lblArcRound_1 = New System.Windows.Forms.Label
		lblLibrary = New System.Windows.Forms.Label
		txtLibrary = New System.Windows.Forms.TextBox
		_SSTab1_TabPage3 = New System.Windows.Forms.TabPage
		lblTurningCode = New System.Windows.Forms.Label
		fraTurning = New System.Windows.Forms.GroupBox
		fraTurnMisc = New System.Windows.Forms.GroupBox
		_chkMisc_8 = New System.Windows.Forms.CheckBox
		_chkMisc_7 = New System.Windows.Forms.CheckBox
		_chkMisc_15 = New System.Windows.Forms.CheckBox
		_chkMisc_14 = New System.Windows.Forms.CheckBox
		_chkMisc_11 = New System.Windows.Forms.CheckBox
		_chkMisc_10 = New System.Windows.Forms.CheckBox
		_chkMisc_9 = New System.Windows.Forms.CheckBox
		_chkMisc_6 = New System.Windows.Forms.CheckBox
		_chkMisc_5 = New System.Windows.Forms.CheckBox
		_chkMisc_4 = New System.Windows.Forms.CheckBox
		_chkMisc_3 = New System.Windows.Forms.CheckBox
		_chkMisc_1 = New System.Windows.Forms.CheckBox
		_chkMisc_2 = New System.Windows.Forms.CheckBox
		_chkMisc_13 = New System.Windows.Forms.CheckBox
		_chkMisc_12 = New System.Windows.Forms.CheckBox
		fraRough = New System.Windows.Forms.GroupBox
		_chkRough_10 = New System.Windows.Forms.CheckBox
		_chkRough_9 = New System.Windows.Forms.CheckBox
		_chkRough_17 = New System.Windows.Forms.CheckBox
		_chkRough_16 = New System.Windows.Forms.CheckBox
		_chkRough_13 = New System.Windows.Forms.CheckBox
		_chkRough_12 = New System.Windows.Forms.CheckBox
		_chkRough_11 = New System.Windows.Forms.CheckBox
		_chkRough_1 = New System.Windows.Forms.CheckBox
		_chkRough_8 = New System.Windows.Forms.CheckBox
		_chkRough_7 = New System.Windows.Forms.CheckBox
		_chkRough_6 = New System.Windows.Forms.CheckBox
		_chkRough_3 = New System.Windows.Forms.CheckBox
		_chkRough_14 = New System.Windows.Forms.CheckBox
		_chkRough_15 = New System.Windows.Forms.CheckBox
		_chkRough_4 = New System.Windows.Forms.CheckBox
		_chkRough_2 = New System.Windows.Forms.CheckBox
		_chkRough_5 = New System.Windows.Forms.CheckBox
		fraProfile = New System.Windows.Forms.GroupBox
		_chkProfile_9 = New System.Windows.Forms.CheckBox
		_chkProfile_8 = New System.Windows.Forms.CheckBox
		_chkProfile_16 = New System.Windows.Forms.CheckBox
		_chkProfile_15 = New System.Windows.Forms.CheckBox
		_chkProfile_12 = New System.Windows.Forms.CheckBox
		_chkProfile_11 = New System.Windows.Forms.CheckBox
		_chkProfile_10 = New System.Windows.Forms.CheckBox
		_chkProfile_1 = New System.Windows.Forms.CheckBox
		_chkProfile_7 = New System.Windows.Forms.CheckBox
		_chkProfile_6 = New System.Windows.Forms.CheckBox
		_chkProfile_13 = New System.Windows.Forms.CheckBox
		_chkProfile_14 = New System.Windows.Forms.CheckBox
		_chkProfile_2 = New System.Windows.Forms.CheckBox
		_chkProfile_3 = New System.Windows.Forms.CheckBox
		_chkProfile_4 = New System.Windows.Forms.CheckBox
		_chkProfile_5 = New System.Windows.Forms.CheckBox
		txtTurningCode = New System.Windows.Forms.TextBox
		_cmdSelect_1 = New System.Windows.Forms.Button
		_cmdUnSelect_1 = New System.Windows.Forms.Button
		_SSTab1_TabPage4 = New System.Windows.Forms.TabPage
		lblSpecial = New System.Windows.Forms.Label
		txtSpecialCode = New System.Windows.Forms.TextBox
		_cmdSelect_2 = New System.Windows.Forms.Button
		_cmdUnSelect_2 = New System.Windows.Forms.Button
		fraSpecial = New System.Windows.Forms.GroupBox
		fraCutoff = New System.Windows.Forms.GroupBox
		_chkCutoff_8 = New System.Windows.Forms.CheckBox
		_chkCutoff_7 = New System.Windows.Forms.CheckBox
		_chkCutoff_15 = New System.Windows.Forms.CheckBox
		_chkCutoff_14 = New System.Windows.Forms.CheckBox
		_chkCutoff_11 = New System.Windows.Forms.CheckBox
		_chkCutoff_10 = New System.Windows.Forms.CheckBox
		_chkCutoff_9 = New System.Windows.Forms.CheckBox
		_chkCutoff_6 = New System.Windows.Forms.CheckBox
		_chkCutoff_5 = New System.Windows.Forms.CheckBox
		_chkCutoff_4 = New System.Windows.Forms.CheckBox
		_chkCutoff_3 = New System.Windows.Forms.CheckBox
		_chkCutoff_1 = New System.Windows.Forms.CheckBox
		_chkCutoff_2 = New System.Windows.Forms.CheckBox
		_chkCutoff_13 = New System.Windows.Forms.CheckBox
		_chkCutoff_12 = New System.Windows.Forms.CheckBox
		fraGroove = New System.Windows.Forms.GroupBox
		_chkGroove_8 = New System.Windows.Forms.CheckBox
		_chkGroove_7 = New System.Windows.Forms.CheckBox
		_chkGroove_15 = New System.Windows.Forms.CheckBox
		_chkGroove_14 = New System.Windows.Forms.CheckBox
		_chkGroove_11 = New System.Windows.Forms.CheckBox
		_chkGroove_10 = New System.Windows.Forms.CheckBox
		_chkGroove_9 = New System.Windows.Forms.CheckBox
		_chkGroove_6 = New System.Windows.Forms.CheckBox
		_chkGroove_5 = New System.Windows.Forms.CheckBox
		_chkGroove_2 = New System.Windows.Forms.CheckBox
		_chkGroove_1 = New System.Windows.Forms.CheckBox
		_chkGroove_3 = New System.Windows.Forms.CheckBox
		_chkGroove_4 = New System.Windows.Forms.CheckBox
		_chkGroove_13 = New System.Windows.Forms.CheckBox
		_chkGroove_12 = New System.Windows.Forms.CheckBox
		fraDrill = New System.Windows.Forms.GroupBox
		_chkDrill_9 = New System.Windows.Forms.CheckBox
		_chkDrill_8 = New System.Windows.Forms.CheckBox
		_chkDrill_7 = New System.Windows.Forms.CheckBox
		_chkDrill_16 = New System.Windows.Forms.CheckBox
		_chkDrill_15 = New System.Windows.Forms.CheckBox
		_chkDrill_4 = New System.Windows.Forms.CheckBox
		_chkDrill_3 = New System.Windows.Forms.CheckBox
		_chkDrill_2 = New System.Windows.Forms.CheckBox
		_chkDrill_14 = New System.Windows.Forms.CheckBox
		_chkDrill_13 = New System.Windows.Forms.CheckBox
		_chkDrill_5 = New System.Windows.Forms.CheckBox
		_chkDrill_6 = New System.Windows.Forms.CheckBox
		_chkDrill_1 = New System.Windows.Forms.CheckBox
		_chkDrill_10 = New System.Windows.Forms.CheckBox
		_chkDrill_11 = New System.Windows.Forms.CheckBox
		_chkDrill_12 = New System.Windows.Forms.CheckBox
		fraThread = New System.Windows.Forms.GroupBox
		_chkThread_8 = New System.Windows.Forms.CheckBox
		_chkThread_7 = New System.Windows.Forms.CheckBox
		_chkThread_15 = New System.Windows.Forms.CheckBox
		_chkThread_14 = New System.Windows.Forms.CheckBox
		_chkThread_11 = New System.Windows.Forms.CheckBox
		_chkThread_10 = New System.Windows.Forms.CheckBox
		_chkThread_9 = New System.Windows.Forms.CheckBox
		_chkThread_6 = New System.Windows.Forms.CheckBox
		_chkThread_5 = New System.Windows.Forms.CheckBox
		_chkThread_4 = New System.Windows.Forms.CheckBox
		_chkThread_2 = New System.Windows.Forms.CheckBox
		_chkThread_1 = New System.Windows.Forms.CheckBox
		_chkThread_3 = New System.Windows.Forms.CheckBox
		_chkThread_13 = New System.Windows.Forms.CheckBox
		_chkThread_12 = New System.Windows.Forms.CheckBox
		_SSTab1_TabPage5 = New System.Windows.Forms.TabPage
		_cmdUnSelect_3 = New System.Windows.Forms.Button
		_cmdSelect_3 = New System.Windows.Forms.Button
		txtOptionalCode = New System.Windows.Forms.TextBox
		fraOptional = New System.Windows.Forms.GroupBox
		fraTailstock = New System.Windows.Forms.GroupBox
		_chkTail_1 = New System.Windows.Forms.CheckBox
		fraBarPuller = New System.Windows.Forms.GroupBox
		_chkBar_11 = New System.Windows.Forms.CheckBox
		_chkBar_10 = New System.Windows.Forms.CheckBox
		_chkBar_15 = New System.Windows.Forms.CheckBox
		_chkBar_14 = New System.Windows.Forms.CheckBox
		_chkBar_9 = New System.Windows.Forms.CheckBox
		_chkBar_8 = New System.Windows.Forms.CheckBox
		_chkBar_7 = New System.Windows.Forms.CheckBox
		_chkBar_6 = New System.Windows.Forms.CheckBox
		_chkBar_5 = New System.Windows.Forms.CheckBox
		_chkBar_3 = New System.Windows.Forms.CheckBox
		_chkBar_2 = New System.Windows.Forms.CheckBox
		_chkBar_1 = New System.Windows.Forms.CheckBox
		_chkBar_13 = New System.Windows.Forms.CheckBox
		_chkBar_12 = New System.Windows.Forms.CheckBox
		_chkBar_4 = New System.Windows.Forms.CheckBox
		lblOptionalCode = New System.Windows.Forms.Label
		_SSTab1_TabPage6 = New System.Windows.Forms.TabPage
		fraFront2Setup = New System.Windows.Forms.GroupBox
		fraFront2SubSpindle = New System.Windows.Forms.GroupBox
		txtFront2SubXPreset = New System.Windows.Forms.TextBox
		lblFront2SubXPreset = New System.Windows.Forms.Label
		chkFront2SubXPreset = New System.Windows.Forms.CheckBox
		txtFront2SubZPreset = New System.Windows.Forms.TextBox
		lblFront2SubZPreset = New System.Windows.Forms.Label
		chkFront2SubZPreset = New System.Windows.Forms.CheckBox
		fraFront2MainSpindle = New System.Windows.Forms.GroupBox
		txtFront2MainXPreset = New System.Windows.Forms.TextBox
		lblFront2MainXPreset = New System.Windows.Forms.Label
		chkFront2MainXPreset = New System.Windows.Forms.CheckBox
		txtFront2MainZPreset = New System.Windows.Forms.TextBox
		lblFront2MainZPreset = New System.Windows.Forms.Label
		chkFront2MainZPreset = New System.Windows.Forms.CheckBox
		fraFront1Setup = New System.Windows.Forms.GroupBox
		fraFront1SubSpindle = New System.Windows.Forms.GroupBox
		txtFront1SubXPreset = New System.Windows.Forms.TextBox
		lblFront1SubXPreset = New System.Windows.Forms.Label
		chkFront1SubXPreset = New System.Windows.Forms.CheckBox
		txtFront1SubZPreset = New System.Windows.Forms.TextBox
		lblFront1SubZPreset = New System.Windows.Forms.Label
		chkFront1SubZPreset = New System.Windows.Forms.CheckBox
		fraFront1MainSpindle = New System.Windows.Forms.GroupBox
		txtFront1MainXPreset = New System.Windows.Forms.TextBox
		lblFront1MainXPreset = New System.Windows.Forms.Label
		chkFront1MainXPreset = New System.Windows.Forms.CheckBox
		txtFront1MainZPreset = New System.Windows.Forms.TextBox
		lblFront1MainZPreset = New System.Windows.Forms.Label
		chkFront1MainZPreset = New System.Windows.Forms.CheckBox
		fraRear2Setup = New System.Windows.Forms.GroupBox
		fraRear2SubSpindle = New System.Windows.Forms.GroupBox
		txtRear2SubXPreset = New System.Windows.Forms.TextBox
		lblRear2SubXPreset = New System.Windows.Forms.Label
		chkRear2SubXPreset = New System.Windows.Forms.CheckBox
		txtRear2SubZPreset = New System.Windows.Forms.TextBox
		lblRear2SubZPreset = New System.Windows.Forms.Label
		chkRear2SubZPreset = New System.Windows.Forms.CheckBox
		fraRear2MainSpindle = New System.Windows.Forms.GroupBox
		txtRear2MainXPreset = New System.Windows.Forms.TextBox
		lblRear2MainXPreset = New System.Windows.Forms.Label
		chkRear2MainXPreset = New System.Windows.Forms.CheckBox
		txtRear2MainZPreset = New System.Windows.Forms.TextBox
		lblRear2MainZPreset = New System.Windows.Forms.Label
		chkRear2MainZPreset = New System.Windows.Forms.CheckBox
		fraRear1Setup = New System.Windows.Forms.GroupBox
		fraRear1SubSpindle = New System.Windows.Forms.GroupBox
		txtRear1SubXPreset = New System.Windows.Forms.TextBox
		lblRear1SubXPreset = New System.Windows.Forms.Label
		chkRear1SubXPreset = New System.Windows.Forms.CheckBox
		txtRear1SubZPreset = New System.Windows.Forms.TextBox
		lblRear1SubZPreset = New System.Windows.Forms.Label
		chkRear1SubZPreset = New System.Windows.Forms.CheckBox
		fraRear1MainSpindle = New System.Windows.Forms.GroupBox
		txtRear1MainXPreset = New System.Windows.Forms.TextBox
		lblRear1MainXPreset = New System.Windows.Forms.Label
		chkRear1MainXPreset = New System.Windows.Forms.CheckBox
		txtRear1MainZPreset = New System.Windows.Forms.TextBox
		lblRear1MainZPreset = New System.Windows.Forms.Label
		chkRear1MainZPreset = New System.Windows.Forms.CheckBox
		_SSTab1_TabPage7 = New System.Windows.Forms.TabPage
		lblSetupCode = New System.Windows.Forms.Label
		_fraSetup_3 = New System.Windows.Forms.GroupBox
		txtSetupMatDefault = New System.Windows.Forms.TextBox
		chkSetupMat = New System.Windows.Forms.CheckBox
		_lblSetup_3 = New System.Windows.Forms.Label
		_fraSetup_1 = New System.Windows.Forms.GroupBox
		txtSetupProDefault = New System.Windows.Forms.TextBox
		chkSetupProNum = New System.Windows.Forms.CheckBox
		_lblSetup_1 = New System.Windows.Forms.Label
		txtSetupCode = New System.Windows.Forms.TextBox
		_fraSetup_2 = New System.Windows.Forms.GroupBox
		txtProName = New System.Windows.Forms.TextBox
		chkProName = New System.Windows.Forms.CheckBox
		_lblSetup_2 = New System.Windows.Forms.Label
		_fraSetup_10 = New System.Windows.Forms.GroupBox
		txtPartNumber = New System.Windows.Forms.TextBox
		chkPartNumber = New System.Windows.Forms.CheckBox
		_lblSetup_10 = New System.Windows.Forms.Label
		_fraSetup_11 = New System.Windows.Forms.GroupBox
		txtPartName = New System.Windows.Forms.TextBox
		chkPartName = New System.Windows.Forms.CheckBox
		_lblSetup_11 = New System.Windows.Forms.Label
		_fraSetup_12 = New System.Windows.Forms.GroupBox
		chkCustomerName = New System.Windows.Forms.CheckBox
		txtCustomerName = New System.Windows.Forms.TextBox
		_lblSetup_12 = New System.Windows.Forms.Label
		_fraSetup_13 = New System.Windows.Forms.GroupBox
		chkProgrammer = New System.Windows.Forms.CheckBox
		txtProgrammer = New System.Windows.Forms.TextBox
		_lblSetup_13 = New System.Windows.Forms.Label
		_fraSetup_14 = New System.Windows.Forms.GroupBox
		chkOperationNumber = New System.Windows.Forms.CheckBox
		txtOperationNumber = New System.Windows.Forms.TextBox
		_lblSetup_14 = New System.Windows.Forms.Label
		_fraSetup_15 = New System.Windows.Forms.GroupBox
		chkDate = New System.Windows.Forms.CheckBox
		txtDate = New System.Windows.Forms.TextBox
		_lblSetup_15 = New System.Windows.Forms.Label
		_fraSetup_9 = New System.Windows.Forms.GroupBox
		txtMaxrpm = New System.Windows.Forms.TextBox
		chkMaxrpm = New System.Windows.Forms.CheckBox
		_lblSetup_9 = New System.Windows.Forms.Label
		_fraSetup_4 = New System.Windows.Forms.GroupBox
		txtCoord = New System.Windows.Forms.TextBox
		chkCoord = New System.Windows.Forms.CheckBox
		_lblSetup_4 = New System.Windows.Forms.Label
		_fraSetup_17 = New System.Windows.Forms.GroupBox
		chkRevision = New System.Windows.Forms.CheckBox
		txtRevision = New System.Windows.Forms.TextBox
		_lblSetup_17 = New System.Windows.Forms.Label
		_SSTab1_TabPage8 = New System.Windows.Forms.TabPage
		cmdPostOpUnselect = New System.Windows.Forms.Button
		cmdPostOpSelect = New System.Windows.Forms.Button
		fraSetupQuestions = New System.Windows.Forms.GroupBox
		chkSetupQuestionsCoolant = New System.Windows.Forms.CheckBox
		chkSetupQuestionsSubWorkCoord = New System.Windows.Forms.CheckBox
		chkSetupQuestionsWorkCoord = New System.Windows.Forms.CheckBox
		chkSetupQuestionsAbsInc = New System.Windows.Forms.CheckBox
		fraLatheSpindleOperation = New System.Windows.Forms.GroupBox
		chkSpindleOpSpindleCode = New System.Windows.Forms.CheckBox
		chkSpindleOpCoolant = New System.Windows.Forms.CheckBox
		chkSpindleOpSubWorkCoord = New System.Windows.Forms.CheckBox
		chkSpindleOpWorkCoord = New System.Windows.Forms.CheckBox
		fraProgramOptionalStop = New System.Windows.Forms.GroupBox
		fraProStop = New System.Windows.Forms.GroupBox
		_chkOperCW_1 = New System.Windows.Forms.CheckBox
		lblProgramStop = New System.Windows.Forms.Label
		lblProStop = New System.Windows.Forms.Label
		fraOptStop = New System.Windows.Forms.GroupBox
		_chkOperCW_2 = New System.Windows.Forms.CheckBox
		txtMachineCode = New System.Windows.Forms.TextBox
		cmdMachineCancel = New System.Windows.Forms.Button
		lblOptionalStop = New System.Windows.Forms.Label
		lblOptStop = New System.Windows.Forms.Label
		txtAttachCode = New System.Windows.Forms.TextBox
		lblAttachCode = New System.Windows.Forms.Label
		_SSTab1_TabPage9 = New System.Windows.Forms.TabPage
		cmdFront2SubZPreset = New System.Windows.Forms.Button
		cmdRear2SubXPreset = New System.Windows.Forms.Button
		cmdFront2MainXPreset = New System.Windows.Forms.Button
		cmdFront2MainZPreset = New System.Windows.Forms.Button
		cmdRear2SubZPreset = New System.Windows.Forms.Button
		cmdRear2MainXPreset = New System.Windows.Forms.Button
		cmdRear2MainZPreset = New System.Windows.Forms.Button
		cmdFront1SubXPreset = New System.Windows.Forms.Button
		cmdFront1SubZPreset = New System.Windows.Forms.Button
		cmdRear1SubXPreset = New System.Windows.Forms.Button
		cmdRear1SubZPreset = New System.Windows.Forms.Button
		_cmdCode_125 = New System.Windows.Forms.Button
		_cmdCode_124 = New System.Windows.Forms.Button
		_cmdCode_123 = New System.Windows.Forms.Button
		_cmdCode_122 = New System.Windows.Forms.Button
		_cmdCode_33 = New System.Windows.Forms.Button
		_cmdCode_41 = New System.Windows.Forms.Button
		_cmdCode_40 = New System.Windows.Forms.Button
		_cmdCode_39 = New System.Windows.Forms.Button
		_cmdCode_7 = New System.Windows.Forms.Button
		_cmdCode_6 = New System.Windows.Forms.Button
		_cmdCode_37 = New System.Windows.Forms.Button
		_cmdCode_38 = New System.Windows.Forms.Button
		_cmdCode_42 = New System.Windows.Forms.Button
		_cmdCode_43 = New System.Windows.Forms.Button
		_cmdCode_44 = New System.Windows.Forms.Button
		_cmdCode_45 = New System.Windows.Forms.Button
		_cmdCode_36 = New System.Windows.Forms.Button
		_cmdCode_121 = New System.Windows.Forms.Button
		_cmdCode_120 = New System.Windows.Forms.Button
		_cmdCode_118 = New System.Windows.Forms.Button
		_cmdCode_119 = New System.Windows.Forms.Button
		_cmdCode_117 = New System.Windows.Forms.Button
		_cmdCode_116 = New System.Windows.Forms.Button
		_cmdCode_115 = New System.Windows.Forms.Button
		_cmdCode_4 = New System.Windows.Forms.Button
		_cmdCode_16 = New System.Windows.Forms.Button
		_cmdCode_3 = New System.Windows.Forms.Button
		_cmdCode_114 = New System.Windows.Forms.Button
		_cmdCode_113 = New System.Windows.Forms.Button
		_cmdCode_92 = New System.Windows.Forms.Button
		_cmdCode_102 = New System.Windows.Forms.Button
		_cmdCode_101 = New System.Windows.Forms.Button
		_cmdCode_100 = New System.Windows.Forms.Button
		_cmdCode_104 = New System.Windows.Forms.Button
		_cmdCode_105 = New System.Windows.Forms.Button
		_cmdCode_103 = New System.Windows.Forms.Button
		_cmdCode_106 = New System.Windows.Forms.Button
		_cmdCode_95 = New System.Windows.Forms.Button
		_cmdCode_94 = New System.Windows.Forms.Button
		_cmdCode_98 = New System.Windows.Forms.Button
		_cmdCode_97 = New System.Windows.Forms.Button
		_cmdCode_99 = New System.Windows.Forms.Button
		_cmdCode_96 = New System.Windows.Forms.Button
		_cmdCode_91 = New System.Windows.Forms.Button
		_cmdCode_90 = New System.Windows.Forms.Button
		_cmdCode_89 = New System.Windows.Forms.Button
		_cmdCode_88 = New System.Windows.Forms.Button
		_cmdCode_87 = New System.Windows.Forms.Button
		_cmdCode_86 = New System.Windows.Forms.Button
		_cmdCode_85 = New System.Windows.Forms.Button
		_cmdCode_83 = New System.Windows.Forms.Button
		_cmdCode_82 = New System.Windows.Forms.Button
		_cmdCode_81 = New System.Windows.Forms.Button
		_cmdCode_80 = New System.Windows.Forms.Button
		_cmdCode_79 = New System.Windows.Forms.Button
		_cmdCode_78 = New System.Windows.Forms.Button
		_cmdCode_77 = New System.Windows.Forms.Button
		_cmdCode_76 = New System.Windows.Forms.Button
		_cmdCode_75 = New System.Windows.Forms.Button
		txtCode = New System.Windows.Forms.TextBox
		_cmdCode_74 = New System.Windows.Forms.Button
		_cmdCode_66 = New System.Windows.Forms.Button
		_cmdCode_65 = New System.Windows.Forms.Button
		_cmdCode_72 = New System.Windows.Forms.Button
		_cmdCode_71 = New System.Windows.Forms.Button
		_cmdCode_70 = New System.Windows.Forms.Button
		_cmdCode_69 = New System.Windows.Forms.Button
		_cmdCode_68 = New System.Windows.Forms.Button
		_cmdCode_67 = New System.Windows.Forms.Button
		_cmdCode_64 = New System.Windows.Forms.Button
		_cmdCode_63 = New System.Windows.Forms.Button
		_cmdCode_62 = New System.Windows.Forms.Button
		_cmdCode_61 = New System.Windows.Forms.Button
		_cmdCode_60 = New System.Windows.Forms.Button
		_cmdCode_59 = New System.Windows.Forms.Button
		_cmdCode_58 = New System.Windows.Forms.Button
		_cmdCode_57 = New System.Windows.Forms.Button
		_cmdCode_56 = New System.Windows.Forms.Button
		_cmdCode_55 = New System.Windows.Forms.Button
		fraModal = New System.Windows.Forms.GroupBox
		_optModal_2 = New System.Windows.Forms.RadioButton
		_optModal_1 = New System.Windows.Forms.RadioButton
		_cmdCode_84 = New System.Windows.Forms.Button
		_cmdCode_93 = New System.Windows.Forms.Button
		_cmdCode_73 = New System.Windows.Forms.Button
		_cmdCode_107 = New System.Windows.Forms.Button
		_cmdCode_108 = New System.Windows.Forms.Button
		_cmdCode_109 = New System.Windows.Forms.Button
		_cmdCode_110 = New System.Windows.Forms.Button
		_cmdCode_111 = New System.Windows.Forms.Button
		_cmdCode_112 = New System.Windows.Forms.Button
		_cmdCode_8 = New System.Windows.Forms.Button
		_cmdCode_54 = New System.Windows.Forms.Button
		_cmdCode_18 = New System.Windows.Forms.Button
		_cmdCode_17 = New System.Windows.Forms.Button
		_cmdCode_48 = New System.Windows.Forms.Button
		_cmdCode_52 = New System.Windows.Forms.Button
		_cmdCode_53 = New System.Windows.Forms.Button
		_cmdCode_51 = New System.Windows.Forms.Button
		_cmdCode_35 = New System.Windows.Forms.Button
		_cmdCode_34 = New System.Windows.Forms.Button
		_cmdCode_32 = New System.Windows.Forms.Button
		_cmdCode_31 = New System.Windows.Forms.Button
		_cmdCode_30 = New System.Windows.Forms.Button
		_cmdCode_29 = New System.Windows.Forms.Button
		_cmdCode_28 = New System.Windows.Forms.Button
		_cmdCode_24 = New System.Windows.Forms.Button
		_cmdCode_23 = New System.Windows.Forms.Button
		_cmdCode_22 = New System.Windows.Forms.Button
		_cmdCode_50 = New System.Windows.Forms.Button
		_cmdCode_49 = New System.Windows.Forms.Button
		_cmdCode_47 = New System.Windows.Forms.Button
		_cmdCode_11 = New System.Windows.Forms.Button
		_cmdCode_27 = New System.Windows.Forms.Button
		_cmdCode_26 = New System.Windows.Forms.Button
		_cmdCode_25 = New System.Windows.Forms.Button
		_cmdCode_21 = New System.Windows.Forms.Button
		_cmdCode_20 = New System.Windows.Forms.Button
		_cmdCode_19 = New System.Windows.Forms.Button
		_cmdCode_15 = New System.Windows.Forms.Button
		_cmdCode_14 = New System.Windows.Forms.Button
		_cmdCode_13 = New System.Windows.Forms.Button
		_cmdCode_12 = New System.Windows.Forms.Button
		_cmdCode_10 = New System.Windows.Forms.Button
		_cmdCode_9 = New System.Windows.Forms.Button
		_cmdCode_5 = New System.Windows.Forms.Button
		_cmdCode_2 = New System.Windows.Forms.Button
		_cmdCode_1 = New System.Windows.Forms.Button
		cmdCodeClear = New System.Windows.Forms.Button
		c = New System.Windows.Forms.TextBox
		fraMainSections = New System.Windows.Forms.GroupBox
		optSpindleOp = New System.Windows.Forms.RadioButton
		_optSection_6 = New System.Windows.Forms.RadioButton
		_optSection_1 = New System.Windows.Forms.RadioButton
		_optSection_2 = New System.Windows.Forms.RadioButton
		_optSection_3 = New System.Windows.Forms.RadioButton
		_optSection_4 = New System.Windows.Forms.RadioButton
		_optSection_5 = New System.Windows.Forms.RadioButton
		lstSectionList = New System.Windows.Forms.ListBox
		lblSectionList = New System.Windows.Forms.Label
		lblSection = New System.Windows.Forms.Label
		dlgSaveSave = New System.Windows.Forms.SaveFileDialog
		dlgOpenOpen = New System.Windows.Forms.OpenFileDialog
		dlgDeleteOpen = New System.Windows.Forms.OpenFileDialog
		dlgDeleteSave = New System.Windows.Forms.SaveFileDialog
		dlgDeleteFont = New System.Windows.Forms.FontDialog
		dlgDeleteColor = New System.Windows.Forms.ColorDialog
		dlgDeletePrint = New System.Windows.Forms.PrintDialog
		dlgSaveAsSave = New System.Windows.Forms.SaveFileDialog
		dlgCompileOpen = New System.Windows.Forms.OpenFileDialog
		dlgCompileSave = New System.Windows.Forms.SaveFileDialog
		dlgCompileFont = New System.Windows.Forms.FontDialog
		dlgCompileColor = New System.Windows.Forms.ColorDialog
		dlgCompilePrint = New System.Windows.Forms.PrintDialog
		dlgHelpOpen = New System.Windows.Forms.OpenFileDialog
		dlgHelpSave = New System.Windows.Forms.SaveFileDialog
		dlgHelpFont = New System.Windows.Forms.FontDialog
		dlgHelpColor = New System.Windows.Forms.ColorDialog
		dlgHelpPrint = New System.Windows.Forms.PrintDialog
		tmrCheckKey = New System.Windows.Forms.Timer(components)
		cboGlobal = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		cboMetric = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(components)
		chkBar = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkCutoff = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkDrill = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkGroove = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkIntFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkMisc = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkNumFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkOperCW = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkProfile = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkRough = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkTail = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		chkThread = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		cmdCode = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		cmdSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		cmdUnSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		fraArc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		fraMisc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		fraSetup = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(components)
		lblArcRound = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		lblSetup = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		lblStartSeq = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		mnuFileArray = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(components)
		optArc = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optArcCenter = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optMacroCall = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optModal = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optQuad = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optSection = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optSeq = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optXGauge = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		optZGauge = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		txtSeq = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		tbrToolBar = New System.Windows.Forms.ToolStrip
		CloseSource = New System.Windows.Forms.ToolStripButton
		Open = New System.Windows.Forms.ToolStripButton
		Save = New System.Windows.Forms.ToolStripButton
		Delete = New System.Windows.Forms.ToolStripButton
		Print = New System.Windows.Forms.ToolStripButton
		ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Cut = New System.Windows.Forms.ToolStripButton
		Copy = New System.Windows.Forms.ToolStripButton
		Paste = New System.Windows.Forms.ToolStripButton
		ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Undo = New System.Windows.Forms.ToolStripButton
		ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Help = New System.Windows.Forms.ToolStripButton
		MainMenu1.SuspendLayout()
		SSTab1.SuspendLayout()
		_SSTab1_TabPage0.SuspendLayout()
		fraMachName.SuspendLayout()
		fraMachine.SuspendLayout()
		fraCAMWorksVersion.SuspendLayout()
		fraLibraryVersion.SuspendLayout()
		fraPostLicense.SuspendLayout()
		_SSTab1_TabPage1.SuspendLayout()
		fraFormat.SuspendLayout()
		fraMetric.SuspendLayout()
		fraInteger.SuspendLayout()
		fraGlobal.SuspendLayout()
		fraNumber.SuspendLayout()
		_fraMisc_0.SuspendLayout()
		fraSystem.SuspendLayout()
		fraArcs.SuspendLayout()
		fraArcQuadrants.SuspendLayout()
		fraArcCenter.SuspendLayout()
		_SSTab1_TabPage2.SuspendLayout()
		fraPostMisc.SuspendLayout()
		fraXGauge.SuspendLayout()
		fraZGauge.SuspendLayout()
		fraTail.SuspendLayout()
		fraGCodeStyle.SuspendLayout()
		fraConfig.SuspendLayout()
		fraRadDiam.SuspendLayout()
		fraMiscSeq.SuspendLayout()
		fraMiscSeqOut.SuspendLayout()
		fraArcOutput.SuspendLayout()
		fraArcCenters.SuspendLayout()
		_fraArc_1.SuspendLayout()
		_SSTab1_TabPage3.SuspendLayout()
		fraTurning.SuspendLayout()
		fraTurnMisc.SuspendLayout()
		fraRough.SuspendLayout()
		fraProfile.SuspendLayout()
		_SSTab1_TabPage4.SuspendLayout()
		fraSpecial.SuspendLayout()
		fraCutoff.SuspendLayout()
		fraGroove.SuspendLayout()
		fraDrill.SuspendLayout()
		fraThread.SuspendLayout()
		_SSTab1_TabPage5.SuspendLayout()
		fraOptional.SuspendLayout()
		fraTailstock.SuspendLayout()
		fraBarPuller.SuspendLayout()
		_SSTab1_TabPage6.SuspendLayout()
		fraFront2Setup.SuspendLayout()
		fraFront2SubSpindle.SuspendLayout()
		fraFront2MainSpindle.SuspendLayout()
		fraFront1Setup.SuspendLayout()
		fraFront1SubSpindle.SuspendLayout()
		fraFront1MainSpindle.SuspendLayout()
		fraRear2Setup.SuspendLayout()
		fraRear2SubSpindle.SuspendLayout()
		fraRear2MainSpindle.SuspendLayout()
		fraRear1Setup.SuspendLayout()
		fraRear1SubSpindle.SuspendLayout()
		fraRear1MainSpindle.SuspendLayout()
		_SSTab1_TabPage7.SuspendLayout()
		_fraSetup_3.SuspendLayout()
		_fraSetup_1.SuspendLayout()
		_fraSetup_2.SuspendLayout()
		_fraSetup_10.SuspendLayout()
		_fraSetup_11.SuspendLayout()
		_fraSetup_12.SuspendLayout()
		_fraSetup_13.SuspendLayout()
		_fraSetup_14.SuspendLayout()
		_fraSetup_15.SuspendLayout()
		_fraSetup_9.SuspendLayout()
		_fraSetup_4.SuspendLayout()
		_fraSetup_17.SuspendLayout()
		_SSTab1_TabPage8.SuspendLayout()
		fraSetupQuestions.SuspendLayout()
		fraLatheSpindleOperation.SuspendLayout()
		fraProgramOptionalStop.SuspendLayout()
		fraProStop.SuspendLayout()
		fraOptStop.SuspendLayout()
		_SSTab1_TabPage9.SuspendLayout()
		fraModal.SuspendLayout()
		fraMainSections.SuspendLayout()
		CType(cboGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(cboMetric, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkCutoff, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkDrill, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkGroove, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkIntFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkNumFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkOperCW, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkProfile, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkRough, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkTail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(chkThread, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(cmdCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(cmdSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(cmdUnSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(fraArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(fraMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(fraSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(lblArcRound, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(lblSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(lblStartSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optArcCenter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optMacroCall, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optModal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optQuad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optSection, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optXGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(optZGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(txtSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		tbrToolBar.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
		Me.MainMenu1.Size = New System.Drawing.Size(1200, 28)
		Me.MainMenu1.TabIndex = 408
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDummy, Me.mnuNew, Me.mnuOpen, Me.barFile1, Me.mnuSave, Me.mnuSaveAs, Me.barFile2, Me.mnuDelete, Me.barFile3, Me.mnuCompile, Me.barFile4, Me.mnuPreferences, Me.barFile8, Me.mnuECEditor, Me.barFile6, Me.mnuExit, Me.barFile7, Me._mnuFileArray_0, Me._mnuFileArray_1, Me._mnuFileArray_2, Me._mnuFileArray_3})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(44, 24)
		Me.mnuFile.Text = "&File"
		'
		'mnuDummy
		'
		Me.mnuDummy.Enabled = False
		Me.mnuDummy.Name = "mnuDummy"
		Me.mnuDummy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
		Me.mnuDummy.Size = New System.Drawing.Size(223, 26)
		Me.mnuDummy.Text = "&New"
		'
		'mnuNew
		'
		Me.mnuNew.Name = "mnuNew"
		Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
		Me.mnuNew.Size = New System.Drawing.Size(223, 26)
		Me.mnuNew.Text = "C&lose"
		'
		'mnuOpen
		'
		Me.mnuOpen.Name = "mnuOpen"
		Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.mnuOpen.Size = New System.Drawing.Size(223, 26)
		Me.mnuOpen.Text = "&Open..."
		'
		'barFile1
		'
		Me.barFile1.Name = "barFile1"
		Me.barFile1.Size = New System.Drawing.Size(220, 6)
		'
		'mnuSave
		'
		Me.mnuSave.Name = "mnuSave"
		Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.mnuSave.Size = New System.Drawing.Size(223, 26)
		Me.mnuSave.Text = "&Save Source..."
		'
		'mnuSaveAs
		'
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(223, 26)
		Me.mnuSaveAs.Text = "Save Source &As..."
		'
		'barFile2
		'
		Me.barFile2.Name = "barFile2"
		Me.barFile2.Size = New System.Drawing.Size(220, 6)
		'
		'mnuDelete
		'
		Me.mnuDelete.Name = "mnuDelete"
		Me.mnuDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
		Me.mnuDelete.Size = New System.Drawing.Size(223, 26)
		Me.mnuDelete.Text = "&Delete..."
		'
		'barFile3
		'
		Me.barFile3.Name = "barFile3"
		Me.barFile3.Size = New System.Drawing.Size(220, 6)
		'
		'mnuCompile
		'
		Me.mnuCompile.Name = "mnuCompile"
		Me.mnuCompile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
		Me.mnuCompile.Size = New System.Drawing.Size(223, 26)
		Me.mnuCompile.Text = "&Compile Post"
		'
		'barFile4
		'
		Me.barFile4.Name = "barFile4"
		Me.barFile4.Size = New System.Drawing.Size(220, 6)
		'
		'mnuPreferences
		'
		Me.mnuPreferences.Name = "mnuPreferences"
		Me.mnuPreferences.Size = New System.Drawing.Size(223, 26)
		Me.mnuPreferences.Text = "&Preferences..."
		'
		'barFile8
		'
		Me.barFile8.Name = "barFile8"
		Me.barFile8.Size = New System.Drawing.Size(220, 6)
		'
		'mnuECEditor
		'
		Me.mnuECEditor.Name = "mnuECEditor"
		Me.mnuECEditor.Size = New System.Drawing.Size(223, 26)
		Me.mnuECEditor.Text = "EC Post Editor"
		'
		'barFile6
		'
		Me.barFile6.Name = "barFile6"
		Me.barFile6.Size = New System.Drawing.Size(220, 6)
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
		Me.mnuExit.Size = New System.Drawing.Size(223, 26)
		Me.mnuExit.Text = "E&xit"
		'
		'barFile7
		'
		Me.barFile7.Name = "barFile7"
		Me.barFile7.Size = New System.Drawing.Size(220, 6)
		Me.barFile7.Visible = False
		'
		'_mnuFileArray_0
		'
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_0, CType(0, Short))
		Me._mnuFileArray_0.Name = "_mnuFileArray_0"
		Me._mnuFileArray_0.Size = New System.Drawing.Size(223, 26)
		Me._mnuFileArray_0.Text = "File"
		Me._mnuFileArray_0.Visible = False
		'
		'_mnuFileArray_1
		'
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_1, CType(1, Short))
		Me._mnuFileArray_1.Name = "_mnuFileArray_1"
		Me._mnuFileArray_1.Size = New System.Drawing.Size(223, 26)
		Me._mnuFileArray_1.Text = "File"
		Me._mnuFileArray_1.Visible = False
		'
		'_mnuFileArray_2
		'
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_2, CType(2, Short))
		Me._mnuFileArray_2.Name = "_mnuFileArray_2"
		Me._mnuFileArray_2.Size = New System.Drawing.Size(223, 26)
		Me._mnuFileArray_2.Text = "File"
		Me._mnuFileArray_2.Visible = False
		'
		'_mnuFileArray_3
		'
		Me.mnuFileArray.SetIndex(Me._mnuFileArray_3, CType(3, Short))
		Me._mnuFileArray_3.Name = "_mnuFileArray_3"
		Me._mnuFileArray_3.Size = New System.Drawing.Size(223, 26)
		Me._mnuFileArray_3.Text = "File"
		Me._mnuFileArray_3.Visible = False
		'
		'mnuEdit
		'
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.EditBar1, Me.mnuCut, Me.mnuCopy, Me.mnuPaste})
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Size = New System.Drawing.Size(47, 24)
		Me.mnuEdit.Text = "&Edit"
		'
		'mnuUndo
		'
		Me.mnuUndo.Name = "mnuUndo"
		Me.mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Back), System.Windows.Forms.Keys)
		Me.mnuUndo.Size = New System.Drawing.Size(189, 26)
		Me.mnuUndo.Text = "&Undo"
		'
		'EditBar1
		'
		Me.EditBar1.Name = "EditBar1"
		Me.EditBar1.Size = New System.Drawing.Size(186, 6)
		'
		'mnuCut
		'
		Me.mnuCut.Name = "mnuCut"
		Me.mnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
		Me.mnuCut.Size = New System.Drawing.Size(189, 26)
		Me.mnuCut.Text = "Cu&t"
		'
		'mnuCopy
		'
		Me.mnuCopy.Name = "mnuCopy"
		Me.mnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
		Me.mnuCopy.Size = New System.Drawing.Size(189, 26)
		Me.mnuCopy.Text = "&Copy"
		'
		'mnuPaste
		'
		Me.mnuPaste.Name = "mnuPaste"
		Me.mnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
		Me.mnuPaste.Size = New System.Drawing.Size(189, 26)
		Me.mnuPaste.Text = "&Paste"
		'
		'mnuHelp
		'
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContents, Me.mnuTurnContents, Me.mnuEDMPostReference, Me.mnuAllCommands, Me.helpBar1, Me.mnuAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(53, 24)
		Me.mnuHelp.Text = "&Help"
		'
		'mnuContents
		'
		Me.mnuContents.Name = "mnuContents"
		Me.mnuContents.Size = New System.Drawing.Size(265, 26)
		Me.mnuContents.Text = "&Milling Contents and Index"
		'
		'mnuTurnContents
		'
		Me.mnuTurnContents.Name = "mnuTurnContents"
		Me.mnuTurnContents.Size = New System.Drawing.Size(265, 26)
		Me.mnuTurnContents.Text = "&Turning Contents and Index"
		'
		'mnuEDMPostReference
		'
		Me.mnuEDMPostReference.Name = "mnuEDMPostReference"
		Me.mnuEDMPostReference.Size = New System.Drawing.Size(265, 26)
		Me.mnuEDMPostReference.Text = "EDM Post Reference"
		'
		'mnuAllCommands
		'
		Me.mnuAllCommands.Name = "mnuAllCommands"
		Me.mnuAllCommands.Size = New System.Drawing.Size(265, 26)
		Me.mnuAllCommands.Text = "Complete Reference Guide"
		'
		'helpBar1
		'
		Me.helpBar1.Name = "helpBar1"
		Me.helpBar1.Size = New System.Drawing.Size(262, 6)
		'
		'mnuAbout
		'
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(265, 26)
		Me.mnuAbout.Text = "&About Universal Post..."
		'
		'SSTab1
		'
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage5)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
		InitializeComponentPart9()
		InitializeComponentPart10()
    End Sub
#End Region
End Class
