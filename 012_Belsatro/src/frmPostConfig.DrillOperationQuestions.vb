' Builds a tagged text block describing one milling drilling or boring cycle and writes it into
' one of two text boxes. The cycle is picked by comparing DrillOperQuestions against fixed
' keywords. Eight keywords (Drilling through Reversetapping) fill txtDrillCode, and six
' (Backboring through Boring) fill txtBoreCode. Every block has the same shape: an :OPERID line,
' an :OPERSUB line naming the cycle, one :OPERLIST line per ticked option checkbox, and a closing
' :OPEREND line. If the keyword matches none of the branches, both boxes are left empty.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Returns nothing; its only output is the text of the two boxes. The branches are separate If
	''' statements rather than ElseIf, but each tests equality against a different literal, so at
	''' most one of them runs per call.
	''' </summary>
	Public Sub DrillOperationQuestions()
		' Both boxes are cleared before anything is built. This matters when the selection moves
		' from a drilling type to a boring type or back: without it, the box that is not rebuilt
		' would keep the previous cycle's text.
		txtDrillCode.Text = ""
		txtBoreCode.Text = ""
		' Traced example: with DrillOperQuestions = "Drilling" and only chkDrillingCoolant and
		' chkDrillingXToolPos ticked, txtDrillCode ends up as five lines. They are
		' OPERID=MILL_DRILLING, OPERSUB=DRILLING, OPERLIST=coolant, OPERLIST=x tool change
		' position and OPEREND, each followed by vbCrLf, so the text ends with a line break.
		If DrillOperQuestions = "Drilling" Then
			' The first line is assigned, not appended, so each branch starts its box from
			' scratch. The OPERID value is the same MILL_DRILLING in every branch; only the
			' OPERSUB line tells the cycles apart.
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
			' The order of these If lines fixes the order of the OPERLIST lines in the output,
			' whatever order the boxes were ticked in. An unticked box adds nothing, so with no
			' options ticked the block is just the OPERID, OPERSUB and OPEREND lines.
			If chkDrillingAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkDrillingWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkDrillingSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkDrillingCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkDrillingXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkDrillingYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			' OPEREND is appended unconditionally, so every block produced by a matching branch is
			' closed, even when no option lines were added.
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Pecking offers the same six options as Drilling in the same order, but reads its own
		' chkPeckDrill checkboxes. Ticks on the Drilling tab therefore have no effect here.
		If DrillOperQuestions = "Pecking" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
			If chkPeckDrillAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkPeckDrillWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkPeckDrillSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkPeckDrillCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkPeckDrillXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkPeckDrillYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' The selector spelling "Highspeedpecking" differs from the emitted OPERSUB value
		' HIGH_SPEED_PECKING. Both strings must be kept as they are: the first has to match
		' whatever sets DrillOperQuestions, and the second is what ends up in the output.
		If DrillOperQuestions = "Highspeedpecking" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
			If chkSpeedPeckAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkSpeedPeckWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkSpeedPeckSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkSpeedPeckCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkSpeedPeckXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkSpeedPeckYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Variable pecking follows the same six-option pattern, using the chkVarPeck checkboxes.
		If DrillOperQuestions = "Variablepecking" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
			If chkVarPeckAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkVarPeckWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkVarPeckSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkVarPeckCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkVarPeckXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkVarPeckYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Gun drilling follows the same six-option pattern, using the chkGun checkboxes, with
		' OPERSUB GUN_DRILLING.
		If DrillOperQuestions = "Gundrilling" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
			If chkGunAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkGunWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkGunSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkGunCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkGunXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkGunYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Spot drilling is the only drilling-box cycle with a dwell option, giving seven possible
		' option lines.
		If DrillOperQuestions = "Spotdrilling" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
			If chkSpotDrillAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkSpotDrillWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkSpotDrillSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkSpotDrillCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			' The dwell line is placed between coolant and the tool change positions. With every
			' box ticked the option order is abs inc, work coord, sub work coord, coolant, dwell,
			' x and y tool change position.
			If chkSpotDrillDwell.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
			If chkSpotDrillXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkSpotDrillYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Tapping adds a rigid tap option. Unlike dwell in spot drilling, it is appended after the
		' y tool change position, so it is the last option line before OPEREND.
		If DrillOperQuestions = "Tapping" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
			If chkTapAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkTapWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkTapSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkTapCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkTapXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkTapYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			' Rigid tap sits after both tool change position lines. Moving this statement up would
			' change where the line appears in the generated block.
			If chkTapRigid.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' Reverse tapping has the same seven options and order as Tapping, read from the chkRevTap
		' checkboxes, and emits OPERSUB REVERSE_TAPPING.
		If DrillOperQuestions = "Reversetapping" Then
			txtDrillCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=REVERSE_TAPPING" & vbCrLf
			If chkRevTapAbsInc.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkRevTapWorkCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkRevTapSubCoord.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkRevTapCoolant.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkRevTapXToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkRevTapYToolPos.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			' This is the rigid tap option for reverse tapping, again placed last among the
			' options.
			If chkRevTapRigid.Checked = True Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
			txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		End If
		' From this branch on, every block is written to txtBoreCode instead of txtDrillCode.
		' Because of the clearing at the top of the method, txtDrillCode stays empty for all of
		' these cycles. Back boring adds a shift amount option.
		If DrillOperQuestions = "Backboring" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf
			If chkBackBoreAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkBackBoreWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkBackBoreSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkBackBoreCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			' Shift amount sits between coolant and the tool change positions, the same slot that
			' dwell takes in the dwell cycles.
			If chkBackBoreShift.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
			If chkBackBoreXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkBackBoreYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
		' Fine boring has the same seven options and order as back boring, read from the
		' chkFineBore checkboxes.
		If DrillOperQuestions = "Fineboring" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
			If chkFineBoreAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkFineBoreWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkFineBoreSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkFineBoreCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkFineBoreShift.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
			If chkFineBoreXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkFineBoreYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
		' Bore dwell swaps shift amount for dwell, in the same slot after coolant.
		If DrillOperQuestions = "Boredwell" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf
			If chkBoreDwellAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkBoreDwellWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkBoreDwellSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkBoreDwellCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkBoreDwellDwell.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
			If chkBoreDwellXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkBoreDwellYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
		' The selector "Reamdwell" maps to OPERSUB REAMING_DWELL. Its options match bore dwell's:
		' the standard six plus dwell after coolant.
		If DrillOperQuestions = "Reamdwell" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbCrLf
			If chkReamDwellAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkReamDwellWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkReamDwellSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkReamDwellCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkReamDwellDwell.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
			If chkReamDwellXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkReamDwellYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
		' Reaming has only the standard six options, with no dwell, shift or rigid tap line.
		If DrillOperQuestions = "Reaming" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbCrLf
			If chkReamAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkReamWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkReamSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkReamCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkReamXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkReamYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
		' Boring also has only the standard six options, with OPERSUB BORING. Its checkboxes are
		' the chkBore set, which is separate from the chkBoreDwell and chkBackBore sets.
		If DrillOperQuestions = "Boring" Then
			txtBoreCode.Text = ":OPERID=MILL_DRILLING" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf
			If chkBoreAbsInc.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
			If chkBoreWorkCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
			If chkBoreSubCoord.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=sub work coord" & vbCrLf
			If chkBoreCoolant.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
			If chkBoreXToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change position" & vbCrLf
			If chkBoreYToolPos.Checked = True Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change position" & vbCrLf
			txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		End If
	End Sub
	
End Class
