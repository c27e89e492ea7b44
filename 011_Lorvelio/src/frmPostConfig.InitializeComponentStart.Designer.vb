Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.fraMachName = New System.Windows.Forms.GroupBox
		Me.txtMachineName = New System.Windows.Forms.TextBox
		Me.txtController = New System.Windows.Forms.TextBox
		Me.lblTraverse = New System.Windows.Forms.Label
		Me.lblControllerNAme = New System.Windows.Forms.Label
		Me.lblMachineName = New System.Windows.Forms.Label
		Me.txtMachCode = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me.lblHeaderCode = New System.Windows.Forms.Label
		Me.txtHeaderCode = New System.Windows.Forms.TextBox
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
		Me._fraMisc_0 = New System.Windows.Forms.GroupBox
		Me.fraSystem = New System.Windows.Forms.GroupBox
		Me.opt2Axis = New System.Windows.Forms.RadioButton
		Me.opt4Axis = New System.Windows.Forms.RadioButton
		Me.fraMacroCall = New System.Windows.Forms.GroupBox
		Me._optMacroCall_2 = New System.Windows.Forms.RadioButton
		Me._optMacroCall_1 = New System.Windows.Forms.RadioButton
		Me.chkDualSpindle = New System.Windows.Forms.CheckBox
		Me.txtMaxLine = New System.Windows.Forms.TextBox
		Me.chkSpaces = New System.Windows.Forms.CheckBox
		Me.lblMaxLine = New System.Windows.Forms.Label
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
		Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		Me.txtLibrary = New System.Windows.Forms.TextBox
		Me.fraArcOutput = New System.Windows.Forms.GroupBox
		Me.fraArcCenters = New System.Windows.Forms.GroupBox
		Me._optArcCenter_4 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_1 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_3 = New System.Windows.Forms.RadioButton
		Me._optArcCenter_2 = New System.Windows.Forms.RadioButton
		Me._fraArc_1 = New System.Windows.Forms.GroupBox
		Me.txtArcRound = New System.Windows.Forms.TextBox
		Me.chkSmallArc = New System.Windows.Forms.CheckBox
		Me._lblArcRound_1 = New System.Windows.Forms.Label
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
		Me.fraPostMisc = New System.Windows.Forms.GroupBox
		Me.fraXGauge = New System.Windows.Forms.GroupBox
		Me.fraZGauge = New System.Windows.Forms.GroupBox
		Me.fraTail = New System.Windows.Forms.GroupBox
		Me.fraConfig = New System.Windows.Forms.GroupBox
		Me.fraTools = New System.Windows.Forms.GroupBox
		Me.fraRadDiam = New System.Windows.Forms.GroupBox
		Me._optXGauge_3 = New System.Windows.Forms.RadioButton
		Me._optXGauge_2 = New System.Windows.Forms.RadioButton
		Me._optXGauge_1 = New System.Windows.Forms.RadioButton
		Me._optZGauge_3 = New System.Windows.Forms.RadioButton
		Me._optZGauge_2 = New System.Windows.Forms.RadioButton
		Me._optZGauge_1 = New System.Windows.Forms.RadioButton
		Me.txtTailOut = New System.Windows.Forms.TextBox
		Me.txtTailIn = New System.Windows.Forms.TextBox
		Me.lblTailOut = New System.Windows.Forms.Label
		Me.lblTailIn = New System.Windows.Forms.Label
		Me.chkDebug = New System.Windows.Forms.CheckBox
		Me.chkSignI = New System.Windows.Forms.CheckBox
		Me.chkSignX = New System.Windows.Forms.CheckBox
		Me.chkFlipArc = New System.Windows.Forms.CheckBox
		Me.txtMode = New System.Windows.Forms.TextBox
		Me.cboLatheTools = New System.Windows.Forms.ComboBox
		Me.lblLatheTools = New System.Windows.Forms.Label
		Me.optDiam = New System.Windows.Forms.RadioButton
		Me.optRad = New System.Windows.Forms.RadioButton
		Me.txtMiscCode = New System.Windows.Forms.TextBox
		Me.lblLibrary = New System.Windows.Forms.Label
		Me.lblMiscCode = New System.Windows.Forms.Label
		Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
		Me._cmdUnSelect_1 = New System.Windows.Forms.Button
		Me._cmdSelect_1 = New System.Windows.Forms.Button
		Me.txtTurningCode = New System.Windows.Forms.TextBox
		Me.fraTurning = New System.Windows.Forms.GroupBox
		Me.lblTurningCode = New System.Windows.Forms.Label
		Me.fraTurnMisc = New System.Windows.Forms.GroupBox
		Me.fraRough = New System.Windows.Forms.GroupBox
		Me.fraProfile = New System.Windows.Forms.GroupBox
		Me._chkMisc_16 = New System.Windows.Forms.CheckBox
		Me._chkMisc_8 = New System.Windows.Forms.CheckBox
		Me._chkMisc_7 = New System.Windows.Forms.CheckBox
		Me._chkMisc_15 = New System.Windows.Forms.CheckBox
		Me._chkMisc_14 = New System.Windows.Forms.CheckBox
		Me._chkMisc_11 = New System.Windows.Forms.CheckBox
		Me._chkMisc_10 = New System.Windows.Forms.CheckBox
		Me._chkMisc_9 = New System.Windows.Forms.CheckBox
		Me._chkMisc_6 = New System.Windows.Forms.CheckBox
		Me._chkMisc_5 = New System.Windows.Forms.CheckBox
		Me._chkMisc_4 = New System.Windows.Forms.CheckBox
		Me._chkMisc_3 = New System.Windows.Forms.CheckBox
		Me._chkMisc_1 = New System.Windows.Forms.CheckBox
		Me._chkMisc_2 = New System.Windows.Forms.CheckBox
		Me._chkMisc_13 = New System.Windows.Forms.CheckBox
		Me._chkMisc_12 = New System.Windows.Forms.CheckBox
		Me._chkRough_18 = New System.Windows.Forms.CheckBox
		Me._chkRough_10 = New System.Windows.Forms.CheckBox
		Me._chkRough_9 = New System.Windows.Forms.CheckBox
		Me._chkRough_17 = New System.Windows.Forms.CheckBox
		Me._chkRough_16 = New System.Windows.Forms.CheckBox
		Me._chkRough_13 = New System.Windows.Forms.CheckBox
		Me._chkRough_12 = New System.Windows.Forms.CheckBox
		Me._chkRough_11 = New System.Windows.Forms.CheckBox
		Me._chkRough_1 = New System.Windows.Forms.CheckBox
		Me._chkRough_8 = New System.Windows.Forms.CheckBox
		Me._chkRough_7 = New System.Windows.Forms.CheckBox
		Me._chkRough_6 = New System.Windows.Forms.CheckBox
		Me._chkRough_3 = New System.Windows.Forms.CheckBox
		Me._chkRough_14 = New System.Windows.Forms.CheckBox
		Me._chkRough_15 = New System.Windows.Forms.CheckBox
		Me._chkRough_4 = New System.Windows.Forms.CheckBox
		Me._chkRough_2 = New System.Windows.Forms.CheckBox
		Me._chkRough_5 = New System.Windows.Forms.CheckBox
		Me._chkProfile_17 = New System.Windows.Forms.CheckBox
		Me._chkProfile_9 = New System.Windows.Forms.CheckBox
		Me._chkProfile_8 = New System.Windows.Forms.CheckBox
		Me._chkProfile_16 = New System.Windows.Forms.CheckBox
		Me._chkProfile_15 = New System.Windows.Forms.CheckBox
		Me._chkProfile_12 = New System.Windows.Forms.CheckBox
		Me._chkProfile_11 = New System.Windows.Forms.CheckBox
		Me._chkProfile_10 = New System.Windows.Forms.CheckBox
		Me._chkProfile_1 = New System.Windows.Forms.CheckBox
		Me._chkProfile_7 = New System.Windows.Forms.CheckBox
		Me._chkProfile_6 = New System.Windows.Forms.CheckBox
		Me._chkProfile_13 = New System.Windows.Forms.CheckBox
		Me._chkProfile_14 = New System.Windows.Forms.CheckBox
		Me._chkProfile_2 = New System.Windows.Forms.CheckBox
		Me._chkProfile_3 = New System.Windows.Forms.CheckBox
		Me._chkProfile_4 = New System.Windows.Forms.CheckBox
		Me._chkProfile_5 = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage
		Me.fraSpecial = New System.Windows.Forms.GroupBox
		Me.fraCutoff = New System.Windows.Forms.GroupBox
		Me._chkCutoff_16 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_8 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_7 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_15 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_14 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_11 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_10 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_9 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_6 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_5 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_4 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_3 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_1 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_2 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_13 = New System.Windows.Forms.CheckBox
		Me._chkCutoff_12 = New System.Windows.Forms.CheckBox
		Me.fraGroove = New System.Windows.Forms.GroupBox
		Me._chkGroove_16 = New System.Windows.Forms.CheckBox
		Me._chkGroove_8 = New System.Windows.Forms.CheckBox
		Me._chkGroove_7 = New System.Windows.Forms.CheckBox
		Me._chkGroove_15 = New System.Windows.Forms.CheckBox
		Me._chkGroove_14 = New System.Windows.Forms.CheckBox
		Me._chkGroove_11 = New System.Windows.Forms.CheckBox
		Me._chkGroove_10 = New System.Windows.Forms.CheckBox
		Me._chkGroove_9 = New System.Windows.Forms.CheckBox
		Me._chkGroove_6 = New System.Windows.Forms.CheckBox
		Me._chkGroove_5 = New System.Windows.Forms.CheckBox
		Me._chkGroove_2 = New System.Windows.Forms.CheckBox
		Me._chkGroove_1 = New System.Windows.Forms.CheckBox
		Me._chkGroove_3 = New System.Windows.Forms.CheckBox
		Me._chkGroove_4 = New System.Windows.Forms.CheckBox
		Me._chkGroove_13 = New System.Windows.Forms.CheckBox
		Me._chkGroove_12 = New System.Windows.Forms.CheckBox
		Me.fraDrill = New System.Windows.Forms.GroupBox
		Me._chkDrill_17 = New System.Windows.Forms.CheckBox
		Me._chkDrill_9 = New System.Windows.Forms.CheckBox
		Me._chkDrill_8 = New System.Windows.Forms.CheckBox
		Me._chkDrill_7 = New System.Windows.Forms.CheckBox
		Me._chkDrill_16 = New System.Windows.Forms.CheckBox
		Me._chkDrill_15 = New System.Windows.Forms.CheckBox
		Me._chkDrill_4 = New System.Windows.Forms.CheckBox
		Me._chkDrill_3 = New System.Windows.Forms.CheckBox
		Me._chkDrill_2 = New System.Windows.Forms.CheckBox
		Me._chkDrill_14 = New System.Windows.Forms.CheckBox
		Me._chkDrill_13 = New System.Windows.Forms.CheckBox
		Me._chkDrill_5 = New System.Windows.Forms.CheckBox
		Me._chkDrill_6 = New System.Windows.Forms.CheckBox
		Me._chkDrill_1 = New System.Windows.Forms.CheckBox
		Me._chkDrill_10 = New System.Windows.Forms.CheckBox
		Me._chkDrill_11 = New System.Windows.Forms.CheckBox
		Me._chkDrill_12 = New System.Windows.Forms.CheckBox
		Me.fraThread = New System.Windows.Forms.GroupBox
		Me._chkThread_16 = New System.Windows.Forms.CheckBox
		Me._chkThread_8 = New System.Windows.Forms.CheckBox
		Me._chkThread_7 = New System.Windows.Forms.CheckBox
		Me._chkThread_15 = New System.Windows.Forms.CheckBox
		Me._chkThread_14 = New System.Windows.Forms.CheckBox
		Me._chkThread_11 = New System.Windows.Forms.CheckBox
		Me._chkThread_10 = New System.Windows.Forms.CheckBox
		Me._chkThread_9 = New System.Windows.Forms.CheckBox
		Me._chkThread_6 = New System.Windows.Forms.CheckBox
		Me._chkThread_5 = New System.Windows.Forms.CheckBox
		Me._chkThread_4 = New System.Windows.Forms.CheckBox
		Me._chkThread_2 = New System.Windows.Forms.CheckBox
		Me._chkThread_1 = New System.Windows.Forms.CheckBox
		Me._chkThread_3 = New System.Windows.Forms.CheckBox
		Me._chkThread_13 = New System.Windows.Forms.CheckBox
		Me._chkThread_12 = New System.Windows.Forms.CheckBox
		Me._cmdUnSelect_2 = New System.Windows.Forms.Button
		Me._cmdSelect_2 = New System.Windows.Forms.Button
		Me.txtSpecialCode = New System.Windows.Forms.TextBox
		Me.lblSpecial = New System.Windows.Forms.Label
		Me._SSTab1_TabPage5 = New System.Windows.Forms.TabPage
		Me._cmdUnSelect_3 = New System.Windows.Forms.Button
		Me._cmdSelect_3 = New System.Windows.Forms.Button
		Me.txtOptionalCode = New System.Windows.Forms.TextBox
		Me.fraOptional = New System.Windows.Forms.GroupBox
		Me.lblOptionalCode = New System.Windows.Forms.Label
		Me.fraTailstock = New System.Windows.Forms.GroupBox
		Me.fraBarPuller = New System.Windows.Forms.GroupBox
		Me._chkTail_1 = New System.Windows.Forms.CheckBox
		Me._chkBar_11 = New System.Windows.Forms.CheckBox
		Me._chkBar_10 = New System.Windows.Forms.CheckBox
		Me._chkBar_15 = New System.Windows.Forms.CheckBox
		Me._chkBar_14 = New System.Windows.Forms.CheckBox
		Me._chkBar_9 = New System.Windows.Forms.CheckBox
		Me._chkBar_8 = New System.Windows.Forms.CheckBox
		Me._chkBar_7 = New System.Windows.Forms.CheckBox
		Me._chkBar_6 = New System.Windows.Forms.CheckBox
		Me._chkBar_5 = New System.Windows.Forms.CheckBox
		Me._chkBar_3 = New System.Windows.Forms.CheckBox
		Me._chkBar_2 = New System.Windows.Forms.CheckBox
		Me._chkBar_1 = New System.Windows.Forms.CheckBox
		Me._chkBar_13 = New System.Windows.Forms.CheckBox
		Me._chkBar_12 = New System.Windows.Forms.CheckBox
		Me._chkBar_4 = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage6 = New System.Windows.Forms.TabPage
		Me.txtBoreCode = New System.Windows.Forms.TextBox
		Me.txtDrillCode = New System.Windows.Forms.TextBox
		Me.txtMill3DCode = New System.Windows.Forms.TextBox
		Me.txtMillCode = New System.Windows.Forms.TextBox
		Me.lblDummytxtboxes = New System.Windows.Forms.Label
		Me.lblFuture = New System.Windows.Forms.Label
		Me._SSTab1_TabPage7 = New System.Windows.Forms.TabPage
		Me.lblSetupCode = New System.Windows.Forms.Label
		Me._fraSetup_5 = New System.Windows.Forms.GroupBox
		Me.txtZPreset = New System.Windows.Forms.TextBox
		Me.chkZPreset = New System.Windows.Forms.CheckBox
		Me._lblSetup_5 = New System.Windows.Forms.Label
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.TextBox6 = New System.Windows.Forms.TextBox
		Me.CheckBox6 = New System.Windows.Forms.CheckBox
		Me.Label6 = New System.Windows.Forms.Label
		Me._fraSetup_3 = New System.Windows.Forms.GroupBox
		Me.txtSetupMatDefault = New System.Windows.Forms.TextBox
		Me.chkSetupMat = New System.Windows.Forms.CheckBox
		Me._lblSetup_3 = New System.Windows.Forms.Label
		Me._fraSetup_1 = New System.Windows.Forms.GroupBox
		Me.txtSetupProDefault = New System.Windows.Forms.TextBox
		Me.chkSetupProNum = New System.Windows.Forms.CheckBox
		Me._lblSetup_1 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.CheckBox5 = New System.Windows.Forms.CheckBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.txtSetupCode = New System.Windows.Forms.TextBox
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.CheckBox4 = New System.Windows.Forms.CheckBox
		Me.Label4 = New System.Windows.Forms.Label
		Me._fraSetup_6 = New System.Windows.Forms.GroupBox
		Me.txtXPreset = New System.Windows.Forms.TextBox
		Me.chkXPreset = New System.Windows.Forms.CheckBox
		Me._lblSetup_6 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me.Label3 = New System.Windows.Forms.Label
		Me._fraSetup_2 = New System.Windows.Forms.GroupBox
		Me.txtProName = New System.Windows.Forms.TextBox
		Me.chkProName = New System.Windows.Forms.CheckBox
		Me._lblSetup_2 = New System.Windows.Forms.Label
		Me._fraSetup_10 = New System.Windows.Forms.GroupBox
		Me.txtPartNumber = New System.Windows.Forms.TextBox
		Me.chkPartNumber = New System.Windows.Forms.CheckBox
		Me._lblSetup_10 = New System.Windows.Forms.Label
		Me._fraSetup_11 = New System.Windows.Forms.GroupBox
		Me.txtPartName = New System.Windows.Forms.TextBox
		Me.chkPartName = New System.Windows.Forms.CheckBox
		Me._lblSetup_11 = New System.Windows.Forms.Label
		Me._fraSetup_12 = New System.Windows.Forms.GroupBox
		Me.chkCustomerName = New System.Windows.Forms.CheckBox
		Me.txtCustomerName = New System.Windows.Forms.TextBox
		Me._lblSetup_12 = New System.Windows.Forms.Label
		Me._fraSetup_13 = New System.Windows.Forms.GroupBox
		Me.chkProgrammer = New System.Windows.Forms.CheckBox
		Me.txtProgrammer = New System.Windows.Forms.TextBox
		Me._lblSetup_13 = New System.Windows.Forms.Label
		Me._fraSetup_14 = New System.Windows.Forms.GroupBox
		Me.chkOperationNumber = New System.Windows.Forms.CheckBox
		Me.txtOperationNumber = New System.Windows.Forms.TextBox
		Me._lblSetup_14 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.Label2 = New System.Windows.Forms.Label
		Me._fraSetup_15 = New System.Windows.Forms.GroupBox
		Me.chkDate = New System.Windows.Forms.CheckBox
		Me.txtDate = New System.Windows.Forms.TextBox
		Me._lblSetup_15 = New System.Windows.Forms.Label
		Me._fraSetup_7 = New System.Windows.Forms.GroupBox
		Me.txtWPreset = New System.Windows.Forms.TextBox
		Me.chkWPreset = New System.Windows.Forms.CheckBox
		Me._lblSetup_7 = New System.Windows.Forms.Label
		Me._fraSetup_8 = New System.Windows.Forms.GroupBox
		Me.txtUPreset = New System.Windows.Forms.TextBox
		Me.chkUPreset = New System.Windows.Forms.CheckBox
		Me._lblSetup_8 = New System.Windows.Forms.Label
		Me._fraSetup_9 = New System.Windows.Forms.GroupBox
		Me.txtMaxrpm = New System.Windows.Forms.TextBox
		Me.chkMaxrpm = New System.Windows.Forms.CheckBox
		Me._lblSetup_9 = New System.Windows.Forms.Label
		Me._fraSetup_4 = New System.Windows.Forms.GroupBox
		Me.txtCoord = New System.Windows.Forms.TextBox
		Me.chkCoord = New System.Windows.Forms.CheckBox
		Me._lblSetup_4 = New System.Windows.Forms.Label
		Me._fraSetup_16 = New System.Windows.Forms.GroupBox
		Me.txtStartSync = New System.Windows.Forms.TextBox
		Me.chkStartSync = New System.Windows.Forms.CheckBox
		Me._lblSetup_16 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.Label1 = New System.Windows.Forms.Label
		Me._fraSetup_17 = New System.Windows.Forms.GroupBox
		Me.txtPartLength = New System.Windows.Forms.TextBox
		Me.chkPartLength = New System.Windows.Forms.CheckBox
		Me._lblSetup_17 = New System.Windows.Forms.Label
		Me._fraSetup_18 = New System.Windows.Forms.GroupBox
		Me.txtDiameterStock = New System.Windows.Forms.TextBox
		Me.chkDiameterStock = New System.Windows.Forms.CheckBox
		Me._lblSetup_18 = New System.Windows.Forms.Label
		Me._fraSetup_19 = New System.Windows.Forms.GroupBox
		Me.chkRevision = New System.Windows.Forms.CheckBox
		Me.txtRevision = New System.Windows.Forms.TextBox
		Me._lblSetup_19 = New System.Windows.Forms.Label
		Me._SSTab1_TabPage8 = New System.Windows.Forms.TabPage
		Me.fraOptStop = New System.Windows.Forms.GroupBox
		Me._chkOperCW_2 = New System.Windows.Forms.CheckBox
		Me.txtMachineCode = New System.Windows.Forms.TextBox
		Me.cmdMachineCancel = New System.Windows.Forms.Button
		Me.chkOptStop = New System.Windows.Forms.CheckBox
		Me.lblOptionalStop = New System.Windows.Forms.Label
		Me.lblOptStop = New System.Windows.Forms.Label
		Me.txtAttachCode = New System.Windows.Forms.TextBox
		Me.fraProStop = New System.Windows.Forms.GroupBox
		Me._chkOperCW_1 = New System.Windows.Forms.CheckBox
		Me.chkProStop = New System.Windows.Forms.CheckBox
		Me.lblProgramStop = New System.Windows.Forms.Label
		Me.lblProStop = New System.Windows.Forms.Label
		Me.lblAttachCode = New System.Windows.Forms.Label
		Me._SSTab1_TabPage9 = New System.Windows.Forms.TabPage
		Me.lblSection = New System.Windows.Forms.Label
		Me.lblSectionList = New System.Windows.Forms.Label
		Me.lstSectionList = New System.Windows.Forms.ListBox
		Me.fraMainSections = New System.Windows.Forms.GroupBox
		Me._optSection_6 = New System.Windows.Forms.RadioButton
		Me._optSection_1 = New System.Windows.Forms.RadioButton
		Me._optSection_2 = New System.Windows.Forms.RadioButton
		Me._optSection_3 = New System.Windows.Forms.RadioButton
		Me._optSection_4 = New System.Windows.Forms.RadioButton
		Me._optSection_5 = New System.Windows.Forms.RadioButton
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
		Me._cmdCode_34 = New System.Windows.Forms.Button
		Me._cmdCode_35 = New System.Windows.Forms.Button
		Me._cmdCode_51 = New System.Windows.Forms.Button
		Me._cmdCode_53 = New System.Windows.Forms.Button
		Me._cmdCode_52 = New System.Windows.Forms.Button
		Me._cmdCode_48 = New System.Windows.Forms.Button
		Me._cmdCode_17 = New System.Windows.Forms.Button
		Me._cmdCode_18 = New System.Windows.Forms.Button
		Me._cmdCode_54 = New System.Windows.Forms.Button
		Me._cmdCode_8 = New System.Windows.Forms.Button
		Me._cmdCode_112 = New System.Windows.Forms.Button
		Me._cmdCode_111 = New System.Windows.Forms.Button
		Me._cmdCode_110 = New System.Windows.Forms.Button
		Me._cmdCode_109 = New System.Windows.Forms.Button
		Me._cmdCode_108 = New System.Windows.Forms.Button
		Me._cmdCode_107 = New System.Windows.Forms.Button
		Me._cmdCode_73 = New System.Windows.Forms.Button
		Me._cmdCode_93 = New System.Windows.Forms.Button
		Me._cmdCode_84 = New System.Windows.Forms.Button
		Me.fraModal = New System.Windows.Forms.GroupBox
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
		Me._cmdCode_36 = New System.Windows.Forms.Button
		Me._cmdCode_45 = New System.Windows.Forms.Button
		Me._cmdCode_44 = New System.Windows.Forms.Button
		Me._cmdCode_43 = New System.Windows.Forms.Button
		Me._cmdCode_42 = New System.Windows.Forms.Button
		Me._cmdCode_38 = New System.Windows.Forms.Button
		Me._cmdCode_37 = New System.Windows.Forms.Button
		Me._cmdCode_6 = New System.Windows.Forms.Button
		Me._cmdCode_7 = New System.Windows.Forms.Button
		Me._cmdCode_39 = New System.Windows.Forms.Button
		Me._cmdCode_40 = New System.Windows.Forms.Button
		Me._cmdCode_41 = New System.Windows.Forms.Button
		Me._cmdCode_33 = New System.Windows.Forms.Button
		Me._cmdCode_122 = New System.Windows.Forms.Button
		Me._cmdCode_123 = New System.Windows.Forms.Button
		Me._cmdCode_124 = New System.Windows.Forms.Button
		Me.dlgSaveSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgOpenOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgDeleteOpen = New System.Windows.Forms.OpenFileDialog
		Me.dlgSaveAsSave = New System.Windows.Forms.SaveFileDialog
		Me.dlgCompileOpen = New System.Windows.Forms.OpenFileDialog
		Me.tmrCheckKey = New System.Windows.Forms.Timer(Me.components)
		Me.cboGlobal = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.cboMetric = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.chkBar = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkCutoff = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkDrill = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkGroove = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkIntFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkMisc = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkNumFormat = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkOperCW = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkProfile = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkRough = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkTail = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.chkThread = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.cmdCode = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdUnSelect = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.fraArc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraMisc = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.fraSetup = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.lblArcRound = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSetup = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblStartSeq = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.mnuFileArray = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(Me.components)
		Me.optArc = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optArcCenter = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optMacroCall = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optModal = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optQuad = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optSection = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optSeq = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optXGauge = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optZGauge = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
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
		Me.MainMenu1.SuspendLayout()
		Me.SSTab1.SuspendLayout()
		Me._SSTab1_TabPage0.SuspendLayout()
		Me.fraMachName.SuspendLayout()
		Me._SSTab1_TabPage1.SuspendLayout()
		Me.fraArcs.SuspendLayout()
		Me.fraArcQuadrants.SuspendLayout()
		Me.fraArcCenter.SuspendLayout()
		Me._fraMisc_0.SuspendLayout()
		Me.fraSystem.SuspendLayout()
		Me.fraMacroCall.SuspendLayout()
		Me.fraFormat.SuspendLayout()
		Me.fraMetric.SuspendLayout()
		Me.fraInteger.SuspendLayout()
		Me.fraGlobal.SuspendLayout()
		Me.fraNumber.SuspendLayout()
		Me._SSTab1_TabPage2.SuspendLayout()
		Me.fraArcOutput.SuspendLayout()
		Me.fraArcCenters.SuspendLayout()
		Me._fraArc_1.SuspendLayout()
		Me.fraMiscSeq.SuspendLayout()
		Me.fraMiscSeqOut.SuspendLayout()
		Me.fraPostMisc.SuspendLayout()
		Me.fraXGauge.SuspendLayout()
		Me.fraZGauge.SuspendLayout()
		Me.fraTail.SuspendLayout()
		Me.fraConfig.SuspendLayout()
		Me.fraTools.SuspendLayout()
		Me.fraRadDiam.SuspendLayout()
		Me._SSTab1_TabPage3.SuspendLayout()
		Me.fraTurning.SuspendLayout()
		Me.fraTurnMisc.SuspendLayout()
		Me.fraRough.SuspendLayout()
		Me.fraProfile.SuspendLayout()
		Me._SSTab1_TabPage4.SuspendLayout()
		Me.fraSpecial.SuspendLayout()
		Me.fraCutoff.SuspendLayout()
		Me.fraGroove.SuspendLayout()
		Me.fraDrill.SuspendLayout()
		Me.fraThread.SuspendLayout()
		Me._SSTab1_TabPage5.SuspendLayout()
		Me.fraOptional.SuspendLayout()
		Me.fraTailstock.SuspendLayout()
		Me.fraBarPuller.SuspendLayout()
		Me._SSTab1_TabPage6.SuspendLayout()
		Me._SSTab1_TabPage7.SuspendLayout()
		Me._fraSetup_5.SuspendLayout()
		Me.GroupBox6.SuspendLayout()
		Me._fraSetup_3.SuspendLayout()
		Me._fraSetup_1.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me._fraSetup_6.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me._fraSetup_2.SuspendLayout()
		Me._fraSetup_10.SuspendLayout()
		Me._fraSetup_11.SuspendLayout()
		Me._fraSetup_12.SuspendLayout()
		Me._fraSetup_13.SuspendLayout()
		Me._fraSetup_14.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me._fraSetup_15.SuspendLayout()
		Me._fraSetup_7.SuspendLayout()
		Me._fraSetup_8.SuspendLayout()
		Me._fraSetup_9.SuspendLayout()
		Me._fraSetup_4.SuspendLayout()
		Me._fraSetup_16.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me._fraSetup_17.SuspendLayout()
		Me._fraSetup_18.SuspendLayout()
		Me._fraSetup_19.SuspendLayout()
		Me._SSTab1_TabPage8.SuspendLayout()
		Me.fraOptStop.SuspendLayout()
		Me.fraProStop.SuspendLayout()
		Me._SSTab1_TabPage9.SuspendLayout()
		Me.fraMainSections.SuspendLayout()
		Me.fraModal.SuspendLayout()
		CType(Me.cboGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboMetric, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkCutoff, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkDrill, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkGroove, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkIntFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkNumFormat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkOperCW, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkProfile, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRough, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkTail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkThread, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdUnSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraMisc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fraSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblArcRound, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSetup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblStartSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mnuFileArray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optArc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optArcCenter, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optMacroCall, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optModal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optQuad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optSection, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optXGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optZGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSeq, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbrToolBar.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
		Me.MainMenu1.Size = New System.Drawing.Size(795, 24)
		'
		'SSTab1
		'
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage4)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage5)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage6)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage7)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage8)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage9)
		Me.SSTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTab1.Location = New System.Drawing.Point(0, 48)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 0
		Me.SSTab1.Size = New System.Drawing.Size(797, 770)
		Me.SSTab1.TabIndex = 0
		'
		'_SSTab1_TabPage0
		'
		Me._SSTab1_TabPage0.Controls.Add(Me.fraMachName)
		Me._SSTab1_TabPage0.Controls.Add(Me.txtMachCode)
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(789, 744)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "Machine"
		'
		'fraMachName
		'
		Me.fraMachName.BackColor = System.Drawing.SystemColors.Control
		Me.fraMachName.Controls.Add(Me.txtMachineName)
		Me.fraMachName.Controls.Add(Me.txtController)
		Me.fraMachName.Controls.Add(Me.lblTraverse)
		Me.fraMachName.Controls.Add(Me.lblControllerNAme)
		Me.fraMachName.Controls.Add(Me.lblMachineName)
		Me.fraMachName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMachName.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraMachName.Location = New System.Drawing.Point(16, 26)
		Me.fraMachName.Name = "fraMachName"
		Me.fraMachName.Padding = New System.Windows.Forms.Padding(0)
		Me.fraMachName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMachName.Size = New System.Drawing.Size(385, 98)
		Me.fraMachName.TabIndex = 267
		Me.fraMachName.TabStop = False
		Me.fraMachName.Text = "Machine Name"
		'
		'txtMachineName
		'
		Me.txtMachineName.AcceptsReturn = True
		Me.txtMachineName.BackColor = System.Drawing.SystemColors.Window
		Me.txtMachineName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMachineName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMachineName.Location = New System.Drawing.Point(128, 19)
		Me.txtMachineName.MaxLength = 0
		Me.txtMachineName.Name = "txtMachineName"
		Me.txtMachineName.RightToLeft = System.Windows.Forms.RightToLeft.No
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
