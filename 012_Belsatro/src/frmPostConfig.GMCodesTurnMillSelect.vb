' Builds two text blocks from the post file named by PostName, and gives the turning and milling
' "select all" and "unselect all" buttons their behaviour. CalcGcodeMcode first fills the ignore
' tables through IgnoredGcode and IgnoredMcode. It then copies the ":C:" lines of the
' CALC_INIT_GCODES section into GGcode and those of CALC_INIT_MCODES into MMcode, skipping any
' line that contains an ignored pattern. Each Select handler ticks a fixed group of option
' checkboxes and ticks the work-coordinate boxes only when the global work-coordinate checkboxes
' allow it, while its Unselect partner clears every box in the group. Both then set
' TurnOperQuestions or MillOperQuestions and call the matching questions routine so the displayed
' page follows the change.
Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Reads the post file in two separate passes, one per section, each opening and closing file
	''' number 1 and sharing the form-level Section variable as the current line. The ignore tables
	''' must be filled before the filter loops run, which is why the two calls come first. Results
	''' are left in GGcode and MMcode rather than returned.
	''' </summary>
	Public Sub CalcGcodeMcode()
		Call IgnoredGcode()
		Call IgnoredMcode()
		Dim Found As Short
		Dim Count As Integer
		
		' GGcode is cleared here, so a post file without the CALC_INIT_GCODES section leaves it
		' empty instead of keeping the previous call's text.
		Found = 0
		GGcode = ""
		' File number 1 is fixed, so nothing else may hold it open while this runs. An error
		' opening PostName is not handled here and reaches the caller.
		FileOpen(1, PostName, OpenMode.Input)
		Do Until EOF(1)
			Section = LineInput(1)
			' The header must match the whole line exactly, so a line with trailing spaces or
			' different case is not treated as the start of the section.
			If Section = ":SECTION=CALC_INIT_GCODES" Then
				Do Until EOF(1)
					Section = LineInput(1)
					' Any line starting with ":S", such as the next ":SECTION=" header, ends the
					' section. The outer Exit Do below then stops the whole pass.
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						Exit Do
					ElseIf Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						' Found ends as 1 only if none of the 32 patterns occurs anywhere in the
						' line, because the first hit sets it to 0 and leaves the loop. For a line
						' containing ":C: GC(G_RAPID)", Count 1 already matches, so the line is
						' skipped. The match is on substrings, so a line containing ":C:
						' GC(G_WORK_10)" would also be skipped through entry 27.
						For Count = 1 To 32
							If InStr(1, Section, IgnoredGGcode(Count)) = 0 Then
								Found = 1
							Else
								Found = 0
								Exit For
							End If
						Next Count
						' Each kept line is appended with a CRLF, so a non-empty GGcode always
						' ends in a line break and keeps the file's order.
						If Found = 1 Then
							GGcode = GGcode & Section & vbCrLf
							Found = 0
						End If
					End If
				Loop 
				' Only the first CALC_INIT_GCODES section in the file is used. The rest of the
				' file is not read in this pass.
				Exit Do
			End If
		Loop 
		' The file is closed before it is reopened so the M-code pass starts reading from the top
		' again.
		FileClose(1)
		
		Found = 0
		' Cleared for the same reason as GGcode, so a missing CALC_INIT_MCODES section leaves
		' MMcode empty.
		MMcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do Until EOF(1)
			Section = LineInput(1)
			' Same exact-line header rule as the G-code pass, with the M-code section name.
			If Section = ":SECTION=CALC_INIT_MCODES" Then
				Do Until EOF(1)
					Section = LineInput(1)
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						Exit Do
					ElseIf Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						' The bound 19 matches the number of entries IgnoredMcode fills. The two
						' must change together, or the loop reads entries that were never set.
						For Count = 1 To 19
							If InStr(1, Section, IgnoredMMcode(Count)) = 0 Then
								Found = 1
							Else
								Found = 0
								Exit For
							End If
						Next Count
						If Found = 1 Then
							' Kept M-code lines accumulate with a trailing CRLF each, exactly like
							' GGcode.
							MMcode = MMcode & Section & vbCrLf
							Found = 0
						End If
					End If
				Loop 
				' Only the first CALC_INIT_MCODES section is scanned.
				Exit Do
			End If
		Loop 
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Fills entries 1 to 32 of IgnoredGGcode, leaving entry 0 unused. The array needs an upper
	''' bound of at least 32, or these assignments throw. Each pattern includes the ":C: " prefix
	''' with one space, so it only matches lines written with that exact spacing before GC(.
	''' </summary>
	Public Sub IgnoredGcode()
		IgnoredGGcode(1) = ":C: GC(G_RAPID)"
		IgnoredGGcode(2) = ":C: GC(G_LINE)"
		IgnoredGGcode(3) = ":C: GC(G_CW_ARC)"
		IgnoredGGcode(4) = ":C: GC(G_CCW_ARC)"
		IgnoredGGcode(5) = ":C: GC(G_THREADING)"
		IgnoredGGcode(6) = ":C: GC(G_STAN_THREAD)"
		IgnoredGGcode(7) = ":C: GC(G_ABS)"
		IgnoredGGcode(8) = ":C: GC(G_INC)"
		IgnoredGGcode(9) = ":C: GC(G_COMP_OFF)"
		IgnoredGGcode(10) = ":C: GC(G_COMP_LEFT)"
		IgnoredGGcode(11) = ":C: GC(G_COMP_RIGHT)"
		IgnoredGGcode(12) = ":C: GC(G_ENGLISH)"
		IgnoredGGcode(13) = ":C: GC(G_METRIC)"
		IgnoredGGcode(14) = ":C: GC(G_DWELL)"
		IgnoredGGcode(15) = ":C: GC(G_FINISH_CYCLE)"
		IgnoredGGcode(16) = ":C: GC(G_TURN_CYCLE)"
		IgnoredGGcode(17) = ":C: GC(G_FACE_CYCLE)"
		IgnoredGGcode(18) = ":C: GC(G_DRILL_CYCLE)"
		IgnoredGGcode(19) = ":C: GC(G_GROOVE_CYCLE)"
		IgnoredGGcode(20) = ":C: GC(G_THREAD_CYCLE)"
		IgnoredGGcode(21) = ":C: GC(G_HOME)"
		IgnoredGGcode(22) = ":C: GC(G_SFPM)"
		IgnoredGGcode(23) = ":C: GC(G_RPM)"
		IgnoredGGcode(24) = ":C: GC(G_FPR)"
		IgnoredGGcode(25) = ":C: GC(G_FPM)"
		IgnoredGGcode(26) = ":C: GC(G_PRESET)"
		IgnoredGGcode(27) = ":C: GC(G_WORK_1)"
		IgnoredGGcode(28) = ":C: GC(G_WORK_2)"
		IgnoredGGcode(29) = ":C: GC(G_WORK_3)"
		IgnoredGGcode(30) = ":C: GC(G_WORK_4)"
		IgnoredGGcode(31) = ":C: GC(G_WORK_5)"
		IgnoredGGcode(32) = ":C: GC(G_WORK_6)"
	End Sub
	
	''' <summary>
	''' Fills entries 1 to 19 of IgnoredMMcode, the count CalcGcodeMcode loops over. The prefix rule
	''' is the same as for the G-code patterns: ":C: " followed by MC(.
	''' </summary>
	Public Sub IgnoredMcode()
		IgnoredMMcode(1) = ":C: MC(M_STOP)"
		IgnoredMMcode(2) = ":C: MC(M_OPT_STOP)"
		IgnoredMMcode(3) = ":C: MC(M_PROG_END)"
		IgnoredMMcode(4) = ":C: MC(M_SPIN_CW)"
		IgnoredMMcode(5) = ":C: MC(M_SPIN_CCW)"
		IgnoredMMcode(6) = ":C: MC(M_SPIN_STOP)"
		IgnoredMMcode(7) = ":C: MC(M_TOOL_CHANGE)"
		IgnoredMMcode(8) = ":C: MC(M_COOL_ON)"
		IgnoredMMcode(9) = ":C: MC(M_COOL_OFF)"
		IgnoredMMcode(10) = ":C: MC(M_CW_FLOOD)"
		IgnoredMMcode(11) = ":C: MC(M_CCW_FLOOD)"
		IgnoredMMcode(12) = ":C: MC(M_ORIENT)"
		IgnoredMMcode(13) = ":C: MC(M_END_PROG)"
		IgnoredMMcode(14) = ":C: MC(M_SUB_CALL)"
		IgnoredMMcode(15) = ":C: MC(M_SUB_END)"
		IgnoredMMcode(16) = ":C: MC(M_PARTS_IN)"
		IgnoredMMcode(17) = ":C: MC(M_PARTS_OUT)"
		IgnoredMMcode(18) = ":C: MC(M_SUB_CW)"
		IgnoredMMcode(19) = ":C: MC(M_SUB_CCW)"
	End Sub
	
	''' <summary>
	''' Ticks every option in the Profile, Rough and Misc turning groups. The Rough group also has
	''' MachineComp and PathType, and the Misc group has no MachineComp. The work-coordinate boxes
	''' are only ever ticked here, never cleared, so when the global boxes are off they keep
	''' whatever state they had.
	''' </summary>
	Private Sub cmdTurningSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurningSelect.Click
		chkProfileToolTipCenter.Checked = True
		chkProfileMachineComp.Checked = True
		chkProfileAbsInc.Checked = True
		chkProfileCoolant.Checked = True
		chkProfileSpindleRange.Checked = True
		chkProfileDirectRPM.Checked = True
		chkProfileToolOffset.Checked = True
		chkProfileTurretRotation.Checked = True
		chkProfileChuckPressure.Checked = True
		chkProfilePartsCatcher.Checked = True
		' WorkCoord is ticked if either global box is on, while WorkSubCoord needs
		' chkWorkSubCoordinates. For example, with only chkWorkCoordinate checked, WorkCoord
		' becomes True and WorkSubCoord is left as it was.
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkProfileWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkProfileWorkSubCoord.Checked = True
		End If
		chkProfileZToolChangePos.Checked = True
		chkProfileXToolChangePos.Checked = True
		chkProfileZGuageLength.Checked = True
		chkProfileXGuageLength.Checked = True
		
		chkRoughToolTipCenter.Checked = True
		chkRoughMachineComp.Checked = True
		chkRoughPathType.Checked = True
		chkRoughAbsInc.Checked = True
		chkRoughCoolant.Checked = True
		chkRoughSpindleRange.Checked = True
		chkRoughDirectRPM.Checked = True
		chkRoughToolOffset.Checked = True
		chkRoughTurretRotation.Checked = True
		chkRoughChuckPressure.Checked = True
		chkRoughPartsCatcher.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkRoughWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkRoughWorkSubCoord.Checked = True
		End If
		chkRoughZToolChangePos.Checked = True
		chkRoughXToolChangePos.Checked = True
		chkRoughZGuageLength.Checked = True
		chkRoughXGuageLength.Checked = True
		
		chkMiscToolTipCenter.Checked = True
		chkMiscAbsInc.Checked = True
		chkMiscCoolant.Checked = True
		chkMiscSpindleRange.Checked = True
		chkMiscDirectRPM.Checked = True
		chkMiscToolOffset.Checked = True
		chkMiscTurretRotation.Checked = True
		chkMiscChuckPressure.Checked = True
		chkMiscPartsCatcher.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkMiscWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkMiscWorkSubCoord.Checked = True
		End If
		chkMiscZToolChangePos.Checked = True
		chkMiscXToolChangePos.Checked = True
		chkMiscZGuageLength.Checked = True
		chkMiscXGuageLength.Checked = True
		
		' "Profile" is passed whatever group was changed, so the questions routine is driven for
		' the Profile page after a bulk select.
		TurnOperQuestions = "Profile"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Clears every box the Select handler can tick, including the work-coordinate boxes, with no
	''' dependence on the global work-coordinate settings.
	''' </summary>
	Private Sub cmdTurningUnselect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurningUnselect.Click
		chkProfileToolTipCenter.Checked = False
		chkProfileMachineComp.Checked = False
		chkProfileAbsInc.Checked = False
		chkProfileCoolant.Checked = False
		chkProfileSpindleRange.Checked = False
		chkProfileDirectRPM.Checked = False
		chkProfileToolOffset.Checked = False
		chkProfileTurretRotation.Checked = False
		chkProfileChuckPressure.Checked = False
		chkProfilePartsCatcher.Checked = False
		chkProfileWorkCoord.Checked = False
		chkProfileWorkSubCoord.Checked = False
		chkProfileZToolChangePos.Checked = False
		chkProfileXToolChangePos.Checked = False
		chkProfileZGuageLength.Checked = False
		chkProfileXGuageLength.Checked = False
		
		chkRoughToolTipCenter.Checked = False
		chkRoughMachineComp.Checked = False
		chkRoughPathType.Checked = False
		chkRoughAbsInc.Checked = False
		chkRoughCoolant.Checked = False
		chkRoughSpindleRange.Checked = False
		chkRoughDirectRPM.Checked = False
		chkRoughToolOffset.Checked = False
		chkRoughTurretRotation.Checked = False
		chkRoughChuckPressure.Checked = False
		chkRoughPartsCatcher.Checked = False
		chkRoughWorkCoord.Checked = False
		chkRoughWorkSubCoord.Checked = False
		chkRoughZToolChangePos.Checked = False
		chkRoughXToolChangePos.Checked = False
		chkRoughZGuageLength.Checked = False
		chkRoughXGuageLength.Checked = False
		
		chkMiscToolTipCenter.Checked = False
		chkMiscAbsInc.Checked = False
		chkMiscCoolant.Checked = False
		chkMiscSpindleRange.Checked = False
		chkMiscDirectRPM.Checked = False
		chkMiscToolOffset.Checked = False
		chkMiscTurretRotation.Checked = False
		chkMiscChuckPressure.Checked = False
		chkMiscPartsCatcher.Checked = False
		chkMiscWorkCoord.Checked = False
		chkMiscWorkSubCoord.Checked = False
		chkMiscZToolChangePos.Checked = False
		chkMiscXToolChangePos.Checked = False
		chkMiscZGuageLength.Checked = False
		chkMiscXGuageLength.Checked = False
		
		' Uses the same "Profile" value as the Select handler, so selecting and clearing lead to
		' the same questions page.
		TurnOperQuestions = "Profile"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Ticks the Drill, Thread, Groove and Cutoff groups with the same work-coordinate conditions
	''' as the turning handler. TappingCycle exists only in the Drill group.
	''' </summary>
	Private Sub cmdTurnSpecialSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurnSpecialSelect.Click
		'Turn Special
		chkDrillToolTipCenter.Checked = True
		chkDrillAbsInc.Checked = True
		chkDrillCoolant.Checked = True
		chkDrillSpindleRange.Checked = True
		chkDrillDirectRPM.Checked = True
		chkDrillToolOffset.Checked = True
		chkDrillTurretRotation.Checked = True
		chkDrillChuckPressure.Checked = True
		chkDrillTappingCycle.Checked = True
		chkDrillPartsCatcher.Checked = True
		' Same rule as the turning groups: WorkCoord when either global work-coordinate box is
		' checked, and WorkSubCoord only when the sub-coordinate box is checked.
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkDrillWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkDrillWorkSubCoord.Checked = True
		End If
		chkDrillZToolChangePos.Checked = True
		chkDrillXToolChangePos.Checked = True
		chkDrillZGuageLength.Checked = True
		chkDrillXGuageLength.Checked = True
		
		chkThreadToolTipCenter.Checked = True
		chkThreadAbsInc.Checked = True
		chkThreadCoolant.Checked = True
		chkThreadSpindleRange.Checked = True
		chkThreadDirectRPM.Checked = True
		chkThreadToolOffset.Checked = True
		chkThreadTurretRotation.Checked = True
		chkThreadChuckPressure.Checked = True
		chkThreadPartsCatcher.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkThreadWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkThreadWorkSubCoord.Checked = True
		End If
		chkThreadZToolChangePos.Checked = True
		chkThreadXToolChangePos.Checked = True
		chkThreadZGuageLength.Checked = True
		
		chkGrooveToolTipCenter.Checked = True
		chkGrooveAbsInc.Checked = True
		chkGrooveCoolant.Checked = True
		chkGrooveSpindleRange.Checked = True
		chkGrooveDirectRPM.Checked = True
		chkGrooveToolOffset.Checked = True
		chkGrooveTurretRotation.Checked = True
		chkGrooveChuckPressure.Checked = True
		chkGroovePartsCatcher.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkGrooveWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkGrooveWorkSubCoord.Checked = True
		End If
		chkGrooveZToolChangePos.Checked = True
		chkGrooveXToolChangePos.Checked = True
		chkGrooveZGuageLength.Checked = True
		chkGrooveXGuageLength.Checked = True
		
		chkCutoffToolTipCenter.Checked = True
		chkCutoffAbsInc.Checked = True
		chkCutoffCoolant.Checked = True
		chkCutoffSpindleRange.Checked = True
		chkCutoffDirectRPM.Checked = True
		chkCutoffToolOffset.Checked = True
		chkCutoffTurretRotation.Checked = True
		chkCutoffChuckPressure.Checked = True
		chkCutoffPartsCatcher.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkCutoffWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkCutoffWorkSubCoord.Checked = True
		End If
		chkCutoffZToolChangePos.Checked = True
		chkCutoffXToolChangePos.Checked = True
		chkCutoffZGuageLength.Checked = True
		chkCutoffXGuageLength.Checked = True
		
		' "Drilling" is passed for all four groups, so the questions routine starts from the
		' drilling page.
		TurnOperQuestions = "Drilling"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Clears the Drill, Thread, Groove and Cutoff boxes unconditionally, including the
	''' work-coordinate ones the Select handler ticks only conditionally.
	''' </summary>
	Private Sub cmdTurnSpecialUnselect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurnSpecialUnselect.Click
		chkDrillToolTipCenter.Checked = False
		chkDrillAbsInc.Checked = False
		chkDrillCoolant.Checked = False
		chkDrillSpindleRange.Checked = False
		chkDrillDirectRPM.Checked = False
		chkDrillToolOffset.Checked = False
		chkDrillTurretRotation.Checked = False
		chkDrillChuckPressure.Checked = False
		chkDrillTappingCycle.Checked = False
		chkDrillPartsCatcher.Checked = False
		chkDrillWorkCoord.Checked = False
		chkDrillWorkSubCoord.Checked = False
		chkDrillZToolChangePos.Checked = False
		chkDrillXToolChangePos.Checked = False
		chkDrillZGuageLength.Checked = False
		chkDrillXGuageLength.Checked = False
		
		chkThreadToolTipCenter.Checked = False
		chkThreadAbsInc.Checked = False
		chkThreadCoolant.Checked = False
		chkThreadSpindleRange.Checked = False
		chkThreadDirectRPM.Checked = False
		chkThreadToolOffset.Checked = False
		chkThreadTurretRotation.Checked = False
		chkThreadChuckPressure.Checked = False
		chkThreadPartsCatcher.Checked = False
		chkThreadWorkCoord.Checked = False
		chkThreadWorkSubCoord.Checked = False
		chkThreadZToolChangePos.Checked = False
		chkThreadXToolChangePos.Checked = False
		chkThreadZGuageLength.Checked = False
		
		chkGrooveToolTipCenter.Checked = False
		chkGrooveAbsInc.Checked = False
		chkGrooveCoolant.Checked = False
		chkGrooveSpindleRange.Checked = False
		chkGrooveDirectRPM.Checked = False
		chkGrooveToolOffset.Checked = False
		chkGrooveTurretRotation.Checked = False
		chkGrooveChuckPressure.Checked = False
		chkGroovePartsCatcher.Checked = False
		chkGrooveWorkCoord.Checked = False
		chkGrooveWorkSubCoord.Checked = False
		chkGrooveZToolChangePos.Checked = False
		chkGrooveXToolChangePos.Checked = False
		chkGrooveZGuageLength.Checked = False
		chkGrooveXGuageLength.Checked = False
		
		chkCutoffToolTipCenter.Checked = False
		chkCutoffAbsInc.Checked = False
		chkCutoffCoolant.Checked = False
		chkCutoffSpindleRange.Checked = False
		chkCutoffDirectRPM.Checked = False
		chkCutoffToolOffset.Checked = False
		chkCutoffTurretRotation.Checked = False
		chkCutoffChuckPressure.Checked = False
		chkCutoffPartsCatcher.Checked = False
		chkCutoffWorkCoord.Checked = False
		chkCutoffWorkSubCoord.Checked = False
		chkCutoffZToolChangePos.Checked = False
		chkCutoffXToolChangePos.Checked = False
		chkCutoffZGuageLength.Checked = False
		chkCutoffXGuageLength.Checked = False
		
		TurnOperQuestions = "Drilling"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Ticks every bar-puller option and chkTailStock. None of these depend on the work-coordinate
	''' settings, so every box in the group ends up ticked.
	''' </summary>
	Private Sub cmdTurnOptionalSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurnOptionalSelect.Click
		chkBarXRapid.Checked = True
		chkBarXDepth.Checked = True
		chkBarZRapid.Checked = True
		chkBarZDepth.Checked = True
		chkBarZPullout.Checked = True
		chkBarFeed.Checked = True
		chkBarTool.Checked = True
		chkBarDwell.Checked = True
		chkBarType.Checked = True
		chkBarTurretRotation.Checked = True
		chkBarChuckPressure.Checked = True
		chkBarZToolChangePos.Checked = True
		chkBarXToolChangePos.Checked = True
		chkBarZGuageLength.Checked = True
		chkBarXGuageLength.Checked = True
		chkTailStock.Checked = True
		
		' "Barpuller" selects the bar-puller questions page after the change.
		TurnOperQuestions = "Barpuller"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Exact mirror of the optional Select handler: the same 16 boxes are cleared and the same
	''' questions page is requested.
	''' </summary>
	Private Sub cmdTurnOptionalUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTurnOptionalUnSelect.Click
		chkBarXRapid.Checked = False
		chkBarXDepth.Checked = False
		chkBarZRapid.Checked = False
		chkBarZDepth.Checked = False
		chkBarZPullout.Checked = False
		chkBarFeed.Checked = False
		chkBarTool.Checked = False
		chkBarDwell.Checked = False
		chkBarType.Checked = False
		chkBarTurretRotation.Checked = False
		chkBarChuckPressure.Checked = False
		chkBarZToolChangePos.Checked = False
		chkBarXToolChangePos.Checked = False
		chkBarZGuageLength.Checked = False
		chkBarXGuageLength.Checked = False
		chkTailStock.Checked = False
		
		TurnOperQuestions = "Barpuller"
		Call TurnOperationQuestions()
	End Sub
	
	''' <summary>
	''' Ticks the Pocket, Lace, MillMisc and MillProfile groups for two-axis milling. Only the
	''' MillProfile group also has MachineComp and ToolDisplay. The work-coordinate boxes follow the
	''' same conditions as on the turning side.
	''' </summary>
	Private Sub cmdMill2AxisSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMill2AxisSelect.Click
		
		'Mill2Axis
		chkPocketAbsInc.Checked = True
		' WorkCoord needs either global work-coordinate box, and SubCoord needs
		' chkWorkSubCoordinates. Neither box is cleared here when the condition fails.
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkPocketWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkPocketSubCoord.Checked = True
		End If
		chkPocketCoolant.Checked = True
		chkPocketXToolPos.Checked = True
		chkPocketYToolPos.Checked = True
		
		chkLaceAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkLaceWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkLaceSubCoord.Checked = True
		End If
		chkLaceCoolant.Checked = True
		chkLaceXToolPos.Checked = True
		chkLaceYToolPos.Checked = True
		
		chkMillMiscAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkMillMiscWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkMillMiscSubCoord.Checked = True
		End If
		chkMillMiscCoolant.Checked = True
		chkMillMiscXToolPos.Checked = True
		chkMillMiscYToolPos.Checked = True
		
		chkMillProfileMachineComp.Checked = True
		chkMillProfileToolDisplay.Checked = True
		chkMillProfileAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkMillProfileWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkMillProfileSubCoord.Checked = True
		End If
		chkMillProfileCoolant.Checked = True
		chkMillProfileXToolPos.Checked = True
		chkMillProfileYToolPos.Checked = True
		
		' "Pocket" is passed for every two-axis group, so MillOperationQuestions is driven for the
		' Pocket page.
		MillOperQuestions = "Pocket"
		Call MillOperationQuestions()
	End Sub
	
	''' <summary>
	''' Clears all boxes in the four two-axis milling groups unconditionally, then requests the same
	''' Pocket page as the Select handler.
	''' </summary>
	Private Sub cmdMill2AxisUInSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMill2AxisUInSelect.Click
		chkPocketAbsInc.Checked = False
		chkPocketWorkCoord.Checked = False
		chkPocketSubCoord.Checked = False
		chkPocketCoolant.Checked = False
		chkPocketXToolPos.Checked = False
		chkPocketYToolPos.Checked = False
		
		chkLaceAbsInc.Checked = False
		chkLaceWorkCoord.Checked = False
		chkLaceSubCoord.Checked = False
		chkLaceCoolant.Checked = False
		chkLaceXToolPos.Checked = False
		chkLaceYToolPos.Checked = False
		
		chkMillMiscAbsInc.Checked = False
		chkMillMiscWorkCoord.Checked = False
		chkMillMiscSubCoord.Checked = False
		chkMillMiscCoolant.Checked = False
		chkMillMiscXToolPos.Checked = False
		chkMillMiscYToolPos.Checked = False
		
		chkMillProfileMachineComp.Checked = False
		chkMillProfileToolDisplay.Checked = False
		chkMillProfileAbsInc.Checked = False
		chkMillProfileWorkCoord.Checked = False
		chkMillProfileSubCoord.Checked = False
		chkMillProfileCoolant.Checked = False
		chkMillProfileXToolPos.Checked = False
		chkMillProfileYToolPos.Checked = False
		
		MillOperQuestions = "Pocket"
		Call MillOperationQuestions()
	End Sub
	
	''' <summary>
	''' Ticks the Slice, Multiaxis, Curve, Free, MillRough, Topo and Pencil groups. Each of these
	''' seven groups has the same six options, with the work-coordinate pair conditional as
	''' elsewhere.
	''' </summary>
	Private Sub cmdMill3AxisSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMill3AxisSelect.Click
		'Mill3Axis
		chkSliceAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkSliceWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkSliceSubCoord.Checked = True
		End If
		chkSliceCoolant.Checked = True
		chkSliceXToolPos.Checked = True
		chkSliceYToolPos.Checked = True
		
		chkMultiaxisAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkMultiaxisWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkMultiaxisSubCoord.Checked = True
		End If
		chkMultiaxisCoolant.Checked = True
		chkMultiaxisXToolPos.Checked = True
		chkMultiaxisYToolPos.Checked = True
		
		chkCurveAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkCurveWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkCurveSubCoord.Checked = True
		End If
		chkCurveCoolant.Checked = True
		chkCurveXToolPos.Checked = True
		chkCurveYToolPos.Checked = True
		
		chkFreeAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkFreeWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkFreeSubCoord.Checked = True
		End If
		chkFreeCoolant.Checked = True
		chkFreeXToolPos.Checked = True
		chkFreeYToolPos.Checked = True
		
		chkMillRoughAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkMillRoughWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkMillRoughSubCoord.Checked = True
		End If
		chkMillRoughCoolant.Checked = True
		chkMillRoughXToolPos.Checked = True
		chkMillRoughYToolPos.Checked = True
		
		chkTopoAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkTopoWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkTopoSubCoord.Checked = True
		End If
		chkTopoCoolant.Checked = True
		chkTopoXToolPos.Checked = True
		chkTopoYToolPos.Checked = True
		
		chkPencilAbsInc.Checked = True
		If (chkWorkCoordinate.Checked Or chkWorkSubCoordinates.Checked) Then
			chkPencilWorkCoord.Checked = True
		End If
		If chkWorkSubCoordinates.Checked = True Then
			chkPencilSubCoord.Checked = True
		End If
		chkPencilCoolant.Checked = True
		chkPencilXToolPos.Checked = True
		chkPencilYToolPos.Checked = True
		
		' "Slicecut" is passed for all seven three-axis groups.
		MillOperQuestions = "Slicecut"
		Call MillOperationQuestions()
	End Sub
	
	''' <summary>
	''' Clears all six options in each of the seven three-axis groups without checking the global
	''' work-coordinate boxes, then requests the Slicecut page.
	''' </summary>
	Private Sub cmdMill3AxisUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMill3AxisUnSelect.Click
		chkSliceAbsInc.Checked = False
		chkSliceWorkCoord.Checked = False
		chkSliceSubCoord.Checked = False
		chkSliceCoolant.Checked = False
		chkSliceXToolPos.Checked = False
		chkSliceYToolPos.Checked = False
		
		chkMultiaxisAbsInc.Checked = False
		chkMultiaxisWorkCoord.Checked = False
		chkMultiaxisSubCoord.Checked = False
		chkMultiaxisCoolant.Checked = False
		chkMultiaxisXToolPos.Checked = False
		chkMultiaxisYToolPos.Checked = False
		
		chkCurveAbsInc.Checked = False
		chkCurveWorkCoord.Checked = False
		chkCurveSubCoord.Checked = False
		chkCurveCoolant.Checked = False
		chkCurveXToolPos.Checked = False
		chkCurveYToolPos.Checked = False
		
		chkFreeAbsInc.Checked = False
		chkFreeWorkCoord.Checked = False
		chkFreeSubCoord.Checked = False
		chkFreeCoolant.Checked = False
		chkFreeXToolPos.Checked = False
		chkFreeYToolPos.Checked = False
		
		chkMillRoughAbsInc.Checked = False
		chkMillRoughWorkCoord.Checked = False
		chkMillRoughSubCoord.Checked = False
		chkMillRoughCoolant.Checked = False
		chkMillRoughXToolPos.Checked = False
		chkMillRoughYToolPos.Checked = False
		
		chkTopoAbsInc.Checked = False
		chkTopoWorkCoord.Checked = False
		chkTopoSubCoord.Checked = False
		chkTopoCoolant.Checked = False
		chkTopoXToolPos.Checked = False
		chkTopoYToolPos.Checked = False
		
		chkPencilAbsInc.Checked = False
		chkPencilWorkCoord.Checked = False
		chkPencilSubCoord.Checked = False
		chkPencilCoolant.Checked = False
		chkPencilXToolPos.Checked = False
		chkPencilYToolPos.Checked = False
		
		MillOperQuestions = "Slicecut"
		Call MillOperationQuestions()
	End Sub
End Class
