' Builds a post-processor parameter script as one CRLF-separated text block in MiscPostParam,
' choosing each value from the form's controls. The script has these parts in order: a
' CALC_INITIALIZE section that lists the sub-sections to call, and an optional
' CALC_CONFIGURE_TURRETS section. Then come CALC_INIT_CODES with its general settings, the
' radius/diameter and axis-sign tables, and, for multi-turret machines, CALC_REAR and CALC_FRONT
' sign tables. Lines starting with "*" carry commentary, ":SECTION=" lines open a named section,
' and ":C:" lines are statements inside the current section. The text is rebuilt from scratch on
' every call, so it reflects the controls' state at that moment. Option Strict Off lets
' SelectedItem (an Object) be compared directly with string literals further down.
Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only output is MiscPostParam, which it
    ''' overwrites. Callers must read MiscPostParam after this call returns, and must call it again
    ''' after any control changes to pick up the new values.
    ''' </summary>
    Sub LoadINITCODESMisc()

        ' Clearing first stops a second call from appending a duplicate script onto the previous
        ' one.
        MiscPostParam = ""
        MiscPostParam = MiscPostParam & "*" & vbCrLf
        ' Every ":C:" line that follows belongs to this section until the next ":SECTION=" line
        ' appears, so the position of each append decides which section a statement lands in.
        MiscPostParam = MiscPostParam & ":SECTION=CALC_INITIALIZE" & vbCrLf
        ' The CALL lines run in the listed order when the section executes. CALC_INIT_CODES is
        ' emitted further down in this same text, so the call refers to a section this method
        ' writes itself.
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_INIT_GCODES)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_INIT_MCODES)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_INIT_CODES)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_RESET_REGISTERS)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_ENGMET)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_ABS_INC)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_FEED_TYPE)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_SPEED_TYPE)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_SPINDLE_COOLANT)" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CALL(CALC_ROUNDING_POINT)" & vbCrLf
        ' Taken when the two-axis option is not checked, i.e. for machines with more than one
        ' turret. The same test guards the file/sequence settings and the rear/front sign sections
        ' below, so all multi-turret output stays in step with this one option.
        If Not opt2Axis.Checked Then
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & "* this CALC section was added for multi turret support" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: CALL(CALC_CONFIGURE_TURRETS)" & vbCrLf
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & ":SECTION=CALC_CONFIGURE_TURRETS" & vbCrLf
            ' TOTAL_TURRETS is computed inside the generated script from the rear and front
            ' counts, not from the form's axis options. This method never writes NUM_TURRETS_REAR
            ' or NUM_TURRETS_FRONT, so those values have to come from elsewhere in the script.
            MiscPostParam = MiscPostParam & ":C: TOTAL_TURRETS=(NUM_TURRETS_REAR+NUM_TURRETS_FRONT)" & vbCrLf
            ' With fewer than three turrets only two file slots are used: rear 1, front 2, and
            ' both second slots 0. RETURN then leaves the section early, so the four-turret
            ' defaults further down never overwrite these values.
            MiscPostParam = MiscPostParam & ":C: IF TOTAL_TURRETS<3 THEN" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: REAR_ONE_FILE=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: FRONT_ONE_FILE=2" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: REAR_TWO_FILE=0" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: FRONT_TWO_FILE=0" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: RETURN" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: ENDIF" & vbCrLf
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & "* Zenronex Format M1000 P1234" & vbCrLf
            MiscPostParam = MiscPostParam & "* if 1 rear turret and 1 front turret then no P numbers needed." & vbCrLf
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            ' The comment lines appended here are copied into the script unchanged, as guidance
            ' for anyone editing the generated file, and have no effect on its statements.
            MiscPostParam = MiscPostParam & "* depending on machines configuration you may need to modify the order of turrets below, this is only an example" & vbCrLf
            MiscPostParam = MiscPostParam & "* if 2 rear turrets and 1 front turret then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=3, FRONT_TWO_FILE=0 - P123" & vbCrLf
            MiscPostParam = MiscPostParam & "* if 1 rear turret and 2 front turrets then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=0, FRONT_TWO_FILE=3 - P123" & vbCrLf
            MiscPostParam = MiscPostParam & "* if 2 rear turrets and 2 front turrets then REAR_ONE_FILE=1,FRONT_ONE_FILE=2, REAR_TWO_FILE=3, FRONT_TWO_FILE=4 - P1234" & vbCrLf
            ' These four assignments are the fallback for three or more turrets and match the
            ' two-rear, two-front case (1,2,3,4). The IF block below only overrides them when the
            ' total is exactly three, so a total of four keeps them as they are.
            MiscPostParam = MiscPostParam & ":C: REAR_ONE_FILE=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: FRONT_ONE_FILE=2" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: REAR_TWO_FILE=3" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: FRONT_TWO_FILE=4" & vbCrLf
            ' Worked example: two rear and one front give TOTAL_TURRETS=3 and match the first
            ' inner IF, which sets rear 1, front 1 = 2, rear 2 = 3 and front 2 = 0. One rear and
            ' two front match the second IF instead, giving 1,2,0,3. The zero marks the turret
            ' slot that does not exist.
            MiscPostParam = MiscPostParam & ":C: IF TOTAL_TURRETS=3 THEN" & vbCrLf
            ' The leading spaces inside these strings only indent the generated text; the nesting
            ' comes from the IF/ENDIF pairs themselves.
            MiscPostParam = MiscPostParam & ":C:    IF NUM_TURRETS_REAR=2 AND NUM_TURRETS_FRONT=1 THEN" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    REAR_ONE_FILE=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    FRONT_ONE_FILE=2" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    REAR_TWO_FILE=3" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    FRONT_TWO_FILE=0" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    ENDIF" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    IF NUM_TURRETS_REAR=1 AND NUM_TURRETS_FRONT=2 THEN" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    REAR_ONE_FILE=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    FRONT_ONE_FILE=2" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    REAR_TWO_FILE=0" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    FRONT_TWO_FILE=3" & vbCrLf
            MiscPostParam = MiscPostParam & ":C:    ENDIF" & vbCrLf
            ' This ENDIF closes the TOTAL_TURRETS=3 test, and with it the turret-configuration
            ' section ends. The next ":SECTION=" line starts CALC_INIT_CODES.
            MiscPostParam = MiscPostParam & ":C: ENDIF" & vbCrLf

        End If

        ' For a two-axis machine this section follows straight after the CALL list of
        ' CALC_INITIALIZE, because the whole turret block above is skipped.
        MiscPostParam = MiscPostParam & "*" & vbCrLf & ":SECTION=CALC_INIT_CODES" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: DEFINING_MACRO=NO" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: OFFSET_RESIDENT=NO" & vbCrLf
        ' The three sequence values are copied as typed into the text boxes, with no parsing or
        ' range check here. An empty box therefore produces a line that ends right after the
        ' equals sign.
        MiscPostParam = MiscPostParam & ":C: SEQ=" & txtSeqStart.Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SEQ_INCREMENT=" & txtSeqIncrement.Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: MAX_SEQUENCE=" & txtSeqMax.Text & vbCrLf
        MiscPostParam = MiscPostParam & ":C: INC_SUBPROGRAMS=NO" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CYLINDRICAL=999" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: USING_POLAR=NO" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: abs_inc=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: ARC_DEVIATION=max_arc_dev" & vbCrLf
        ' The doubled quote characters in the VB literal become single quotes around Y in the
        ' generated text. The braces delimit the message as one value in the script.
        MiscPostParam = MiscPostParam & ":C: NOT_SUPPORTED={Your machine does not support fixed spindle ""Y"" axis on OD or FACE !!}" & vbCrLf
        MiscPostParam = MiscPostParam & "*" & vbCrLf
        MiscPostParam = MiscPostParam & "* reset XPLUS offset post variables" & vbCrLf
        ' These XPLUS offset variables are reset to 0 every time the script initialises, so no
        ' offset carries over from an earlier run.
        MiscPostParam = MiscPostParam & ":C: XPLUS_C_OFFSET=0" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CANCEL_XPLUS_C_OFFSET=0" & vbCrLf
        ' NOT_USING_G50 is 1 in exactly one case: the face-mill choice is the exact text "X Plus
        ' Only" and the G50 box is unchecked. Every other combination, including no face-mill
        ' selection at all, writes 0. For example, "X Plus Only" with G50 checked gives 0.
        If cboFaceMill.SelectedItem = "X Plus Only" Then
            If chkG50.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: NOT_USING_G50=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: NOT_USING_G50=0" & vbCrLf
            End If
        Else
            MiscPostParam = MiscPostParam & ":C: NOT_USING_G50=0" & vbCrLf
        End If

        MiscPostParam = MiscPostParam & ":C: SAVE_XPLUS_C_OFFSET=0" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: LAST_XPLUS_C_OFFSET=0" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: USE_FEATURE_OD_ID=1" & vbCrLf

        ' The three comment lines explain to script editors how MAX_ARC_RADIUS and max_arc_dev
        ' work together; only the following ":C:" line sets a value.
        MiscPostParam = MiscPostParam & "* If ARC_RADIUS is greater than MAX_ARC_RADIUS then it will break the arc." & vbCrLf
        MiscPostParam = MiscPostParam & "* this works in accordance with post variable ""max_arc_dev"". its default is .001" & vbCrLf
        MiscPostParam = MiscPostParam & "* add ""max_arc_dev"" variable to SETUP questions if needed." & vbCrLf
        ' Copied verbatim from the text box like the sequence values, so the script receives
        ' whatever the user typed.
        MiscPostParam = MiscPostParam & ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text & vbCrLf
        ' Each arc-format option is tested on its own: a checked one writes AIC 0, 1, 2 or 3. With
        ' none checked, no AIC line is written at all. The spaces around "=" here differ from the
        ' other assignments and are copied as written.
        If optArcAbsoluteCenter.Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC = 0" & vbCrLf 'Absolute Center
        If optArcIncStartCenter.Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC = 1" & vbCrLf 'Inc Start
        If optArcAbsIncStartCenter.Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC = 2" & vbCrLf 'Abs Start Inc Center
        If optArcIncCenterStart.Checked = True Then MiscPostParam = MiscPostParam & ":C: AIC = 3" & vbCrLf 'Inc Center Start
        MiscPostParam = MiscPostParam & ":C: SUPPORTING_CL_COOLANT=0" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: USE_FEATURE_OD_ID=1" & vbCrLf
        ' The next four checkbox pairs each write exactly one line, so the script always gets an
        ' explicit value for these flags. RPM and coordinate flags use 1/0, while the
        ' work-coordinate flags use YES/NO; the words must stay as the script expects them.
        If chkOperMaxRPMModal.Checked Then
            MiscPostParam = MiscPostParam & ":C: S_RPM_CAP_MODAL=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: S_RPM_CAP_MODAL=0" & vbCrLf
        End If
        If chkForceMaxRPMPerToolChange.Checked Then
            MiscPostParam = MiscPostParam & ":C: FORCE_RPM_MAX_EACH_TOOL=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: FORCE_RPM_MAX_EACH_TOOL=0" & vbCrLf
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
        ' CURRENT_MODE is always written as 1; the comment text shows that 2 would mean
        ' incremental, but no control here selects it.
        MiscPostParam = MiscPostParam & "*" & vbCrLf & "*   Current Mode 1-Absolute , 2-Incremental" & vbCrLf & "*" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: CURRENT_MODE=1" & vbCrLf
        ' These settings only exist in multi-turret scripts; for a two-axis machine the section
        ' never mentions them.
        If Not opt2Axis.Checked Then
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & "* This determines if outputting a file per turret or not, if set to YES then it will only create one file for all turrets." & vbCrLf
            ' The flag is inverted relative to the checkbox. Checking "file per turret" writes
            ' NOT_USING_MULTIPLE_FILES=NO, and leaving it unchecked writes YES, which means one
            ' file for all turrets.
            If chkFilePerTurret.Checked = True Then
                MiscPostParam = MiscPostParam & ":C: NOT_USING_MULTIPLE_FILES=NO" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: NOT_USING_MULTIPLE_FILES=YES" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & "* if NOT_USING_MULTIPLE_FILES=YES then This determines if outputting seq numbers per turret or not, if set to YES the it will resequence" & vbCrLf
            MiscPostParam = MiscPostParam & "* at the start of a new turret. NOT_USING_MULTIPLE_FILES=NO then this post variable does not need to be set." & vbCrLf
            ' Unlike the file option this flag is not inverted: checked writes YES, so numbering
            ' restarts at each new turret when everything goes into one file.
            If chkSeqPerTurret.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SEQ_NUMBERS_PER_TURRET=NO" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SEQ_NUMBERS_PER_TURRET=YES" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: CREATE_SMALLER_LATHE_ARCS=NO" & vbCrLf
        End If
        ' The turret count is the axis count divided by two (2→1, 4→2, 6→3, 8→4), and each option
        ' is tested separately. If none of the four is checked, no TOTAL_NUMBER_OF_TURRETS line is
        ' written.
        If opt2Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=1" & vbCrLf
        If opt4Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=2" & vbCrLf
        If opt6Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=3" & vbCrLf
        If opt8Axis.Checked Then MiscPostParam = MiscPostParam & ":C: TOTAL_NUMBER_OF_TURRETS=4" & vbCrLf
        MiscPostParam = MiscPostParam & "*" & vbCrLf & "*   Radius or Diameter configuration" & vbCrLf & "*" & vbCrLf
        ' Every RAD_OR_DIAM entry is 1 except the five X-type entries LAX, MOAX, MFAX, MBAX and
        ' M5AX. Those take 1 for "Radius" and 2 for "Diameter" from their own combo box. The
        ' comparison is an exact text match, so an empty selection or any other text writes no
        ' line for that entry.
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(0)=1" & vbCrLf
        ' Turning mode (LAX) follows cboTurning; the matching entries below follow cboMillOD,
        ' cboMillFace, cboBaxis and cboMultiaxis in that order.
        If cboTurning.SelectedItem = "Radius" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(LAX)=1" & vbCrLf
        If cboTurning.SelectedItem = "Diameter" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(LAX)=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(LIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(LAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(LIZ)=1" & vbCrLf
        ' Example: with cboMillOD set to "Diameter" this writes RAD_OR_DIAM(MOAX)=2, while MOIX,
        ' MOAZ and the rest of that group stay at 1.
        If cboMillOD.SelectedItem = "Radius" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOAX)=1" & vbCrLf
        If cboMillOD.SelectedItem = "Diameter" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOAX)=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MOIC)=1" & vbCrLf
        If cboMillFace.SelectedItem = "Radius" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFAX)=1" & vbCrLf
        If cboMillFace.SelectedItem = "Diameter" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFAX)=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MFIC)=1" & vbCrLf
        ' The B-group also carries MBAB and MBIB entries, which none of the other groups have, and
        ' they are fixed at 1 like the other non-X entries.
        If cboBaxis.SelectedItem = "Radius" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAX)=1" & vbCrLf
        If cboBaxis.SelectedItem = "Diameter" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAX)=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBIC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBAB)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(MBIB)=1" & vbCrLf
        ' The M5 group has no MxI-style entries, only M5AX, M5AZ, M5AY, M5AC and M5AB, so its
        ' table is shorter than the others.
        If cboMultiaxis.SelectedItem = "Radius" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AX)=1" & vbCrLf
        If cboMultiaxis.SelectedItem = "Diameter" Then MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AX)=2" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: RAD_OR_DIAM(M5AB)=1" & vbCrLf
        ' The sign table lists the same keys as the radius/diameter table. A value of -1 flips the
        ' direction of that axis and 1 keeps it.
        MiscPostParam = MiscPostParam & "*" & vbCrLf & "*   + or -  Axis Definition" & vbCrLf & "*" & vbCrLf
        ' Only the five X-type entries can become -1, and in this main table all five follow
        ' chkSignX; every Z, Y, C, B and I-style entry is fixed at 1.
        MiscPostParam = MiscPostParam & ":C: SA(0)=1" & vbCrLf
        ' Checked gives -1, unchecked gives 1. The same test repeats for MOAX, MFAX, MBAX and
        ' M5AX, so all X directions flip together and cannot be set per mode.
        If chkSignX.Checked = False Then
            MiscPostParam = MiscPostParam & ":C: SA(LAX)=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SA(LAX)=-1" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: SA(LIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(LAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(LIZ)=1" & vbCrLf
        If chkSignX.Checked = False Then
            MiscPostParam = MiscPostParam & ":C: SA(MOAX)=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SA(MOAX)=-1" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: SA(MOIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MOIC)=1" & vbCrLf
        If chkSignX.Checked = False Then
            MiscPostParam = MiscPostParam & ":C: SA(MFAX)=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SA(MFAX)=-1" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: SA(MFIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MFIC)=1" & vbCrLf
        If chkSignX.Checked = False Then
            MiscPostParam = MiscPostParam & ":C: SA(MBAX)=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SA(MBAX)=-1" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: SA(MBIX)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBAZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBIZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBAY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBIY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBAC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBIC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBAB)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(MBIB)=1" & vbCrLf
        If chkSignX.Checked = False Then
            MiscPostParam = MiscPostParam & ":C: SA(M5AX)=1" & vbCrLf
        Else
            MiscPostParam = MiscPostParam & ":C: SA(M5AX)=-1" & vbCrLf
        End If
        MiscPostParam = MiscPostParam & ":C: SA(M5AZ)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(M5AY)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(M5AC)=1" & vbCrLf
        MiscPostParam = MiscPostParam & ":C: SA(M5AB)=1" & vbCrLf
        ' The rear and front sections repeat the full sign table so that either one can be called
        ' to switch axis signs when the active turret changes. Nothing here writes a call to them.
        If Not opt2Axis.Checked Then
            MiscPostParam = MiscPostParam & "*" & vbCrLf
            MiscPostParam = MiscPostParam & "*-----------------------------------" & vbCrLf
            ' CALC_REAR copies the main table exactly, driven by the same chkSignX, so calling it
            ' restores the signs written in CALC_INIT_CODES.
            MiscPostParam = MiscPostParam & ":SECTION=CALC_REAR" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(0)=1" & vbCrLf
            If chkSignX.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(LAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(LAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(LIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(LAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(LIZ)=1" & vbCrLf
            If chkSignX.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MOAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MOAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MOIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIC)=1" & vbCrLf
            If chkSignX.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MFAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MFAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MFIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIC)=1" & vbCrLf
            If chkSignX.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MBAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MBAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MBIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAB)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIB)=1" & vbCrLf
            If chkSignX.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(M5AX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(M5AX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(M5AZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AB)=1" & vbCrLf
            MiscPostParam = MiscPostParam & "*-----------------------------------" & vbCrLf
            ' CALC_FRONT has the same key layout, but its five X entries follow chkSignXFront
            ' instead. This lets the front turret run with the opposite X direction to the rear,
            ' e.g. rear unchecked gives 1 and front checked gives -1.
            MiscPostParam = MiscPostParam & ":SECTION=CALC_FRONT" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(0)=1" & vbCrLf
            If chkSignXFront.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(LAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(LAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(LIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(LAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(LIZ)=1" & vbCrLf
            If chkSignXFront.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MOAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MOAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MOIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MOIC)=1" & vbCrLf
            If chkSignXFront.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MFAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MFAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MFIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MFIC)=1" & vbCrLf
            If chkSignXFront.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(MBAX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(MBAX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(MBIX)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBAB)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(MBIB)=1" & vbCrLf
            ' This is the last line of the front table. Any new axis key added to the main table
            ' should also be added to both CALC_REAR and CALC_FRONT, or switching turrets will
            ' leave that key with whatever value was set before.
            If chkSignXFront.Checked = False Then
                MiscPostParam = MiscPostParam & ":C: SA(M5AX)=1" & vbCrLf
            Else
                MiscPostParam = MiscPostParam & ":C: SA(M5AX)=-1" & vbCrLf
            End If
            MiscPostParam = MiscPostParam & ":C: SA(M5AZ)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AY)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AC)=1" & vbCrLf
            MiscPostParam = MiscPostParam & ":C: SA(M5AB)=1" & vbCrLf
        End If

    End Sub


End Class
