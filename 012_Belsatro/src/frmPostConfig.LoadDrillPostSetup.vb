' Turns the check boxes and text boxes of the post configuration form into four blocks of keyword
' text, each held in its own string: DrillOper, PostOper, SetupPresets and SetupQuestions. Each
' method clears its own string and then appends lines ending in vbCrLf. A call therefore captures
' the controls as they stand at that moment, and a second call replaces the earlier result rather
' than adding to it. The methods read only controls and each writes a different string, so they
' can run in any order. Operation blocks take the shape :OPERID, an optional :OPERSUB, zero or
' more :OPERLIST lines and :OPEREND, while the setup strings use :ATTR keyword lines.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Emits a block for each of thirteen drilling cycles in a fixed order, writing every block
	''' whether or not any of its boxes are checked, and then adds a gun drilling block only when
	''' gun drilling is enabled. Within a block, the :OPERLIST lines follow the order of the If
	''' tests: abs inc, work coord, sub work coord and coolant come first, then any dwell or shift
	''' amount item, then the tool change positions. Rigid tap is the one item placed after the tool
	''' change lines.
	''' </summary>
	Public Sub LoadDrillOperations()
		
		' Clearing first makes each call rebuild the text from scratch; without it a second call
		' would append a full second copy after the first.
		DrillOper = ""
		' The header banner appears once at the top; every later block starts with a dashed line
		' of its own instead.
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
        DrillOper = DrillOper & "* Drilling Operation Post Questions" & vbCrLf
        DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		' Every drilling block uses the same :OPERID and is told apart only by :OPERSUB. Example:
		' with only chkDrillingCoolant and chkDrillingYToolPos checked, this block is five lines:
		' :OPERID=MILL_DRILLING, :OPERSUB=DRILLING, :OPERLIST=coolant, :OPERLIST=y tool change and
		' :OPEREND.
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=DRILLING" & vbCrLf
        If chkDrillingAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkDrillingWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkDrillingSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkDrillingCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkDrillingXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkDrillingYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		' :OPEREND closes the block even when no :OPERLIST line was written, so a cycle with every
		' box clear still appears as a three-line block.
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=SPOT_DRILLING" & vbCrLf
        If chkSpotDrillAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkSpotDrillWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkSpotDrillSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkSpotDrillCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        ' Spot drilling adds a dwell item, placed after coolant and before the tool change
        ' positions, which the plain drilling block above lacks.
        If chkSpotDrillDwell.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=dwell" & vbCrLf
        End If
        If chkSpotDrillXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkSpotDrillYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
        DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=PECKING" & vbCrLf
        If chkPeckDrillAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkPeckDrillWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkPeckDrillSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkPeckDrillCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkPeckDrillXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkPeckDrillYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		' High speed pecking, variable pecking, reaming and boring use only the six common items,
		' like pecking; those blocks differ only in :OPERSUB and in which boxes are read.
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
        If chkSpeedPeckAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkSpeedPeckWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkSpeedPeckSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkSpeedPeckCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkSpeedPeckXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkSpeedPeckYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=TAPPING" & vbCrLf
        If chkTapAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkTapWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkTapSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkTapCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkTapXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkTapYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
        ' Rigid tap is written after the tool change lines, and reverse tapping below keeps the
        ' same order, so both tapping blocks end with it when it is checked.
        If chkTapRigid.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=rigid tap" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=REVERSE_TAPPING" & vbCrLf
        If chkRevTapAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkRevTapWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkRevTapSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkRevTapCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkRevTapXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkRevTapYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
        If chkRevTapRigid.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=rigid tap" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
        If chkVarPeckAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkVarPeckWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkVarPeckSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkVarPeckCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkVarPeckXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkVarPeckYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=BACK_BORING" & vbCrLf
        If chkBackBoreAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBackBoreWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkBackBoreSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkBackBoreCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        ' Back boring and fine boring add a shift amount item in the same slot that dwell takes in
        ' the dwell cycles, between coolant and the tool change lines.
        If chkBackBoreShift.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=shift amount" & vbCrLf
        End If
        If chkBackBoreXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBackBoreYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=BORE_DWELL" & vbCrLf
        If chkBoreDwellAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBoreDwellWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkBoreDwellSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkBoreDwellCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        ' Bore dwell and reaming dwell carry the dwell item in the same position as spot drilling,
        ' so these three blocks list their items alike.
        If chkBoreDwellDwell.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=dwell" & vbCrLf
        End If
        If chkBoreDwellXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBoreDwellYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=REAMING_DWELL" & vbCrLf
        If chkReamDwellAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkReamDwellWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkReamDwellSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkReamDwellCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkReamDwellDwell.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=dwell" & vbCrLf
        End If
        If chkReamDwellXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkReamDwellYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=REAMING" & vbCrLf
        If chkReamAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkReamWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkReamSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkReamCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkReamXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkReamYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
		DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=FINE_BORING" & vbCrLf
        If chkFineBoreAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkFineBoreWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkFineBoreSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkFineBoreCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkFineBoreShift.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=shift amount" & vbCrLf
        End If
        If chkFineBoreXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkFineBoreYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
        ' Boring is the last of the always-written cycles and has neither a dwell nor a shift
        ' item.
        DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
        DrillOper = DrillOper & ":OPERSUB=BORING" & vbCrLf
        If chkBoreAbsInc.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBoreWorkCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkBoreSubCoord.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkBoreCoolant.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkBoreXToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBoreYToolPos.Checked = True Then
            DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
        End If
		DrillOper = DrillOper & ":OPEREND" & vbCrLf
		' Gun drilling is the one conditional block: either of the two gun drilling boxes turns it
		' on, and when both are clear the chkGun option boxes are not read at all. Or evaluates
		' both sides here, which costs only a second property read.
		If chkGunDrilling.Checked = True Or chkGunDrillingCannedCycle.Checked = True Then
            DrillOper = DrillOper & "*----------------------------------------------------------" & vbCrLf
            DrillOper = DrillOper & ":OPERID=MILL_DRILLING" & vbCrLf
            DrillOper = DrillOper & ":OPERSUB=GUN_DRILLING" & vbCrLf
            If chkGunAbsInc.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=abs inc" & vbCrLf
            End If
            If chkGunWorkCoord.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=work coord" & vbCrLf
            End If
            If chkGunSubCoord.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=sub work coord" & vbCrLf
            End If
            If chkGunCoolant.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=coolant" & vbCrLf
            End If
            If chkGunXToolPos.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=x tool change" & vbCrLf
            End If
            If chkGunYToolPos.Checked = True Then
                DrillOper = DrillOper & ":OPERLIST=y tool change" & vbCrLf
            End If
            DrillOper = DrillOper & ":OPEREND" & vbCrLf
        End If
	End Sub
	''' <summary>
	''' Builds the mill and lathe setup blocks, then the mill and lathe spindle blocks, then a
	''' machine attribute line, and finally an optional program stop block. None of these blocks
	''' writes an :OPERSUB line; the :OPERID alone names each one.
	''' </summary>
	Public Sub LoadPostOperations()
		' Reset so repeated calls replace the text rather than append to it.
		PostOper = ""

        PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
        PostOper = PostOper & "* Post Operation Post Questions" & vbCrLf
        PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
		' The mill and lathe setup blocks offer the same four items in the same order, each driven
		' by its own set of boxes.
		PostOper = PostOper & ":OPERID=MILL_OPER_SETUP" & vbCrLf
        If chkMillSetupAbsInc.Checked = True Then
            PostOper = PostOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkMillSetupWorkCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkMillSetupSubCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkMillSetupCoolant.Checked = True Then
            PostOper = PostOper & ":OPERLIST=coolant" & vbCrLf
        End If
        PostOper = PostOper & ":OPEREND" & vbCrLf
        PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
        PostOper = PostOper & ":OPERID=LATHE_OPER_SETUP" & vbCrLf
        If chkTurnSetupAbsInc.Checked = True Then
            PostOper = PostOper & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkTurnSetupWorkCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkTurnSetupSubCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkTurnSetupCoolant.Checked = True Then
            PostOper = PostOper & ":OPERLIST=coolant" & vbCrLf
        End If
        PostOper = PostOper & ":OPEREND" & vbCrLf
        PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
		' The spindle blocks offer no abs inc item and add spindle code last, so their :OPERLIST
		' lines differ from the setup blocks above.
		PostOper = PostOper & ":OPERID=MILL_SPINDLE_OP" & vbCrLf
        If chkMillSubSpindleWorkCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkMillSubSpindleSubWork.Checked = True Then
            PostOper = PostOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkMillSubSpindleCoolant.Checked = True Then
            PostOper = PostOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkMillSubSpindleSpindleDirection.Checked = True Then
            PostOper = PostOper & ":OPERLIST=spindle code" & vbCrLf
        End If
        PostOper = PostOper & ":OPEREND" & vbCrLf

		PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
		PostOper = PostOper & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf
        If chkTurnSubSpindleWorkCoord.Checked = True Then
            PostOper = PostOper & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkTurnSubSpindleSubWork.Checked = True Then
            PostOper = PostOper & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkTurnSubSpindleCoolant.Checked = True Then
            PostOper = PostOper & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkTurnSubSpindleSpindleDirection.Checked = True Then
            PostOper = PostOper & ":OPERLIST=spindle code" & vbCrLf
        End If
        PostOper = PostOper & ":OPEREND" & vbCrLf

		PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
		' The machine attribute line is written on every call, regardless of any box, between two
		' dashed lines.
		PostOper = PostOper & ":ATTRMACHINE=LATHE/MILL" & vbCrLf
		PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
		
		' Either stop box adds this block, and its only list item is the fixed tape output entry.
		' The line just before already wrote a dashed line, so two dashed lines appear back to
		' back when this block is added.
		If chkProgramStop.Checked = True Or chkOptionalStop.Checked = True Then
			PostOper = PostOper & "*----------------------------------------------------------" & vbCrLf
			PostOper = PostOper & ":OPERID=Post Program Stop" & vbCrLf
			PostOper = PostOper & ":OPERLIST=tape output" & vbCrLf
			PostOper = PostOper & ":OPEREND" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Writes one :ATTRLIST and :ATTRLISTDEF pair for each checked preset box, out of sixteen
	''' possible pairs in a fixed order, then the closing :ATTRUSED, :ATTRDEFAULT and :ATTREND
	''' lines. Unlike the other methods, it writes no banner or :ATTRNAME line, so its text starts
	''' directly with the first pair. With nothing checked, the string is just the three closing
	''' lines.
	''' </summary>
	Public Sub LoadSetupPresets()
		' Reset so unchecking a box and calling again drops its pair.
		SetupPresets = ""
		
		' Each default is the text box contents copied as typed, with no trimming or checks, so an
		' empty box yields a bare :ATTRLISTDEF= line. Example: checking chkRear1MainZPreset while
		' txtRear1MainZPreset holds 5.0 gives :ATTRLIST=z preset followed by :ATTRLISTDEF=5.0.
		If chkRear1MainZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=z preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		
		If chkRear1MainXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=x preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		
		If chkRear1SubZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=sub z preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		
		If chkRear1SubXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=sub x preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		
		' The front Z and X boxes write w and u labels, while the rear boxes write z and x. The
		' rear2 and front2 sets below keep the same split under their prefixes.
		If chkFront1MainZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=w preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		
		If chkFront1MainXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=u preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		
		If chkFront1SubZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=sub w preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		
		If chkFront1SubXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=sub u preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
		
		If chkRear2MainZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=rear2 z preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		
		If chkRear2MainXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=rear2 x preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		
		If chkRear2SubZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		
		If chkRear2SubXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		
		If chkFront2MainZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=front2 w preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		
		If chkFront2MainXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=front2 u preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		
		If chkFront2SubZPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=front2 sub w preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		
		If chkFront2SubXPreset.Checked = True Then
			SetupPresets = SetupPresets & ":ATTRLIST=front2 sub u preset" & vbCrLf
			SetupPresets = SetupPresets & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
		End If
		
		' These three lines close the attribute whether or not any preset was written.
		SetupPresets = SetupPresets & ":ATTRUSED=1" & vbCrLf
		SetupPresets = SetupPresets & ":ATTRDEFAULT=1" & vbCrLf
		SetupPresets = SetupPresets & ":ATTREND" & vbCrLf
	End Sub
	''' <summary>
	''' Opens the setup attribute with its name, LIST type, :ATTRSEL=N and title, then appends a
	''' label and default pair for each checked question. The string ends after the last pair with
	''' no :ATTREND line. SetupPresets is the reverse: it ends with :ATTREND but has no opening
	''' header.
	''' </summary>
	Public Sub LoadSetupQuestions()
		' Reset so each call builds the questions afresh from the current boxes.
		SetupQuestions = ""
		SetupQuestions = SetupQuestions & "*----------------------------------------------------------" & vbCrLf
        SetupQuestions = SetupQuestions & "* Define Setup Questions" & vbCrLf
        SetupQuestions = SetupQuestions & "*----------------------------------------------------------" & vbCrLf
		SetupQuestions = SetupQuestions & ":ATTRNAME=setup" & vbCrLf
		SetupQuestions = SetupQuestions & ":ATTRTYPE=LIST" & vbCrLf
		SetupQuestions = SetupQuestions & ":ATTRSEL=N" & vbCrLf
		SetupQuestions = SetupQuestions & ":ATTRTITLE=Setup" & vbCrLf
		
		' The label comes from the literal string here, not from the control name: chkSetupProNum
		' writes program number, while chkProName writes program id.
		If chkSetupProNum.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=program number" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
        If chkProName.Checked = True Then
            SetupQuestions = SetupQuestions & ":ATTRLIST=program id" & vbCrLf
            SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
		If chkSetupMat.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=material" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		
		If chkProgrammer.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=programmer" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		
		' The date default is whatever txtDate holds at call time; no date is computed here.
		If chkDate.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=date" & vbCrLf
            SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		
		' Several labels differ from their control names: chkOperationNumber writes operation
		' description, chkPartName writes job name and chkCustomerName writes company name. Match
		' boxes to labels by the output text.
		If chkOperationNumber.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=operation description" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		
		' The maximum rpm default is copied as text, and nothing here checks that it is a number.
		If chkMaxrpm.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=maximum rpm" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		
		If chkPartNumber.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=part number" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		
		If chkPartName.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=job name" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		
		If chkCustomerName.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=company name" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		
		' Revision is the last possible pair, and nothing is written after it in this string.
		If chkRevision.Checked = True Then
			SetupQuestions = SetupQuestions & ":ATTRLIST=revision" & vbCrLf
			SetupQuestions = SetupQuestions & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
	End Sub
End Class
