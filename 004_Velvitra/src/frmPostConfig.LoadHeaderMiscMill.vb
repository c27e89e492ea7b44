' Turns the settings on the post configuration form into text for a post-processor configuration
' file, kept in form-level fields. LoadHeader fills Header(1) to Header(23) with ':KEY=VALUE'
' lines; most slots hold one line and slot 19 holds ten. LoadMisc builds MiscPostParam as the
' CALC_INIT_CODES section and MiscSections as a run of further sections. LoadMill fills MillOper
' with one operation block per milling cycle type. Each method rebuilds its output from the
' current control states, and none of them reads what another one here writes, so they can be
' called in any order and again after the user edits the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every slot of Header from 1 to 23 is rewritten on each call, so no value from an earlier
	''' call survives. With Option Strict Off, a CheckState used as a condition is true when
	''' nonzero: Unchecked (0) gives FALSE, while both Checked (1) and Indeterminate (2) give TRUE.
	''' </summary>
	Sub LoadHeader()

		'Draws in the proper codes for the selected section.
		'Setting numeric format in :TEXT=CALC_INIT_NUMERIC
        If chkNumFormat(1).CheckState Then Header(1) = ":LEADING=TRUE" & vbCrLf Else Header(1) = ":LEADING=FALSE" & vbCrLf
		If chkNumFormat(2).CheckState Then Header(2) = ":TRAILING=TRUE" & vbCrLf Else Header(2) = ":TRAILING=FALSE" & vbCrLf
		If chkNumFormat(3).CheckState Then Header(3) = ":DECIMAL=TRUE" & vbCrLf Else Header(3) = ":DECIMAL=FALSE" & vbCrLf
        ' Header(4) starts at FALSE so that it has a value even if no optQuad button is checked.
        ' The tests that follow run in order, so if several buttons were checked the highest index
        ' would win.
        Header(4) = ":QUAD=FALSE" & vbCrLf
		If optQuad(1).Checked Then Header(4) = ":QUAD=TRUE" & vbCrLf
		If optQuad(2).Checked Then Header(4) = ":QUAD=NO181" & vbCrLf
		If optQuad(3).Checked Then Header(4) = ":QUAD=NO360" & vbCrLf
		If optQuad(4).Checked Then Header(4) = ":QUAD=FALSE" & vbCrLf
		If optQuad(5).Checked Then Header(4) = ":QUAD=COORD" & vbCrLf
		If chkSpaces.CheckState Then Header(5) = ":SPACE=TRUE" & vbCrLf Else Header(5) = ":SPACE=FALSE" & vbCrLf
        Header(6) = ":ARCS=CENTER" & vbCrLf
        ' The result depends only on optArc(1): checked gives CENTER, and anything else, including
        ' no button checked, gives RADIAL.
        If optArc(1).Checked Then Header(6) = ":ARCS=CENTER" & vbCrLf Else Header(6) = ":ARCS=RADIAL" & vbCrLf
        ' Combo text is copied as typed, so an empty combo produces a key with nothing after the
        ' equals sign, e.g. ':METRIC_SHIFT='.
        Header(7) = ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf
		Header(8) = ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
		Header(9) = ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
		Header(10) = ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
		If chkIntFormat(1).CheckState Then Header(11) = ":INT_LEADING=TRUE" & vbCrLf Else Header(11) = ":INT_LEADING=FALSE" & vbCrLf
		If chkIntFormat(2).CheckState Then Header(12) = ":INT_TRAILING=TRUE" & vbCrLf Else Header(12) = ":INT_TRAILING=FALSE" & vbCrLf
		If chkHelical.CheckState Then Header(13) = ":HELICAL=TRUE" & vbCrLf Else Header(13) = ":HELICAL=FALSE" & vbCrLf
		' The three axis lines start as FALSE and are then overridden by the 5-axis, X and Y
		' option tests, in that order, so a later test wins. Each block that sets a mode also
		' forces the other two slots to FALSE, so at most one of slots 14 to 16 ends up other than
		' FALSE.
		Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
		Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
        Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		If chkMulti.CheckState Then Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
		If opt5Axis(2).Checked Then
			Header(14) = ":5AXIS_MILLING=TRUE" & vbCrLf
			Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
			Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		End If
		If optXAxis(1).Checked Then Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
		' For example, if opt5Axis(2) and optXAxis(2) are both checked, this block resets the
		' 5-axis line to FALSE and leaves only X TRUE.
		If optXAxis(2).Checked Then
			Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
			Header(15) = ":4AXIS_X_MILLING=TRUE" & vbCrLf
			Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		End If
		If optXAxis(3).Checked Then
			Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
			Header(15) = ":4AXIS_X_MILLING=CENTER" & vbCrLf
			Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		End If
		If optYAxis(1).Checked Then Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
        ' The Y tests run last, so a checked optYAxis(2) or (3) decides all three axis lines
        ' regardless of the earlier choices.
        If optYAxis(2).Checked Then
            Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
            Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
            Header(16) = ":4AXIS_Y_MILLING=TRUE" & vbCrLf
        End If
        If optYAxis(3).Checked Then
            Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
            Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
            Header(16) = ":4AXIS_Y_MILLING=CENTER" & vbCrLf
        End If
		' txtMaxLine is copied without checking, so any text, numeric or not, goes into the file
		' as typed.
		Header(17) = ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
        Header(18) = ":SINGLE_MACROS=YES" & vbCrLf
		' SINGLE_MACROS is YES only when optMacroCall(1) is checked; any other state gives NO.
		If optMacroCall(1).Checked Then Header(18) = ":SINGLE_MACROS=YES" & vbCrLf Else Header(18) = ":SINGLE_MACROS=NO" & vbCrLf
		' Header(19) packs ten fixed macro-handling lines into one slot. None of them depend on
		' form controls, so this slot is identical on every call.
		Header(19) = ":MULT_MACROS=NO" & vbCrLf
		Header(19) = Header(19) & ":LAYOUT_MACROS=NO" & vbCrLf
		Header(19) = Header(19) & ":MACROS_CALL=BEFORE" & vbCrLf
		Header(19) = Header(19) & ":MACROS_MULT=AFTER" & vbCrLf
		Header(19) = Header(19) & ":MACROS_LAYOUT=BEFORE" & vbCrLf
		Header(19) = Header(19) & ":MACROS_MAIN=AFTER" & vbCrLf
		Header(19) = Header(19) & ":MACROS_OUT=CALLED" & vbCrLf
		Header(19) = Header(19) & ":MACROS_TAPE=SAME" & vbCrLf
		Header(19) = Header(19) & ":MACROS_XYZ=TRUE" & vbCrLf
		Header(19) = Header(19) & ":MACROS_ROTATE=TRUE" & vbCrLf
		If chkMacroRotate(1).CheckState Then Header(20) = ":MACRO_ROTATE_X=TRUE" & vbCrLf Else Header(20) = ":MACRO_ROTATE_X=FALSE" & vbCrLf
		If chkMacroRotate(2).CheckState Then Header(21) = ":MACRO_ROTATE_Y=TRUE" & vbCrLf Else Header(21) = ":MACRO_ROTATE_Y=FALSE" & vbCrLf
		If chkMacroRotate(3).CheckState Then Header(22) = ":MACRO_ROTATE_Z=TRUE" & vbCrLf Else Header(22) = ":MACRO_ROTATE_Z=FALSE" & vbCrLf
		If chkProbe.CheckState Then Header(23) = ":ALLOW_PROBING=TRUE" & vbCrLf Else Header(23) = ":ALLOW_PROBING=FALSE" & vbCrLf
    End Sub

	''' <summary>
	''' Builds two strings from scratch on each call. MiscPostParam holds the ':C:' calculation
	''' lines of CALC_INIT_CODES. MiscSections holds further sections, each opened by a '*' line and
	''' a ':SECTION=' line.
	''' </summary>
	Sub LoadMisc()

		' Like every section built here, this one opens with a '*' line followed by its
		' ':SECTION=' name; assigning rather than appending discards any earlier result.
		MiscPostParam = "*" & vbCrLf & ":SECTION=CALC_INIT_CODES" & vbCrLf
		MiscPostParam = MiscPostParam & ":C: DEFINING_MACRO=NO" & vbCrLf
		MiscPostParam = MiscPostParam & ":C: OFFSET_RESIDENT=NO" & vbCrLf
        ' The start, step and maximum for sequence numbers are copied from the three txtSeq boxes
        ' as typed.
        MiscPostParam = MiscPostParam & ":C: SEQ=" & txtSeq(1).Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
        If chkMMisc(3).CheckState Then MiscPostParam = MiscPostParam & ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf Else MiscPostParam = MiscPostParam & ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
        ' When chkSmallArc is on, the rounding point comes from txtArcRound. Otherwise
        ' NO_SMALL_ARC=NO is paired with a fixed rounding point of .00005, so an
        ' ARC_ROUNDING_POINT line is written in both cases.
        If chkSmallArc.CheckState Then MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=YES" & vbCrLf & ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf Else MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=NO" & vbCrLf & ":C: ARC_ROUNDING_POINT=.00005" & vbCrLf
		MiscPostParam = MiscPostParam & ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
		' optSeq(n) maps to SEQ_CONFIG=n-1, so optSeq(4) writes SEQ_CONFIG=3. If no button is
		' checked, no SEQ_CONFIG line is written. optArcCenter below uses the same shift to
		' produce AIC 0 to 3.
		If optSeq(1).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=0" & vbCrLf
		If optSeq(2).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=1" & vbCrLf
		If optSeq(3).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=2" & vbCrLf
		If optSeq(4).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=3" & vbCrLf
		If optSeq(5).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=4" & vbCrLf
		If optSeq(6).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=5" & vbCrLf
		If optArcCenter(1).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=0" & vbCrLf
		If optArcCenter(2).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=1" & vbCrLf
		If optArcCenter(3).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=2" & vbCrLf
		If optArcCenter(4).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=3" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAPID_FEEDRATE=" & txtMMisc(2).Text & vbCrLf
        ' FEEDTYPE is 1 when optIpm is checked and 2 when optIpr is; with neither checked, the key
        ' is left out.
        If optIpm.Checked Then MiscPostParam = MiscPostParam & ":C: FEEDTYPE=1" & vbCrLf
		If optIpr.Checked Then MiscPostParam = MiscPostParam & ":C: FEEDTYPE=2" & vbCrLf
		' optMulti(1) to (3) give MULTIAXIS_TYPE 0 to 2, and optMulti(4) and (5) give
		' ROTATION_DIRECTION 0 and 1. A key is written only for a checked button, so a group with
		' nothing checked omits its key.
		If optMulti(1).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=0" & vbCrLf
		If optMulti(2).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=1" & vbCrLf
		If optMulti(3).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=2" & vbCrLf
		If optMulti(4).Checked Then MiscPostParam = MiscPostParam & ":C: ROTATION_DIRECTION=0" & vbCrLf
		If optMulti(5).Checked Then MiscPostParam = MiscPostParam & ":C: ROTATION_DIRECTION=1" & vbCrLf

		'Initial Codes Are Only Used For The NO_TEMPLATE Option Since The
		'Post Search Program Will Generate Them In All Cases Where
		'A Configuration File Is Used.
        If SaveTemplate = "NO_TEMPLATE" Then MiscPostParam = MiscPostParam & InitCodes

		' The DEBUG section is placed ahead of BEFORE_ATTRIBUTES only when chkDebug is ticked,
		' which counts Checked or Indeterminate. Either branch assigns MiscSections afresh.
		If chkDebug.CheckState Then
			MiscSections = "*" & vbCrLf & ":SECTION=DEBUG" & vbCrLf
            MiscSections = MiscSections & ":T:<DEBUG><EOL>" & vbCrLf
			MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
		Else
			MiscSections = "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
		End If
        ' BEFORE_ATTRIBUTES and AFTER_ATTRIBUTES receive identical pairs of ':T:' template lines.
        MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=AFTER_ATTRIBUTES" & vbCrLf
        MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf

        ' The program stop and optional stop sections emit M00 and M01 respectively, each as a
        ' single template line.
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=program_stop" & vbCrLf
        MiscSections = MiscSections & ":T:<M:00><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=optional_stop" & vbCrLf
		MiscSections = MiscSections & ":T:<M:01><EOL>" & vbCrLf

		' The setup sheet section lists its fields in a fixed order, one template line each, with
		' no control on the form affecting it.
		MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=SETUP_SHEET_MILL" & vbCrLf
		MiscSections = MiscSections & ":T:<PART_NAME><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<S_PROGRAM_NUMBER><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<MACHINE_NAME><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<CONTROLLER_TYPE><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<S_MATERIAL><EOL>" & vbCrLf
		MiscSections = MiscSections & ":T:<S_THICKNESS><EOL>" & vbCrLf

        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=OUTPUT_ESTIMATED_TIME" & vbCrLf
        MiscSections = MiscSections & ":T:<LEFT_PAR><TIME_HOURS><TIME_MINUTES><TIME_SECONDS><EOL>" & vbCrLf

        ' The two register-reset calls run only if the post also defines a
        ' FIVE_AXIS_LINE_MOVE_MILL section, which SECTIONEXIST tests when the post runs.
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_POST_INITIALIZE" & vbCrLf
        MiscSections = MiscSections & ":C: IF SECTIONEXIST(FIVE_AXIS_LINE_MOVE_MILL) THEN" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_FIVE_AXIS_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: ENDIF" & vbCrLf

        ' CALC_INITIALIZE calls CALC_INIT_CODES, the section assembled into MiscPostParam above.
        ' It runs after the G and M code initializers and before the register reset, in the order
        ' listed.
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_INITIALIZE" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_GCODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_MCODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_CODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_ENGMET)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_ROUNDING_POINT)" & vbCrLf
    End Sub

	''' <summary>
	''' Rebuilds MillOper as fixed-position operation blocks. Each block begins at a base index with
	''' a separator line and an ':OPERID=' line, then has one ':OPERLIST=' line per ticked box, then
	''' ends with ':OPEREND'. Mill lace, for example, uses slots 1 to 8, and slots between blocks
	''' stay empty.
	''' </summary>
	Sub LoadMill()

		'Blank all fields
		' A slot that an earlier call filled from a box now unticked is emptied with the rest.
		System.Array.Clear(MillOper, 0, MillOper.Length)
        ' These are the slots that later have text appended, plus the program-stop slots that are
        ' set only conditionally. They start as empty strings instead of Nothing.
        MillOper(7) = ""
		MillOper(26) = ""
		MillOper(48) = ""
		MillOper(66) = ""
		MillOper(86) = ""
		MillOper(106) = ""
		MillOper(126) = ""
		MillOper(146) = ""
		MillOper(166) = ""
		MillOper(186) = ""
		MillOper(206) = ""
		MillOper(223) = ""
		MillOper(225) = ""
		MillOper(226) = ""
		MillOper(227) = ""
		MillOper(228) = ""

		'Draws in the proper codes for the selected section.
		MillOper(1) = "*-----------------------------------" & vbCrLf
		MillOper(2) = ":OPERID=MILL_LACE" & vbCrLf
		If chkLace(1).CheckState Then MillOper(3) = ":OPERLIST=abs inc" & vbCrLf
		If chkLace(2).CheckState Then MillOper(4) = ":OPERLIST=plane selection" & vbCrLf
		If chkLace(3).CheckState Then MillOper(5) = ":OPERLIST=coolant" & vbCrLf
		If chkLace(4).CheckState Then MillOper(6) = ":OPERLIST=x tool change" & vbCrLf
		If chkLace(5).CheckState Then MillOper(7) = ":OPERLIST=y tool change" & vbCrLf
		' Any text held in Lace is appended to slot 7 whether or not chkLace(5) is ticked; if the
		' box is unticked, slot 7 holds only that text. Each block below repeats this pattern with
		' its own string and its own last slot.
		If Lace <> "" Then MillOper(7) = MillOper(7) & Lace
		MillOper(8) = ":OPEREND" & vbCrLf

		MillOper(20) = "*-----------------------------------" & vbCrLf
		MillOper(21) = ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState Then MillOper(22) = ":OPERLIST=abs inc" & vbCrLf
		If chkPocket(2).CheckState Then MillOper(23) = ":OPERLIST=plane selection" & vbCrLf
		If chkPocket(3).CheckState Then MillOper(24) = ":OPERLIST=coolant" & vbCrLf
		If chkPocket(4).CheckState Then MillOper(25) = ":OPERLIST=x tool change" & vbCrLf
		If chkPocket(5).CheckState Then MillOper(26) = ":OPERLIST=y tool change" & vbCrLf
		If Pocket <> "" Then MillOper(26) = MillOper(26) & Pocket
		MillOper(27) = ":OPEREND" & vbCrLf

		MillOper(40) = "*-----------------------------------" & vbCrLf
		MillOper(41) = ":OPERID=MILL_PROFILING" & vbCrLf
		' Profiling has seven options, two more than most blocks, so it spans slots 40 to 49 and
		' its appended text goes into slot 48.
		If chkProfile(1).CheckState Then MillOper(42) = ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(2).CheckState Then MillOper(43) = ":OPERLIST=display tool offset" & vbCrLf
		If chkProfile(3).CheckState Then MillOper(44) = ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then MillOper(45) = ":OPERLIST=plane selection" & vbCrLf
		If chkProfile(5).CheckState Then MillOper(46) = ":OPERLIST=coolant" & vbCrLf
		If chkProfile(6).CheckState Then MillOper(47) = ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(7).CheckState Then MillOper(48) = ":OPERLIST=y tool change" & vbCrLf
		If Profile <> "" Then MillOper(48) = MillOper(48) & Profile
		MillOper(49) = ":OPEREND" & vbCrLf

		MillOper(60) = "*-----------------------------------" & vbCrLf
		MillOper(61) = ":OPERID=MILL_MISC" & vbCrLf
		If chkMisc(1).CheckState Then MillOper(62) = ":OPERLIST=abs inc" & vbCrLf
		If chkMisc(2).CheckState Then MillOper(63) = ":OPERLIST=plane selection" & vbCrLf
		If chkMisc(3).CheckState Then MillOper(64) = ":OPERLIST=coolant" & vbCrLf
		If chkMisc(4).CheckState Then MillOper(65) = ":OPERLIST=x tool change" & vbCrLf
		If chkMisc(5).CheckState Then MillOper(66) = ":OPERLIST=y tool change" & vbCrLf
		If Misc <> "" Then MillOper(66) = MillOper(66) & Misc
		MillOper(67) = ":OPEREND" & vbCrLf

		MillOper(80) = "*-----------------------------------" & vbCrLf
		MillOper(81) = ":OPERID=MILL_UV_CUT" & vbCrLf
		If chkUV(1).CheckState Then MillOper(82) = ":OPERLIST=abs inc" & vbCrLf
		If chkUV(2).CheckState Then MillOper(83) = ":OPERLIST=plane selection" & vbCrLf
		If chkUV(3).CheckState Then MillOper(84) = ":OPERLIST=coolant" & vbCrLf
		If chkUV(4).CheckState Then MillOper(85) = ":OPERLIST=x tool change" & vbCrLf
		If chkUV(5).CheckState Then MillOper(86) = ":OPERLIST=y tool change" & vbCrLf
		If UVcut <> "" Then MillOper(86) = MillOper(86) & UVcut
		MillOper(87) = ":OPEREND" & vbCrLf

		MillOper(100) = "*-----------------------------------" & vbCrLf
		MillOper(101) = ":OPERID=MILL_SLICE_CUT" & vbCrLf
		If chkSlice(1).CheckState Then MillOper(102) = ":OPERLIST=abs inc" & vbCrLf
		If chkSlice(2).CheckState Then MillOper(103) = ":OPERLIST=plane selection" & vbCrLf
		If chkSlice(3).CheckState Then MillOper(104) = ":OPERLIST=coolant" & vbCrLf
		If chkSlice(4).CheckState Then MillOper(105) = ":OPERLIST=x tool change" & vbCrLf
		If chkSlice(5).CheckState Then MillOper(106) = ":OPERLIST=y tool change" & vbCrLf
		If Slice <> "" Then MillOper(106) = MillOper(106) & Slice
		MillOper(107) = ":OPEREND" & vbCrLf

		MillOper(120) = "*-----------------------------------" & vbCrLf
		MillOper(121) = ":OPERID=MILL_ROUGH_CUT" & vbCrLf
		If chkRough(1).CheckState Then MillOper(122) = ":OPERLIST=abs inc" & vbCrLf
		If chkRough(2).CheckState Then MillOper(123) = ":OPERLIST=plane selection" & vbCrLf
		If chkRough(3).CheckState Then MillOper(124) = ":OPERLIST=coolant" & vbCrLf
		If chkRough(4).CheckState Then MillOper(125) = ":OPERLIST=x tool change" & vbCrLf
		If chkRough(5).CheckState Then MillOper(126) = ":OPERLIST=y tool change" & vbCrLf
		If Rough <> "" Then MillOper(126) = MillOper(126) & Rough
		MillOper(127) = ":OPEREND" & vbCrLf

		MillOper(140) = "*-----------------------------------" & vbCrLf
		MillOper(141) = ":OPERID=MILL_CURVE_CUT" & vbCrLf
		If chkCurve(1).CheckState Then MillOper(142) = ":OPERLIST=abs inc" & vbCrLf
		If chkCurve(2).CheckState Then MillOper(143) = ":OPERLIST=plane selection" & vbCrLf
		If chkCurve(3).CheckState Then MillOper(144) = ":OPERLIST=coolant" & vbCrLf
		If chkCurve(4).CheckState Then MillOper(145) = ":OPERLIST=x tool change" & vbCrLf
		If chkCurve(5).CheckState Then MillOper(146) = ":OPERLIST=y tool change" & vbCrLf
		If Curve <> "" Then MillOper(146) = MillOper(146) & Curve
		MillOper(147) = ":OPEREND" & vbCrLf

		MillOper(160) = "*-----------------------------------" & vbCrLf
		MillOper(161) = ":OPERID=MILL_TOPO_CUT" & vbCrLf
		If chkTopo(1).CheckState Then MillOper(162) = ":OPERLIST=abs inc" & vbCrLf
		If chkTopo(2).CheckState Then MillOper(163) = ":OPERLIST=plane selection" & vbCrLf
		If chkTopo(3).CheckState Then MillOper(164) = ":OPERLIST=coolant" & vbCrLf
		If chkTopo(4).CheckState Then MillOper(165) = ":OPERLIST=x tool change" & vbCrLf
		If chkTopo(5).CheckState Then MillOper(166) = ":OPERLIST=y tool change" & vbCrLf
		If Topo <> "" Then MillOper(166) = MillOper(166) & Topo
		MillOper(167) = ":OPEREND" & vbCrLf

		MillOper(180) = "*-----------------------------------" & vbCrLf
		MillOper(181) = ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
		If chkFree(1).CheckState Then MillOper(182) = ":OPERLIST=abs inc" & vbCrLf
		If chkFree(2).CheckState Then MillOper(183) = ":OPERLIST=plane selection" & vbCrLf
		If chkFree(3).CheckState Then MillOper(184) = ":OPERLIST=coolant" & vbCrLf
		If chkFree(4).CheckState Then MillOper(185) = ":OPERLIST=x tool change" & vbCrLf
		If chkFree(5).CheckState Then MillOper(186) = ":OPERLIST=y tool change" & vbCrLf
		If Freeform <> "" Then MillOper(186) = MillOper(186) & Freeform
		MillOper(187) = ":OPEREND" & vbCrLf

        MillOper(200) = "*-----------------------------------" & vbCrLf
        MillOper(201) = ":OPERID=MILL_PENCIL_CUT" & vbCrLf
        If chkPencil(1).CheckState Then MillOper(202) = ":OPERLIST=abs inc" & vbCrLf
        If chkPencil(2).CheckState Then MillOper(203) = ":OPERLIST=plane selection" & vbCrLf
        If chkPencil(3).CheckState Then MillOper(204) = ":OPERLIST=coolant" & vbCrLf
        If chkPencil(4).CheckState Then MillOper(205) = ":OPERLIST=x tool change" & vbCrLf
        If chkPencil(5).CheckState Then MillOper(206) = ":OPERLIST=y tool change" & vbCrLf
        If Pencil <> "" Then MillOper(206) = MillOper(206) & Pencil
        MillOper(207) = ":OPEREND" & vbCrLf

        MillOper(220) = "*-----------------------------------" & vbCrLf
        MillOper(221) = ":OPERID=MILL_MACRO" & vbCrLf
        ' The macro block has only two options and ends at slot 224, directly followed by the
        ' program-stop block in slots 225 to 228.
        If chkMacro(1).CheckState Then MillOper(222) = ":OPERLIST=using work coord" & vbCrLf
        If chkMacro(2).CheckState Then MillOper(223) = ":OPERLIST=sub work coord" & vbCrLf
        If Macro <> "" Then MillOper(223) = MillOper(223) & Macro
        MillOper(224) = ":OPEREND" & vbCrLf

        ' Unlike the other tests, this one compares against CheckState.Checked, so an
        ' Indeterminate box does not count. If neither box is Checked, slots 225 to 228 stay empty
        ' from the reset at the top.
        If chkOperCW(1).CheckState = CheckState.Checked Or chkOperCW(2).CheckState = CheckState.Checked Then
            MillOper(225) = "*-----------------------------------" & vbCrLf
            MillOper(226) = ":OPERID=Post Program Stop" & vbCrLf
            MillOper(227) = ":OPERLIST=tape output" & vbCrLf
            MillOper(228) = ":OPEREND" & vbCrLf
        End If

	End Sub
End Class
