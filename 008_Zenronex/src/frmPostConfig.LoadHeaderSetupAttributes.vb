' Turns the state of this form's check boxes, option buttons, combo boxes and text boxes into text
' for a post-processor definition, stored in fields it shares with the rest of the form.
' LoadHeader fills Header slots 1 to 26 with ':KEY=VALUE' lines. LoadMisc builds the
' CALC_INIT_CODES parameter block in MiscPostParam and a run of fixed and turret-dependent
' sections in MiscSections. LoadSetup builds the 'setup' LIST attribute in Setup. Each builder
' overwrites its target rather than appending, so a repeated call reflects only the current
' control state, and every generated line ends in vbCrLf. The remaining handlers copy the text of
' c into SavedSections or SectionNumber as it changes, and switch edit menu and toolbar items as c
' gains and loses focus.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each of slots 1 to 26 gets exactly one line; slot 0 is not touched here. Check boxes are
	''' tested through CheckState in a Boolean context, which Option Strict Off allows: Unchecked is
	''' 0 and so false, while Checked and Indeterminate are nonzero and both give TRUE.
	''' </summary>
	Public Sub LoadHeader()
		
		'check if checked then load specific lines of post parameters and
		'then save them to an array
		
		If chkNumFormat(1).CheckState Then
			Header(1) = ":LEADING=TRUE" & vbCrLf
		Else
			Header(1) = ":LEADING=FALSE" & vbCrLf
		End If
		
		If chkNumFormat(2).CheckState Then
			Header(2) = ":TRAILING=TRUE" & vbCrLf
		Else
			Header(2) = ":TRAILING=FALSE" & vbCrLf
		End If
		
		If chkNumFormat(3).CheckState Then
			Header(3) = ":DECIMAL=TRUE" & vbCrLf
		Else
			Header(3) = ":DECIMAL=FALSE" & vbCrLf
		End If
		
		' QUAD starts at FALSE, and each checked option overwrites it in index order. With none of
		' optQuad(1) to optQuad(5) checked the line stays ':QUAD=FALSE', and optQuad(4) writes
		' that same value explicitly.
		Header(4) = ":QUAD=FALSE" & vbCrLf
		If optQuad(1).Checked Then Header(4) = ":QUAD=TRUE" & vbCrLf
		If optQuad(2).Checked Then Header(4) = ":QUAD=NO181" & vbCrLf
		If optQuad(3).Checked Then Header(4) = ":QUAD=NO360" & vbCrLf
		If optQuad(4).Checked Then Header(4) = ":QUAD=FALSE" & vbCrLf
        If optQuad(5).Checked Then Header(4) = ":QUAD=COORD" & vbCrLf
		
		If chkSpaces.CheckState Then
			Header(5) = ":SPACE=TRUE" & vbCrLf
		Else
			Header(5) = ":SPACE=FALSE" & vbCrLf
		End If
		
		' The If/Else below always replaces this value. Only optArc(1) gives CENTER; any other
		' state, including no arc option checked, gives RADIAL.
		Header(6) = ":ARCS=CENTER" & vbCrLf
		If optArc(1).Checked Then
			Header(6) = ":ARCS=CENTER" & vbCrLf
		Else
			Header(6) = ":ARCS=RADIAL" & vbCrLf
		End If
		
		' Combo box text is copied verbatim with no validation, so a blank box gives a key with
		' nothing after the equals sign, for example ':G_LEFT_PLACES=' when cboGlobal(1) is empty.
		Header(7) = ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf
		Header(8) = ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
		Header(9) = ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
		Header(10) = ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
		
		If chkIntFormat(1).CheckState Then
			Header(11) = ":INT_LEADING=TRUE" & vbCrLf
		Else
			Header(11) = ":INT_LEADING=FALSE" & vbCrLf
		End If
		
		If chkIntFormat(2).CheckState Then
			Header(12) = ":INT_TRAILING=TRUE" & vbCrLf
		Else
			Header(12) = ":INT_TRAILING=FALSE" & vbCrLf
		End If
		
		If chkDualSpindle.CheckState Then
			Header(13) = ":DUAL_SPINDLE=TRUE" & vbCrLf
		Else
			Header(13) = ":DUAL_SPINDLE=FALSE" & vbCrLf
		End If
		
		' txtMaxLine is copied as typed too; an entry of 80 becomes ':MAXIMUM_LINE=80'.
		Header(14) = ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
		
		' These four macro keys are fixed and do not depend on any control on the form.
		Header(15) = ":SINGLE_MACROS=NO" & vbCrLf
		Header(16) = ":MULT_MACROS=NO" & vbCrLf
		Header(17) = ":MACROS_MAIN=AFTER" & vbCrLf
		Header(18) = ":MACROS_TAPE=SEPARATE" & vbCrLf
		
		' Slot 19 writes the DUAL_SPINDLE key a second time from the same chkDualSpindle, read
		' through Checked rather than CheckState, so slots 13 and 19 carry the same flag.
		Header(19) = ":DUAL_SPINDLE=FALSE" & vbCrLf
		If chkDualSpindle.Checked = True Then Header(19) = ":DUAL_SPINDLE=TRUE" & vbCrLf

		' Slots 20 to 26 follow one pattern: default FALSE, switched to TRUE only when the
		' matching box is checked, so an unchecked box never keeps a TRUE left over from an
		' earlier call.
		Header(20) = ":SORT_BY_TURRET=FALSE" & vbCrLf
		If chkSortByTurret.Checked = True Then Header(20) = ":SORT_BY_TURRET=TRUE" & vbCrLf

		Header(21) = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE" & vbCrLf
		If chkAllowFirstFeedSyncCannedCycle.Checked = True Then Header(21) = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE" & vbCrLf

		Header(22) = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE" & vbCrLf
		If chkAllowBaxisOffsetRear.Checked = True Then Header(22) = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE" & vbCrLf

		Header(23) = ":ALLOW_PART_MAX_RPM=FALSE" & vbCrLf
		If chkAllowPartMAXRPM.Checked = True Then Header(23) = ":ALLOW_PART_MAX_RPM=TRUE" & vbCrLf

		Header(24) = ":ALLOW_MAX_RPM_BY_OPER=FALSE" & vbCrLf
		If chkAllowMAXRPMOper.Checked = True Then Header(24) = ":ALLOW_MAX_RPM_BY_OPER=TRUE" & vbCrLf

		Header(25) = ":GENERIC_POST=FALSE" & vbCrLf
		If chkGenericPost.Checked = True Then Header(25) = ":GENERIC_POST=TRUE" & vbCrLf

		Header(26) = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=FALSE" & vbCrLf
		If chkTurnBaxisSimultaneus.Checked = True Then Header(26) = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE" & vbCrLf
	End Sub


	''' <summary>
	''' MiscPostParam is rebuilt from scratch. The first assignment replaces any earlier content
	''' with a '*' line and the CALC_INIT_CODES section header, and every later line appends a ':C:'
	''' assignment to that section. MiscSections is reset the same way further down.
	''' </summary>
	Public Sub LoadMisc()
		
		'check if checked then load specific lines of post parameters and
		'then save them to an array
		
		MiscPostParam = "*" & vbCrLf & ":SECTION=CALC_INIT_CODES" & vbCrLf
		' Sequence start, increment and maximum come from txtSeq(1) to txtSeq(3) as typed; entries
		' of 10 and 5 give ':C: SEQ=10' and ':C: SEQ_INCREMENT=5'.
		MiscPostParam = MiscPostParam & ":C: SEQ=" & txtSeq(1).Text & vbCrLf
		MiscPostParam = MiscPostParam & ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
		MiscPostParam = MiscPostParam & ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
		
		' RAD_OR_DIAM is 1 for radius and 2 for diameter; if neither option is checked, no
		' RAD_OR_DIAM line is written.
		If optRad.Checked Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM=1" & vbCrLf
		If optDiam.Checked Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM=2" & vbCrLf
		
		' AIC is the option index minus one, so optArcCenter(3) writes ':C: AIC=2'; with no option
		' checked the line is omitted.
		If optArcCenter(1).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=0" & vbCrLf
		If optArcCenter(2).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=1" & vbCrLf
		If optArcCenter(3).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=2" & vbCrLf
		If optArcCenter(4).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=3" & vbCrLf
		
		' Here a positive sign is written bare as 'SX=1' and a negative one as '(-1)'. The same
		' two boxes feed the rear-turret section further down, where the positive form is written
		' as '(1)'.
		If chkSignX.CheckState Then
			MiscPostParam = MiscPostParam & ":C: SX=(-1)" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: SX=1" & vbCrLf
		End If
		
		If chkSignI.CheckState Then
			MiscPostParam = MiscPostParam & ":C: SI=(-1)" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: SI=1" & vbCrLf
		End If
		
		' CURRENT_MODE is always 1. SEQ_CONFIG uses the same index-minus-one rule as AIC, so
		' optSeq(5) writes 'SEQ_CONFIG=4'.
		MiscPostParam = MiscPostParam & ":C: CURRENT_MODE=1" & vbCrLf
		If optSeq(1).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=0" & vbCrLf
        If optSeq(2).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=1" & vbCrLf
        If optSeq(3).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=2" & vbCrLf
        If optSeq(4).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=3" & vbCrLf
        If optSeq(5).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=4" & vbCrLf
		If optSeq(6).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=5" & vbCrLf

		' Options 4, 5 and 6 also emit P_SEQ=999, and options 1 to 3 write no P_SEQ line;
		' optSeq(6) therefore produces 'SEQ_CONFIG=5' followed by 'P_SEQ=999'.
		If optSeq(4).Checked Then MiscPostParam = MiscPostParam & ":C: P_SEQ=999" & vbCrLf
		If optSeq(5).Checked Then MiscPostParam = MiscPostParam & ":C: P_SEQ=999" & vbCrLf
		If optSeq(6).Checked Then MiscPostParam = MiscPostParam & ":C: P_SEQ=999" & vbCrLf

		' With small-arc suppression on, the rounding point comes from txtArcRound; with it off, a
		' fixed .00005 is written, so the ARC_ROUNDING_POINT key is present either way.
		If chkSmallArc.CheckState Then
			MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=YES" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=NO" & vbCrLf
			MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=.00005" & vbCrLf
		End If
		
		' Gauge options map 1 to (-1), 2 to (1) and 3 to (0), identically for Z and X; if no
		' option is checked, no gauge line is written.
		If optZGauge(1).Checked Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(-1)" & vbCrLf
		If optZGauge(2).Checked Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(1)" & vbCrLf
		If optZGauge(3).Checked Then MiscPostParam = MiscPostParam & ":C: ZGAUGE=(0)" & vbCrLf
		
		If optXGauge(1).Checked Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(-1)" & vbCrLf
		If optXGauge(2).Checked Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(1)" & vbCrLf
		If optXGauge(3).Checked Then MiscPostParam = MiscPostParam & ":C: XGAUGE=(0)" & vbCrLf
		
		MiscPostParam = MiscPostParam & ":C: DOING_MACROS=0" & vbCrLf

		' These '*' lines are fixed explanatory text placed ahead of the key they describe; the
		' doubled quotes produce literal quote marks around 1 and 0 in the output.
		MiscPostParam = MiscPostParam & "*   if this value is ""1"" then it will be OPR_CAP model, if ""0"" then it will force output with CAP is checked on." & vbCrLf
		If chkOperMaxRPMModal.Checked Then
			MiscPostParam = MiscPostParam & ":C: S_RPM_CAP_MODAL=1" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: S_RPM_CAP_MODAL=0" & vbCrLf
		End If
		
		MiscPostParam = MiscPostParam & "*   if this value is ""1"" then if will force the CAP on each tool change." & vbCrLf
		If chkForceMaxRPMPerToolChange.Checked Then
			MiscPostParam = MiscPostParam & ":C: FORCE_RPM_MAX_EACH_TOOL=1" & vbCrLf
		Else
			MiscPostParam = MiscPostParam & ":C: FORCE_RPM_MAX_EACH_TOOL=0" & vbCrLf
		End If

		' The check box and the key run opposite ways: checking chkFilePerTurret writes
		' NOT_USING_MULTIPLE_FILES=NO, and leaving it clear writes YES.
		MiscPostParam = MiscPostParam & "* This determines if outputting a file per turret or not, if set to YES the it will only create one file for all turrets." & vbCrLf
		If chkFilePerTurret.Checked Then
            MiscPostParam = MiscPostParam & ":C: NOT_USING_MULTIPLE_FILES=NO" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: NOT_USING_MULTIPLE_FILES=YES" & vbCrLf
        End If

        MiscPostParam = MiscPostParam & "* if NOT_USING_MULTIPLE_FILES=YES then This determines if outputting seq numbers per turret or not," & vbCrLf
        MiscPostParam = MiscPostParam & "* if set to YES then it will resequence at the start of a new turret." & vbCrLf
		If chkSeqPerTurret.Checked Then
            MiscPostParam = MiscPostParam & ":C: SEQ_NUMBERS_PER_TURRET=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SEQ_NUMBERS_PER_TURRET=NO" & vbCrLf
        End If

        If chkWorkCoordinate.Checked Then
            MiscPostParam = MiscPostParam & ":C: WORK_COORDINATE_SUPPORT=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: WORK_COORDINATE_SUPPORT=NO" & vbCrLf
        End If

        If chkWorkSubCoordinates.Checked Then
            MiscPostParam = MiscPostParam & ":C: WORK_AND_SUB_SUPPORT=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: WORK_AND_SUB_SUPPORT=NO" & vbCrLf
        End If

        ' Turret count is derived from the axis option as axes divided by two, so 2, 4, 6 and 8
        ' axes give 1, 2, 3 and 4 turrets.
        If opt2Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=1" & vbCrLf
		If opt4Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=2" & vbCrLf
		If opt6Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=3" & vbCrLf
		If opt8Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=4" & vbCrLf
		' InitCodes is appended to the end of the CALC_INIT_CODES block only when SaveTemplate
		' holds exactly 'NO_TEMPLATE'.
		If SaveTemplate = "NO_TEMPLATE" Then
			MiscPostParam = MiscPostParam & InitCodes
		End If
		' MiscSections restarts here with the operator-comment section. It then adds the fixed
		' blocks in a set order: optional DEBUG, BEFORE_ATTRIBUTES, AFTER_ATTRIBUTES, program_stop
		' with M00, optional_stop with M01, the lathe setup-sheet fields, and the estimated time.
		MiscSections = "*" & vbCrLf & ":SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
		MiscSections = MiscSections & ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
		' When chkDebug is set, the DEBUG section is inserted ahead of BEFORE_ATTRIBUTES. Both
		' branches write the BEFORE_ATTRIBUTES header, so the two lines that follow always belong
		' to that section.
		If chkDebug.CheckState Then
			MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=DEBUG" & vbCrLf
			MiscSections = MiscSections & ":T:<DEBUG><EOL>" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
		Else
			MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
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
        ' Rear and front turret sign sections are written only for 4, 6 or 8 axes. A 2-axis post
        ' gets neither, and its signs come only from the SX and SI lines in CALC_INIT_CODES.
        If opt4Axis.Checked Or opt6Axis.Checked Or opt8Axis.Checked Then
            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*-----------------------------------" & vbCrLf
            MiscSections = MiscSections & ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*   + or -  X above centerline (Front Turret)" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*   SX = 1 - outputs + X Values on Rear Turret" & vbCrLf
            MiscSections = MiscSections & "*   SX = -1 - outputs - X Values on Rear Turret" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf

            ' The rear section reuses chkSignX and chkSignI, the same boxes read for
            ' CALC_INIT_CODES, so within one call the rear sign matches the initial one.
            If chkSignX.CheckState Then
                MiscSections = MiscSections & ":C: SX=(-1)" & vbCrLf
            Else
                MiscSections = MiscSections & ":C: SX=(1)" & vbCrLf
            End If

            If chkSignI.CheckState Then
                MiscSections = MiscSections & ":C: SI=(-1)" & vbCrLf
            Else
                MiscSections = MiscSections & ":C: SI=(1)" & vbCrLf
            End If

            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*-----------------------------------" & vbCrLf
            MiscSections = MiscSections & ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*   + or -  X below centerline (Front Turret)" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf
            MiscSections = MiscSections & "*   SX = -1  - outputs + X Values on Front Turret" & vbCrLf
            MiscSections = MiscSections & "*   SX = 1 - outputs - X Values on Front Turret" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf

            ' The front section reads its own boxes, chkSignXFront and chkSignIFront, so the front
            ' and rear signs can differ.
            If chkSignXFront.CheckState Then
                MiscSections = MiscSections & ":C: SX=(-1)" & vbCrLf
            Else
                MiscSections = MiscSections & ":C: SX=(1)" & vbCrLf
            End If

            If chkSignIFront.CheckState Then
                MiscSections = MiscSections & ":C: SI=(-1)" & vbCrLf
            Else
                MiscSections = MiscSections & ":C: SI=(1)" & vbCrLf
            End If
        End If
        ' CALC_INITIALIZE calls its routines in a fixed order, with CALC_INIT_CODES (the block
        ' held in MiscPostParam) third and CALC_ROUNDING_POINT last before the closing '*'.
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
		MiscSections = MiscSections & "*" & vbCrLf
		
		' For any setup with opt2Axis clear, the first line appended here is one more CALL that
		' still belongs to CALC_INITIALIZE, because no section header comes before it; the
		' CALC_CONFIGURE_TURRETS section it calls is defined right after. The test is on opt2Axis
		' alone, whereas the sign sections above test the other three axis options.
		If opt2Axis.Checked = False Then
			MiscSections = MiscSections & "* this CALC section was added for multi turret support" & vbCrLf
			MiscSections = MiscSections & ":C: CALL(CALC_CONFIGURE_TURRETS)" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & ":SECTION=CALC_CONFIGURE_TURRETS" & vbCrLf
			MiscSections = MiscSections & ":C: TOTAL_TURRETS=(NUM_TURRETS_REAR+NUM_TURRETS_FRONT)" & vbCrLf
			' In the generated logic, fewer than three turrets sets the file numbers to 1, 2, 0, 0
			' and returns early. Otherwise it starts from 1, 2, 3, 4 and, for exactly three
			' turrets, zeroes the missing slot. For example, 2 rear and 1 front gives 1, 2, 3, 0,
			' while 2 rear and 2 front keeps 1, 2, 3, 4.
			MiscSections = MiscSections & ":C: IF TOTAL_TURRETS<3 THEN" & vbCrLf
			MiscSections = MiscSections & ":C: REAR_ONE_FILE=1" & vbCrLf
			MiscSections = MiscSections & ":C: FRONT_ONE_FILE=2" & vbCrLf
			MiscSections = MiscSections & ":C: REAR_TWO_FILE=0" & vbCrLf
			MiscSections = MiscSections & ":C: FRONT_TWO_FILE=0" & vbCrLf
			MiscSections = MiscSections & ":C: RETURN" & vbCrLf
			MiscSections = MiscSections & ":C: ENDIF" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "* Zenronex Format M1000 P1234" & vbCrLf
			MiscSections = MiscSections & "* if 1 rear turret and 1 front turret then no P numbers needed." & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf
			MiscSections = MiscSections & "* depending on machines configuration you may need to modify the order of turrets below, this is only an example" & vbCrLf
			MiscSections = MiscSections & "* if 2 rear turrets and 1 front turret then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=3, FRONT_TWO_FILE=0 - P123" & vbCrLf
			MiscSections = MiscSections & "* if 1 rear turret and 2 front turrets then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=0, FRONT_TWO_FILE=3 - P123" & vbCrLf
			MiscSections = MiscSections & "* if 2 rear turrets and 2 front turrets then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=3, FRONT_TWO_FILE=4 - P1234" & vbCrLf
			MiscSections = MiscSections & ":C: REAR_ONE_FILE=1" & vbCrLf
			MiscSections = MiscSections & ":C: FRONT_ONE_FILE=2" & vbCrLf
			MiscSections = MiscSections & ":C: REAR_TWO_FILE=3" & vbCrLf
			MiscSections = MiscSections & ":C: FRONT_TWO_FILE=4" & vbCrLf
			MiscSections = MiscSections & ":C: IF TOTAL_TURRETS=3 THEN" & vbCrLf
			MiscSections = MiscSections & ":C:    IF NUM_TURRETS_REAR=2 AND NUM_TURRETS_FRONT=1 THEN" & vbCrLf
			MiscSections = MiscSections & ":C:    REAR_ONE_FILE=1" & vbCrLf
			MiscSections = MiscSections & ":C:    FRONT_ONE_FILE=2" & vbCrLf
			MiscSections = MiscSections & ":C:    REAR_TWO_FILE=3" & vbCrLf
			MiscSections = MiscSections & ":C:    FRONT_TWO_FILE=0" & vbCrLf
			MiscSections = MiscSections & ":C:    ENDIF" & vbCrLf
			MiscSections = MiscSections & ":C:    IF NUM_TURRETS_REAR=1 AND NUM_TURRETS_FRONT=2 THEN" & vbCrLf
			MiscSections = MiscSections & ":C:    REAR_ONE_FILE=1" & vbCrLf
			MiscSections = MiscSections & ":C:    FRONT_ONE_FILE=2" & vbCrLf
			MiscSections = MiscSections & ":C:    REAR_TWO_FILE=0" & vbCrLf
			MiscSections = MiscSections & ":C:    FRONT_TWO_FILE=3" & vbCrLf
			MiscSections = MiscSections & ":C:    ENDIF" & vbCrLf
			MiscSections = MiscSections & ":C: ENDIF" & vbCrLf
			MiscSections = MiscSections & "*-----------------------------------" & vbCrLf
		End If
		
	End Sub
	
	
	''' <summary>
	''' Setup is rebuilt as one LIST attribute named setup. It has a header of ATTRNAME, ATTRTYPE,
	''' ATTRSEL and ATTRTITLE, then one ATTRLIST and ATTRLISTDEF pair for each checked box, then the
	''' closing ATTRUSED, ATTRDEFAULT and ATTREND lines. The pairs appear in the order of the checks
	''' below, and each default is the matching text box's content as typed.
	''' </summary>
	Public Sub LoadSetup()
		
		Setup = "*-----------------------------------" & vbCrLf & ":ATTRNAME=setup" & vbCrLf & ":ATTRTYPE=LIST" & vbCrLf & ":ATTRSEL=N" & vbCrLf & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		' Preset labels use axis letters. Rear turret 1 uses z and x and front turret 1 uses w and
		' u; turret 2 labels add a rear2 or front2 prefix, and sub-spindle entries add 'sub'.
		If chkRear1MainZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1MainXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		If chkRear1SubXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		
		If chkFront1MainZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		If chkFront1MainXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		If chkFront1SubZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		If chkFront1SubXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
		
		If chkRear2MainZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		If chkRear2MainXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		If chkRear2SubZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		If chkRear2SubXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		
		If chkFront2MainZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		If chkFront2MainXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		If chkFront2SubZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		If chkFront2SubXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
		End If
		
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' A non-empty SetupQuestion is inserted after the list entries and before the closing
		' lines, so it stays inside the same attribute block. If no box is checked and
		' SetupQuestion is empty, the attribute still gets its header and closing lines but no
		' list entries.
		If SetupQuestion <> "" Then
			Setup = Setup & SetupQuestion
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
	End Sub
	
	Public Sub LoadAttributes()
	End Sub
	
	''' <summary>
	''' Entering the turning-code box makes it read-only, so its text can be selected but not typed
	''' over.
	''' </summary>
	Private Sub txtTurningCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTurningCode.Enter
		txtTurningCode.ReadOnly = True
	End Sub
	
	''' <summary>
	''' Leaving the box sets Enabled to True; this handler does not change ReadOnly.
	''' </summary>
	Private Sub txtTurningCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTurningCode.Leave
		txtTurningCode.Enabled = True
	End Sub
	
	''' <summary>
	''' Runs on every text change of c and copies c.Text into one of two stores, chosen by the
	''' section option and the current list selection.
	''' </summary>
	Private Sub txtWindow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles c.TextChanged
		' Indices 32 to 200 store into SavedSections(index - 32); for example index 40 goes to
		' SavedSections(8). Indices above 200 match nothing in the loop, so their text is not kept.
		If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
			Dim x As Short
			Dim j As Integer
			' The loop always makes all 169 passes, but only the pass whose j equals the selected
			' index writes, so at most one slot changes per keystroke.
			For j = 32 To 200
				x = j - 32
				If lstSectionList.SelectedIndex = j Then SavedSections(x) = c.Text
			Next j
		Else
			' Otherwise the text goes to SectionNumber at slot SectionCount, whatever that counter
			' holds at the moment.
			SectionNumber(SectionCount) = c.Text
		End If
	End Sub
	
	''' <summary>
	''' Entering c turns on the Undo, Cut, Copy and Paste menu items and turns off toolbar items 7,
	''' 8, 9 and 11. The toolbar items are addressed by position, so reordering the toolbar changes
	''' which buttons are affected.
	''' </summary>
	Private Sub txtWindow_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles c.Enter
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
	''' Leaving c turns the four edit menu items off again; this handler does not re-enable the
	''' toolbar items that were turned off on entry.
	''' </summary>
	Private Sub txtWindow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles c.Leave
		mnuUndo.Enabled = False
		mnuCut.Enabled = False
		mnuCopy.Enabled = False
		mnuPaste.Enabled = False
	End Sub
End Class
