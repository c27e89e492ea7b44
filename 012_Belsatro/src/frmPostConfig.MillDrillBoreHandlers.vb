' Routes changes on this configuration form's check boxes and frames to three question routines by
' operation family: milling, drilling/boring and turning. Each handler writes a fixed operation
' name into one of three shared string fields: MillOperQuestions, DrillOperQuestions or
' TurnOperQuestions. It then at once calls the parameterless routine paired with that field. The
' assignment always comes first, so the routine runs against the operation of the control that
' raised the event. The fields keep their last value between events, so the most recent handler in
' a family decides what that family's routine sees next. No handler reads eventSender or
' eventArgs, and each handler writes only its own family's field.
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
    Dim Cutoff As String
    ''' <summary>
    ''' CheckedChanged fires whenever Checked flips in either direction, including when code sets
    ''' the property to a different value. Any routine that sets this box therefore also runs this
    ''' handler and re-invokes MillOperationQuestions.
    ''' </summary>
    Private Sub chkSliceCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSliceCoolant.CheckedChanged
        ' The field is written before the call because MillOperationQuestions takes no arguments.
        ' This shared field is the only thing this handler hands it. If the two lines were
        ' swapped, the routine would run against whatever mill operation the previous event left
        ' behind.
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The X and Y tool-position boxes give the routine only the operation name, not the axis. A
    ''' change to X or to Y re-runs the routine with exactly the same input as a change to the
    ''' coolant box above.
    ''' </summary>
    Private Sub chkSliceXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSliceXToolPos.CheckedChanged
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Identical to the X handler except for the control bound in Handles. Editing one of these
    ''' copies does not change the others, so a change to the slice-cut routing has to be repeated
    ''' in every slice-cut handler.
    ''' </summary>
    Private Sub chkSliceYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSliceYToolPos.CheckedChanged
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Multiaxis family has six boxes: AbsInc, WorkCoord, SubCoord, Coolant, XToolPos and
    ''' YToolPos. All six write "Multiaxis". Because none passes its own identity, the routine gets
    ''' identical input whichever of the six changed.
    ''' </summary>
    Private Sub chkMultiaxisAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisAbsInc.CheckedChanged
        ' Worked case: unchecking chkMultiaxisAbsInc raises CheckedChanged with Checked now False.
        ' This line sets MillOperQuestions to "Multiaxis" and the next line calls the routine,
        ' exactly as checking the box would, because the new state is not passed along.
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub chkMultiaxisWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisWorkCoord.CheckedChanged
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub chkMultiaxisSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisSubCoord.CheckedChanged
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub chkMultiaxisCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisCoolant.CheckedChanged
        ' Writing the same literal repeatedly is harmless. Assigning "Multiaxis" when the field
        ' already holds "Multiaxis" leaves it unchanged, and the routine is still called each
        ' time.
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub chkMultiaxisXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisXToolPos.CheckedChanged
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub chkMultiaxisYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxisYToolPos.CheckedChanged
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Curvecut family follows the same six-box layout as Multiaxis. Only the literal and the
    ''' Handles targets differ, so the literal is the sole thing distinguishing one mill family from
    ''' another in these handlers.
    ''' </summary>
    Private Sub chkCurveAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveAbsInc.CheckedChanged
        ' The literal is a plain string, so the compiler cannot catch a misspelling. It has to
        ' match, character for character, the values MillOperationQuestions expects for the
        ' curve-cut case.
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    Private Sub chkCurveWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveWorkCoord.CheckedChanged
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    Private Sub chkCurveSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveSubCoord.CheckedChanged
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' For every family, coolant changes are routed through the same per-operation call as the
    ''' positioning boxes. No separate coolant routine is invoked here.
    ''' </summary>
    Private Sub chkCurveCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveCoolant.CheckedChanged
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    Private Sub chkCurveXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveXToolPos.CheckedChanged
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    Private Sub chkCurveYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurveYToolPos.CheckedChanged
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The control prefix is chkFree, but the value written is "Freeform". The routine sees only
    ''' the string, so renaming a control in Handles never changes what the routine receives.
    ''' </summary>
    Private Sub chkFreeAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeAbsInc.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Same Freeform routing as the AbsInc box above. Work and sub coordinate boxes of a family
    ''' always select that family, never a coordinate-specific value.
    ''' </summary>
    Private Sub chkFreeWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeWorkCoord.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    Private Sub chkFreeSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeSubCoord.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    Private Sub chkFreeCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeCoolant.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    Private Sub chkFreeXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeXToolPos.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    Private Sub chkFreeYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFreeYToolPos.CheckedChanged
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' These boxes write "Roughcut" into the mill field. The turning frame fraRough further down
    ''' writes "Rough" into TurnOperQuestions instead. The similar names therefore feed different
    ''' routines and never overwrite each other.
    ''' </summary>
    Private Sub chkMillRoughAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughAbsInc.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkMillRoughWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughWorkCoord.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkMillRoughSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughSubCoord.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Worked case: checking chkMillRoughCoolant after a Curvecut box changed moves
    ''' MillOperQuestions from "Curvecut" to "Roughcut" before the call, so the routine now answers
    ''' for rough cutting.
    ''' </summary>
    Private Sub chkMillRoughCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughCoolant.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkMillRoughXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughXToolPos.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkMillRoughYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillRoughYToolPos.CheckedChanged
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Topocut family has the same six handlers. Its literal differs from the control stem
    ''' chkTopo, and the routine depends on the literal alone.
    ''' </summary>
    Private Sub chkTopoAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoAbsInc.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    Private Sub chkTopoWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoWorkCoord.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    Private Sub chkTopoSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoSubCoord.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Handler order in the file has no effect. Each Handles clause binds its own control, so
    ''' events reach only the handler that names that control.
    ''' </summary>
    Private Sub chkTopoCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoCoolant.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    Private Sub chkTopoXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoXToolPos.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    Private Sub chkTopoYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopoYToolPos.CheckedChanged
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Pencilcut boxes are the last mill check-box family. From the next family on, handlers
    ''' switch to DrillOperQuestions and DrillOperationQuestions.
    ''' </summary>
    Private Sub chkPencilAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilAbsInc.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkPencilWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilWorkCoord.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkPencilSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilSubCoord.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkPencilCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilCoolant.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkPencilXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilXToolPos.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub chkPencilYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencilYToolPos.CheckedChanged
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' A drilling handler leaves MillOperQuestions untouched. After a drilling event, the mill
    ''' field still holds the last mill operation chosen. Each routine reads only its own family's
    ''' field, so the two choices coexist.
    ''' </summary>
    Private Sub chkDrillingAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingAbsInc.CheckedChanged
        ' "Drilling" is also written by the turning frame fraDrill, but into TurnOperQuestions.
        ' Identical text in different fields selects different routines and does not collide.
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkDrillingWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingWorkCoord.CheckedChanged
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkDrillingSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingSubCoord.CheckedChanged
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkDrillingCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingCoolant.CheckedChanged
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkDrillingXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingXToolPos.CheckedChanged
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkDrillingYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrillingYToolPos.CheckedChanged
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Spotdrilling family has seven boxes rather than six, because it adds a Dwell box. Every
    ''' one of the seven still writes the same single value.
    ''' </summary>
    Private Sub chkSpotDrillAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillAbsInc.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpotDrillWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillWorkCoord.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpotDrillSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillSubCoord.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpotDrillCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillCoolant.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Dwell box does not get its own value. Toggling it runs DrillOperationQuestions with
    ''' "Spotdrilling", the same as toggling coolant or a coordinate box in this family.
    ''' </summary>
    Private Sub chkSpotDrillDwell_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillDwell.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpotDrillXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillXToolPos.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpotDrillYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrillYToolPos.CheckedChanged
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Pecking family uses the chkPeckDrill prefix. Its six handlers each write "Pecking",
    ''' which is distinct from "Highspeedpecking" and "Variablepecking" below. Those three strings
    ''' must stay distinct for the routine to tell the cycles apart.
    ''' </summary>
    Private Sub chkPeckDrillAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillAbsInc.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkPeckDrillWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillWorkCoord.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkPeckDrillSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillSubCoord.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkPeckDrillCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillCoolant.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkPeckDrillXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillXToolPos.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkPeckDrillYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrillYToolPos.CheckedChanged
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The chkSpeedPeck boxes write "Highspeedpecking". The frame fraOperSpeedPeck at the end of
    ''' the file writes the same value, so the frame and these boxes select the same drilling case.
    ''' </summary>
    Private Sub chkSpeedPeckAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckAbsInc.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpeedPeckWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckWorkCoord.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpeedPeckSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckSubCoord.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpeedPeckCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckCoolant.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpeedPeckXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckXToolPos.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkSpeedPeckYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeckYToolPos.CheckedChanged
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Tapping family has seven handlers, adding chkTapRigid to the usual six.
    ''' </summary>
    Private Sub chkTapAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapAbsInc.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkTapWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapWorkCoord.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkTapSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapSubCoord.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkTapCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapCoolant.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkTapXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapXToolPos.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkTapYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapYToolPos.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Rigid is routed like every other tapping box. Checking or unchecking it re-runs the routine
    ''' with "Tapping", and the routine is not told that the rigid option specifically changed.
    ''' </summary>
    Private Sub chkTapRigid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTapRigid.CheckedChanged
        DrillOperQuestions = "Tapping"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Reverse tapping mirrors the tapping family one for one, including its own Rigid box. It
    ''' writes "Reversetapping", a separate string from "Tapping".
    ''' </summary>
    Private Sub chkRevTapAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapAbsInc.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkRevTapWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapWorkCoord.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkRevTapSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapSubCoord.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkRevTapCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapCoolant.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkRevTapXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapXToolPos.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    Private Sub chkRevTapYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapYToolPos.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Worked case: toggling chkRevTapRigid right after chkTapRigid moves DrillOperQuestions from
    ''' "Tapping" to "Reversetapping" before the call.
    ''' </summary>
    Private Sub chkRevTapRigid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTapRigid.CheckedChanged
        DrillOperQuestions = "Reversetapping"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Variablepecking family has the standard six boxes. It is the third distinct pecking
    ''' value the drilling routine can receive.
    ''' </summary>
    Private Sub chkVarPeckAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckAbsInc.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkVarPeckWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckWorkCoord.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkVarPeckSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckSubCoord.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkVarPeckCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckCoolant.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkVarPeckXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckXToolPos.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    Private Sub chkVarPeckYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeckYToolPos.CheckedChanged
        DrillOperQuestions = "Variablepecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The chkGun boxes write "Gundrilling". As with the other families, the value is tied to the
    ''' Handles list rather than to any property of the sender.
    ''' </summary>
    Private Sub chkGunAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunAbsInc.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkGunWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunWorkCoord.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkGunSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunSubCoord.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkGunCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunCoolant.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkGunXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunXToolPos.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub chkGunYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunYToolPos.CheckedChanged
        DrillOperQuestions = "Gundrilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Backboring family has seven handlers, adding a Shift box.
    ''' </summary>
    Private Sub chkBackBoreAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreAbsInc.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBackBoreWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreWorkCoord.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBackBoreSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreSubCoord.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBackBoreCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreCoolant.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Shift box routes like the rest of its family. Toggling it sends "Backboring", the same
    ''' value as its coordinate or coolant neighbours.
    ''' </summary>
    Private Sub chkBackBoreShift_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreShift.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBackBoreXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreXToolPos.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBackBoreYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBoreYToolPos.CheckedChanged
        DrillOperQuestions = "Backboring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Boredwell is its own value, separate from "Boring" and "Fineboring" further down. Its seven
    ''' boxes include a Dwell box.
    ''' </summary>
    Private Sub chkBoreDwellAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellAbsInc.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreDwellWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellWorkCoord.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreDwellSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellSubCoord.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreDwellCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellCoolant.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' As with spot drilling, this Dwell box selects the family, not the dwell option itself.
    ''' </summary>
    Private Sub chkBoreDwellDwell_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellDwell.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreDwellXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellXToolPos.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreDwellYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwellYToolPos.CheckedChanged
        DrillOperQuestions = "Boredwell"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Reamdwell family carries its own Dwell box. Its literal is distinct from "Reaming", so a
    ''' dwell-reaming box and a plain reaming box reach the routine with different values.
    ''' </summary>
    Private Sub chkReamDwellAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellAbsInc.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamDwellWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellWorkCoord.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamDwellSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellSubCoord.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamDwellCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellCoolant.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamDwellDwell_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellDwell.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Here the Y handler is declared before the X handler, unlike the other families. Declaration
    ''' order has no runtime effect, since each handler is bound by its Handles clause.
    ''' </summary>
    Private Sub chkReamDwellYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellYToolPos.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamDwellXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwellXToolPos.CheckedChanged
        DrillOperQuestions = "Reamdwell"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Plain reaming has six boxes and no Dwell. It writes "Reaming", which the routine receives as
    ''' a different value from "Reamdwell".
    ''' </summary>
    Private Sub chkReamAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamAbsInc.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamWorkCoord.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamSubCoord.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamCoolant.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamXToolPos.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    Private Sub chkReamYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamYToolPos.CheckedChanged
        DrillOperQuestions = "Reaming"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Fineboring, like Backboring, has a Shift box among its seven handlers.
    ''' </summary>
    Private Sub chkFineBoreAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreAbsInc.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkFineBoreWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreWorkCoord.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkFineBoreSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreSubCoord.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkFineBoreCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreCoolant.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The Shift box for fine boring sends "Fineboring". Shift boxes in the two families therefore
    ''' stay distinguishable only through the family literal.
    ''' </summary>
    Private Sub chkFineBoreShift_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreShift.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkFineBoreXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreXToolPos.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkFineBoreYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBoreYToolPos.CheckedChanged
        DrillOperQuestions = "Fineboring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Plain boring is the last check-box family, with the usual six boxes.
    ''' </summary>
    Private Sub chkBoreAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreAbsInc.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreWorkCoord.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreSubCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreSubCoord.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreCoolant.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreXToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreXToolPos.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    Private Sub chkBoreYToolPos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreYToolPos.CheckedChanged
        DrillOperQuestions = "Boring"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The frame handlers come in Click and Enter pairs. Enter is raised when focus moves into the
    ''' frame or one of its child controls, so keyboard navigation into a group triggers the routine
    ''' as well as a mouse click. Both events of a pair write the same value.
    ''' </summary>
    Private Sub fraProfile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraProfile.Click
        ' Writes TurnOperQuestions, a third shared field. Mill and drill selections made earlier
        ' stay as they were.
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub
    Private Sub fraProfile_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraProfile.Enter
        TurnOperQuestions = "Profile"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' The turning frames have no check-box handlers here. Reaching the frame by click or focus is
    ''' the only thing in this code that sets TurnOperQuestions.
    ''' </summary>
    Private Sub fraRough_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraRough.Click
        TurnOperQuestions = "Rough"
        TurnOperationQuestions()
    End Sub
    Private Sub fraRough_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraRough.Enter
        TurnOperQuestions = "Rough"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' "Misc" is also written by _fra2Axis_4, but into MillOperQuestions. The turning and milling
    ''' routines each see their own "Misc".
    ''' </summary>
    Private Sub fraTurnMisc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraTurnMisc.Click
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub
    Private Sub fraTurnMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraTurnMisc.Enter
        TurnOperQuestions = "Misc"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' The frame is named fraDrill and writes "Drilling" to the turning field. Contrast this with
    ''' fraOperDrill near the end, which writes the same text to DrillOperQuestions.
    ''' </summary>
    Private Sub fraDrill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraDrill.Click
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub
    Private Sub fraDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraDrill.Enter
        TurnOperQuestions = "Drilling"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' Threading frame: either event sets "Threading" and calls the turning routine.
    ''' </summary>
    Private Sub fraThread_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraThread.Click
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub
    Private Sub fraThread_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraThread.Enter
        TurnOperQuestions = "Threading"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' Grooving frame: the value "Grooving" differs from the control stem fraGroove.
    ''' </summary>
    Private Sub fraGroove_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraGroove.Click
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub
    Private Sub fraGroove_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraGroove.Enter
        TurnOperQuestions = "Grooving"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' The "Cutoff" literal goes into TurnOperQuestions. It is unrelated to the form-level Cutoff
    ''' field declared at the top, which none of these handlers read or write.
    ''' </summary>
    Private Sub fraCutoff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraCutoff.Click
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub
    Private Sub fraCutoff_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraCutoff.Enter
        TurnOperQuestions = "Cutoff"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' Bar puller frame: writes "Barpuller" to the turning field.
    ''' </summary>
    Private Sub fraBarPuller_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraBarPuller.Click
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub
    Private Sub fraBarPuller_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraBarPuller.Enter
        TurnOperQuestions = "Barpuller"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' The tailstock pair is the last turning frame. After it, the frame handlers switch back to
    ''' the mill and drill fields.
    ''' </summary>
    Private Sub fraTailstock_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraTailstock.Click
        TurnOperQuestions = "Tailstock"
        TurnOperationQuestions()
    End Sub
    Private Sub fraTailstock_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraTailstock.Enter
        TurnOperQuestions = "Tailstock"
        TurnOperationQuestions()
    End Sub
    ''' <summary>
    ''' The _fra2Axis_ frames are numbered, but the value comes from the Handles clause, not the
    ''' index. _fra2Axis_1 writes "Pocket", _fra2Axis_2 writes "Profile", _fra2Axis_3 writes "Lace"
    ''' and _fra2Axis_4 writes "Misc". They are declared in the order 1, 3, 4, 2.
    ''' </summary>
    Private Sub _fra2Axis_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_1.Click
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_1.Enter
        MillOperQuestions = "Pocket"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_3.Click
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_3.Enter
        MillOperQuestions = "Lace"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_4.Click
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_4.Enter
        MillOperQuestions = "Misc"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' "Profile" here goes to MillOperQuestions, while fraProfile above writes the same text to
    ''' TurnOperQuestions. Each is read through a different routine.
    ''' </summary>
    Private Sub _fra2Axis_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_2.Click
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub
    Private Sub _fra2Axis_2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fra2Axis_2.Enter
        MillOperQuestions = "Profile"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Uses the same "Slicecut" literal as the chkSlice handlers at the top. Entering this frame
    ''' and toggling one of those boxes leave MillOperQuestions with the same value.
    ''' </summary>
    Private Sub _fraMillSlice_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillSlice_1.Click
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillSlice_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillSlice_1.Enter
        MillOperQuestions = "Slicecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The frame name contains UV, but the value is "Multiaxis", matching the chkMultiaxis
    ''' handlers. The literal alone, not the name, decides the routine's input.
    ''' </summary>
    Private Sub _fraMillUV_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillUV_1.Click
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillUV_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillUV_1.Enter
        MillOperQuestions = "Multiaxis"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Curve frame: same value as the chkCurve handlers.
    ''' </summary>
    Private Sub _fraMillCurve_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillCurve_1.Click
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillCurve_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillCurve_1.Enter
        MillOperQuestions = "Curvecut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Freeform frame: matches the chkFree handlers.
    ''' </summary>
    Private Sub _fraMillFree_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillFree_1.Click
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillFree_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillFree_1.Enter
        MillOperQuestions = "Freeform"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The mill rough frame writes "Roughcut", consistent with the chkMillRough boxes and distinct
    ''' from the turning "Rough".
    ''' </summary>
    Private Sub _fraMillRough_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillRough_1.Click
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillRough_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillRough_1.Enter
        MillOperQuestions = "Roughcut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Topo frame: pairs with the chkTopo handlers' value.
    ''' </summary>
    Private Sub _fraMillTopo_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillTopo_1.Click
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    Private Sub _fraMillTopo_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _fraMillTopo_1.Enter
        MillOperQuestions = "Topocut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Pencil-cut frame: the last mill frame pair.
    ''' </summary>
    Private Sub fraPencilCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraPencilCut.Click
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    Private Sub fraPencilCut_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraPencilCut.Enter
        MillOperQuestions = "Pencilcut"
        MillOperationQuestions()
    End Sub
    ''' <summary>
    ''' The drilling frames write DrillOperQuestions with the same literals as the matching
    ''' check-box families. Only four drilling frames have handlers here: drilling, spot drilling,
    ''' pecking and high-speed pecking.
    ''' </summary>
    Private Sub fraOperDrill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperDrill.Click
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    Private Sub fraOperDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperDrill.Enter
        DrillOperQuestions = "Drilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Spot drill frame: selects "Spotdrilling" for the drilling routine.
    ''' </summary>
    Private Sub fraOperSpotDrill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperSpotDrill.Click
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    Private Sub fraOperSpotDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperSpotDrill.Enter
        DrillOperQuestions = "Spotdrilling"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Peck drill frame: selects "Pecking".
    ''' </summary>
    Private Sub fraOperPeckDrill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperPeckDrill.Click
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    Private Sub fraOperPeckDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperPeckDrill.Enter
        DrillOperQuestions = "Pecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' High-speed peck frame: selects "Highspeedpecking", matching the chkSpeedPeck boxes.
    ''' </summary>
    Private Sub fraOperSpeedPeck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperSpeedPeck.Click
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
    ''' <summary>
    ''' Enter can also fire as a side effect of focus changes made in code. If
    ''' DrillOperationQuestions moves focus into another frame, that frame's Enter handler runs and
    ''' overwrites its field.
    ''' </summary>
    Private Sub fraOperSpeedPeck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperSpeedPeck.Enter
        DrillOperQuestions = "Highspeedpecking"
        DrillOperationQuestions()
    End Sub
End Class
