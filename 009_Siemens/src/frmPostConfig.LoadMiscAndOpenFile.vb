' Turns the form's controls into text blocks for a post-processor source file and opens an
' existing source file. LoadMisc, LoadSetup and LoadAttributes each read checkboxes, option
' buttons and text boxes and rebuild a shared form-level string (MiscPostParam and MiscSections,
' Setup, Attach) from scratch, so calling one again overwrites its earlier result. OpenFile picks
' a .SRC file and decides what to do from its first line. A Siemens lathe source is loaded into
' this form through the Insert and Calc routines. Other known machine types are handed to a
' separate program, after which this application ends.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds two strings. MiscPostParam holds the CALC_INIT_CODES section and MiscSections holds
	''' the fixed output sections plus CALC_INITIALIZE, whose call list includes CALC_INIT_CODES
	''' from the first string. Each option-button group only adds a line for the checked button, so
	''' if no button in a group is checked that parameter is left out.
	''' </summary>
	Sub LoadMisc()
		
		MiscPostParam = "*" & vbCrLf & ":SECTION=CALC_INIT_CODES" & vbCrLf
		MiscPostParam = MiscPostParam & ":C: SEQ=" & txtSeq(1).Text & vbCrLf
		MiscPostParam = MiscPostParam & ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
		MiscPostParam = MiscPostParam & ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
		If optRad.Checked = True Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM=1" & vbCrLf
		If optDiam.Checked = True Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM=2" & vbCrLf
		If optArcCenter(1).Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC=0" & vbCrLf
		If optArcCenter(2).Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC=1" & vbCrLf
		If optArcCenter(3).Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC=2" & vbCrLf
		If optArcCenter(4).Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC=3" & vbCrLf
		' A checked sign box writes -1, which inverts X in the init codes; the 4-axis turret
		' sections further down use this same box.
		If chkSignX.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			MiscPostParam = MiscPostParam & ":C: SX=(-1)" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: SX=1" & vbCrLf
		End If
		If chkSignI.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			MiscPostParam = MiscPostParam & ":C: SI=(-1)" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: SI=1" & vbCrLf
		End If
		MiscPostParam = MiscPostParam & ":C: CURRENT_MODE=1" & vbCrLf
		If optSeq(1).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=0" & vbCrLf
		If optSeq(2).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=1" & vbCrLf
		If optSeq(3).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=2" & vbCrLf
		If optSeq(4).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=3" & vbCrLf
		If optSeq(5).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=4" & vbCrLf
		If optSeq(6).Checked = True Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=5" & vbCrLf
		' With small-arc suppression off, the rounding point is fixed at .00005 and txtArcRound is
		' ignored.
		If chkSmallArc.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=YES" & vbCrLf
			MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=NO" & vbCrLf
			MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=.00005" & vbCrLf
		End If
		If optZGauge(1).Checked = True Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(-1)" & vbCrLf
		If optZGauge(2).Checked = True Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(1)" & vbCrLf
		If optZGauge(3).Checked = True Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(0)" & vbCrLf
		If optXGauge(1).Checked = True Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(-1)" & vbCrLf
		If optXGauge(2).Checked = True Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(1)" & vbCrLf
		If optXGauge(3).Checked = True Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(0)" & vbCrLf
		If optMacroCall(1).Checked = True Then
			MiscPostParam = MiscPostParam & ":C: DOING_MACROS=1" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: DOING_MACROS=0" & vbCrLf
		End If
		' Only the NO_TEMPLATE and EXTERNAL_TEMPLATE modes get InitCodes appended; any other
		' SaveTemplate value leaves MiscPostParam without them.
		If SaveTemplate = "NO_TEMPLATE" Then MiscPostParam = MiscPostParam & InitCodes
		If SaveTemplate = "EXTERNAL_TEMPLATE" Then MiscPostParam = MiscPostParam & InitCodes
		' The DEBUG section is placed before BEFORE_ATTRIBUTES, and in both branches the string is
		' started fresh, dropping any earlier MiscSections.
		If chkDebug.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			MiscSections = "*" & vbCrLf & ":SECTION=DEBUG" & vbCrLf
			MiscSections = MiscSections & ":T:<DEBUG><EOL>" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
		Else
			MiscSections = "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
		End If
		MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=AFTER_ATTRIBUTES" & vbCrLf
		MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=program_stop" & vbCrLf
		MiscSections = MiscSections & ":T:<M:00><EOL>" & vbCrLf
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=optional_stop" & vbCrLf
		MiscSections = MiscSections & ":T:<M:01><EOL>" & vbCrLf
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=SETUP_SHEET_LATHE" & vbCrLf
		MiscSections = MiscSections & ":T:<PART_NAME><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<S_PROGRAM_NUMBER><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<MACHINE_NAME><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<CONTROLLER_TYPE><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<S_MATERIAL><EOL>" & vbCrLf
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=OUTPUT_ESTIMATED_TIME" & vbCrLf
		MiscSections = MiscSections & ":T:<LEFT_PAR><TIME_HOURS><TIME_MINUTES><TIME_SECONDS><EOL>" & vbCrLf
		' The turret sign sections are written only when the first macro-call option is selected,
		' the same test that sets DOING_MACROS=1 above.
		If optMacroCall(1).Checked = True Then
			MiscSections = MiscSections & "*-----------------------------------" & vbCrLf
			MiscSections = MiscSections & ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "*   + or -  X below centerline (Front Turret)" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "*   SX = -1  - outputs + X Values on Front Turret" & vbCrLf
			MiscSections = MiscSections & "*   SX = 1 - outputs - X Values on Front Turret" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			' The front turret gets the opposite sign from CALC_INIT_CODES, and the rear turret
			' gets the same sign. Example: with chkSignX checked, init has SX=(-1), front SX=(1),
			' rear SX=(-1).
			If chkSignX.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				MiscSections = MiscSections & ":C: SX=(1)" & vbCrLf
			Else
				MiscSections = MiscSections & ":C: SX=(-1)" & vbCrLf
			End If
			If chkSignI.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				MiscSections = MiscSections & ":C: SI=(1)" & vbCrLf
			Else
				MiscSections = MiscSections & ":C: SI=(-1)" & vbCrLf
			End If
			MiscSections = MiscSections & "*-----------------------------------" & vbCrLf
			MiscSections = MiscSections & ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "*   + or -  X above centerline (Front Turret)" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "*   SX = 1 - outputs + X Values on Rear Turret" & vbCrLf
			MiscSections = MiscSections & "*   SX = -1 - outputs - X Values on Rear Turret" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			If chkSignX.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				MiscSections = MiscSections & ":C: SX=(-1)" & vbCrLf
			Else
				MiscSections = MiscSections & ":C: SX=(1)" & vbCrLf
			End If
			If chkSignI.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				MiscSections = MiscSections & ":C: SI=(-1)" & vbCrLf
			Else
				MiscSections = MiscSections & ":C: SI=(1)" & vbCrLf
			End If
		End If
		' CALC_INITIALIZE runs the init and reset routines in this listed order, ending with the
		' rounding point.
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_INITIALIZE" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_INIT_GCODES)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_INIT_MCODES)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_INIT_CODES)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_ENGMET)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_ABS_INC)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_FEED_TYPE)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_SPEED_TYPE)" & vbCrLf
		MiscSections = MiscSections & ":C: CALL(CALC_SPINDLE_DIR)" & vbCrLf
		
		MiscSections = MiscSections & ":C: CALL(CALC_ROUNDING_POINT)" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Builds the "setup" list attribute block. Each checked box adds an ATTRLIST name with its
	''' text box value as the ATTRLISTDEF default. The block is always written, even when no box is
	''' checked, and then it holds only the header and closing lines.
	''' </summary>
	Sub LoadSetup()
		
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		' SetupQuestion is inserted verbatim, so it must already carry its own line endings. It
		' goes before the closing ATTRUSED/ATTRDEFAULT/ATTREND lines.
		If SetupQuestion <> "" Then Setup = Setup & SetupQuestion
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Builds the "attachable" list attribute block into Attach, or leaves Attach empty when
	''' neither stop box is checked and AttachQuestion is empty.
	''' </summary>
	Sub LoadAttributes()
		
		' Or combines the two CheckState values bitwise. Unchecked is 0, so the test is true when
		' either box is checked or indeterminate.
		If chkProStop.CheckState Or chkOptStop.CheckState Then
			Attach = "" 
			Attach = "*-----------------------------------" & vbCrLf
			Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
			Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
			Attach = Attach & ":ATTRSEL=N" & vbCrLf
			Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
			' Both stop entries always default to 1, whatever else is on the form.
			If chkProStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			If chkOptStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			If AttachQuestion <> "" Then Attach = Attach & AttachQuestion
			Attach = Attach & ":ATTRUSED=1" & vbCrLf
			Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
			Attach = Attach & ":ATTREND" & vbCrLf
		Else 
			' With no stop boxes checked, a non-empty AttachQuestion still produces a block that
			' holds only the question lines.
			If AttachQuestion = "" Then 
				Attach = ""
			Else 
				Attach = ""
				Attach = "*-----------------------------------" & vbCrLf
				Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
				Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
				Attach = Attach & ":ATTRSEL=N" & vbCrLf
				Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
				Attach = Attach & AttachQuestion
				Attach = Attach & ":ATTRUSED=1" & vbCrLf
				Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
				Attach = Attach & ":ATTREND" & vbCrLf
			End If
		End If
		
		
	End Sub
	
	Private Sub txtTurningCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTurningCode.Enter
		
		txtTurningCode.ReadOnly = True
		
	End Sub
	
	Private Sub txtTurningCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTurningCode.Leave
		
		txtTurningCode.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Saves edits in the window back into the array that the selected list entry belongs to. For
	''' user-added sections (optSection(2) with list index 16 to 200) the text goes to
	''' SavedSections(index - 16), so index 20 writes SavedSections(4). Indexes above 200 are not
	''' stored.
	''' </summary>
	Private Sub txtWindow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.TextChanged
		
		If optSection(2).Checked = True And lstSectionList.SelectedIndex > 15 Then
			Dim Z As Integer
			For z = 16 To 200
				Dim x, y As Short
				y = CShort(z)
				x = y - 16S
				If lstSectionList.SelectedIndex = z Then
					SavedSections(x) = txtWindow.Text
				End If
			Next z
		Else
			' In every other case the text is written to the slot for the current SectionCount,
			' not to the selected list index.
			SectionNumber(SectionCount) = txtWindow.Text
		End If
		
	End Sub
	
	
	''' <summary>
	''' Editing menu commands become available while the window has focus. Toolbar items 7, 8, 9 and
	''' 11 are disabled at the same time.
	''' </summary>
	Private Sub txtWindow_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Enter
		
		mnuUndo.Enabled = True
		mnuCut.Enabled = True
		mnuCopy.Enabled = True
		mnuPaste.Enabled = True
		tbrToolBar.Items(7).Enabled = False
		tbrToolBar.Items(8).Enabled = False
		tbrToolBar.Items(9).Enabled = False
		tbrToolBar.Items(11).Enabled = False
		
	End Sub
	
	''' <summary>
	''' Only the menu items are reset on leaving; the toolbar items keep the disabled state set on
	''' Enter.
	''' </summary>
	Private Sub txtWindow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Leave
		
		mnuUndo.Enabled = False
		mnuCut.Enabled = False
		mnuCopy.Enabled = False
		mnuPaste.Enabled = False
		
	End Sub
	
	''' <summary>
	''' Dir with a bare file name looks in the current directory, so the result depends on where the
	''' process is running. The boolean result is shown as the text "True" or "False".
	''' </summary>
	Sub FileExists()
		Dim Check As String
		Check = "post.exe"
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = IIf(Dir(Trim(Check)) <> "", True, False)
		
		
	End Sub
	
	Sub LoadPostTemplate()
		
		
	End Sub
	''' <summary>
	''' Lets the user pick a .SRC file and reads only its first line to find the machine type.
	''' BadPath after CheckSource controls the flow: 3 abandons the open and 2 jumps back to TryFile
	''' to show the dialog again.
	''' </summary>
	Sub OpenFile()
		
TryFile: 
		
		dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
		dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
		dlgOpenOpen.FilterIndex = 1
		' Error trapping is off through FileOpen, so a failure opening the chosen file goes to the
		' caller instead of OnError.
		On Error GoTo 0
		If dlgOpenOpen.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
		' Forward slashes are changed to backslashes before the path is stored and opened.
		dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
		
		Path = dlgOpenOpen.FileName
		UpdateMenu()
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo OnError
		Dim LineRead As String
		Dim Length As Short
		LineRead = LineInput(1)
		FileClose(1)
		CheckSource()
		
		If BadPath = 3 Then Exit Sub
		If BadPath = 2 Then GoTo TryFile
		
		Dim y As Short
		y = 0
		' These are prefix matches, so a first line such as "*FANUCM" followed by more text
		' passes. The dispatch code below needs the line to match exactly.
		If VB.Left(LineRead, 5) = "*CINM" Then y = 1
		If VB.Left(LineRead, 7) = "*FADALM" Then y = 1
		If VB.Left(LineRead, 7) = "*FANUCM" Then y = 1
		If VB.Left(LineRead, 4) = "*HHM" Then y = 1
		If VB.Left(LineRead, 9) = "*SIEMENSM" Then y = 1
		If VB.Left(LineRead, 7) = "*FANUCT" Then y = 1
		If VB.Left(LineRead, 7) = "*OKUMAL" Then y = 1
		If VB.Left(LineRead, 9) = "*SIEMENST" Then y = 1
		If y = 0 Then
			MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
			GoTo TryFile
		Else
			' For an external template the second CheckSource call is skipped.
			If Template = "EXTERNAL_TEMPLATE" Then GoTo Skip
			CheckSource()
			If BadPath = 3 Then Exit Sub
			If BadPath = 2 Then GoTo TryFile
		End If
		
Skip: 
		' Only an exact "*SIEMENST" first line is loaded into this form. The Insert and Calc
		' routines then run in this order under a wait cursor, with the path kept as both
		' OldSource and PostName.
		If LineRead = "*SIEMENST" Then
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			Me.Text = Path
			Length = Len(Path)
			OldSource = Path
			PostName = Path
			InsertHeader()
			InsertLathe()
			InsertSections()
			CalcInitCodes()
			CalcResetReg()
			CalcGcodeMcode()
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
		End If
		
		
		Dim a As Integer
		Dim R, X As String
		Dim w As Integer
		
		' Any other known type is handed to its own program. A first line that passes the prefix
		' check but matches no entry here falls through to Exit Sub and nothing is loaded.
		For a = 1 To 32
			If LineRead = "*" & MillArray(a) Then
				' R holds the first two characters of the path, e.g. "C:" for "C:\Posts\a.src",
				' and is written to postinfo with the template mode and the full path.
				R = VB.Left(Path, 2)
				On Error GoTo OnError
				FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
				PrintLine(1, "NO_TEMPLATE")
				PrintLine(1, Path)
				PrintLine(1, R)
				FileClose(1)
				' Most mill types map to "<type>.exe", but HHM uses Heidenm.exe.
				If MillArray(a) <> "HHM" Then
					X = My.Application.Info.DirectoryPath & "\" & MillArray(a) & ".exe"
				Else 
					X = My.Application.Info.DirectoryPath & "\Heidenm.exe"
				End If
				txtMachCode.Text = X
				' After Shell starts the other program, End stops this application at once, so no
				' code after it runs.
				w = Shell(System.IO.Path.GetFullPath(X), AppWinStyle.NormalFocus)
				End
			End If
		Next a
		
		For a = 1 To 2
			If LineRead = "*" & LatheArray(a) Then
				R = VB.Left(Path, 2)
				On Error GoTo OnError
				FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
				PrintLine(1, "NO_TEMPLATE")
				PrintLine(1, Path)
				PrintLine(1, R)
				FileClose(1)
				X = My.Application.Info.DirectoryPath & "\" & LatheArray(a) & ".exe"
				txtMachCode.Text = X
				w = Shell(System.IO.Path.GetFullPath(X), AppWinStyle.NormalFocus)
				End
			End If
		Next a
		
		Exit Sub
		
' Shows a generic message and resumes at the statement after the one that failed, so reading or
' writing continues with whatever values are already in the variables.
OnError: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
		
	End Sub
	
End Class
