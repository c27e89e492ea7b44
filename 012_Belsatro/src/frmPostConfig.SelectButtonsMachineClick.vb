' Click handlers on the post-configuration form that tick or clear whole groups of per-cycle
' option checkboxes and rebuild the machine descriptor text. The drilling and bore/ream Select
' handlers tick each cycle's options, but tick a cycle's work-coordinate and sub-coordinate boxes
' only when the form-wide chkWorkCoordinate and chkWorkSubCoordinates boxes allow it. The matching
' UnSelect handlers clear every box in the group regardless of those form-wide boxes. All four of
' these handlers then store a name in the shared DrillOperQuestions field and call
' DrillOperationQuestions. The post-operation pair ties setup and sub-spindle boxes to
' chkTurnMillOperSetup and chkDualSpindle and fill or blank the M00/M01 stop codes. Clicking the
' machine name box rebuilds the shared Machine string as a run of attribute records drawn from the
' form's text boxes and checkboxes.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticks the option boxes for eight drilling-type cycles: drilling, spot drill, tap, reverse
    ''' tap, peck drill, speed peck, variable peck and gun. Each cycle gets the same core set of
    ''' absolute/incremental, coolant and X/Y tool-position options. A few cycles get one extra
    ''' option: spot drill adds dwell, and both tap cycles add rigid.
    ''' </summary>
    Private Sub cmdMillDrillTapSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMillDrillTapSelect.Click
        ' Absolute/incremental, coolant and the X/Y tool-position boxes are ticked
        ' unconditionally; only the two coordinate boxes below depend on other form state.
        chkDrillingAbsInc.Checked = True
        ' The cycle's work-coordinate box is ticked when either form-wide coordinate box is
        ' ticked. When neither is ticked, the box is left as it was rather than cleared. For
        ' example, with only chkWorkCoordinate ticked, WorkCoord becomes True and SubCoord is left
        ' untouched.
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkDrillingWorkCoord.Checked = True
        ' The sub-coordinate box depends only on chkWorkSubCoordinates. When that box is ticked,
        ' the line above has already ticked WorkCoord too, so a ticked sub-coordinate always comes
        ' with a ticked work coordinate.
        If chkWorkSubCoordinates.Checked = True Then chkDrillingSubCoord.Checked = True
        chkDrillingCoolant.Checked = True
        chkDrillingXToolPos.Checked = True
        chkDrillingYToolPos.Checked = True

        ' Spot drill follows the same pattern as drilling, with an added dwell option on the line
        ' ticking chkSpotDrillDwell.
        chkSpotDrillAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkSpotDrillWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkSpotDrillSubCoord.Checked = True
        chkSpotDrillCoolant.Checked = True
        chkSpotDrillDwell.Checked = True
        chkSpotDrillXToolPos.Checked = True
        chkSpotDrillYToolPos.Checked = True

        chkTapAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkTapWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkTapSubCoord.Checked = True
        chkTapCoolant.Checked = True
        chkTapXToolPos.Checked = True
        chkTapYToolPos.Checked = True
        ' Rigid is ticked only for the tap and reverse-tap cycles; the other drilling cycles in
        ' this handler have no rigid box.
        chkTapRigid.Checked = True

        chkRevTapAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkRevTapWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkRevTapSubCoord.Checked = True
        chkRevTapCoolant.Checked = True
        chkRevTapXToolPos.Checked = True
        chkRevTapYToolPos.Checked = True
        chkRevTapRigid.Checked = True

        ' The three peck cycles and gun drilling below repeat the drilling block exactly, with no
        ' extra cycle-specific option.
        chkPeckDrillAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkPeckDrillWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkPeckDrillSubCoord.Checked = True
        chkPeckDrillCoolant.Checked = True
        chkPeckDrillXToolPos.Checked = True
        chkPeckDrillYToolPos.Checked = True

        chkSpeedPeckAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkSpeedPeckWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkSpeedPeckSubCoord.Checked = True
        chkSpeedPeckCoolant.Checked = True
        chkSpeedPeckXToolPos.Checked = True
        chkSpeedPeckYToolPos.Checked = True

        chkVarPeckAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkVarPeckWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkVarPeckSubCoord.Checked = True
        chkVarPeckCoolant.Checked = True
        chkVarPeckXToolPos.Checked = True
        chkVarPeckYToolPos.Checked = True

        chkGunAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkGunWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkGunSubCoord.Checked = True
        chkGunCoolant.Checked = True
        chkGunXToolPos.Checked = True
        chkGunYToolPos.Checked = True

        ' DrillOperQuestions is assigned before DrillOperationQuestions runs, so that call sees
        ' "Drilling" in the shared field. The UnSelect handler stores the same value, so selecting
        ' and clearing this group lead to the same follow-up call.
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Clears every box the Select handler can tick for the same eight cycles. This includes the
    ''' coordinate boxes, so after this handler runs no drilling option is left ticked, whatever the
    ''' form-wide coordinate settings are.
    ''' </summary>
    Private Sub cmdMillDrillTapUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMillDrillTapUnSelect.Click
        chkDrillingAbsInc.Checked = False
        ' Cleared without checking chkWorkCoordinate or chkWorkSubCoordinates, unlike the
        ' conditional ticking in the Select handler.
        chkDrillingWorkCoord.Checked = False
        chkDrillingSubCoord.Checked = False
        chkDrillingCoolant.Checked = False
        chkDrillingXToolPos.Checked = False
        chkDrillingYToolPos.Checked = False

        chkSpotDrillAbsInc.Checked = False
        chkSpotDrillWorkCoord.Checked = False
        chkSpotDrillSubCoord.Checked = False
        chkSpotDrillCoolant.Checked = False
        chkSpotDrillDwell.Checked = False
        chkSpotDrillXToolPos.Checked = False
        chkSpotDrillYToolPos.Checked = False

        chkTapAbsInc.Checked = False
        chkTapWorkCoord.Checked = False
        chkTapSubCoord.Checked = False
        chkTapCoolant.Checked = False
        chkTapXToolPos.Checked = False
        chkTapYToolPos.Checked = False
        chkTapRigid.Checked = False

        chkRevTapAbsInc.Checked = False
        chkRevTapWorkCoord.Checked = False
        chkRevTapSubCoord.Checked = False
        chkRevTapCoolant.Checked = False
        chkRevTapXToolPos.Checked = False
        chkRevTapYToolPos.Checked = False
        chkRevTapRigid.Checked = False

        chkPeckDrillAbsInc.Checked = False
        chkPeckDrillWorkCoord.Checked = False
        chkPeckDrillSubCoord.Checked = False
        chkPeckDrillCoolant.Checked = False
        chkPeckDrillXToolPos.Checked = False
        chkPeckDrillYToolPos.Checked = False

        chkSpeedPeckAbsInc.Checked = False
        chkSpeedPeckWorkCoord.Checked = False
        chkSpeedPeckSubCoord.Checked = False
        chkSpeedPeckCoolant.Checked = False
        chkSpeedPeckXToolPos.Checked = False
        chkSpeedPeckYToolPos.Checked = False

        chkVarPeckAbsInc.Checked = False
        chkVarPeckWorkCoord.Checked = False
        chkVarPeckSubCoord.Checked = False
        chkVarPeckCoolant.Checked = False
        chkVarPeckXToolPos.Checked = False
        chkVarPeckYToolPos.Checked = False

        chkGunAbsInc.Checked = False
        chkGunWorkCoord.Checked = False
        chkGunSubCoord.Checked = False
        chkGunCoolant.Checked = False
        chkGunXToolPos.Checked = False
        chkGunYToolPos.Checked = False

        ' Same field value and follow-up call as the Select handler, so the follow-up runs after
        ' clearing as well as after ticking.
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Ticks the options for six boring and reaming cycles: back bore, bore with dwell, fine bore,
    ''' bore, ream with dwell and ream. Coordinate boxes use the same form-wide conditions as the
    ''' drilling handler.
    ''' </summary>
    Private Sub cmdMillBoreReamSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMillBoreReamSelect.Click
        chkBackBoreAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkBackBoreWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkBackBoreSubCoord.Checked = True
        chkBackBoreCoolant.Checked = True
        ' Shift is ticked only for back bore and fine bore; the dwell variants of bore and ream
        ' get a dwell box instead.
        chkBackBoreShift.Checked = True
        chkBackBoreXToolPos.Checked = True
        chkBackBoreYToolPos.Checked = True

        chkBoreDwellAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkBoreDwellWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkBoreDwellSubCoord.Checked = True
        chkBoreDwellCoolant.Checked = True
        ' Dwell appears only in the BoreDwell and ReamDwell groups; plain bore and plain ream have
        ' neither shift nor dwell.
        chkBoreDwellDwell.Checked = True
        chkBoreDwellXToolPos.Checked = True
        chkBoreDwellYToolPos.Checked = True

        chkFineBoreAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkFineBoreWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkFineBoreSubCoord.Checked = True
        chkFineBoreCoolant.Checked = True
        chkFineBoreShift.Checked = True
        chkFineBoreXToolPos.Checked = True
        chkFineBoreYToolPos.Checked = True

        chkBoreAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkBoreWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkBoreSubCoord.Checked = True
        chkBoreCoolant.Checked = True
        chkBoreXToolPos.Checked = True
        chkBoreYToolPos.Checked = True

        chkReamDwellAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkReamDwellWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkReamDwellSubCoord.Checked = True
        chkReamDwellCoolant.Checked = True
        chkReamDwellDwell.Checked = True
        chkReamDwellXToolPos.Checked = True
        chkReamDwellYToolPos.Checked = True

        chkReamAbsInc.Checked = True
        If chkWorkCoordinate.Checked = True Or chkWorkSubCoordinates.Checked = True Then chkReamWorkCoord.Checked = True
        If chkWorkSubCoordinates.Checked = True Then chkReamSubCoord.Checked = True
        chkReamCoolant.Checked = True
        chkReamXToolPos.Checked = True
        chkReamYToolPos.Checked = True

        ' This group stores "Backboring" rather than "Drilling" before calling the same
        ' DrillOperationQuestions routine the drilling handlers use.
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Clears all six boring and reaming groups unconditionally, including the shift and dwell
    ''' boxes, and then makes the same "Backboring" follow-up call as the Select handler.
    ''' </summary>
    Private Sub cmdMillBoreReamUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMillBoreReamUnSelect.Click
        chkBackBoreAbsInc.Checked = False
        chkBackBoreWorkCoord.Checked = False
        chkBackBoreSubCoord.Checked = False
        chkBackBoreCoolant.Checked = False
        chkBackBoreShift.Checked = False
        chkBackBoreXToolPos.Checked = False
        chkBackBoreYToolPos.Checked = False

        chkBoreDwellAbsInc.Checked = False
        chkBoreDwellWorkCoord.Checked = False
        chkBoreDwellSubCoord.Checked = False
        chkBoreDwellCoolant.Checked = False
        chkBoreDwellDwell.Checked = False
        chkBoreDwellXToolPos.Checked = False
        chkBoreDwellYToolPos.Checked = False

        chkFineBoreAbsInc.Checked = False
        chkFineBoreWorkCoord.Checked = False
        chkFineBoreSubCoord.Checked = False
        chkFineBoreCoolant.Checked = False
        chkFineBoreShift.Checked = False
        chkFineBoreXToolPos.Checked = False
        chkFineBoreYToolPos.Checked = False

        chkBoreAbsInc.Checked = False
        chkBoreWorkCoord.Checked = False
        chkBoreSubCoord.Checked = False
        chkBoreCoolant.Checked = False
        chkBoreXToolPos.Checked = False
        chkBoreYToolPos.Checked = False

        chkReamDwellAbsInc.Checked = False
        chkReamDwellWorkCoord.Checked = False
        chkReamDwellSubCoord.Checked = False
        chkReamDwellCoolant.Checked = False
        chkReamDwellDwell.Checked = False
        chkReamDwellXToolPos.Checked = False
        chkReamDwellYToolPos.Checked = False

        chkReamAbsInc.Checked = False
        chkReamWorkCoord.Checked = False
        chkReamSubCoord.Checked = False
        chkReamCoolant.Checked = False
        chkReamXToolPos.Checked = False
        chkReamYToolPos.Checked = False

        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Ticks the setup and sub-spindle options, switches on both stop codes, and then hands off to
    ''' PostOperationQuestions. Unlike the drilling handlers, this handler ticks the setup
    ''' coordinate boxes without checking chkWorkCoordinate or chkWorkSubCoordinates.
    ''' </summary>
    Private Sub cmdPostOpSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPostOpSelect.Click
        ' Both setup blocks are gated on the same chkTurnMillOperSetup box. When it is unticked,
        ' neither the mill setup boxes nor the turn setup boxes change, and they keep their
        ' earlier state.
        If (chkTurnMillOperSetup.Checked = True) Then
            chkMillSetupAbsInc.Checked = True
            chkMillSetupWorkCoord.Checked = True
            chkMillSetupSubCoord.Checked = True
            chkMillSetupCoolant.Checked = True
        End If
        ' This repeats the test above, so the turn setup boxes change exactly when the mill setup
        ' boxes do.
        If (chkTurnMillOperSetup.Checked = True) Then
            chkTurnSetupAbsInc.Checked = True
            chkTurnSetupWorkCoord.Checked = True
            chkTurnSetupSubCoord.Checked = True
            chkTurnSetupCoolant.Checked = True
        End If

        ' Sub-spindle options for both mill and turn are ticked only when the machine is marked
        ' dual spindle. Otherwise they are left as they were.
        If (chkDualSpindle.Checked = True) Then
            chkMillSubSpindleWorkCoord.Checked = True
            chkMillSubSpindleSubWork.Checked = True
            chkMillSubSpindleCoolant.Checked = True
            chkMillSubSpindleSpindleDirection.Checked = True

            chkTurnSubSpindleWorkCoord.Checked = True
            chkTurnSubSpindleSubWork.Checked = True
            chkTurnSubSpindleCoolant.Checked = True
            chkTurnSubSpindleSpindleDirection.Checked = True
        End If
        ' stop /optional stop
        chkProgramStop.Checked = True
        ' Each stop text box is enabled before its default code is written, so the user can edit
        ' the code afterwards. The unselect handler reverses all three steps, unticking the box,
        ' disabling the text box and blanking its text.
        txtProgramStop.Enabled = True
        txtProgramStop.Text = "M00"
        chkOptionalStop.Checked = True
        txtOptionalStop.Enabled = True
        txtOptionalStop.Text = "M01"

        ' PostOperQuestions is set to "Millsetup" before the call, so PostOperationQuestions sees
        ' that value in the shared field.
        PostOperQuestions = "Millsetup"
        PostOperationQuestions()
    End Sub

    ''' <summary>
    ''' Clears every setup and sub-spindle box with no check of chkTurnMillOperSetup or
    ''' chkDualSpindle. It also disables and blanks both stop code boxes.
    ''' </summary>
    Private Sub cmdPostOpUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPostOpUnSelect.Click
        chkMillSetupAbsInc.Checked = False
        chkMillSetupWorkCoord.Checked = False
        chkMillSetupSubCoord.Checked = False
        chkMillSetupCoolant.Checked = False
        chkTurnSetupAbsInc.Checked = False
        chkTurnSetupWorkCoord.Checked = False
        chkTurnSetupSubCoord.Checked = False
        chkTurnSetupCoolant.Checked = False

        chkMillSubSpindleWorkCoord.Checked = False
        chkMillSubSpindleSubWork.Checked = False
        chkMillSubSpindleCoolant.Checked = False
        chkMillSubSpindleSpindleDirection.Checked = False
        chkTurnSubSpindleWorkCoord.Checked = False
        chkTurnSubSpindleSubWork.Checked = False
        chkTurnSubSpindleCoolant.Checked = False
        chkTurnSubSpindleSpindleDirection.Checked = False

        ' Blanking the text, not just disabling the box, means a later select always writes "M00"
        ' and "M01" back in fresh rather than keeping a user edit.
        chkProgramStop.Checked = False
        txtProgramStop.Enabled = False
        txtProgramStop.Text = ""
        chkOptionalStop.Checked = False
        txtOptionalStop.Enabled = False
        txtOptionalStop.Text = ""

        ' Unlike the select handler, this handler calls no follow-up routine. Instead it blanks
        ' txtOperationCode itself.
        txtOperationCode.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the Machine field from scratch as a run of attribute records. Each record starts
    ''' with a dashed separator line, holds one ":KEY=VALUE" line per setting, and ends with
    ''' ":ATTREND". Every line ends with vbCrLf.
    ''' </summary>
    Private Sub txtMachineName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Click
        ' Machine is reset first, so repeated clicks replace the text instead of appending another
        ' copy of every record.
        Machine = ""

        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The text box contents are inserted as they stand, so the default value is whatever the
        ' box holds at the moment of the click.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Each formatted record pairs a WORD_ADDRESS_BEF string, with pipe-separated tokens ending
        ' in an opening "(" and a label, with a WORD_ADDRESS_AFT string holding the matching ")".
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' txtMachCode is assigned here, after only the machine name record has been built. It
        ' therefore shows just that first record; the records appended below go into Machine but
        ' are not copied to txtMachCode by this handler.
        txtMachCode.Text = Machine

        ' Records from here on are always appended to Machine. The controller record has the same
        ' layout as the machine name record, but takes its default from txtController.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        ' The traverse rate record is DECIMAL with an input length of 10. It carries only
        ' descriptor lines and a default from txtTraverse, with no CODETYPE, word address or unit
        ' lines before ":ATTREND".
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' Each optional record below is added only when its checkbox is fully Checked. An
        ' Indeterminate CheckState counts as not checked, so that record is skipped.
        If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' The version records add a ":VAR=" line and ":ATTRSPACES=YES", which the machine name
            ' and controller records do not have.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' The version date record follows the same layout as the CAMWorks version record, with its
        ' default taken from txtCAMWorksVersionDate.
        If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
            Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' The library version and subversion records use underscores in their VAR names, while the
        ' two records above use spaces.
        If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' The subversion record uses the same layout as the library version record, with its
        ' default taken from txtLibrarySubVersion.
        If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
            Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' The two license records take no value from the form. Their ATTRDEFAULT line is written
        ' with nothing after the equals sign, and they have no VAR or ATTRSPACES lines.
        If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' This record is gated on chkLicenseExperationDate, spelled as it stands. It writes the
        ' SYS EXPIRATION DATE attribute with the same layout as the license number record above.
        If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

    End Sub
End Class
