Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds all three number-places lines together, so changing the integer count also shows
    ''' the current left and right values beside it. A combo with no selection has a SelectedItem of
    ''' Nothing, which the &amp; operator turns into an empty string. That leaves the line as the
    ''' key with nothing after the equals sign.
    ''' </summary>
    Private Sub cboIntLeftPlaces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIntLeftPlaces.SelectedIndexChanged
        ' Clearing first makes the preview show only this option's lines, instead of piling up
        ' text from earlier changes.
        txtHeaderCode.Text = ""
        'adds the text into text field
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboLeftPlaces.SelectedItem & vbCr & vbLf
        ' The lines are written in the order left, right, integer left. Each ends in a carriage
        ' return and line feed so it sits on its own row in the preview.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboRightPlaces.SelectedItem & vbCr & vbLf
        ' With the three combos on 4, 3 and 5, the preview becomes three rows: :G_LEFT_PLACES=4,
        ' :G_RIGHT_PLACES=3 and :G_INT_LEFT_PLACES=5. The last row also ends in a carriage return
        ' and line feed, so the box ends on an empty row.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboIntLeftPlaces.SelectedItem & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Shows only the metric shift line; whatever the preview held before is dropped.
    ''' </summary>
    Private Sub cboMetric_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMetric.SelectedIndexChanged
        ' Without this reset the metric line would be added after whatever another handler left,
        ' such as the three places rows, instead of replacing it. Emptying the box and then
        ' appending works out the same as a single assignment.
        txtHeaderCode.Text = ""
        'adds the text into text field
        txtHeaderCode.Text = txtHeaderCode.Text & ":METRIC_SHIFT=" & cboMetric.SelectedItem & vbCr & vbLf
    End Sub

    ''' <summary>
    ''' Only the checked state writes the preview and clears the other axis options. Unchecking
    ''' those others raises their own CheckedChanged events. Their Checked = True guards stop them
    ''' from replacing the line set here, so the axis line shown always comes from the option the
    ''' user picked.
    ''' </summary>
    Private Sub opt2Axis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt2Axis.CheckedChanged
        ' The event fires on both transitions. Without this guard, picking 4-axis would uncheck
        ' this option, and this handler would then uncheck opt4Axis in turn. No axis option would
        ' be left checked, and the 2-axis line would sit in the preview.
        If opt2Axis.Checked = True Then
            ' The preview is replaced outright, not appended, so only the axis setting shows.
            txtHeaderCode.Text = ":SYSTEM=LATHE/MILL"
            ' Clearing the other three here leaves this option as the only checked axis choice.
            opt4Axis.Checked = False
            ' A RadioButton raises CheckedChanged only when Checked actually changes. Of these
            ' three assignments, only the one on the previously checked option runs a handler, and
            ' that handler's guard makes it return at once.
            opt6Axis.Checked = False
            opt8Axis.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This handler sets its preview first and then clears the other three. The cleared handlers do
    ''' nothing when unchecked, so swapping these steps would not change the line shown.
    ''' </summary>
    Private Sub opt4Axis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt4Axis.CheckedChanged
        ' Tracing 4-axis picked after 2-axis: this pass sees True and writes its line. Clearing
        ' opt2Axis then runs that handler with Checked False, which writes nothing, so the 4-axis
        ' line stays.
        If opt4Axis.Checked = True Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX/MILL"
            opt2Axis.Checked = False
            opt6Axis.Checked = False
            opt8Axis.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Each of the four axis handlers clears exactly the other three. A fifth axis option would
    ''' have to be added to every clear list, and its own handler would have to clear all four
    ''' existing ones.
    ''' </summary>
    Private Sub opt6Axis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt6Axis.CheckedChanged
        If opt6Axis.Checked = True Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX/MILL"
            opt2Axis.Checked = False
            opt4Axis.Checked = False
            opt8Axis.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Setting opt8Axis.Checked from code, as when restoring settings, runs this handler just as a
    ''' click does, replacing the preview and clearing the other axis options.
    ''' </summary>
    Private Sub opt8Axis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt8Axis.CheckedChanged
        If opt8Axis.Checked = True Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX/MILL"
            opt2Axis.Checked = False
            opt4Axis.Checked = False
            opt6Axis.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking into the box shows the line before any typing, so the user can see the current
    ''' value without editing it.
    ''' </summary>
    Private Sub txtMaxLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxLine.Click
        ' Click fires on every mouse click, even when the text is unchanged, so each click
        ' rewrites the same line. With 250 in the box the preview reads :MAXIMUM_LINE=250 followed
        ' by a line break.
        txtHeaderCode.Text = ""
        ' vbCrLf holds the same two characters as the vbCr & vbLf used in the combo handlers.
        txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the preview follows the box character by character. The text
    ''' goes in as typed, and an empty box gives the key with nothing after the equals sign.
    ''' </summary>
    Private Sub txtMaxLine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxLine.TextChanged
        ' TextChanged also fires when code assigns txtMaxLine.Text, so loading a value into the
        ' box rewrites the preview just as typing does.
        txtHeaderCode.Text = ""
        ' Typing 1, 2 and 0 in turn shows :MAXIMUM_LINE=1, then =12, then =120, each replacing the
        ' previous preview.
        txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
    End Sub

    ''' <summary>
    ''' This event also fires when the option is unchecked. The guard leaves the preview alone then,
    ''' so picking radial arcs is not overwritten by this handler.
    ''' </summary>
    Private Sub optArcCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optArcCenter.CheckedChanged
        ' Unlike the axis handlers, this one clears no sibling option, so keeping a single arc
        ' choice checked rests on how the form groups its radio options.
        If optArcCenter.Checked = True Then
            ' This line carries no trailing line break, unlike the combo and maximum-line
            ' previews, so the preview holds exactly one row.
            txtHeaderCode.Text = ":ARCS=CENTER"
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the center handler; only the option turning on writes its line.
    ''' </summary>
    Private Sub optArcRadial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optArcRadial.CheckedChanged
        ' Moving from center to radial raises two events: center's with Checked False and this one
        ' with True. Since only the True pass writes, the result is the same whichever runs first.
        If optArcRadial.Checked = True Then
            txtHeaderCode.Text = ":ARCS=RADIAL"
        End If
    End Sub

    ''' <summary>
    ''' Five quadrant handlers share one preview box. Each writes only when its own option turns on,
    ''' so the line shown belongs to the option checked most recently.
    ''' </summary>
    Private Sub optQuad90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQuad90.CheckedChanged
        ' The quad keys cannot be derived from the option names: 90 writes TRUE, 180 writes NO181,
        ' 359 writes NO360, 360 writes FALSE and Lines writes COORD. A new quad option therefore
        ' needs its own literal.
        If optQuad90.Checked = True Then
            txtHeaderCode.Text = ":QUAD=TRUE"
        End If
    End Sub

    ''' <summary>
    ''' Each quad handler replaces the whole preview, so the three places rows or the maximum-line
    ''' row vanish as soon as a quad option is picked.
    ''' </summary>
    Private Sub optQuad180_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQuad180.CheckedChanged
        If optQuad180.Checked = True Then
            txtHeaderCode.Text = ":QUAD=NO181"
        End If
    End Sub

    ''' <summary>
    ''' Clicking an option that is already checked changes nothing and raises no event, so the
    ''' preview keeps whatever another control has written since.
    ''' </summary>
    Private Sub optQuad359_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQuad359.CheckedChanged
        If optQuad359.Checked = True Then
            txtHeaderCode.Text = ":QUAD=NO360"
        End If
    End Sub

    Private Sub optQuad360_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQuad360.CheckedChanged
        If optQuad360.Checked = True Then
            txtHeaderCode.Text = ":QUAD=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' Like the other quad handlers, this one clears no siblings. It writes only when optQuadLines
    ''' becomes checked, whether by a click or by code.
    ''' </summary>
    Private Sub optQuadLines_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQuadLines.CheckedChanged
        If optQuadLines.Checked = True Then
            txtHeaderCode.Text = ":QUAD=COORD"
        End If
    End Sub

    ''' <summary>
    ''' Unlike the option buttons, checkboxes write in both states. Unchecking therefore shows the
    ''' FALSE line rather than leaving the old TRUE one in the preview.
    ''' </summary>
    Private Sub chkDualSpindle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDualSpindle.CheckedChanged
        ' Checking and then unchecking shows TRUE and then FALSE. Assigning Checked its current
        ' value in code raises no event and leaves the preview as it is.
        If chkDualSpindle.Checked = True Then
            txtHeaderCode.Text = ":DUAL_SPINDLE=TRUE"
        Else
            ' The FALSE branch also runs when code clears the box. Resetting several checkboxes
            ' therefore leaves the preview showing the FALSE line of whichever box changed last.
            txtHeaderCode.Text = ":DUAL_SPINDLE=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' Both branches write the full key, so the preview always matches the box's current state.
    ''' </summary>
    Private Sub chkSortByTurret_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSortByTurret.CheckedChanged
        ' Each branch replaces the whole preview, so nothing from the dual spindle, quad or axis
        ' lines remains after this box is toggled.
        If chkSortByTurret.Checked = True Then
            txtHeaderCode.Text = ":SORT_BY_TURRET=TRUE"
        Else
            txtHeaderCode.Text = ":SORT_BY_TURRET=FALSE"
        End If
    End Sub

    Private Sub chkSpaces_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSpaces.CheckedChanged
        ' Checked gives :SPACE=TRUE and unchecked gives :SPACE=FALSE, in both cases a single row
        ' with no line break.
        If chkSpaces.Checked = True Then
            txtHeaderCode.Text = ":SPACE=TRUE"
        Else
            txtHeaderCode.Text = ":SPACE=FALSE"
        End If
    End Sub

    Private Sub chkGenericPost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenericPost.CheckedChanged
        ' CheckedChanged does not tell a click from an assignment, so a box whose state is only
        ' ever set in code still writes its line here.
        If chkGenericPost.Checked = True Then
            txtHeaderCode.Text = ":GENERIC_POST=TRUE"
        Else
            txtHeaderCode.Text = ":GENERIC_POST=FALSE"
        End If
    End Sub

    Private Sub chkNoSetFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoSetFile.CheckedChanged
        ' Like the other checkboxes here, this writes one row with no line break and replaces
        ' whatever the preview held.
        If chkNoSetFile.Checked = True Then
            txtHeaderCode.Text = ":NO_SET_FILE=TRUE"
        Else
            txtHeaderCode.Text = ":NO_SET_FILE=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' Every Profile checkbox passes the same group name. Toggling any one of them, on or off,
    ''' rebuilds the whole Profile question set rather than a single question.
    ''' </summary>
    Private Sub chkProfileToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileToolTipCenter.CheckedChanged
        ' The group name is assigned before the call, so it is already current when
        ' TurnOperationQuestions runs.
        TurnOperQuestions = "Profile"
        ' TurnOperationQuestions takes no arguments, so the group reaches it only through
        ' TurnOperQuestions. That member keeps this value after the call, until another turning
        ' handler assigns its own.
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Checking and unchecking this box run the same two statements. The new Checked state is not
    ''' passed along, so this handler treats on and off alike.
    ''' </summary>
    Private Sub chkProfileMachineComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileMachineComp.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The sender and e parameters are unused and the group is fixed in the code. Moving this box
    ''' into another group means changing this string, not only its place on the form.
    ''' </summary>
    Private Sub chkProfileAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileAbsInc.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileCoolant.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Any change to SpindleRange, on or off, leads to the same call, so two quick toggles call
    ''' TurnOperationQuestions twice.
    ''' </summary>
    Private Sub chkProfileSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileSpindleRange.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileDirectRPM.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' A reset that changes five Profile boxes in code calls TurnOperationQuestions five times,
    ''' once per box whose state changes, each time with Profile.
    ''' </summary>
    Private Sub chkProfileToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileToolOffset.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileTurretRotation.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileChuckPressure.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfilePartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfilePartsCatcher.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' WorkCoord and WorkSubCoord pass the same group, so a change to either leads to the same
    ''' call.
    ''' </summary>
    Private Sub chkProfileWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileWorkCoord.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The Z and X tool change position boxes pass the same string; the axis letter in the control
    ''' name does not reach the call.
    ''' </summary>
    Private Sub chkProfileZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileZToolChangePos.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileXToolChangePos.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The Handles clause names the control as spelled on the form, GuageLength included. Renaming
    ''' the control requires updating this clause, or the code will not compile.
    ''' </summary>
    Private Sub chkProfileZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileZGuageLength.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    Private Sub chkProfileXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfileXGuageLength.CheckedChanged
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Rough has a single checkbox here, so each toggle rebuilds the whole Rough set.
    ''' </summary>
    Private Sub chkRoughToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRoughToolTipCenter.CheckedChanged
        ' Toggling this box after a Profile box switches the shared value to Rough before
        ' TurnOperationQuestions runs, so the call never sees the stale Profile value.
        TurnOperQuestions = "Rough"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The turning Misc group is kept in TurnOperQuestions, separate from the milling Misc group in
    ''' MillOperQuestions. The shared name does not mix the two.
    ''' </summary>
    Private Sub chkMiscToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscToolTipCenter.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The turning Misc group has a handler for each Profile item except MachineComp, and every one
    ''' of those handlers passes Misc.
    ''' </summary>
    Private Sub chkMiscAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscAbsInc.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscCoolant.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscSpindleRange.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Toggling a Misc box and then a Profile box leaves TurnOperQuestions as Profile. The member
    ''' records only the latest turning group, not every group that changed.
    ''' </summary>
    Private Sub chkMiscDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscDirectRPM.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscToolOffset.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscTurretRotation.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscChuckPressure.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' PartsCatcher appears in several turning groups as separate controls. The control that
    ''' changed decides the group passed, here Misc.
    ''' </summary>
    Private Sub chkMiscPartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscPartsCatcher.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscWorkCoord.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscZToolChangePos.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' As with the Profile pair, the Z and X tool change boxes differ only in name, and both pass
    ''' Misc.
    ''' </summary>
    Private Sub chkMiscXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscXToolChangePos.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkMiscZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscZGuageLength.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Two changes in a row to Misc boxes call TurnOperationQuestions twice with the same group;
    ''' nothing here skips a repeat.
    ''' </summary>
    Private Sub chkMiscXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMiscXGuageLength.CheckedChanged
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillToolTipCenter.CheckedChanged
        ' The group string is Drilling, not Drill like the checkbox names. A new drilling checkbox
        ' should pass this same string so it joins its siblings.
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Drilling has a handler for each Profile item except MachineComp, plus TappingCycle, and each
    ''' of them passes the Drilling string.
    ''' </summary>
    Private Sub chkDrillAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillAbsInc.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Drilling Coolant and Profile Coolant are separate controls. Toggling this one never sets
    ''' Profile, even though the item name is the same.
    ''' </summary>
    Private Sub chkDrillCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillCoolant.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillSpindleRange.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillDirectRPM.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The group is plain text, so the compiler cannot catch a wrong spelling such as Drill. The
    ''' string goes to the shared member unchanged.
    ''' </summary>
    Private Sub chkDrillToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillToolOffset.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillTurretRotation.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' ChuckPressure also exists in the Profile, Misc, Threading, Grooving, Cutoff and Barpuller
    ''' groups. Each copy is its own control, with its own handler and group string.
    ''' </summary>
    Private Sub chkDrillChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillChuckPressure.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The tapping cycle box belongs only to the Drilling group and rebuilds the same set as the
    ''' other drilling boxes.
    ''' </summary>
    Private Sub chkDrillTappingCycle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillTappingCycle.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillPartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillPartsCatcher.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillWorkCoord.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Setting these boxes in code while the form is filled raises the same events, so each
    ''' drilling box that changes calls TurnOperationQuestions once during loading.
    ''' </summary>
    Private Sub chkDrillZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillZToolChangePos.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillXToolChangePos.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkDrillZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillZGuageLength.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Every drilling handler passes Drilling, so toggling any drilling boxes in any order leaves
    ''' TurnOperQuestions as Drilling.
    ''' </summary>
    Private Sub chkDrillXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDrillXGuageLength.CheckedChanged
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadToolTipCenter.CheckedChanged
        ' The group string is Threading, while the checkboxes use Thread. New threading boxes
        ' should copy this string exactly.
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadAbsInc.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Threading covers the same items as the turning Misc group, each Profile item except
    ''' MachineComp, and all of them pass Threading.
    ''' </summary>
    Private Sub chkThreadCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadCoolant.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadSpindleRange.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadDirectRPM.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadToolOffset.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' TurretRotation, like the other shared items, only decides which group string is set. The
    ''' item itself is not passed to TurnOperationQuestions.
    ''' </summary>
    Private Sub chkThreadTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadTurretRotation.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadChuckPressure.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadPartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadPartsCatcher.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadWorkCoord.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The turning groups call this item WorkSubCoord, while the milling groups call it SubCoord,
    ''' so a search for one name will not find the other.
    ''' </summary>
    Private Sub chkThreadWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadZToolChangePos.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadXToolChangePos.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadZGuageLength.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkThreadXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThreadXGuageLength.CheckedChanged
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveToolTipCenter.CheckedChanged
        ' The group string is Grooving, while the checkboxes use Groove.
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveAbsInc.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Grooving covers the same items as Threading and the turning Misc group, each handler passing
    ''' Grooving.
    ''' </summary>
    Private Sub chkGrooveCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveCoolant.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveSpindleRange.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveDirectRPM.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveToolOffset.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveTurretRotation.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveChuckPressure.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGroovePartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGroovePartsCatcher.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveWorkCoord.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The call follows the assignment within the same event, so the group is never left set
    ''' without TurnOperationQuestions having run for it.
    ''' </summary>
    Private Sub chkGrooveWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveZToolChangePos.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveXToolChangePos.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveZGuageLength.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    Private Sub chkGrooveXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrooveXGuageLength.CheckedChanged
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Cutoff is spelled the same as its checkbox prefix, unlike Drilling, Threading and Grooving,
    ''' whose strings differ from their prefixes.
    ''' </summary>
    Private Sub chkCutoffToolTipCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffToolTipCenter.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffAbsInc.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffCoolant.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffSpindleRange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffSpindleRange.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Cutoff covers the same items as Threading and Grooving, and each of its handlers passes
    ''' Cutoff.
    ''' </summary>
    Private Sub chkCutoffDirectRPM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffDirectRPM.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffToolOffset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffToolOffset.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffTurretRotation.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffChuckPressure.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffPartsCatcher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffPartsCatcher.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' This WorkCoord belongs to Cutoff only. The same item in Profile, Misc, Drilling, Threading
    ''' and Grooving passes those groups' own strings.
    ''' </summary>
    Private Sub chkCutoffWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffWorkCoord.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffWorkSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffWorkSubCoord.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffZToolChangePos.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffXToolChangePos.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffZGuageLength.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    Private Sub chkCutoffXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCutoffXGuageLength.CheckedChanged
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Barpuller boxes have their own set of items, such as rapid, depth, pullout, feed and dwell.
    ''' All of them pass the one Barpuller group name.
    ''' </summary>
    Private Sub chkBarXRapid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarXRapid.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Barpuller has no AbsInc, Coolant, WorkCoord or ToolOffset box. It shares TurretRotation,
    ''' ChuckPressure and the tool change and GuageLength items with the cutting groups.
    ''' </summary>
    Private Sub chkBarXDepth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarXDepth.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarZRapid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarZRapid.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' The X and Z rapid and depth boxes are four separate handlers that all pass Barpuller, so
    ''' neither the axis nor the item reaches the call.
    ''' </summary>
    Private Sub chkBarZDepth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarZDepth.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarZPullout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarZPullout.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarFeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarFeed.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' chkBarTool and chkBarType have no counterpart in the cutting groups, and they pass the same
    ''' string as the rest of Barpuller.
    ''' </summary>
    Private Sub chkBarTool_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarTool.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarDwell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarDwell.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarType.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' A Barpuller TurretRotation change sets Barpuller even if a Profile TurretRotation box
    ''' changed just before; the last handler to run decides the value.
    ''' </summary>
    Private Sub chkBarTurretRotation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarTurretRotation.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarChuckPressure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarChuckPressure.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarZToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarZToolChangePos.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarXToolChangePos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarXToolChangePos.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarZGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarZGuageLength.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    Private Sub chkBarXGuageLength_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBarXGuageLength.CheckedChanged
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Tailstock is a group of one checkbox, so each toggle rebuilds that whole set.
    ''' </summary>
    Private Sub chkTailStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTailStock.CheckedChanged
        ' Like Rough, Tailstock has one box, so checking or unchecking it calls
        ' TurnOperationQuestions with Tailstock.
        TurnOperQuestions = "Tailstock"
        TurnOperationQuestions()
    End Sub

    ''' <summary>
    ''' Milling checkboxes use MillOperQuestions and MillOperationQuestions instead of the turning
    ''' pair. A milling change therefore leaves the turning group name untouched.
    ''' </summary>
    Private Sub chkPocketAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketAbsInc.CheckedChanged
        ' Set before the call, for the same reason as in the turning handlers.
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Pocket has six boxes: AbsInc, WorkCoord, SubCoord, Coolant and the X and Y tool positions,
    ''' each passing Pocket.
    ''' </summary>
    Private Sub chkPocketWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketWorkCoord.CheckedChanged
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    Private Sub chkPocketSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketSubCoord.CheckedChanged
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    Private Sub chkPocketCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketCoolant.CheckedChanged
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Milling groups use X and Y tool positions, where the turning groups use Z and X tool change
    ''' positions and GuageLength items.
    ''' </summary>
    Private Sub chkPocketXToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketXToolPos.CheckedChanged
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    Private Sub chkPocketYToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPocketYToolPos.CheckedChanged
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Changing a Pocket box and then a Lace box moves MillOperQuestions from Pocket to Lace, while
    ''' TurnOperQuestions keeps its last turning group.
    ''' </summary>
    Private Sub chkLaceAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceAbsInc.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    Private Sub chkLaceWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceWorkCoord.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    Private Sub chkLaceSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceSubCoord.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Lace covers the same six items as Pocket, and each of its handlers passes Lace.
    ''' </summary>
    Private Sub chkLaceCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceCoolant.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    Private Sub chkLaceXToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceXToolPos.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    Private Sub chkLaceYToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLaceYToolPos.CheckedChanged
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Misc is also a turning group name. The field and method called here decide that the milling
    ''' set is the one rebuilt.
    ''' </summary>
    Private Sub chkMillMiscAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscAbsInc.CheckedChanged
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillMiscWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscWorkCoord.CheckedChanged
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' The milling Misc group covers the same six items as Pocket and Lace. Its SubCoord box is
    ''' named differently from the turning WorkSubCoord boxes.
    ''' </summary>
    Private Sub chkMillMiscSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscSubCoord.CheckedChanged
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillMiscCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscCoolant.CheckedChanged
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillMiscXToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscXToolPos.CheckedChanged
        ' XToolPos has no turning box by that name, and this one passes Misc on the milling side
        ' only.
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillMiscYToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillMiscYToolPos.CheckedChanged
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Profile is also a turning group name; using MillOperQuestions keeps this rebuild on the
    ''' milling side.
    ''' </summary>
    Private Sub chkMillProfileMachineComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileMachineComp.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' ToolDisplay has a handler only in the milling Profile group. Together with MachineComp it
    ''' makes milling Profile the largest milling group, with eight boxes.
    ''' </summary>
    Private Sub chkMillProfileToolDisplay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileToolDisplay.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillProfileAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileAbsInc.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillProfileWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileWorkCoord.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillProfileSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileSubCoord.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' As on the turning side, Coolant here is its own control. Only the member this handler sets
    ''' decides which Profile set is meant.
    ''' </summary>
    Private Sub chkMillProfileCoolant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileCoolant.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    Private Sub chkMillProfileXToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileXToolPos.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' The Y tool position appears only among the milling boxes. Each of the four milling groups
    ''' that has one passes its own group, here Profile.
    ''' </summary>
    Private Sub chkMillProfileYToolPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMillProfileYToolPos.CheckedChanged
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' The group string is Slicecut, while the checkbox names use Slice. A new slice checkbox
    ''' should pass the same string as its siblings so they all rebuild one set.
    ''' </summary>
    Private Sub chkSliceAbsInc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSliceAbsInc.CheckedChanged
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' Slicecut has only AbsInc, WorkCoord and SubCoord handlers, with no Coolant or tool position
    ''' box.
    ''' </summary>
    Private Sub chkSliceWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSliceWorkCoord.CheckedChanged
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub

    ''' <summary>
    ''' After any Slicecut change, MillOperQuestions reads Slicecut until another milling box
    ''' changes.
    ''' </summary>
    Private Sub chkSliceSubCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSliceSubCoord.CheckedChanged
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub

End Class
