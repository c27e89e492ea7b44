' Keeps the per-operation work-coordinate and sub-coordinate checkboxes of the post configuration
' form in step with two master checkboxes, chkWorkCoordinate and chkWorkSubCoordinates. One
' routine does this in two stages. First it disables and unchecks every per-operation pair. Then
' it re-enables a set of boxes that depends on the masters: none when chkWorkCoordinate is off,
' only the WorkCoord boxes when just it is on, and both the WorkCoord and the SubCoord boxes when
' both masters are on. The only state it uses or changes is the Enabled and Checked properties of
' the form's checkbox controls. Each run ends with every per-operation box unchecked, so earlier
' per-operation selections do not survive a call.
Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region

#Region "Enable/Disable Worksubcoordinates if Worksubcoordinates"
    ''' <summary>
    ''' Computes the end state by resetting everything first and then only switching Enabled back
    ''' on, so the later branches never need to disable anything. Traced for the pocket pair: with
    ''' chkWorkCoordinate checked and chkWorkSubCoordinates unchecked, chkPocketWorkCoord ends
    ''' Enabled and unchecked, and chkPocketSubCoord ends disabled and unchecked. With both masters
    ''' checked, both pocket boxes end Enabled and unchecked. With chkWorkCoordinate unchecked, both
    ''' end disabled and unchecked, and chkWorkSubCoordinates is also unchecked. Any new operation
    ''' pair must be added to the reset, to the unchecked-master block and to both enabling
    ''' branches, or it will keep a stale state.
    ''' </summary>
    Public Sub WorkSubworkcoordinates()
        ' In this first group, each line disables a box and unchecks it with a colon-joined
        ' statement, and the WorkCoord and WorkSubCoord boxes of one operation sit on consecutive
        ' lines. Clearing Checked here means no operation stays selected while its box is greyed
        ' out.
        chkProfileWorkCoord.Enabled = False : chkProfileWorkCoord.Checked = False
        chkProfileWorkSubCoord.Enabled = False : chkProfileWorkSubCoord.Checked = False
        chkRoughWorkCoord.Enabled = False : chkRoughWorkCoord.Checked = False
        chkRoughWorkSubCoord.Enabled = False : chkRoughWorkSubCoord.Checked = False
        chkMiscWorkCoord.Enabled = False : chkMiscWorkCoord.Checked = False
        chkMiscWorkSubCoord.Enabled = False : chkMiscWorkSubCoord.Checked = False
        chkDrillWorkCoord.Enabled = False : chkDrillWorkCoord.Checked = False
        chkDrillWorkSubCoord.Enabled = False : chkDrillWorkSubCoord.Checked = False
        chkThreadWorkCoord.Enabled = False : chkThreadWorkCoord.Checked = False
        chkThreadWorkSubCoord.Enabled = False : chkThreadWorkSubCoord.Checked = False
        chkGrooveWorkCoord.Enabled = False : chkGrooveWorkCoord.Checked = False
        chkGrooveWorkSubCoord.Enabled = False : chkGrooveWorkSubCoord.Checked = False
        chkCutoffWorkCoord.Enabled = False : chkCutoffWorkCoord.Checked = False
        chkCutoffWorkSubCoord.Enabled = False : chkCutoffWorkSubCoord.Checked = False
        ' From here on, each group sets Enabled = False on all its pairs first and then sets
        ' Checked = False in a separate run below. The order inside a group does not change the
        ' result, because both properties end False either way. Setting Checked in code still
        ' raises a CheckBox's CheckedChanged event when the value actually changes, even on a
        ' disabled control.
        chkPocketWorkCoord.Enabled = False
        chkPocketSubCoord.Enabled = False
        chkLaceWorkCoord.Enabled = False
        chkLaceSubCoord.Enabled = False
        chkMillMiscWorkCoord.Enabled = False
        chkMillMiscSubCoord.Enabled = False
        chkMillProfileWorkCoord.Enabled = False
        chkMillProfileSubCoord.Enabled = False
        chkSliceWorkCoord.Enabled = False
        chkSliceSubCoord.Enabled = False
        chkMultiaxisWorkCoord.Enabled = False
        chkMultiaxisSubCoord.Enabled = False
        chkCurveWorkCoord.Enabled = False
        chkCurveSubCoord.Enabled = False
        chkFreeWorkCoord.Enabled = False
        chkFreeSubCoord.Enabled = False
        chkMillRoughWorkCoord.Enabled = False
        chkMillRoughSubCoord.Enabled = False
        chkTopoWorkCoord.Enabled = False
        chkTopoSubCoord.Enabled = False
        chkPencilWorkCoord.Enabled = False
        chkPencilSubCoord.Enabled = False
        ' These lines uncheck the same pairs that were just disabled above, in the same order, so
        ' that both lists can be compared line by line when a pair is added or removed.
        chkPocketWorkCoord.Checked = False
        chkPocketSubCoord.Checked = False
        chkLaceWorkCoord.Checked = False
        chkLaceSubCoord.Checked = False
        chkMillMiscWorkCoord.Checked = False
        chkMillMiscSubCoord.Checked = False
        chkMillProfileWorkCoord.Checked = False
        chkMillProfileSubCoord.Checked = False
        chkSliceWorkCoord.Checked = False
        chkSliceSubCoord.Checked = False
        chkMultiaxisWorkCoord.Checked = False
        chkMultiaxisSubCoord.Checked = False
        chkCurveWorkCoord.Checked = False
        chkCurveSubCoord.Checked = False
        chkFreeWorkCoord.Checked = False
        chkFreeSubCoord.Checked = False
        chkMillRoughWorkCoord.Checked = False
        chkMillRoughSubCoord.Checked = False
        chkTopoWorkCoord.Checked = False
        chkTopoSubCoord.Checked = False
        chkPencilWorkCoord.Checked = False
        chkPencilSubCoord.Checked = False
        ' This group covers the pairs of the drilling, tapping, reaming and boring operations. It
        ' follows the same disable-then-uncheck pattern, so these boxes are unavailable until the
        ' enabling branches further down run.
        chkDrillingWorkCoord.Enabled = False
        chkDrillingSubCoord.Enabled = False
        chkSpotDrillWorkCoord.Enabled = False
        chkSpotDrillSubCoord.Enabled = False
        chkPeckDrillWorkCoord.Enabled = False
        chkPeckDrillSubCoord.Enabled = False
        chkSpeedPeckWorkCoord.Enabled = False
        chkSpeedPeckSubCoord.Enabled = False
        chkTapWorkCoord.Enabled = False
        chkTapSubCoord.Enabled = False
        chkRevTapWorkCoord.Enabled = False
        chkRevTapSubCoord.Enabled = False
        chkVarPeckWorkCoord.Enabled = False
        chkVarPeckSubCoord.Enabled = False
        chkGunWorkCoord.Enabled = False
        chkGunSubCoord.Enabled = False
        chkBackBoreWorkCoord.Enabled = False
        chkBackBoreSubCoord.Enabled = False
        chkBoreDwellWorkCoord.Enabled = False
        chkBoreDwellSubCoord.Enabled = False
        chkReamDwellWorkCoord.Enabled = False
        chkReamDwellSubCoord.Enabled = False
        chkReamWorkCoord.Enabled = False
        chkReamSubCoord.Enabled = False
        chkFineBoreWorkCoord.Enabled = False
        chkFineBoreSubCoord.Enabled = False
        chkBoreWorkCoord.Enabled = False
        chkBoreSubCoord.Enabled = False
        ' Unchecks the drilling-cycle pairs disabled just above. After this point, none of these
        ' boxes can carry a selection into the enabling branches.
        chkDrillingWorkCoord.Checked = False
        chkDrillingSubCoord.Checked = False
        chkSpotDrillWorkCoord.Checked = False
        chkSpotDrillSubCoord.Checked = False
        chkPeckDrillWorkCoord.Checked = False
        chkPeckDrillSubCoord.Checked = False
        chkSpeedPeckWorkCoord.Checked = False
        chkSpeedPeckSubCoord.Checked = False
        chkTapWorkCoord.Checked = False
        chkTapSubCoord.Checked = False
        chkRevTapWorkCoord.Checked = False
        chkRevTapSubCoord.Checked = False
        chkVarPeckWorkCoord.Checked = False
        chkVarPeckSubCoord.Checked = False
        chkGunWorkCoord.Checked = False
        chkGunSubCoord.Checked = False
        chkBackBoreWorkCoord.Checked = False
        chkBackBoreSubCoord.Checked = False
        chkBoreDwellWorkCoord.Checked = False
        chkBoreDwellSubCoord.Checked = False
        chkReamDwellWorkCoord.Checked = False
        chkReamDwellSubCoord.Checked = False
        chkReamWorkCoord.Checked = False
        chkReamSubCoord.Checked = False
        chkFineBoreWorkCoord.Checked = False
        chkFineBoreSubCoord.Checked = False
        chkBoreWorkCoord.Checked = False
        chkBoreSubCoord.Checked = False
        ' This group covers the setup and sub-spindle pairs. Here the sub-coordinate partners of
        ' the sub-spindle boxes are named chkMillSubSpindleSubWork and chkTurnSubSpindleSubWork
        ' rather than following the ...SubCoord pattern, so a search for SubCoord alone will miss
        ' them.
        chkMillSetupWorkCoord.Enabled = False
        chkMillSetupSubCoord.Enabled = False
        chkTurnSetupWorkCoord.Enabled = False
        chkTurnSetupSubCoord.Enabled = False
        chkMillSubSpindleWorkCoord.Enabled = False
        chkMillSubSpindleSubWork.Enabled = False
        chkTurnSubSpindleWorkCoord.Enabled = False
        chkTurnSubSpindleSubWork.Enabled = False
        ' These lines finish the blanket reset: from here on, every per-operation box in the
        ' routine is disabled and unchecked, whatever the masters say.
        chkMillSetupWorkCoord.Checked = False
        chkMillSetupSubCoord.Checked = False
        chkTurnSetupWorkCoord.Checked = False
        chkTurnSetupSubCoord.Checked = False
        chkMillSubSpindleWorkCoord.Checked = False
        chkMillSubSpindleSubWork.Checked = False
        chkTurnSubSpindleWorkCoord.Checked = False
        chkTurnSubSpindleSubWork.Checked = False
        ' When work coordinates are off, sub-coordinates cannot apply either. The per-operation
        ' lines in this block leave exactly the state the reset above already produced. The step
        ' that only this branch adds is unchecking the sub-coordinate master.
        If chkWorkCoordinate.Checked = False Then
            ' Forces the sub-coordinate master off, so that chkWorkSubCoordinates can never stay
            ' checked while chkWorkCoordinate is unchecked. If this box was checked, the
            ' assignment raises its CheckedChanged event before the lines below run.
            chkWorkSubCoordinates.Checked = False
            ' This block repeats the reset of the first group, pair by pair, using the same
            ' colon-joined disable-and-uncheck form.
            chkProfileWorkCoord.Enabled = False : chkProfileWorkCoord.Checked = False
            chkProfileWorkSubCoord.Enabled = False : chkProfileWorkSubCoord.Checked = False
            chkRoughWorkCoord.Enabled = False : chkRoughWorkCoord.Checked = False
            chkRoughWorkSubCoord.Enabled = False : chkRoughWorkSubCoord.Checked = False
            chkMiscWorkCoord.Enabled = False : chkMiscWorkCoord.Checked = False
            chkMiscWorkSubCoord.Enabled = False : chkMiscWorkSubCoord.Checked = False
            chkDrillWorkCoord.Enabled = False : chkDrillWorkCoord.Checked = False
            chkDrillWorkSubCoord.Enabled = False : chkDrillWorkSubCoord.Checked = False
            chkThreadWorkCoord.Enabled = False : chkThreadWorkCoord.Checked = False
            chkThreadWorkSubCoord.Enabled = False : chkThreadWorkSubCoord.Checked = False
            chkGrooveWorkCoord.Enabled = False : chkGrooveWorkCoord.Checked = False
            chkGrooveWorkSubCoord.Enabled = False : chkGrooveWorkSubCoord.Checked = False
            chkCutoffWorkCoord.Enabled = False : chkCutoffWorkCoord.Checked = False
            chkCutoffWorkSubCoord.Enabled = False : chkCutoffWorkSubCoord.Checked = False
            ' This block repeats the disable-then-uncheck pattern for the milling pairs. Their end
            ' state is the same as after the reset above.
            chkPocketWorkCoord.Enabled = False
            chkPocketSubCoord.Enabled = False
            chkLaceWorkCoord.Enabled = False
            chkLaceSubCoord.Enabled = False
            chkMillMiscWorkCoord.Enabled = False
            chkMillMiscSubCoord.Enabled = False
            chkMillProfileWorkCoord.Enabled = False
            chkMillProfileSubCoord.Enabled = False
            chkSliceWorkCoord.Enabled = False
            chkSliceSubCoord.Enabled = False
            chkMultiaxisWorkCoord.Enabled = False
            chkMultiaxisSubCoord.Enabled = False
            chkCurveWorkCoord.Enabled = False
            chkCurveSubCoord.Enabled = False
            chkFreeWorkCoord.Enabled = False
            chkFreeSubCoord.Enabled = False
            chkMillRoughWorkCoord.Enabled = False
            chkMillRoughSubCoord.Enabled = False
            chkTopoWorkCoord.Enabled = False
            chkTopoSubCoord.Enabled = False
            chkPencilWorkCoord.Enabled = False
            chkPencilSubCoord.Enabled = False
            chkPocketWorkCoord.Checked = False
            chkPocketSubCoord.Checked = False
            chkLaceWorkCoord.Checked = False
            chkLaceSubCoord.Checked = False
            chkMillMiscWorkCoord.Checked = False
            chkMillMiscSubCoord.Checked = False
            chkMillProfileWorkCoord.Checked = False
            chkMillProfileSubCoord.Checked = False
            chkSliceWorkCoord.Checked = False
            chkSliceSubCoord.Checked = False
            chkMultiaxisWorkCoord.Checked = False
            chkMultiaxisSubCoord.Checked = False
            chkCurveWorkCoord.Checked = False
            chkCurveSubCoord.Checked = False
            chkFreeWorkCoord.Checked = False
            chkFreeSubCoord.Checked = False
            chkMillRoughWorkCoord.Checked = False
            chkMillRoughSubCoord.Checked = False
            chkTopoWorkCoord.Checked = False
            chkTopoSubCoord.Checked = False
            chkPencilWorkCoord.Checked = False
            chkPencilSubCoord.Checked = False
            ' This block repeats the disable-then-uncheck pattern for the drilling-cycle pairs,
            ' with the same end state as before.
            chkDrillingWorkCoord.Enabled = False
            chkDrillingSubCoord.Enabled = False
            chkSpotDrillWorkCoord.Enabled = False
            chkSpotDrillSubCoord.Enabled = False
            chkPeckDrillWorkCoord.Enabled = False
            chkPeckDrillSubCoord.Enabled = False
            chkSpeedPeckWorkCoord.Enabled = False
            chkSpeedPeckSubCoord.Enabled = False
            chkTapWorkCoord.Enabled = False
            chkTapSubCoord.Enabled = False
            chkRevTapWorkCoord.Enabled = False
            chkRevTapSubCoord.Enabled = False
            chkVarPeckWorkCoord.Enabled = False
            chkVarPeckSubCoord.Enabled = False
            chkGunWorkCoord.Enabled = False
            chkGunSubCoord.Enabled = False
            chkBackBoreWorkCoord.Enabled = False
            chkBackBoreSubCoord.Enabled = False
            chkBoreDwellWorkCoord.Enabled = False
            chkBoreDwellSubCoord.Enabled = False
            chkReamDwellWorkCoord.Enabled = False
            chkReamDwellSubCoord.Enabled = False
            chkReamWorkCoord.Enabled = False
            chkReamSubCoord.Enabled = False
            chkFineBoreWorkCoord.Enabled = False
            chkFineBoreSubCoord.Enabled = False
            chkBoreWorkCoord.Enabled = False
            chkBoreSubCoord.Enabled = False
            chkDrillingWorkCoord.Checked = False
            chkDrillingSubCoord.Checked = False
            chkSpotDrillWorkCoord.Checked = False
            chkSpotDrillSubCoord.Checked = False
            chkPeckDrillWorkCoord.Checked = False
            chkPeckDrillSubCoord.Checked = False
            chkSpeedPeckWorkCoord.Checked = False
            chkSpeedPeckSubCoord.Checked = False
            chkTapWorkCoord.Checked = False
            chkTapSubCoord.Checked = False
            chkRevTapWorkCoord.Checked = False
            chkRevTapSubCoord.Checked = False
            chkVarPeckWorkCoord.Checked = False
            chkVarPeckSubCoord.Checked = False
            chkGunWorkCoord.Checked = False
            chkGunSubCoord.Checked = False
            chkBackBoreWorkCoord.Checked = False
            chkBackBoreSubCoord.Checked = False
            chkBoreDwellWorkCoord.Checked = False
            chkBoreDwellSubCoord.Checked = False
            chkReamDwellWorkCoord.Checked = False
            chkReamDwellSubCoord.Checked = False
            chkReamWorkCoord.Checked = False
            chkReamSubCoord.Checked = False
            chkFineBoreWorkCoord.Checked = False
            chkFineBoreSubCoord.Checked = False
            chkBoreWorkCoord.Checked = False
            chkBoreSubCoord.Checked = False
            ' This block repeats the disable-then-uncheck pattern for the setup and sub-spindle
            ' pairs, including the two ...SubWork boxes, which completes the all-off state for an
            ' unchecked master.
            chkMillSetupWorkCoord.Enabled = False
            chkMillSetupSubCoord.Enabled = False
            chkTurnSetupWorkCoord.Enabled = False
            chkTurnSetupSubCoord.Enabled = False
            chkMillSubSpindleWorkCoord.Enabled = False
            chkMillSubSpindleSubWork.Enabled = False
            chkTurnSubSpindleWorkCoord.Enabled = False
            chkTurnSubSpindleSubWork.Enabled = False
            chkMillSetupWorkCoord.Checked = False
            chkMillSetupSubCoord.Checked = False
            chkTurnSetupWorkCoord.Checked = False
            chkTurnSetupSubCoord.Checked = False
            chkMillSubSpindleWorkCoord.Checked = False
            chkMillSubSpindleSubWork.Checked = False
            chkTurnSubSpindleWorkCoord.Checked = False
            chkTurnSubSpindleSubWork.Checked = False
        End If
        ' Only the Enabled properties are restored from here on. Checked stays False from the
        ' reset, so after any change to the masters the user must tick the wanted operations
        ' again. If chkWorkCoordinate is unchecked, this test fails and the routine ends with
        ' everything disabled.
        If chkWorkCoordinate.Checked = True Then
            ' When work coordinates are on but sub-coordinates are off, only the WorkCoord column
            ' becomes available. Every SubCoord box (and each ...SubWork box) stays disabled from
            ' the reset, so no operation can select a sub-coordinate without the sub-coordinate
            ' master.
            If chkWorkSubCoordinates.Checked = False Then
                ' This branch enables one box per operation, covering the same operations, in the
                ' same order, as the reset above. A pair that is missing here would stay greyed
                ' out even though work coordinates are on.
                chkProfileWorkCoord.Enabled = True
                chkRoughWorkCoord.Enabled = True
                chkMiscWorkCoord.Enabled = True
                chkDrillWorkCoord.Enabled = True
                chkThreadWorkCoord.Enabled = True
                chkGrooveWorkCoord.Enabled = True
                chkCutoffWorkCoord.Enabled = True
                chkPocketWorkCoord.Enabled = True
                chkLaceWorkCoord.Enabled = True
                chkMillMiscWorkCoord.Enabled = True
                chkMillProfileWorkCoord.Enabled = True
                chkSliceWorkCoord.Enabled = True
                chkMultiaxisWorkCoord.Enabled = True
                chkCurveWorkCoord.Enabled = True
                chkFreeWorkCoord.Enabled = True
                chkMillRoughWorkCoord.Enabled = True
                chkTopoWorkCoord.Enabled = True
                chkPencilWorkCoord.Enabled = True
                chkDrillingWorkCoord.Enabled = True
                chkSpotDrillWorkCoord.Enabled = True
                chkPeckDrillWorkCoord.Enabled = True
                chkSpeedPeckWorkCoord.Enabled = True
                chkTapWorkCoord.Enabled = True
                chkRevTapWorkCoord.Enabled = True
                chkVarPeckWorkCoord.Enabled = True
                chkGunWorkCoord.Enabled = True
                chkBackBoreWorkCoord.Enabled = True
                chkBoreDwellWorkCoord.Enabled = True
                chkReamDwellWorkCoord.Enabled = True
                chkReamWorkCoord.Enabled = True
                chkFineBoreWorkCoord.Enabled = True
                chkBoreWorkCoord.Enabled = True
                ' The setup and sub-spindle work-coordinate boxes are enabled in this branch as
                ' well, so they follow the same master as the operation boxes above.
                chkMillSetupWorkCoord.Enabled = True
                chkTurnSetupWorkCoord.Enabled = True
                chkMillSubSpindleWorkCoord.Enabled = True
                chkTurnSubSpindleWorkCoord.Enabled = True
            Else
                ' When both masters are checked, each operation gets both its WorkCoord box and
                ' its sub-coordinate box enabled. The two are kept on one colon-joined line per
                ' operation, so a missing partner is easy to spot.
                chkProfileWorkCoord.Enabled = True : chkProfileWorkSubCoord.Enabled = True
                chkRoughWorkCoord.Enabled = True : chkRoughWorkSubCoord.Enabled = True
                chkMiscWorkCoord.Enabled = True : chkMiscWorkSubCoord.Enabled = True
                chkDrillWorkCoord.Enabled = True : chkDrillWorkSubCoord.Enabled = True
                chkThreadWorkCoord.Enabled = True : chkThreadWorkSubCoord.Enabled = True
                chkGrooveWorkCoord.Enabled = True : chkGrooveWorkSubCoord.Enabled = True
                chkCutoffWorkCoord.Enabled = True : chkCutoffWorkSubCoord.Enabled = True
                chkPocketWorkCoord.Enabled = True : chkPocketSubCoord.Enabled = True
                chkLaceWorkCoord.Enabled = True : chkLaceSubCoord.Enabled = True
                chkMillMiscWorkCoord.Enabled = True : chkMillMiscSubCoord.Enabled = True
                chkMillProfileWorkCoord.Enabled = True : chkMillProfileSubCoord.Enabled = True
                chkSliceWorkCoord.Enabled = True : chkSliceSubCoord.Enabled = True
                chkMultiaxisWorkCoord.Enabled = True : chkMultiaxisSubCoord.Enabled = True
                chkCurveWorkCoord.Enabled = True : chkCurveSubCoord.Enabled = True
                chkFreeWorkCoord.Enabled = True : chkFreeSubCoord.Enabled = True
                chkMillRoughWorkCoord.Enabled = True : chkMillRoughSubCoord.Enabled = True
                chkTopoWorkCoord.Enabled = True : chkTopoSubCoord.Enabled = True
                chkPencilWorkCoord.Enabled = True : chkPencilSubCoord.Enabled = True
                chkDrillingWorkCoord.Enabled = True : chkDrillingSubCoord.Enabled = True
                chkSpotDrillWorkCoord.Enabled = True : chkSpotDrillSubCoord.Enabled = True
                chkPeckDrillWorkCoord.Enabled = True : chkPeckDrillSubCoord.Enabled = True
                chkSpeedPeckWorkCoord.Enabled = True : chkSpeedPeckSubCoord.Enabled = True
                chkTapWorkCoord.Enabled = True : chkTapSubCoord.Enabled = True
                chkRevTapWorkCoord.Enabled = True : chkRevTapSubCoord.Enabled = True
                chkVarPeckWorkCoord.Enabled = True : chkVarPeckSubCoord.Enabled = True
                chkGunWorkCoord.Enabled = True : chkGunSubCoord.Enabled = True
                chkBackBoreWorkCoord.Enabled = True : chkBackBoreSubCoord.Enabled = True
                chkBoreDwellWorkCoord.Enabled = True : chkBoreDwellSubCoord.Enabled = True
                chkReamDwellWorkCoord.Enabled = True : chkReamDwellSubCoord.Enabled = True
                chkReamWorkCoord.Enabled = True : chkReamSubCoord.Enabled = True
                chkFineBoreWorkCoord.Enabled = True : chkFineBoreSubCoord.Enabled = True
                chkBoreWorkCoord.Enabled = True : chkBoreSubCoord.Enabled = True
                ' The setup pairs use the regular ...SubCoord partner names.
                chkMillSetupWorkCoord.Enabled = True : chkMillSetupSubCoord.Enabled = True
                chkTurnSetupWorkCoord.Enabled = True : chkTurnSetupSubCoord.Enabled = True
                ' The sub-spindle partners are enabled here under their ...SubWork names, which
                ' mirrors the names used in the reset. This makes them the last boxes to become
                ' available when both masters are checked.
                chkMillSubSpindleWorkCoord.Enabled = True : chkMillSubSpindleSubWork.Enabled = True
                chkTurnSubSpindleWorkCoord.Enabled = True : chkTurnSubSpindleSubWork.Enabled = True

            End If
        End If
    End Sub
#End Region
End Class
