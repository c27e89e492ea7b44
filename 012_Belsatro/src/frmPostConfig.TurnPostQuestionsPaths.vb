' Turns checkbox choices on the form into text blocks made of ":OPERID=name", one ":OPERLIST=item"
' line for each ticked box, and ":OPEREND", with each line ending in vbCrLf, and writes them into
' the form's text boxes. TurnOperationQuestions reads the TurnOperQuestions field and
' PostOperationQuestions reads PostOperQuestions, so the field must be set before the matching
' method is called. FileExists writes to txtHeaderCode whether post.exe is found in the current
' directory. ChangePaths splits the Path and CommandPath fields and stores the folder and
' upper-cased file name in SourcePath and GenName. It rebuilds CommandPath with a drive or folder
' and, if the command file can't be found, sets BadPath and shows frmPath once.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the block for one turning operation, chosen by TurnOperQuestions. Profile, Rough and
	''' Misc fill txtTurningCode. Drilling, Threading, Grooving and Cutoff fill txtSpecialCode.
	''' Barpuller and Tailstock fill txtOptionalCode. The values are distinct, so at most one branch
	''' runs. The order of the checkbox tests inside a branch sets the order of the OPERLIST lines.
	''' </summary>
	Sub TurnOperationQuestions()
		' All three boxes are cleared first, so afterwards only the box for the selected operation
		' holds text; a value that matches no branch leaves all three empty.
		txtTurningCode.Text = ""
		txtSpecialCode.Text = ""
		txtOptionalCode.Text = ""
		
		' For example, Profile with only coolant and tool offset ticked yields
		' ":OPERID=LATHE_PROFILING", ":OPERLIST=coolant", ":OPERLIST=tool offset", ":OPEREND",
		' each followed by vbCrLf.
		If TurnOperQuestions = "Profile" Then
			' The opening line is assigned rather than appended, so each branch starts its block
			' from scratch and the later lines append to it.
			txtTurningCode.Text = ":OPERID=LATHE_PROFILING" & vbCrLf
			If chkProfileToolTipCenter.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkProfileMachineComp.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
			End If
			If chkProfileAbsInc.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkProfileCoolant.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkProfileSpindleRange.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkProfileDirectRPM.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkProfileToolOffset.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkProfileTurretRotation.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkProfileChuckPressure.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkProfilePartsCatcher.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkProfileWorkCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkProfileWorkSubCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkProfileZToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkProfileXToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			' The control names are spelled Guage, but the emitted text says gauge; only the
			' string literal reaches the output.
			If chkProfileZGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkProfileXGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			' OPEREND is appended even when no box is ticked, so the shortest block is two lines:
			' the OPERID line and OPEREND.
			txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' Rough offers the same items as Profile, in the same order, plus "machine path type"
		' right after "machine compensation".
		If TurnOperQuestions = "Rough" Then
			txtTurningCode.Text = ":OPERID=LATHE_ROUGHING" & vbCrLf
			If chkRoughToolTipCenter.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkRoughMachineComp.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
			End If
			If chkRoughPathType.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
			End If
			If chkRoughAbsInc.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkRoughCoolant.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkRoughSpindleRange.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkRoughDirectRPM.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkRoughToolOffset.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkRoughTurretRotation.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkRoughChuckPressure.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkRoughPartsCatcher.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkRoughWorkCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkRoughWorkSubCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkRoughZToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkRoughXToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkRoughZGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkRoughXGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' Misc has neither "machine compensation" nor "machine path type"; its other items follow
		' the Profile order.
		If TurnOperQuestions = "Misc" Then
			txtTurningCode.Text = ":OPERID=LATHE_MISC" & vbCrLf
			If chkMiscToolTipCenter.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkMiscAbsInc.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkMiscCoolant.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkMiscSpindleRange.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkMiscDirectRPM.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkMiscToolOffset.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkMiscTurretRotation.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkMiscChuckPressure.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkMiscPartsCatcher.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkMiscWorkCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkMiscWorkSubCoord.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkMiscZToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkMiscXToolChangePos.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkMiscZGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkMiscXGuageLength.Checked = True Then
				txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' From here on the blocks go to txtSpecialCode instead of txtTurningCode, so a turning
		' block and a special block are never both present after one call.
		If TurnOperQuestions = "Drilling" Then
			txtSpecialCode.Text = ":OPERID=LATHE_DRILLING" & vbCrLf
			If chkDrillToolTipCenter.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkDrillAbsInc.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkDrillCoolant.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkDrillSpindleRange.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkDrillDirectRPM.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkDrillToolOffset.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkDrillTurretRotation.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkDrillChuckPressure.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			' Drilling alone offers "tapping cycle", placed between "chuck pressure" and "parts
			' catcher".
			If chkDrillTappingCycle.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
			End If
			If chkDrillPartsCatcher.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkDrillWorkCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkDrillWorkSubCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkDrillZToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkDrillXToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkDrillZGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkDrillXGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' Threading, Grooving and Cutoff share one item list and order; only the OPERID name
		' differs.
		If TurnOperQuestions = "Threading" Then
			txtSpecialCode.Text = ":OPERID=LATHE_THREADING" & vbCrLf
			If chkThreadToolTipCenter.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkThreadAbsInc.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkThreadCoolant.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkThreadSpindleRange.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkThreadDirectRPM.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkThreadToolOffset.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkThreadTurretRotation.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkThreadChuckPressure.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkThreadPartsCatcher.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkThreadWorkCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkThreadWorkSubCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkThreadZToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkThreadXToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkThreadZGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkThreadXGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		End If
		
		
		If TurnOperQuestions = "Grooving" Then
			txtSpecialCode.Text = ":OPERID=LATHE_GROOVING" & vbCrLf
			If chkGrooveToolTipCenter.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkGrooveAbsInc.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkGrooveCoolant.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkGrooveSpindleRange.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkGrooveDirectRPM.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkGrooveToolOffset.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkGrooveTurretRotation.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkGrooveChuckPressure.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkGroovePartsCatcher.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkGrooveWorkCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkGrooveWorkSubCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkGrooveZToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkGrooveXToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkGrooveZGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkGrooveXGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' The parentheses around the test don't change its meaning; it is the same string equality
		' used by the other branches.
		If (TurnOperQuestions = "Cutoff") Then
			txtSpecialCode.Text = ":OPERID=LATHE_CUTOFF" & vbCrLf
			If chkCutoffToolTipCenter.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
			End If
			If chkCutoffAbsInc.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkCutoffCoolant.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkCutoffSpindleRange.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
			End If
			If chkCutoffDirectRPM.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
			End If
			If chkCutoffToolOffset.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
			End If
			If chkCutoffTurretRotation.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkCutoffChuckPressure.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkCutoffPartsCatcher.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
			End If
			If chkCutoffWorkCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkCutoffWorkSubCoord.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkCutoffZToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkCutoffXToolChangePos.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkCutoffZGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkCutoffXGuageLength.Checked = True Then
				txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' Barpuller writes to txtOptionalCode with its own bar items first. It then shares only
		' the turret, chuck, tool change and gauge length items with the lathe lists, and has no
		' tool tip center, abs inc or coolant item.
		If TurnOperQuestions = "Barpuller" Then
			' The operation name is written exactly as it stands, with a space and mixed case,
			' unlike the LATHE_ names above.
			txtOptionalCode.Text = ":OPERID=Bar Puller" & vbCrLf
			If chkBarXRapid.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & vbCrLf
			End If
			If chkBarXDepth.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & vbCrLf
			End If
			If chkBarZRapid.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & vbCrLf
			End If
			If chkBarZDepth.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & vbCrLf
			End If
			If chkBarZPullout.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & vbCrLf
			End If
			If chkBarFeed.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & vbCrLf
			End If
			If chkBarDwell.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & vbCrLf
			End If
			If chkBarType.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & vbCrLf
			End If
			If chkBarTurretRotation.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & vbCrLf
			End If
			If chkBarChuckPressure.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
			End If
			If chkBarZToolChangePos.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change position" & vbCrLf
			End If
			If chkBarXToolChangePos.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			End If
			If chkBarZGuageLength.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z gauge length" & vbCrLf
			End If
			If chkBarXGuageLength.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x gauge length" & vbCrLf
			End If
			txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' Tailstock has a single item, so its block is either three lines or, with the box
		' unticked, two.
		If TurnOperQuestions = "Tailstock" Then
			txtOptionalCode.Text = ":OPERID=Tailstock" & vbCrLf
			If chkTailStock.Checked = True Then
				txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
			End If
			txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Builds the setup or sub-spindle block chosen by PostOperQuestions into txtOperationCode,
	''' using the same OPERID/OPERLIST/OPEREND layout as TurnOperationQuestions.
	''' </summary>
	Sub PostOperationQuestions()
		' Only txtOperationCode is cleared; the three boxes filled by TurnOperationQuestions keep
		' their text.
		txtOperationCode.Text = ""
		
		' Millsetup and Turnsetup offer the same four items in the same order and differ only in
		' the OPERID name.
		If PostOperQuestions = "Millsetup" Then
			txtOperationCode.Text = ":OPERID=MILL_OPER_SETUP" & vbCrLf
			If chkMillSetupAbsInc.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkMillSetupWorkCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkMillSetupSubCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkMillSetupCoolant.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
		
		If PostOperQuestions = "Turnsetup" Then
			txtOperationCode.Text = ":OPERID=LATHE_OPER_SETUP" & vbCrLf
			If chkTurnSetupAbsInc.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=abs inc" & vbCrLf
			End If
			If chkTurnSetupWorkCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkTurnSetupSubCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkTurnSetupCoolant.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
		
		' The sub-spindle blocks have no "abs inc" item, and both start with "work coord".
		If PostOperQuestions = "Millsubspindle" Then
			txtOperationCode.Text = ":OPERID=MILL_SPINDLE_OP" & vbCrLf
			If chkMillSubSpindleWorkCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkMillSubSpindleSubWork.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkMillSubSpindleCoolant.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			' The spindle direction checkbox emits the item text "spindle code", not a direction
			' name.
			If chkMillSubSpindleSpindleDirection.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=spindle code" & vbCrLf
			End If
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
		
		If PostOperQuestions = "Turnsubspindle" Then
			txtOperationCode.Text = ":OPERID=LATHE_SPINDLE_OP" & vbCrLf
			If chkTurnSubSpindleWorkCoord.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=work coord" & vbCrLf
			End If
			If chkTurnSubSpindleSubWork.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			End If
			If chkTurnSubSpindleCoolant.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=coolant" & vbCrLf
			End If
			If chkTurnSubSpindleSpindleDirection.Checked = True Then
				txtOperationCode.Text = txtOperationCode.Text & ":OPERLIST=spindle code" & vbCrLf
			End If
			txtOperationCode.Text = txtOperationCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Shows whether post.exe exists as the text "True" or "False" in txtHeaderCode.
	''' </summary>
	Sub FileExists()
		Dim MachineTypeName As String
		
		MachineTypeName = "post.exe"

		txtHeaderCode.Text = ""
		' Dir with a bare file name looks in the current directory and returns "" when nothing
		' matches, so the result follows the process's current directory, not the form's Path
		' field. CStr of the Boolean gives "True" or "False".
		txtHeaderCode.Text = CStr(IIf(Dir(Trim(MachineTypeName)) <> "", True, False))
	End Sub
	
	''' <summary>
	''' Splits the Path field into folder and file name, then rebuilds CommandPath so the command it
	''' names carries a drive or folder, and checks that the file exists. It uses the first 9
	''' characters of CommandPath as a fixed prefix and treats the rest as the command's name.
	''' </summary>
	Sub ChangePaths()
		'this routine changes the source path if the machine definition file
		' is moved
		Dim i As Integer
		' In VB.NET the single As String clause applies to every name in the list, so all five are
		' Strings.
		Dim CommName, ComName, CName, DName, TempName As String
		Dim TempI As Integer
		' Starts as "" because the loop may never assign it, and the emptiness test after the loop
		' depends on that.
		Dim TempPath As String = ""
		Dim OldPath As String
		Dim lngTemp As Integer 'temporary value for calculating length
		Dim lngNewLen As Integer 'length of the new current directory
		
		On Error GoTo error_handler
		
		' The loop scans Path from its end. For "C:\Posts\Lathe.mdf" (18 characters), steps 1 to 9
		' grow TempPath to "Lathe.mdf", and step 10 finds the backslash at position 9 and exits.
		lngTemp = Len(Path)
		
		For i = 1 To lngTemp
			'pull off the path name character by character
			' unless path ends in \
			If Mid(Path, lngTemp - i + 1, 1) = "\" Then Exit For
			' i never exceeds lngTemp, so the length given to Right stays within Path and this
			' line cannot raise.
			TempPath = Strings.Right(Path, i)
		Next i
		
		'If an existing path, skip, otherwise strip path from command
		If TempPath = "" Then
			' Reached when Path is empty or ends in "\", so no file name was taken from it; the
			' name is then everything in CommandPath after its first 9 characters.
			lngTemp = Len(CommandPath)
			TempPath = Strings.Right(CommandPath, lngTemp - 9)
		End If
		
		'get the length of the new current directory to see the difference
		' between the current path and the original path
		
		lngNewLen = Len(TempPath)
		
		'get the original path
		lngTemp = Len(Path)
		
		' The "oldpath" should be name of current directory (includes drive letter)
		OldPath = Strings.Left(Path, lngTemp - lngNewLen)
		' Continuing the example, OldPath = Left(Path, 18 - 9) = "C:\Posts\", with its trailing
		' backslash. That is stored in SourcePath, and GenName becomes "LATHE.MDF".
		SourcePath = OldPath
		GenName = UCase(TempPath)
		
		'change the path (this will vary in length)
		lngTemp = Len(CommandPath)
		
		' CommName keeps the 9-character prefix unchanged so it can be put back in front of the
		' rebuilt path.
		CommName = Strings.Left(CommandPath, 9)
		ComName = Strings.Right(CommandPath, lngTemp - 9) 'gets the relative name of the command
		lngTemp = Len(ComName)
		CName = ComName 'stores the relative name of the command
		DName = ""
		' TempI is the position of the first backslash in the remainder, or 0 if there is none.
		' The text compare mode has no effect on a backslash.
		TempI = InStr(1, CName, "\", CompareMethod.Text)
		' A remainder such as "D:\bin\post.exe" already has a drive, so it is checked as is and
		' CommandPath is left unchanged.
		If Mid(ComName, 2, 1) = ":" Then
			TempName = ComName
		Else
			' For example, with Path "C:\Posts\Lathe.mdf" and a remainder of "\bin\post.exe", the
			' drive "C:" is taken from Path, the name checked is "C:\bin\post.exe", and the same
			' text follows the prefix in CommandPath.
			If TempI > 0 Then 'the calling software is using just a drive letter
				'otherwise pull off drive letter
				CName = Strings.Left(Path, 2) 'drive letter
				' Both CommandPath and TempName get the drive, so the stored command and the name
				' checked by Dir stay the same.
				CommandPath = CommName & CName & ComName
				'put it back together
				TempName = CName & ComName
			Else
				' A remainder with no backslash is a bare file name, so it is joined straight onto
				' OldPath, and is checked there.
				CommandPath = CommName & OldPath & ComName
				'put it back together
				TempName = OldPath & ComName
				' If OldPath gave no drive (for example, Path had no backslash or no drive), the
				' name checked becomes "?" instead of the joined text.
				If Mid(TempName, 2, 1) <> ":" Then
					TempName = "?"
				End If
			End If
		End If
		
		'check the command name for existance
		DName = Dir(TempName, FileAttribute.Normal)
		
		'Does the file exist?
CheckName:
		' The body ends with Exit Do, so it runs at most once: the dialog is shown a single time
		' and the name is not checked again afterwards.
		Do While DName = ""
			
			' No it does not exist so ask the user for the command path \ name
			BadPath = 1
			'put up a screen asking the user for a path name
			frmPath.txtRename.Text = SPath
			' ShowDialog is modal, so this method waits until frmPath is closed before leaving.
			frmPath.ShowDialog()
			
			Exit Do
     	
		Loop 
		
		' Exit Sub keeps the normal path from running into the error handler below.
		Exit Sub
' The handler catches any runtime error raised after On Error was set, including ones from the
' string-length steps above.
error_handler: 
		' Error 52 is the VB runtime's bad file name or number error. It is treated as a missing
		' file: DName is emptied and control jumps back to CheckName, so the user is asked for the
		' path.
		If Err.Number = (52) Then
			Err.Clear()
			DName = ""
			GoTo CheckName
		Else
			' Any other error shows only its number, in a critical message box titled
			' "changepaths", and the method then ends without changing BadPath or showing frmPath.
			MsgBox(Err.Number, MsgBoxStyle.Critical, "changepaths")
		End If
	End Sub
End Class
