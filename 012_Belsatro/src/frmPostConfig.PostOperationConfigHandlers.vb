' Reacts to the post configuration form's controls by building short configuration-text snippets
' for preview. Two kinds of handler appear. Frame Click/Enter handlers and the setup checkboxes
' store a selector string in DrillOperQuestions or PostOperQuestions and then call
' DrillOperationQuestions or PostOperationQuestions, always in that order. The remaining handlers
' write literal directive lines straight into one of the preview boxes txtDrillCode,
' txtOperationCode, txtHeaderCode or txtMiscCode. Many handlers share these boxes, and each
' handler replaces the box's whole text instead of appending to it, so a box shows only the
' snippet from the last control that fired.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Click and Enter handlers come in pairs with identical bodies, so a mouse click and keyboard
    ''' focus arriving in the frame give the same result. When a frame's selector literal is
    ''' changed, change it in both handlers, or the two routes will select different cases.
    ''' </summary>
    Private Sub fraOperTap_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraOperTap.Click
        ' Assigned first so the field already holds this frame's value when
        ' DrillOperationQuestions runs; reversing the two lines would run the routine with the
        ' previously stored selector.
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub fraOperTap_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraOperTap.Enter
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Same pattern as the tapping frame; only the selector literal differs between drilling
    ''' frames, here "Reversetapping".
    ''' </summary>
    Private Sub _fraOperRevTap_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperRevTap_1.Click
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperRevTap_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperRevTap_1.Enter
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub FraOperVarPeck_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles FraOperVarPeck.Click
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub FraOperVarPeck_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles FraOperVarPeck.Enter
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The gun drilling frame uses the selector pattern, while the gun drilling checkboxes further
    ''' down write their flags directly into the preview boxes instead.
    ''' </summary>
    Private Sub fraGunDrilling_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraGunDrilling.Click
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub fraGunDrilling_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraGunDrilling.Enter
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperBackBore_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBackBore_1.Click
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperBackBore_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBackBore_1.Enter
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Bore, ream, fine bore and boring frames repeat the pattern, each with a distinct selector
    ''' literal such as "Boredwell" here.
    ''' </summary>
    Private Sub _fraOperBoreDwell_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBoreDwell_1.Click
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperBoreDwell_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBoreDwell_1.Enter
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperReamDwell_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperReamDwell_1.Click
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperReamDwell_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperReamDwell_1.Enter
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperReam_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperReam_1.Click
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperReam_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperReam_1.Enter
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperFineBore_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperFineBore_1.Click
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperFineBore_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperFineBore_1.Enter
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperBoring_1_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBoring_1.Click
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub _fraOperBoring_1_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _fraOperBoring_1.Enter
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Shows only this checkbox's flag line and replaces any two-line preview built by the frame
    ''' handlers. Checking gives ":ALLOW_GUN_DRILLING=TRUE"; unchecking gives the FALSE form.
    ''' </summary>
    Private Sub chkGunLongCode_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkGunLongCode.CheckedChanged
		If chkGunLongCode.Checked Then
			txtDrillCode.Text = ":ALLOW_GUN_DRILLING=TRUE"
		Else
			txtDrillCode.Text = ":ALLOW_GUN_DRILLING=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Uses the same single-line replace as the long-code checkbox, so after this box is toggled
    ''' the preview no longer shows the long-code flag.
    ''' </summary>
    Private Sub chkGunCannedCycle_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkGunCannedCycle.CheckedChanged
		If chkGunCannedCycle.Checked Then
			txtDrillCode.Text = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE"
		Else
			txtDrillCode.Text = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Rebuilds the full two-line preview from both checkboxes' current states. Example: with long
    ''' code checked and canned cycle unchecked, the preview becomes ":ALLOW_GUN_DRILLING=TRUE",
    ''' then CRLF, then ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE".
    ''' </summary>
    Private Sub fraGunDrillingSupport_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraGunDrillingSupport.Click
		' Cleared first because the following lines append to the existing text; without this, the
		' two lines would be added onto whatever the preview held before.
		txtDrillCode.Text = ""
		If chkGunLongCode.Checked Then
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING=TRUE" & vbCrLf
		Else
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING=FALSE" & vbCrLf
		End If
		' The second line has no trailing CRLF, so the preview ends right after the canned cycle
		' flag.
		If chkGunCannedCycle.Checked Then
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE"
		Else
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Identical to the Click body, so tabbing into the frame produces the same two-line preview.
    ''' </summary>
    Private Sub fraGunDrillingSupport_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraGunDrillingSupport.Enter
		txtDrillCode.Text = ""
		If chkGunLongCode.Checked Then
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING=TRUE" & vbCrLf
		Else
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING=FALSE" & vbCrLf
		End If
		If chkGunCannedCycle.Checked Then
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE"
		Else
			txtDrillCode.Text = txtDrillCode.Text & ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Each mill setup checkbox stores "Millsetup" itself instead of relying on the frame's Enter
    ''' handler. Toggling an option therefore refreshes this group even when another frame's
    ''' selector was stored last.
    ''' </summary>
    Private Sub chkMillSetupAbsInc_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSetupAbsInc.CheckedChanged
        PostOperQuestions = "Millsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSetupWorkCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSetupWorkCoord.CheckedChanged
        PostOperQuestions = "Millsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSetupSubCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSetupSubCoord.CheckedChanged
        PostOperQuestions = "Millsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSetupCoolant_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSetupCoolant.CheckedChanged
        PostOperQuestions = "Millsetup"
        PostOperationQuestions()
    End Sub
    ''' <summary>
    ''' Turn setup checkboxes follow the same rule, each storing "Turnsetup" before the call.
    ''' </summary>
    Private Sub chkTurnSetupAbsInc_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSetupAbsInc.CheckedChanged
        PostOperQuestions = "Turnsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSetupWorkCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSetupWorkCoord.CheckedChanged
        PostOperQuestions = "Turnsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSetupSubCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSetupSubCoord.CheckedChanged
        PostOperQuestions = "Turnsetup"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSetupCoolant_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSetupCoolant.CheckedChanged
        PostOperQuestions = "Turnsetup"
        PostOperationQuestions()
    End Sub
    ''' <summary>
    ''' Mill sub spindle checkboxes store their own group selector, "Millsubspindle", in the same
    ''' way.
    ''' </summary>
    Private Sub chkMillSubSpindleWorkCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSubSpindleWorkCoord.CheckedChanged
        PostOperQuestions = "Millsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSubSpindleSubWork_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSubSpindleSubWork.CheckedChanged
        PostOperQuestions = "Millsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSubSpindleCoolant_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSubSpindleCoolant.CheckedChanged
        PostOperQuestions = "Millsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkMillSubSpindleSpindleDirection_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillSubSpindleSpindleDirection.CheckedChanged
        PostOperQuestions = "Millsubspindle"
        PostOperationQuestions()
    End Sub
    ''' <summary>
    ''' Turn sub spindle checkboxes store "Turnsubspindle" before calling the shared routine.
    ''' </summary>
    Private Sub chkTurnSubSpindleWorkCoord_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSubSpindleWorkCoord.CheckedChanged
        PostOperQuestions = "Turnsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSubSpindleSubWork_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSubSpindleSubWork.CheckedChanged
        PostOperQuestions = "Turnsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSubSpindleCoolant_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSubSpindleCoolant.CheckedChanged
        PostOperQuestions = "Turnsubspindle"
        PostOperationQuestions()
    End Sub
    Private Sub chkTurnSubSpindleSpindleDirection_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnSubSpindleSpindleDirection.CheckedChanged
        PostOperQuestions = "Turnsubspindle"
        PostOperationQuestions()
    End Sub
    ''' <summary>
    ''' Both boxes are emptied first, so unchecking leaves them blank. When the box is checked, a
    ''' three-line operation block, each line ending in CRLF, goes to txtOperationCode, and M00 goes
    ''' to txtProgramStop.
    ''' </summary>
    Private Sub chkProgramStop_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkProgramStop.CheckedChanged
		txtOperationCode.Text = ""
		txtProgramStop.Text = ""
		If chkProgramStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
			txtProgramStop.Text = "M00"
		End If
	End Sub
    ''' <summary>
    ''' Writes the same operation block text as the program stop checkbox; only the M-code differs,
    ''' with M01 going to txtOptionalStop. Because txtOperationCode is cleared here, toggling this
    ''' box also erases a block the program stop box wrote, while txtProgramStop is left untouched.
    ''' </summary>
    Private Sub chkOptionalStop_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkOptionalStop.CheckedChanged
		txtOperationCode.Text = ""
		txtOptionalStop.Text = ""
		If chkOptionalStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
			txtOptionalStop.Text = "M01"
		End If
	End Sub
    ''' <summary>
    ''' The frame handlers for the four setup and sub spindle groups store the same selectors as
    ''' their checkboxes, so entering a frame and toggling one of its options lead to the same
    ''' routine call.
    ''' </summary>
    Private Sub fraMillSetupOperation_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraMillSetupOperation.Click
		PostOperQuestions = "Millsetup"
		PostOperationQuestions()
	End Sub
    Private Sub fraMillSetupOperation_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraMillSetupOperation.Enter
		PostOperQuestions = "Millsetup"
		PostOperationQuestions()
	End Sub
    Private Sub fraTurnSetupOperation_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraTurnSetupOperation.Click
		PostOperQuestions = "Turnsetup"
		PostOperationQuestions()
	End Sub
    Private Sub fraTurnSetupOperation_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraTurnSetupOperation.Enter
		PostOperQuestions = "Turnsetup"
		PostOperationQuestions()
	End Sub
    Private Sub fraMillSubSpindleOperation_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraMillSubSpindleOperation.Click
		PostOperQuestions = "Millsubspindle"
		PostOperationQuestions()
	End Sub
    Private Sub fraMillSubSpindleOperation_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraMillSubSpindleOperation.Enter
		PostOperQuestions = "Millsubspindle"
		PostOperationQuestions()
	End Sub
    Private Sub fraTurnSubSpindleOperation_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraTurnSubSpindleOperation.Click
		PostOperQuestions = "Turnsubspindle"
		PostOperationQuestions()
	End Sub
    Private Sub fraTurnSubSpindleOperation_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraTurnSubSpindleOperation.Enter
		PostOperQuestions = "Turnsubspindle"
		PostOperationQuestions()
	End Sub
    ''' <summary>
    ''' Rebuilds only the operation block from the checkbox state, and txtProgramStop keeps whatever
    ''' the checkbox handler last wrote. With the box unchecked, the operation preview ends up
    ''' empty.
    ''' </summary>
    Private Sub fraProgramStop_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraProgramStop.Click
		txtOperationCode.Text = ""
		If chkProgramStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
    ''' <summary>
    ''' Identical to the Click body, so focus entry rebuilds the same block.
    ''' </summary>
    Private Sub fraProgramStop_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraProgramStop.Enter
		txtOperationCode.Text = ""
		If chkProgramStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
    ''' <summary>
    ''' The optional stop frame repeats the program stop logic keyed on chkOptionalStop and does not
    ''' change txtOptionalStop.
    ''' </summary>
    Private Sub fraOptionalStop_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraOptionalStop.Click
		txtOperationCode.Text = ""
		If chkOptionalStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
    Private Sub fraOptionalStop_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraOptionalStop.Enter
		txtOperationCode.Text = ""
		If chkOptionalStop.Checked Then
			txtOperationCode.Text = ":OPERID=Post Program Stop" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=tape output" & vbCrLf
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
    ''' <summary>
    ''' Checking enables the Z preset entry and fills in 10 only when it is empty, so a value the
    ''' user typed survives unchecking and rechecking. Unchecking disables the box but keeps its
    ''' text.
    ''' </summary>
    Private Sub chkRear1MainZPreset_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkRear1MainZPreset.CheckedChanged
		If chkRear1MainZPreset.Checked Then
			txtRear1MainZPreset.Enabled = True
			If txtRear1MainZPreset.Text = "" Then
				txtRear1MainZPreset.Text = "10"
			End If
		Else
			txtRear1MainZPreset.Enabled = False
		End If
	End Sub
    ''' <summary>
    ''' Uses the same enable-and-default rule as the Z preset, with a default of 5 applied only to
    ''' an empty box.
    ''' </summary>
    Private Sub chkRear1MainXPreset_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkRear1MainXPreset.CheckedChanged
		If chkRear1MainXPreset.Checked Then
			txtRear1MainXPreset.Enabled = True
			If txtRear1MainXPreset.Text = "" Then
				txtRear1MainXPreset.Text = "5"
			End If
		Else
			txtRear1MainXPreset.Enabled = False
		End If
	End Sub
	
    ''' <summary>
    ''' When checked, builds two operation blocks, each preceded by a dashed separator line; the
    ''' final OPEREND has no trailing CRLF. Unchecking clears the whole misc preview, including text
    ''' any other handler wrote there.
    ''' </summary>
    Private Sub chkTurnMillOperSetup_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnMillOperSetup.CheckedChanged
		If chkTurnMillOperSetup.Checked Then
			txtMiscCode.Text = "*----------------------------------------------------------" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPERLIST=xxx" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPEREND" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & "*----------------------------------------------------------" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPERID=MILL_SPINDLE_OP" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPERLIST=xxx" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":OPEREND"
		Else
			txtMiscCode.Text = ""
		End If
	End Sub
	
    ''' <summary>
    ''' WorkSubworkcoordinates runs before the preview is written, so the support line set below is
    ''' what txtMiscCode holds when this handler returns.
    ''' </summary>
    Private Sub chkWorkCoordinate_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkWorkCoordinate.CheckedChanged
		WorkSubworkcoordinates()
		If chkWorkCoordinate.Checked Then
			txtMiscCode.Text = ":C: WORK_COORDINATE_SUPPORT=YES"
		Else
			txtMiscCode.Text = ":C: WORK_COORDINATE_SUPPORT=NO"
		End If
	End Sub
    ''' <summary>
    ''' Makes the same routine call as the work coordinate checkbox; only the directive name written
    ''' afterwards differs.
    ''' </summary>
    Private Sub chkWorkSubCoordinates_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkWorkSubCoordinates.CheckedChanged
		WorkSubworkcoordinates()
		If chkWorkSubCoordinates.Checked Then
			txtMiscCode.Text = ":C: WORK_AND_SUB_SUPPORT=YES"
		Else
			txtMiscCode.Text = ":C: WORK_AND_SUB_SUPPORT=NO"
		End If
	End Sub
    ''' <summary>
    ''' Writes YES or NO to match the checkbox, replacing the misc preview with that single line.
    ''' </summary>
    Private Sub chkSeqPerTurret_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkSeqPerTurret.CheckedChanged
		If chkSeqPerTurret.Checked Then
			txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=YES"
		Else
			txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=NO"
		End If
	End Sub
    ''' <summary>
    ''' The value is inverted: checked writes NOT_USING_MULTIPLE_FILES=NO and unchecked writes YES,
    ''' because the directive is phrased as a negation.
    ''' </summary>
    Private Sub chkFilePerTurret_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkFilePerTurret.CheckedChanged
		If chkFilePerTurret.Checked Then
			txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=NO"
		Else
			txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=YES"
		End If
	End Sub
    ''' <summary>
    ''' Each header flag handler replaces txtHeaderCode with one TRUE/FALSE line that matches its
    ''' checkbox, so the header preview shows only the most recently toggled flag.
    ''' </summary>
    Private Sub chkAllowBaxisOffsetRear_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkAllowBaxisOffsetRear.CheckedChanged
		If chkAllowBaxisOffsetRear.Checked Then
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE"
		End If
	End Sub
    Private Sub chkTurnBaxisSimultaneus_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkTurnBaxisSimultaneus.CheckedChanged
		If chkTurnBaxisSimultaneus.Checked Then
			txtHeaderCode.Text = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' The part-level and per-operation max RPM flags are separate directives written by separate
    ''' checkboxes; neither handler changes the other checkbox.
    ''' </summary>
    Private Sub chkAllowPartMAXRPM_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkAllowPartMAXRPM.CheckedChanged
		If chkAllowPartMAXRPM.Checked Then
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=FALSE"
		End If
	End Sub
    Private Sub chkAllowMAXRPMOper_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkAllowMAXRPMOper.CheckedChanged
		If chkAllowMAXRPMOper.Checked Then
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=FALSE"
		End If
	End Sub
    Private Sub chkAllowFirstFeedSyncCannedCycle_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkAllowFirstFeedSyncCannedCycle.CheckedChanged
		If chkAllowFirstFeedSyncCannedCycle.Checked Then
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Uses the same single-line TRUE/FALSE replace as the other header flags.
    ''' </summary>
    Private Sub chkLiveYaxis_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkLiveYaxis.CheckedChanged
		If chkLiveYaxis.Checked Then
			txtHeaderCode.Text = ":LIVE_Y_AXIS=TRUE"
		Else
			txtHeaderCode.Text = ":LIVE_Y_AXIS=FALSE"
		End If
	End Sub
    Private Sub chkMillAdvancedEntryRetract_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMillAdvancedEntryRetract.CheckedChanged
		If chkMillAdvancedEntryRetract.Checked Then
			txtHeaderCode.Text = ":MILL_ADVANCED_ENTRY_RETRACT=TRUE"
		Else
			txtHeaderCode.Text = ":MILL_ADVANCED_ENTRY_RETRACT=FALSE"
		End If
	End Sub
    ''' <summary>
    ''' Unchecking clears and then disables the canned cycle option, so it cannot stay on without
    ''' gun drilling. Clearing Checked raises that checkbox's own CheckedChanged event when it was
    ''' checked. Checking only re-enables the option and leaves it unchecked.
    ''' </summary>
    Private Sub chkGunDrilling_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkGunDrilling.CheckedChanged
		If chkGunDrilling.Checked Then
			txtHeaderCode.Text = ":ALLOW_GUN_DRILLING=TRUE"
			chkGunDrillingCannedCycle.Enabled = True
		Else
			txtHeaderCode.Text = ":ALLOW_GUN_DRILLING=FALSE"
			chkGunDrillingCannedCycle.Checked = False
			chkGunDrillingCannedCycle.Enabled = False
		End If
	End Sub
    ''' <summary>
    ''' Writes the long-code drilling flag into the header preview, separate from the gun drilling
    ''' flags.
    ''' </summary>
    Private Sub chkLongCodeDrilling_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkLongCodeDrilling.CheckedChanged
		If chkLongCodeDrilling.Checked Then
			txtHeaderCode.Text = ":ALLOW_LONG_CODE_DRILLING_CYCLES=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_LONG_CODE_DRILLING_CYCLES=FALSE"
		End If
	End Sub
	
    Private Sub chkODCylindrical_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkODCylindrical.CheckedChanged
		If chkODCylindrical.Checked Then
			txtHeaderCode.Text = ":MILL_OD_CYLINDRICAL=TRUE"
		Else
			txtHeaderCode.Text = ":MILL_OD_CYLINDRICAL=FALSE"
		End If
	End Sub
    Private Sub chkFacePolar_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkFacePolar.CheckedChanged
		If chkFacePolar.Checked Then
			txtHeaderCode.Text = ":MILL_FACE_POLAR=TRUE"
		Else
			txtHeaderCode.Text = ":MILL_FACE_POLAR=FALSE"
		End If
	End Sub
	
    ''' <summary>
    ''' Maps the three listed item texts to upper-case header values. An item whose text matches
    ''' none of them leaves the header preview as it was.
    ''' </summary>
    Private Sub cboODMill_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboODMill.SelectedIndexChanged
		If cboODMill.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":OD_MILL=FIXED"
		If cboODMill.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":OD_MILL=FREE"
		If cboODMill.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":OD_MILL=BOTH"
	End Sub
	
    ''' <summary>
    ''' Same three-way mapping for the OD drill setting; each If is tested independently, but at
    ''' most one can match a given text.
    ''' </summary>
    Private Sub cboODDrill_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboODDrill.SelectedIndexChanged
		If cboODDrill.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":OD_DRILL=FIXED"
		If cboODDrill.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":OD_DRILL=FREE"
		If cboODDrill.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":OD_DRILL=BOTH"
	End Sub
    Private Sub cboODArc_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboODArc.SelectedIndexChanged
		If cboODArc.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":OD_ARC=FIXED"
		If cboODArc.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":OD_ARC=FREE"
		If cboODArc.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":OD_ARC=BOTH"
	End Sub
    ''' <summary>
    ''' chkG50 is disabled first and enabled again only for "X Plus Only", so it is usable exactly
    ''' while that item is selected. That item writes FIXED_OR_X+_ONLY rather than a plain value.
    ''' </summary>
    Private Sub cboFaceMill_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboFaceMill.SelectedIndexChanged
		chkG50.Enabled = False
		If cboFaceMill.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":FACE_MILL=FIXED"
		If cboFaceMill.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":FACE_MILL=FREE"
		If cboFaceMill.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":FACE_MILL=BOTH"
		If cboFaceMill.SelectedItem.ToString() = "X Plus Only" Then
			chkG50.Enabled = True
			txtHeaderCode.Text = ":FACE_MILL=FIXED_OR_X+_ONLY"
		End If
	End Sub
    ''' <summary>
    ''' The face drill and face arc combos use the same three-way mapping as the OD combos and do
    ''' not touch chkG50.
    ''' </summary>
    Private Sub cboFaceDrill_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboFaceDrill.SelectedIndexChanged
		If cboFaceDrill.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":FACE_DRILL=FIXED"
		If cboFaceDrill.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":FACE_DRILL=FREE"
		If cboFaceDrill.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":FACE_DRILL=BOTH"
	End Sub
    Private Sub cboFaceArc_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cboFaceArc.SelectedIndexChanged
		If cboFaceArc.SelectedItem.ToString() = "Fixed" Then txtHeaderCode.Text = ":FACE_ARC=FIXED"
		If cboFaceArc.SelectedItem.ToString() = "Free" Then txtHeaderCode.Text = ":FACE_ARC=FREE"
		If cboFaceArc.SelectedItem.ToString() = "Both" Then txtHeaderCode.Text = ":FACE_ARC=BOTH"
	End Sub
	
	
    ''' <summary>
    ''' The Checked test limits writing to the option turning on, so a CheckedChanged raised for an
    ''' option turning off leaves the preview alone. Each option writes the CALC_INIT_CODES section
    ''' header followed by its own SEQ_CONFIG number.
    ''' </summary>
    Private Sub optSeqFloating_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeqFloating.CheckedChanged
		If optSeqFloating.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=0"
		End If
	End Sub
    ''' <summary>
    ''' The four-places option writes SEQ_CONFIG=1; floating is 0 and three places is 2.
    ''' </summary>
    Private Sub optSeq4Places_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeq4Places.CheckedChanged
		If optSeq4Places.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=1"
		End If
	End Sub
    Private Sub optSeq3Places_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeq3Places.CheckedChanged
		If optSeq3Places.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=2"
		End If
	End Sub
    Private Sub optSeqNoSeq_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeqNoSeq.CheckedChanged
		If optSeqNoSeq.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3"
		End If
	End Sub
    ''' <summary>
    ''' Tool sequencing writes SEQ_CONFIG=3, the same line as the no-sequence option and the
    ''' operation option below, so the preview cannot tell these three choices apart.
    ''' </summary>
    Private Sub optSeqToolSeq_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeqToolSeq.CheckedChanged
		If optSeqToolSeq.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3"
		End If
	End Sub
    Private Sub optSeqOperationSeq_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optSeqOperationSeq.CheckedChanged
		If optSeqOperationSeq.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_CONFIG=3"
		End If
	End Sub
	
    ''' <summary>
    ''' The arc center options map to AIC values 0 through 3 in the order they appear here, using
    ''' the same checked-only guard as the sequence options.
    ''' </summary>
    Private Sub optArcAbsoluteCenter_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optArcAbsoluteCenter.CheckedChanged
		If optArcAbsoluteCenter.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: AIC=0"
		End If
	End Sub
    ''' <summary>
    ''' Incremental start-to-center writes AIC=1 under the same section header.
    ''' </summary>
    Private Sub optArcIncStartCenter_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optArcIncStartCenter.CheckedChanged
		If optArcIncStartCenter.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: AIC=1"
		End If
	End Sub
    Private Sub optArcAbsIncStartCenter_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optArcAbsIncStartCenter.CheckedChanged
		If optArcAbsIncStartCenter.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: AIC=2"
		End If
	End Sub
    Private Sub optArcIncCenterStart_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optArcIncCenterStart.CheckedChanged
		If optArcIncCenterStart.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: AIC=3"
		End If
	End Sub
	
    ''' <summary>
    ''' Runs on every text change and appends the raw text without checking it. Typing 1 then 0
    ''' writes ":C: SEQ=1" and then ":C: SEQ=10", and clearing the box writes ":C: SEQ=" with no
    ''' value.
    ''' </summary>
    Private Sub txtSeqStart_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtSeqStart.TextChanged
		txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
		txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ=" & txtSeqStart.Text
	End Sub
    ''' <summary>
    ''' The increment box uses the same per-keystroke rewrite and writes whatever text is present,
    ''' including an empty value.
    ''' </summary>
    Private Sub txtSeqIncrement_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtSeqIncrement.TextChanged
		txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
		txtMiscCode.Text = txtMiscCode.Text & ":C: SEQ_INCREMENT=" & txtSeqIncrement.Text
	End Sub
    ''' <summary>
    ''' Same per-keystroke rewrite for the maximum sequence value.
    ''' </summary>
    Private Sub txtSeqMax_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtSeqMax.TextChanged
		txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
		txtMiscCode.Text = txtMiscCode.Text & ":C: MAX_SEQUENCE=" & txtSeqMax.Text
	End Sub
	
    ''' <summary>
    ''' The tail handlers write to the CALC_INIT_MCODES section instead of CALC_INIT_CODES; the
    ''' spaces around the equals sign are part of the literal text.
    ''' </summary>
    Private Sub txtTailIn_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtTailIn.TextChanged
		txtMiscCode.Text = ":SECTION=CALC_INIT_MCODES" & vbCrLf
		txtMiscCode.Text = txtMiscCode.Text & ":C: MC(M_PARTS_IN)     = " & txtTailIn.Text
	End Sub
    ''' <summary>
    ''' Tail-out mirrors tail-in with the M_PARTS_OUT entry and its own text box.
    ''' </summary>
    Private Sub txtTailOut_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles txtTailOut.TextChanged
		txtMiscCode.Text = ":SECTION=CALC_INIT_MCODES" & vbCrLf
		txtMiscCode.Text = txtMiscCode.Text & ":C: MC(M_PARTS_OUT)     = " & txtTailOut.Text
	End Sub
	
    ''' <summary>
    ''' Checked writes a DEBUG section with one template line. Unchecked clears the misc preview
    ''' entirely, unlike the flip-arc and sign handlers, which write an explicit off state.
    ''' </summary>
    Private Sub chkDebug_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkDebug.CheckedChanged
		If chkDebug.Checked Then
			txtMiscCode.Text = ":SECTION=DEBUG" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":T:<DEBUG><EOL>"
		Else
			txtMiscCode.Text = ""
		End If
	End Sub
    ''' <summary>
    ''' Checked swaps the two arc codes, so CW gets 3 and CCW gets 2. Unchecked writes the unswapped
    ''' pair, CW 2 and CCW 3, so both states produce a complete two-line assignment under
    ''' CALC_INIT_GCODES.
    ''' </summary>
    Private Sub chkFlipArc_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkFlipArc.CheckedChanged
		If chkFlipArc.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_GCODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: GC(G_CW_ARC)     = 3" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: GC(G_CCW_ARC)    = 2"
		Else
			txtMiscCode.Text = ":SECTION=CALC_INIT_GCODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: GC(G_CW_ARC)     = 2" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: GC(G_CCW_ARC)    = 3"
		End If
	End Sub
	
    ''' <summary>
    ''' Checked writes SX=(-1) and unchecked writes SX=(1), both under CALC_INIT_CODES, so the
    ''' preview always shows an explicit sign.
    ''' </summary>
    Private Sub chkSignX_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkSignX.CheckedChanged
		If chkSignX.Checked Then
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
			txtMiscCode.Text = txtMiscCode.Text & ":C: SX=(1)"
		End If
	End Sub
End Class
