' Turns the settings on the post-processor configuration form into text made of colon-prefixed
' KEY=VALUE lines, each ended with CR LF. LoadHeader fills numbered slots of the shared Header
' array with one setting per slot; slot 19 instead holds a fixed group of settings. LoadMisc
' rebuilds two strings, MiscPostParam and MiscSections, in which a "*" line and a ":SECTION=" line
' open each section and ":C:" or ":T:" lines fill it. Both methods only read controls and
' overwrite these members, so calling either one again after the user edits the form replaces the
' earlier text. Neither method calls the other, and LoadMisc also reads SaveTemplate and InitCodes
' as they stand when it runs.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Note: the following code is required by the Windows Form Designer
    'Do not modify it using the code editor.
#End Region
    Sub LoadHeader()
        ' Each CheckState test in this method coerces the enum to Boolean, so Unchecked (0) gives
        ' FALSE while both Checked (1) and Indeterminate (2) give TRUE.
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
        ' QUAD starts as FALSE and each checked optQuad button then overwrites it in index order,
        ' so the last checked index wins; for example, a checked optQuad(3) gives NO360, and with
        ' none checked the default stays.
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
        Header(6) = ":ARCS=CENTER" & vbCrLf
        ' Only a checked optArc(1) gives CENTER; any other state, including no optArc button
        ' checked, falls to RADIAL.
        If optArc(1).Checked Then
            Header(6) = ":ARCS=CENTER" & vbCrLf
        Else
            Header(6) = ":ARCS=RADIAL" & vbCrLf
        End If
        ' The combo and text box values on these lines are copied verbatim with no parsing or
        ' range check, so an empty box gives a key with nothing after the equals sign, such as
        ' ":METRIC_SHIFT=" followed by CR LF.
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

        ' The three milling axis flags are fixed at FALSE whatever the form shows; nothing in this
        ' method sets Header(13), so that slot keeps whatever value it held before.
        Header(14) = ":5AXIS_MILLING=FALSE" & vbCrLf
        Header(15) = ":4AXIS_X_MILLING=FALSE" & vbCrLf
        Header(16) = ":4AXIS_Y_MILLING=FALSE" & vbCrLf
        Header(17) = ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
        Header(18) = ":SINGLE_MACROS=YES" & vbCrLf
        ' Only a checked optMacroCall(1) gives YES, and any other state gives NO.
        If optMacroCall(1).Checked Then
            Header(18) = ":SINGLE_MACROS=YES" & vbCrLf
        Else
            Header(18) = ":SINGLE_MACROS=NO" & vbCrLf
        End If
        ' Slot 19 is a fixed block of ten macro settings built by appending to itself, so it spans
        ' ten CR LF lines where every other slot holds one; the first plain assignment restarts
        ' it, so repeated calls do not stack copies.
        Header(19) = ":MULT_MACROS=NO" & vbCrLf
        Header(19) = Header(19) & ":LAYOUT_MACROS=NO" & vbCrLf
        Header(19) = Header(19) & ":MACROS_CALL=AFTER" & vbCrLf
        Header(19) = Header(19) & ":MACROS_MULT=AFTER" & vbCrLf
        Header(19) = Header(19) & ":MACROS_LAYOUT=AFTER" & vbCrLf
        Header(19) = Header(19) & ":MACROS_MAIN=BEFORE" & vbCrLf
        Header(19) = Header(19) & ":MACROS_OUT=CALLED" & vbCrLf
        Header(19) = Header(19) & ":MACROS_TAPE=SAME" & vbCrLf
        Header(19) = Header(19) & ":MACROS_XYZ=TRUE" & vbCrLf
        Header(19) = Header(19) & ":MACROS_ROTATE=TRUE" & vbCrLf
        If chkMacroRotate(1).CheckState Then
            Header(20) = ":MACRO_ROTATE_X=TRUE" & vbCrLf
        Else
            Header(20) = ":MACRO_ROTATE_X=FALSE" & vbCrLf
        End If
        If chkMacroRotate(2).CheckState Then
            Header(21) = ":MACRO_ROTATE_Y=TRUE" & vbCrLf
        Else
            Header(21) = ":MACRO_ROTATE_Y=FALSE" & vbCrLf
        End If
        If chkMacroRotate(3).CheckState Then
            Header(22) = ":MACRO_ROTATE_Z=TRUE" & vbCrLf
        Else
            Header(22) = ":MACRO_ROTATE_Z=FALSE" & vbCrLf
        End If
        ' The remaining flags map one check box each to a TRUE or FALSE line in slots 23 to 32;
        ' LoadMisc reads chkWorldCoordinates again for two more outputs.
        If chkLengthDiameterOffsets.CheckState Then
            Header(23) = ":LENGTH_DIAM_OFFSET_FROM_TOOL=TRUE" & vbCrLf
        Else
            Header(23) = ":LENGTH_DIAM_OFFSET_FROM_TOOL=FALSE" & vbCrLf
        End If
        If chkLongCodeDrilling.CheckState Then
            Header(24) = ":ALLOW_LONG_CODE_DRILLING_CYCLES=TRUE" & vbCrLf
        Else
            Header(24) = ":ALLOW_LONG_CODE_DRILLING_CYCLES=FALSE" & vbCrLf
        End If
        If chkLongCodeGunDrilling.CheckState Then
            Header(25) = ":ALLOW_GUN_DRILLING=TRUE" & vbCrLf
        Else
            Header(25) = ":ALLOW_GUN_DRILLING=FALSE" & vbCrLf
        End If
        If chkGunDrillingCannedCycles.CheckState Then
            Header(26) = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE" & vbCrLf
        Else
            Header(26) = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE" & vbCrLf
        End If
        If chkWorldCoordinates.CheckState Then
            Header(27) = ":WORLD_POSITIONING=TRUE" & vbCrLf
        Else
            Header(27) = ":WORLD_POSITIONING=FALSE" & vbCrLf
        End If
        If chkNoSetFile.CheckState Then
            Header(28) = ":NO_SET_FILE=TRUE" & vbCrLf
        Else
            Header(28) = ":NO_SET_FILE=FALSE" & vbCrLf
        End If
        If chkMill3AxisOnly.CheckState Then
            Header(29) = ":MILL_3AXIS_ONLY=TRUE" & vbCrLf
        Else
            Header(29) = ":MILL_3AXIS_ONLY=FALSE" & vbCrLf
        End If
        If chkGenericPost.CheckState Then
            Header(30) = ":GENERIC_POST=TRUE" & vbCrLf
        Else
            Header(30) = ":GENERIC_POST=FALSE" & vbCrLf
        End If
        If chkProbe.CheckState Then
            Header(31) = ":ALLOW_PROBING=TRUE" & vbCrLf
        Else
            Header(31) = ":ALLOW_PROBING=FALSE" & vbCrLf
        End If
        If chkCylindrical.CheckState Then
            Header(32) = ":MILL_OD_CYLINDRICAL=TRUE" & vbCrLf
        Else
            Header(32) = ":MILL_OD_CYLINDRICAL=FALSE" & vbCrLf
        End If
    End Sub

    Sub LoadMisc()
        ' The plain assignment throws away any earlier text, so each call rebuilds the
        ' CALC_INIT_CODES section from scratch, with its "*" line first.
        MiscPostParam = "*" & vbCrLf & ":SECTION=CALC_INIT_CODES" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: DEFINING_MACRO=NO" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: OFFSET_RESIDENT=NO" & vbCrLf
        ' The sequence start, increment and maximum come straight from txtSeq(1) to txtSeq(3) as
        ' typed.
        MiscPostParam = MiscPostParam & ":C: SEQ=" & txtSeq(1).Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
        ' chkMMisc(1) and chkMMisc(3) each map to one YES/NO line, and Indeterminate counts as
        ' YES, as in LoadHeader.
        If chkMMisc(1).CheckState Then
            MiscPostParam = MiscPostParam & ":C: WORK_COORD_CONFIG=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: WORK_COORD_CONFIG=NO" & vbCrLf
        End If

        If chkMMisc(3).CheckState Then
            MiscPostParam = MiscPostParam & ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
        End If
        ' With chkSmallArc on, the rounding point comes from txtArcRound; with it off, the fixed
        ' value .00005 is written, so the text box matters only while the box is checked.
        If chkSmallArc.CheckState Then
            MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=YES" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: NO_SMALL_ARC=NO" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: ARC_ROUNDING_POINT=.00005" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
        ' Each checked optSeq button appends its own line, and index k writes SEQ_CONFIG=k-1, so
        ' optSeq(3) gives SEQ_CONFIG=2; with no button checked no SEQ_CONFIG line is written, and
        ' if several are checked each adds a line.
        If optSeq(1).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=0" & vbCrLf
        If optSeq(2).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=1" & vbCrLf
        If optSeq(3).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=2" & vbCrLf
        If optSeq(4).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=3" & vbCrLf
        If optSeq(5).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=4" & vbCrLf
        If optSeq(6).Checked Then MiscPostParam = MiscPostParam & ":C: SEQ_CONFIG=5" & vbCrLf

        ' AIC follows the same k-1 pattern over optArcCenter(1) to optArcCenter(4), so
        ' optArcCenter(4) gives AIC=3, and the key is left out when none is checked.
        If optArcCenter(1).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=0" & vbCrLf
        If optArcCenter(2).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=1" & vbCrLf
        If optArcCenter(3).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=2" & vbCrLf
        If optArcCenter(4).Checked Then MiscPostParam = MiscPostParam & ":C: AIC=3" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: COMP_OFFSET=" & txtMMisc(2).Text & vbCrLf
        ' FEEDTYPE is 1 for optIpm and 2 for optIpr, and no line is written if neither is checked.
        If optIpm.Checked Then MiscPostParam = MiscPostParam & ":C: FEEDTYPE=1" & vbCrLf
        If optIpr.Checked Then MiscPostParam = MiscPostParam & ":C: FEEDTYPE=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: N=N" & vbCrLf
        ' One optMulti array feeds two keys: indexes 1 to 3 give MULTIAXIS_TYPE 0 to 2, and
        ' indexes 4 and 5 give ROTATION_DIRECTION 0 and 1, so one line of each key appears when a
        ' button in each range is checked.
        If optMulti(1).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=0" & vbCrLf
        If optMulti(2).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=1" & vbCrLf
        If optMulti(3).Checked Then MiscPostParam = MiscPostParam & ":C: MULTIAXIS_TYPE=2" & vbCrLf
        If optMulti(4).Checked Then MiscPostParam = MiscPostParam & ":C: ROTATION_DIRECTION=0" & vbCrLf
        If optMulti(5).Checked Then MiscPostParam = MiscPostParam & ":C: ROTATION_DIRECTION=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: F_TYPE=GC(G_FPM)" & vbCrLf
        ' These YES/NO flags use CheckBox.Checked, which is True in both the Checked and
        ' Indeterminate states, so they agree with the implicit CheckState tests above.
        If chkRapidMovesDuring.Checked Then
            MiscPostParam = MiscPostParam & ":C: RAPID_DURING=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: RAPID_DURING=0" & vbCrLf
        End If
        If chk4AxisPreposition.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_4TH_AXIS=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_4TH_AXIS=NO" & vbCrLf
        End If
        If chk5AxisPreposition.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_5TH_AXIS=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_5TH_AXIS=NO" & vbCrLf
        End If
        If chk4AxisMultiaxis.Checked Then
            MiscPostParam = MiscPostParam & ":C: 4AXIS_MULTIAXIS_SUPPORT=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: 4AXIS_MULTIAXIS_SUPPORT=NO" & vbCrLf
        End If
        If chk5AxisMultiaxis.Checked Then
            MiscPostParam = MiscPostParam & ":C: 5AXIS_MULTIAXIS_SUPPORT=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: 5AXIS_MULTIAXIS_SUPPORT=NO" & vbCrLf
        End If
        If chkReverseFeedrate.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_REVERSE_FEEDRATE=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_REVERSE_FEEDRATE=NO" & vbCrLf
        End If
        If chk4thLock.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_4TH_AXIS_LOCK=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_4TH_AXIS_LOCK=NO" & vbCrLf
        End If
        If chk5thLock.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_5TH_AXIS_LOCK=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_5TH_AXIS_LOCK=NO" & vbCrLf
        End If
        If chkWorkCoordinate.Checked Then
            MiscPostParam = MiscPostParam & ":C: WORK_COORDINATE_SUPPORT=YES" & vbCrLf

        Else
            MiscPostParam = MiscPostParam & ":C: WORK_COORDINATE_SUPPORT=NO" & vbCrLf
        End If
        If chkWorldCoordinates.Checked Then
            MiscPostParam = MiscPostParam & ":C: USING_WORLD_COORDINATES=YES" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: USING_WORLD_COORDINATES=NO" & vbCrLf
        End If
        ' This mapping runs the other way from its neighbours: a checked chkCoolantGunDrilling
        ' writes 0 and an unchecked one writes 1.
        If chkCoolantGunDrilling.Checked Then
            MiscPostParam = MiscPostParam & ":C: SUPPORTING_CL_COOLANT=0" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SUPPORTING_CL_COOLANT=1" & vbCrLf
        End If
        ' MAX_ARC_RADIUS is copied from txtMaxArcRadius as typed, while POLAR_ABOUT_Y_NOT_ALLOWED
        ' is written as 1 on every call.
        MiscPostParam = MiscPostParam & ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: POLAR_ABOUT_Y_NOT_ALLOWED=1" & vbCrLf
        ' InitCodes is appended only when SaveTemplate equals "NO_TEMPLATE", directly after the
        ' last line with no "*" or section line added here, so its text carries on the
        ' CALC_INIT_CODES section unless it opens a section of its own.
        If SaveTemplate = "NO_TEMPLATE" Then
            MiscPostParam = MiscPostParam & InitCodes
        End If
        ' MiscSections is also replaced rather than appended to on each call; with chkDebug on, a
        ' DEBUG section comes first and BEFORE_ATTRIBUTES follows, otherwise BEFORE_ATTRIBUTES
        ' opens the text.
        If chkDebug.CheckState Then
            MiscSections = "*" & vbCrLf & ":SECTION=DEBUG" & vbCrLf
            MiscSections = MiscSections & ":T:<DEBUG><EOL>" & vbCrLf
            MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
        Else
            MiscSections = "*" & vbCrLf & ":SECTION=BEFORE_ATTRIBUTES" & vbCrLf
        End If
        ' From here the sections are fixed ":T:" templates whose angle-bracket tokens are written
        ' literally, and every section is opened by a "*" line followed by its ":SECTION=" line.
        MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=AFTER_ATTRIBUTES" & vbCrLf
        MiscSections = MiscSections & ":T:<N><G:ABSINC><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<N><attributes><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=program_stop" & vbCrLf
        MiscSections = MiscSections & ":T:<M:00><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=optional_stop" & vbCrLf
        MiscSections = MiscSections & ":T:<M:01><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=END_SUB" & vbCrLf
        MiscSections = MiscSections & ":T:<N><M:30><EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=SETUP_SHEET_MILL" & vbCrLf
        MiscSections = MiscSections & ":T:<PART_NAME><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<S_PROGRAM_NUMBER><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<MACHINE_NAME><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<CONTROLLER_TYPE><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<S_MATERIAL><EOL>" & vbCrLf
        MiscSections = MiscSections & ":T:<S_THICKNESS><EOL>" & vbCrLf
        ' The separator and the ERROR header are written as two statements, which yields the same
        ' text as the one-statement form used for the other sections.
        MiscSections = MiscSections & "*" & vbCrLf
        MiscSections = MiscSections & ":SECTION=ERROR" & vbCrLf
        MiscSections = MiscSections & ":T:(CYCLINDRICAL ABOUT Y AXIS NOT ALLOWED)<EOL>" & vbCrLf
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=OUTPUT_ESTIMATED_TIME" & vbCrLf
        MiscSections = MiscSections & ":T:<LEFT_PAR><TIME_HOURS><TIME_MINUTES><TIME_SECONDS><EOL>" & vbCrLf
        ' Unlike the implicit tests, this compares with CheckState.Checked, so an Indeterminate
        ' chkWorldCoordinates still writes WORLD_POSITIONING=TRUE and USING_WORLD_COORDINATES=YES
        ' but leaves out the CALC_TOOL_INITIALIZE section.
        If chkWorldCoordinates.CheckState = CheckState.Checked Then
            MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_TOOL_INITIALIZE" & vbCrLf
            MiscSections = MiscSections & ":C: HEAD_LEN=(INIT_TOOL_LENGTH+head_length)" & vbCrLf
        End If
        ' The two calls in CALC_POST_INITIALIZE are wrapped in an IF, so they take effect only
        ' when a FIVE_AXIS_LINE_MOVE_MILL section exists.
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_POST_INITIALIZE" & vbCrLf
        MiscSections = MiscSections & ":C: IF SECTIONEXIST(FIVE_AXIS_LINE_MOVE_MILL) THEN" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_FIVE_AXIS_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: ENDIF" & vbCrLf
        ' CALC_INITIALIZE calls CALC_INIT_CODES, the section this method writes into
        ' MiscPostParam, after CALC_INIT_GCODES and CALC_INIT_MCODES and before
        ' CALC_RESET_REGISTERS, in the order the calls are written.
        MiscSections = MiscSections & "*" & vbCrLf & ":SECTION=CALC_INITIALIZE" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_GCODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_MCODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_INIT_CODES)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_ENGMET)" & vbCrLf
        MiscSections = MiscSections & ":C: CALL(CALC_ROUNDING_POINT)" & vbCrLf
    End Sub


End Class
