' Builds the text of a machine post configuration from the state of this form's option buttons,
' check boxes and text boxes, and writes part of it to disk. LoadMultiaxisTab fills MultiaxisTab
' with "value * description" lines. SaveKinFile calls it, then writes that text to a .kin file
' whose name comes from Path, but only when chkMultiaxis is ticked. LoadLatheOperations and
' LoadMillOperations each rebuild a form-level string, LatheOper or MillOper, as a series of
' ":OPERID=" blocks. Each block lists one ":OPERLIST=" line per ticked box and is closed by
' ":OPEREND". None of these methods reads the others' strings, so they can run in any order; each
' must run before its string is read.
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds MultiaxisTab from scratch on every call. Each emitted line is a value, then " * ",
	''' then a fixed description, ended by vbCrLf. The leading value is the only part that varies
	''' with the form, so the position of a line in the sequence is what identifies the setting.
	''' </summary>
	Public Sub LoadMultiaxisTab()
        ' The reset matters because every later line is appended with +=. If none of the six
        ' axis-type options is checked, the string would otherwise keep the previous call's text.
        MultiaxisTab = ""
        ' The axis-type lines assign with = rather than append. If more than one of these options
        ' were checked, only the last one tested would survive. The leading digit is the option's
        ' suffix minus one, so _optFiveAxisType_3 produces "2 * 5 Axis Type ...", matching the
        ' "2-HEAD_TABLE" entry in the legend text.
        If _optFiveAxisType_1.Checked Then MultiaxisTab = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf
        If _optFiveAxisType_2.Checked Then MultiaxisTab = "1 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf
        If _optFiveAxisType_3.Checked Then MultiaxisTab = "2 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf
        If _optFiveAxisType_4.Checked Then MultiaxisTab = "3 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf
        If _optFiveAxisType_5.Checked Then MultiaxisTab = "4 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf
        If _optFiveAxisType_6.Checked Then MultiaxisTab = "5 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP" & vbCrLf

        ' Coordinate type is appended only when one of the two options is checked. If neither is
        ' checked, no line is written at all, and every following line moves up one place. The
        ' digit follows the same suffix-minus-one rule: _optCoord_2 gives "1 * XYZ Coordinate Type
        ' ...".
        If _optCoord_1.Checked Then MultiaxisTab += "0 * XYZ Coordinate Type 0-Part , 1-Machine" & vbCrLf
        If _optCoord_2.Checked Then MultiaxisTab += "1 * XYZ Coordinate Type 0-Part , 1-Machine" & vbCrLf

        ' Text box contents are copied verbatim, with no trimming, number parsing or range check.
        ' A value of 0.5 gives "0.5 * Spindle Direction X", while an empty box gives " * Spindle
        ' Direction X", with nothing before the separator.
        MultiaxisTab += txtXSpindleDirection.Text & " * Spindle Direction X" & vbCrLf
        MultiaxisTab += txtYSpindleDirection.Text & " * Spindle Direction Y" & vbCrLf
        MultiaxisTab += txtZSpindleDirection.Text & " * Spindle Direction Z" & vbCrLf
        ' The two rotary axes each take three components in X, Y, Z order. The first axis is
        ' written fully before the second, and both follow the three spindle components.
        MultiaxisTab += txtXFirstRotaryDirection.Text & " * 1st Rotary Axis Direction X" & vbCrLf
        MultiaxisTab += txtYFirstRotaryDirection.Text & " * 1st Rotary Axis Direction Y" & vbCrLf
        MultiaxisTab += txtZFirstRotaryDirection.Text & " * 1st Rotary Axis Direction Z" & vbCrLf
        MultiaxisTab += txtXSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction X" & vbCrLf
        MultiaxisTab += txtYSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction Y" & vbCrLf
        MultiaxisTab += txtZSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction Z" & vbCrLf
        ' The description says millimetres, but no unit conversion happens here. Whatever the user
        ' typed is written as-is.
        MultiaxisTab += txtBasePointX.Text & " * Rotation Axis Base Point X  (Millimeters Only)" & vbCrLf
        MultiaxisTab += txtBasePointY.Text & " * Rotation Axis Base Point Y  (Millimeters Only)" & vbCrLf
        MultiaxisTab += txtBasePointZ.Text & " * Rotation Axis Base Point Z  (Millimeters Only)" & vbCrLf
        ' Limits are written as min then max for each axis. Nothing checks that min is below max.
        MultiaxisTab += txtFirstMin.Text & " * 1st Rotation Axis Limit Min" & vbCrLf
        MultiaxisTab += txtFirstMax.Text & " * 1st Rotation Axis Limit Max" & vbCrLf
        MultiaxisTab += txtSecondMin.Text & " * 2nd Rotation Axis Limit Min" & vbCrLf
        MultiaxisTab += txtSecondMax.Text & " * 2nd Rotation Axis Limit Max" & vbCrLf

        ' A constant line that ends every MultiaxisTab regardless of the form state. Since it uses
        ' += it always comes after the limit lines.
        MultiaxisTab += "MillTurn_Tutorial * Default Machine Simulation" & vbCrLf
    End Sub

    ''' <summary>
    ''' With multiaxis support ticked, writes the multiaxis tab to the .kin beside the source,
    ''' which OpenKINFile reads back. Each save path calls it once the source is written.
    ''' </summary>
    Sub SaveKinFile()
        ' When the box is unticked, nothing is opened or written, and any .kin file already on
        ' disk is left as it was.
        If chkMultiaxis.Checked Then
            ' Regenerates MultiaxisTab from the current controls first, so the file never holds
            ' text from an earlier state of the form.
            LoadMultiaxisTab()
            ' Drops the last three characters of Path and appends "kin". For "post.abc" that gives
            ' "post.kin". For a two-letter extension such as "post.vb" it gives "postkin", since
            ' the dot is removed along with the extension.
            KinPath = Microsoft.VisualBasic.Left(Path, Len(Path) - 3) & "kin"
            ' Uses the fixed file number 1. OpenMode.Output creates the file or replaces its
            ' previous content, so the .kin always holds only this one block.
            FileOpen(1, KinPath, OpenMode.Output)
            ' Print, unlike PrintLine, adds no line ending of its own. The file therefore ends
            ' with the vbCrLf already at the end of the last MultiaxisTab line.
            FileSystem.Print(1, MultiaxisTab)
            ' Releases file number 1 so the next FileOpen with the same number can succeed.
            FileClose(1)
        End If
    End Sub
	
	''' <summary>
	''' Rebuilds LatheOper from scratch. It writes seven fixed lathe blocks in a set order:
	''' profiling, roughing, misc, drilling, threading, grooving, cutoff. Each fixed block is always
	''' written, even with no boxes ticked, in which case it is just the ":OPERID=" line followed
	''' directly by ":OPEREND". Every block is followed by a dashed separator line. After them come
	''' a LATHE/MILL attribute, optional bar puller and tailstock blocks, and a closing MILL
	''' attribute.
	''' </summary>
	Public Sub LoadLatheOperations()
        ' Used as a yes/no marker: 0 means no bar puller box is ticked, 1 means at least one is.
        Dim BarFlag As Integer
		
		' Reset needed because everything after it appends with +=.
		LatheOper = ""
        LatheOper += "*----------------------------------------------------------" & vbCrLf
        LatheOper += "* Lathe Operation Post Questions" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Within a block, :OPERLIST lines appear in the order of the If statements, not the order
        ' the user ticked them. For example, ticking coolant and then tool tip center still writes
        ' "tool tip center" first.
        LatheOper += ":OPERID=LATHE_PROFILING" & vbCrLf
        If chkProfileToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkProfileMachineComp.Checked Then LatheOper += ":OPERLIST=machine compensation" & vbCrLf
        If chkProfileAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkProfileCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkProfileSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkProfileDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkProfileToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkProfileTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkProfileChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkProfilePartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkProfileWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkProfileWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkProfileZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkProfileXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Roughing has the same list as profiling plus "machine path type", which sits between
        ' machine compensation and abs inc.
        LatheOper += ":OPERID=LATHE_ROUGHING" & vbCrLf
        If chkRoughToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkRoughMachineComp.Checked Then LatheOper += ":OPERLIST=machine compensation" & vbCrLf
        If chkRoughPathType.Checked Then LatheOper += ":OPERLIST=machine path type" & vbCrLf
        If chkRoughAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkRoughCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkRoughSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkRoughDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkRoughToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkRoughTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkRoughChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkRoughPartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkRoughWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkRoughWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkRoughZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkRoughXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Misc, drilling, threading, grooving and cutoff carry no machine compensation entry.
        ' Their lists start with tool tip center and go straight to abs inc.
        LatheOper += ":OPERID=LATHE_MISC" & vbCrLf
        If chkMiscToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkMiscAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkMiscCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkMiscSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkMiscDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkMiscToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkMiscTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkMiscChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkMiscPartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkMiscWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkMiscWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkMiscZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkMiscXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Drilling is the only lathe block with a "tapping cycle" entry, placed between chuck
        ' pressure and parts catcher.
        LatheOper += ":OPERID=LATHE_DRILLING" & vbCrLf
        If chkDrillToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkDrillAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkDrillCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkDrillSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkDrillDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkDrillToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkDrillTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkDrillChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkDrillTappingCycle.Checked Then LatheOper += ":OPERLIST=tapping cycle" & vbCrLf
        If chkDrillPartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkDrillWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkDrillWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkDrillZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkDrillXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        LatheOper += ":OPERID=LATHE_THREADING" & vbCrLf
        If chkThreadToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkThreadAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkThreadCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkThreadSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkThreadDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkThreadToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkThreadTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkThreadChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkThreadPartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkThreadWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkThreadWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkThreadZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkThreadXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        LatheOper += ":OPERID=LATHE_GROOVING" & vbCrLf
        If chkGrooveToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkGrooveAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkGrooveCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkGrooveSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkGrooveDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkGrooveToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkGrooveTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkGrooveChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkGroovePartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkGrooveWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkGrooveWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkGrooveZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkGrooveXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        LatheOper += ":OPERID=LATHE_CUTOFF" & vbCrLf
        If chkCutoffToolTipCenter.Checked Then LatheOper += ":OPERLIST=tool tip center" & vbCrLf
        If chkCutoffAbsInc.Checked Then LatheOper += ":OPERLIST=abs inc" & vbCrLf
        If chkCutoffCoolant.Checked Then LatheOper += ":OPERLIST=coolant" & vbCrLf
        If chkCutoffSpindleRange.Checked Then LatheOper += ":OPERLIST=spindle range" & vbCrLf
        If chkCutoffDirectRPM.Checked Then LatheOper += ":OPERLIST=direct rpm" & vbCrLf
        If chkCutoffToolOffset.Checked Then LatheOper += ":OPERLIST=tool offset" & vbCrLf
        If chkCutoffTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
        If chkCutoffChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
        If chkCutoffPartsCatcher.Checked Then LatheOper += ":OPERLIST=parts catcher" & vbCrLf
        If chkCutoffWorkCoord.Checked Then LatheOper += ":OPERLIST=work coord" & vbCrLf
        If chkCutoffWorkSubCoord.Checked Then LatheOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkCutoffZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
        If chkCutoffXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
        LatheOper += ":OPEREND" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Written unconditionally, so this attribute line always separates the seven fixed blocks
        ' from the optional bar puller and tailstock blocks.
        LatheOper += ":ATTRMACHINE=LATHE/MILL" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf

        ' Starts at 0 and becomes 1 if any of the thirteen bar puller boxes is ticked. These are
        ' the same thirteen boxes tested inside the block below, so the block is written only when
        ' it will hold at least one :OPERLIST line.
        BarFlag = 0
        If chkBarXRapid.Checked Then BarFlag = 1
        If chkBarXDepth.Checked Then BarFlag = 1
        If chkBarZRapid.Checked Then BarFlag = 1
        If chkBarZDepth.Checked Then BarFlag = 1
        If chkBarZPullout.Checked Then BarFlag = 1
        If chkBarFeed.Checked Then BarFlag = 1
        If chkBarTool.Checked Then BarFlag = 1
        If chkBarDwell.Checked Then BarFlag = 1
        If chkBarType.Checked Then BarFlag = 1
        If chkBarTurretRotation.Checked Then BarFlag = 1
        If chkBarChuckPressure.Checked Then BarFlag = 1
        If chkBarZToolChangePos.Checked Then BarFlag = 1
        If chkBarXToolChangePos.Checked Then BarFlag = 1

        ' For example, with only chkBarDwell ticked, BarFlag is 1 and the block becomes
        ' ":OPERID=Bar Puller", ":OPERLIST=bar dwell", ":OPEREND". With none ticked, the whole
        ' block, including its leading separator, is skipped.
        If BarFlag = 1 Then
            ' Optional blocks put their separator before the header instead of after the end line.
            ' Since the LATHE/MILL attribute is already followed by a separator, two dashed lines
            ' end up next to each other here.
            LatheOper += "*----------------------------------------------------------" & vbCrLf
            LatheOper += ":OPERID=Bar Puller" & vbCrLf
            If chkBarXRapid.Checked Then LatheOper += ":OPERLIST=bar x rapid" & vbCrLf
            If chkBarXDepth.Checked Then LatheOper += ":OPERLIST=bar x depth" & vbCrLf
            If chkBarZRapid.Checked Then LatheOper += ":OPERLIST=bar z rapid" & vbCrLf
            If chkBarZDepth.Checked Then LatheOper += ":OPERLIST=bar z depth" & vbCrLf
            If chkBarZPullout.Checked Then LatheOper += ":OPERLIST=bar z pullout" & vbCrLf
            If chkBarFeed.Checked Then LatheOper += ":OPERLIST=bar feed" & vbCrLf
            If chkBarTool.Checked Then LatheOper += ":OPERLIST=bar tool" & vbCrLf
            If chkBarDwell.Checked Then LatheOper += ":OPERLIST=bar dwell" & vbCrLf
            If chkBarType.Checked Then LatheOper += ":OPERLIST=bar type" & vbCrLf
            If chkBarTurretRotation.Checked Then LatheOper += ":OPERLIST=turret rotation" & vbCrLf
            If chkBarChuckPressure.Checked Then LatheOper += ":OPERLIST=chuck pressure" & vbCrLf
            If chkBarZToolChangePos.Checked Then LatheOper += ":OPERLIST=z tool change" & vbCrLf
            If chkBarXToolChangePos.Checked Then LatheOper += ":OPERLIST=x tool change" & vbCrLf
            LatheOper += ":OPEREND" & vbCrLf
        End If

        ' The tailstock block depends on a single box. Inside it, the repeated check is always
        ' true, so the block always holds exactly the one "tail stock" entry.
        If chkTailStock.Checked = True Then
            LatheOper += "*----------------------------------------------------------" & vbCrLf
            LatheOper += ":OPERID=Tailstock" & vbCrLf
            If chkTailStock.Checked Then LatheOper += ":OPERLIST=tail stock" & vbCrLf
            LatheOper += ":OPEREND" & vbCrLf
        End If

        ' Written whatever was ticked above, so LatheOper always ends with the MILL attribute line
        ' followed by a separator.
        LatheOper += "*----------------------------------------------------------" & vbCrLf
        LatheOper += ":ATTRMACHINE=MILL" & vbCrLf
        LatheOper += "*----------------------------------------------------------" & vbCrLf
	End Sub
	
	''' <summary>
	''' Rebuilds MillOper as eleven milling blocks in fixed order, each always present even when
	''' empty. Every block offers the same six entries in the same order: abs inc, work coord, sub
	''' work coord, coolant, x tool change, y tool change. Profiling alone adds two more. Unlike the
	''' lathe blocks, there is no y-axis mismatch: mill blocks use "y tool change" where lathe
	''' blocks use "z tool change".
	''' </summary>
	Public Sub LoadMillOperations()
        ' Reset needed because every following line appends with +=.
        MillOper = ""

        ' The header is three comment-style lines beginning with "*", the same as the lathe
        ' header, apart from the title text.
        MillOper += "*----------------------------------------------------------" & vbCrLf
        MillOper += "* Milling Operation Post Questions" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_POCKET" & vbCrLf
        If chkPocketAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkPocketWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkPocketSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkPocketCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkPocketXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkPocketYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_LACE" & vbCrLf
        If chkLaceAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkLaceWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkLaceSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkLaceCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkLaceXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkLaceYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_MISC" & vbCrLf
        If chkMillMiscAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkMillMiscWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkMillMiscSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkMillMiscCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkMillMiscXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkMillMiscYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        ' Profiling puts its two extra entries, machine compensation and display tool offset,
        ' ahead of the six shared ones.
        MillOper += ":OPERID=MILL_PROFILING" & vbCrLf
        If chkMillProfileMachineComp.Checked Then MillOper += ":OPERLIST=machine compensation" & vbCrLf
        If chkMillProfileToolDisplay.Checked Then MillOper += ":OPERLIST=display tool offset" & vbCrLf
        If chkMillProfileAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkMillProfileWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkMillProfileSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkMillProfileCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkMillProfileXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkMillProfileYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_SLICE_CUT" & vbCrLf
        If chkSliceAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkSliceWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkSliceSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkSliceCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkSliceXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkSliceYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        ' This block's entries are driven by the chkMultiaxis-prefixed boxes, not by boxes named
        ' after UV. A change to those boxes affects MILL_UV_CUT.
        MillOper += ":OPERID=MILL_UV_CUT" & vbCrLf
        If chkMultiaxisAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkMultiaxisWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkMultiaxisSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkMultiaxisCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkMultiaxisXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkMultiaxisYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_CURVE_CUT" & vbCrLf
        If chkCurveAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkCurveWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkCurveSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkCurveCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkCurveXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkCurveYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
        If chkFreeAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkFreeWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkFreeSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkFreeCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkFreeXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkFreeYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_ROUGH_CUT" & vbCrLf
        If chkMillRoughAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkMillRoughWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkMillRoughSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkMillRoughCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkMillRoughXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkMillRoughYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        MillOper += ":OPERID=MILL_TOPO_CUT" & vbCrLf
        If chkTopoAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkTopoWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkTopoSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkTopoCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkTopoXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkTopoYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
        MillOper += "*----------------------------------------------------------" & vbCrLf

        ' The final block has no trailing separator, so MillOper ends with ":OPEREND" and vbCrLf,
        ' unlike LatheOper, which ends with a dashed line.
        MillOper += ":OPERID=MILL_PENCIL_CUT" & vbCrLf
        If chkPencilAbsInc.Checked Then MillOper += ":OPERLIST=abs inc" & vbCrLf
        If chkPencilWorkCoord.Checked Then MillOper += ":OPERLIST=work coord" & vbCrLf
        If chkPencilSubCoord.Checked Then MillOper += ":OPERLIST=sub work coord" & vbCrLf
        If chkPencilCoolant.Checked Then MillOper += ":OPERLIST=coolant" & vbCrLf
        If chkPencilXToolPos.Checked Then MillOper += ":OPERLIST=x tool change" & vbCrLf
        If chkPencilYToolPos.Checked Then MillOper += ":OPERLIST=y tool change" & vbCrLf
        MillOper += ":OPEREND" & vbCrLf
	End Sub
End Class
