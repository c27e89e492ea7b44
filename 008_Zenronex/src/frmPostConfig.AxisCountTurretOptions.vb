' Event handlers on the post configuration form that turn checkbox and radio-button choices into
' preview text and switch dependent controls on or off. Clicking the Cutoff, Bar Puller or
' Tailstock frame rebuilds a multi-line operation block from the ticked boxes of that frame's
' checkbox array, writing it to txtSpecialCode or txtOptionalCode. The axis radio buttons write a
' system line to txtHeaderCode and enable or disable the turret, preset and sub-spindle controls.
' The rest write one header or misc line each, and the MAX RPM boxes also gate each other. Each
' option has CheckedChanged, Click and Enter handlers with the same body, so each text box ends up
' showing whatever the last handler to run wrote.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs only when the frame itself is clicked, not when a checkbox inside it changes, so the
    ''' preview stays stale until the frame is clicked again. The block is rebuilt from scratch each
    ''' time from the current state of chkCutoff(1) to chkCutoff(15).
    ''' </summary>
    Private Sub fraCutoff_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraCutoff.MouseClick
		' A plain assignment, not an append, so whatever txtSpecialCode held before is discarded
		' and clicking twice gives the same block, not two copies.
		txtSpecialCode.Text = "*-----------------------------------" & vbNewLine
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_CUTOFF" & vbNewLine
		
		' CheckState <> Unchecked counts Indeterminate as ticked as well as Checked. Lines come out in
		' index order, not in the order the boxes were ticked. For example, ticking 3 and 12 gives
		' the separator, OPERID, "coolant", "z tool change", then OPEREND. Index 0 is never read.
		If chkCutoff(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbNewLine
		If chkCutoff(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbNewLine
		If chkCutoff(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbNewLine
		If chkCutoff(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbNewLine
		If chkCutoff(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbNewLine
		If chkCutoff(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbNewLine
		If chkCutoff(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbNewLine
		If chkCutoff(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbNewLine
		If chkCutoff(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbNewLine
		If chkCutoff(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbNewLine
		If chkCutoff(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbNewLine
		If chkCutoff(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbNewLine
        ' Indices 13 to 15 use the same test and append in the same index order as the lines
        ' above. A box added to the array beyond 15 is never read unless a line is added here.
        If chkCutoff(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkCutoff(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbNewLine
        If chkCutoff(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbNewLine

		' Appended unconditionally, so with no box ticked the result is exactly three lines: the
		' separator, ":OPERID=LATHE_CUTOFF" and ":OPEREND".
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbNewLine
	End Sub
	''' <summary>
	''' Writes txtOptionalCode, the same box the Tailstock frame writes, so whichever of the two
	''' frames was clicked last owns its contents. Only chkBar(1) to chkBar(15) are read, and the
	''' block is rebuilt from nothing on every click.
	''' </summary>
	Private Sub fraBarPuller_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraBarPuller.MouseClick
		' Replaces the old text, so an earlier Tailstock block in txtOptionalCode is lost here.
		txtOptionalCode.Text = "*-----------------------------------" & vbNewLine
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Bar Puller" & vbNewLine
		
		' CheckState <> Unchecked counts Indeterminate as ticked, and lines follow index order.
		' For example, ticking 6 then 1 gives the separator, ":OPERID=Bar Puller", "bar x rapid",
		' "bar feed" and ":OPEREND".
		If chkBar(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & vbNewLine
		If chkBar(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & vbNewLine
		If chkBar(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & vbNewLine
		If chkBar(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & vbNewLine
		If chkBar(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & vbNewLine
		If chkBar(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & vbNewLine
		If chkBar(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar tool" & vbNewLine
		If chkBar(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & vbNewLine
		If chkBar(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & vbNewLine
		' The same OPERLIST names appear at other indices in the cutoff array: "turret rotation"
		' is chkBar(10) here but chkCutoff(7) there, and "chuck pressure" is 11 here but 8 there.
		' Changes must be matched by name, not by index. Indices 12 to 15 line up in both arrays.
		If chkBar(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & vbNewLine
		If chkBar(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & vbNewLine
        If chkBar(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change" & vbNewLine
        If chkBar(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkBar(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z guage length" & vbNewLine
        If chkBar(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x guage length" & vbNewLine

		' Closes the block even when no bar box is ticked, leaving three lines.
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbNewLine
	End Sub
	''' <summary>
	''' Only chkTail(1) is read, so the block is always three lines, or four with ":OPERLIST=tail
	''' stock", and it replaces any Bar Puller block in txtOptionalCode.
	''' </summary>
	Private Sub fraTailstock_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraTailstock.MouseClick
		txtOptionalCode.Text = "*-----------------------------------" & vbNewLine
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbNewLine
		
		If chkTail(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbNewLine
		
		' OPEREND goes last whatever the one checkbox holds.
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbNewLine
	End Sub
	''' <summary>
	''' CheckedChanged fires both when this button becomes checked and when it becomes unchecked.
	''' The unchecked case does nothing here, so the control layout is set by whichever axis option
	''' has just become checked.
	''' </summary>
	Private Sub opt6Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt6Axis.CheckedChanged
		If opt6Axis.Checked Then
            ' The header box is replaced by this one line. The 8-axis handlers write the identical
            ' string, so the two modes differ here only in which Front2 and sub-spindle controls
            ' end up enabled.
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            ' Overwrites any edit the user made to the library name each time this handler runs,
            ' then reveals the box and its label. Nothing in the shown code hides them again.
            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            ' In 6-axis mode the Rear2 and Front1 setup groups are on and the Front2 group is off.
            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            ' The Front2 controls and cmdCode(36) are forced off whatever chkDualSpindle holds. In
            ' 8-axis mode they follow chkDualSpindle instead.
            fraFront2Setup.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            fraFront2SubSpindle.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            cmdCode(36).Enabled = False

            ' These four options are enabled in both 6- and 8-axis modes. Enabling does not change
            ' their checked state, so their own handlers do not run here.
            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True
            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            ' cmdCode(13), (14), (15) and (25) are enabled unconditionally in both axis modes and
            ' are not tied to chkDualSpindle.
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True

            ' Enabling these lets the user reach the SORT_BY_TURRET and ALLOW_FIRST_FEED_SYNC
            ' header options handled further down.
            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            ' chkDualSpindle is read only at the moment this handler runs. Toggling it afterwards
            ' does not re-run this code, so the sub-spindle controls keep the state chosen here
            ' until an axis handler fires again.
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
            Else
                ' With a single spindle, all three sub-spindle frames and all six sub presets are
                ' switched off. The Front2 sub controls were already switched off above.
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
            End If
		End If
	End Sub
    ''' <summary>
    ''' Has the same body as the CheckedChanged handler. Click arrives after the button is checked,
    ''' so it repeats the same settings from the same state and the result does not change.
    ''' </summary>
    Private Sub opt6Axis_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt6Axis.Click
        If opt6Axis.Checked Then
            ' Resets the header line again. Any header option written between CheckedChanged and
            ' Click is replaced by the system line.
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            fraFront2Setup.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            fraFront2SubSpindle.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            cmdCode(36).Enabled = False

            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True
            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True

            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
            Else
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter fires when the button gets focus, even if the selection does not change. Tabbing onto
    ''' a checked 6-axis button therefore resets the header line and library name and re-applies
    ''' this layout.
    ''' </summary>
    Private Sub opt6Axis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt6Axis.Enter
        If opt6Axis.Checked Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            fraFront2Setup.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            fraFront2SubSpindle.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            cmdCode(36).Enabled = False

            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True
            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True

            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            ' Uses the current chkDualSpindle state, the same rule as the other two 6-axis
            ' handlers.
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
            Else
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Differs from the 6-axis handlers in that it enables the Front2 setup group and the Front2
    ''' main presets, and lets the Front2 sub-spindle controls and cmdCode(36) follow
    ''' chkDualSpindle.
    ''' </summary>
    Private Sub opt8Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt8Axis.CheckedChanged
        If opt8Axis.Checked Then
            ' Writes the same system line as 6-axis mode and replaces any header option shown
            ' before.
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            ' Front2 is enabled here and never disabled by the 8-axis handlers. Switching back to
            ' 6-axis runs the 6-axis CheckedChanged, which turns it off again.
            fraFront2Setup.Enabled = True
            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True

            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True
            ' The Front2 main presets come on only in this mode. The 6-axis handlers switch them
            ' off.
            cmdFront2MainZPreset.Enabled = True
            cmdFront2MainXPreset.Enabled = True

            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            ' Worked case: with dual spindle ticked, four sub-spindle frames, seven sub preset
            ' buttons and cmdCode(36) are enabled, against three frames and six buttons in 6-axis
            ' mode.
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                fraFront2SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
                cmdFront2SubZPreset.Enabled = True
                ' cmdCode(36) is enabled only by the 8-axis handlers. The 6-axis handlers disable
                ' it.
                cmdCode(36).Enabled = True

            Else
                ' With a single spindle, every sub-spindle frame, every sub preset and cmdCode(36)
                ' are switched off, including the Front2 ones that the 6-axis path also forces
                ' off.
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                fraFront2SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
                cmdFront2SubZPreset.Enabled = False
                cmdCode(36).Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same body as opt8Axis_CheckedChanged. It runs after the button is already checked, so it
    ''' re-applies the same layout.
    ''' </summary>
    Private Sub opt8Axis_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt8Axis.Click
        If opt8Axis.Checked Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            fraFront2Setup.Enabled = True
            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True

            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True
            cmdFront2MainZPreset.Enabled = True
            cmdFront2MainXPreset.Enabled = True

            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            ' Reads chkDualSpindle again, so a change made between CheckedChanged and Click would
            ' be picked up here.
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                fraFront2SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
                cmdFront2SubZPreset.Enabled = True
                cmdCode(36).Enabled = True

            Else
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                fraFront2SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
                cmdFront2SubZPreset.Enabled = False
                cmdCode(36).Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on focus as well as on selection, so moving focus onto the checked 8-axis button
    ''' rewrites the header and library text and re-applies the layout.
    ''' </summary>
    Private Sub opt8Axis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt8Axis.Enter
        If opt8Axis.Checked Then
            txtHeaderCode.Text = ":SYSTEM=LATHE4AX"

            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
            txtMultiTurretLib.Visible = True
            lblMultiTurretLib.Visible = True

            fraRear2Setup.Enabled = True
            fraFront1Setup.Enabled = True

            fraFront2Setup.Enabled = True
            chkFilePerTurret.Enabled = True
            chkSeqPerTurret.Enabled = True

            chkSignXFront.Enabled = True
            chkSignIFront.Enabled = True

            ' Sub Spindle calls
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            cmdCode(15).Enabled = True
            cmdCode(25).Enabled = True

            cmdRear2MainZPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True
            cmdFront2MainZPreset.Enabled = True
            cmdFront2MainXPreset.Enabled = True

            chkSortByTurret.Enabled = True
            chkAllowFirstFeedSyncCannedCycle.Enabled = True

            ' Same dual-spindle rule as the other two 8-axis handlers.
            If chkDualSpindle.Checked Then
                fraRear1SubSpindle.Enabled = True
                fraRear2SubSpindle.Enabled = True
                fraFront1SubSpindle.Enabled = True
                fraFront2SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
                cmdFront2SubZPreset.Enabled = True
                cmdCode(36).Enabled = True

            Else
                fraRear1SubSpindle.Enabled = False
                fraRear2SubSpindle.Enabled = False
                fraFront1SubSpindle.Enabled = False
                fraFront2SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
                cmdRear2SubZPreset.Enabled = False
                cmdRear2SubXPreset.Enabled = False
                cmdFront1SubZPreset.Enabled = False
                cmdFront1SubXPreset.Enabled = False
                cmdFront2SubZPreset.Enabled = False
                cmdCode(36).Enabled = False
            End If
        End If
    End Sub
	''' <summary>
	''' Every header-writing handler replaces txtHeaderCode with a single line, so the box only ever
	''' shows the option that was touched last.
	''' </summary>
	Private Sub chkSortByTurret_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSortByTurret.CheckedChanged
		' The Handles clause ties this handler to chkSortByTurret alone, so the sender cast always
		' gets that CheckBox. Checked is also true for Indeterminate, which then gives TRUE.
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":SORT_BY_TURRET=TRUE"
		Else
			txtHeaderCode.Text = ":SORT_BY_TURRET=FALSE"
		End If
	End Sub
	''' <summary>
	''' Click comes after the box toggles, so Checked already holds the new value and the same line
	''' as CheckedChanged is written again.
	''' </summary>
	Private Sub chkSortByTurret_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSortByTurret.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":SORT_BY_TURRET=TRUE"
		Else
			txtHeaderCode.Text = ":SORT_BY_TURRET=FALSE"
		End If
	End Sub
	''' <summary>
	''' Enter fires on focus alone, so tabbing onto the box shows its current setting without
	''' changing it.
	''' </summary>
	Private Sub chkSortByTurret_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSortByTurret.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":SORT_BY_TURRET=TRUE"
		Else
			txtHeaderCode.Text = ":SORT_BY_TURRET=FALSE"
		End If
	End Sub
	''' <summary>
	''' Same one-line TRUE/FALSE header pattern as the sort-by-turret box, written into the shared
	''' header box.
	''' </summary>
	Private Sub chkAllowFirstFeedSyncCannedCycle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowFirstFeedSyncCannedCycle.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE"
		End If
	End Sub
	''' <summary>
	''' Repeats the CheckedChanged result after a click.
	''' </summary>
	Private Sub chkAllowFirstFeedSyncCannedCycle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowFirstFeedSyncCannedCycle.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE"
		End If
	End Sub
	''' <summary>
	''' Shows the current value when the box gets focus.
	''' </summary>
	Private Sub chkAllowFirstFeedSyncCannedCycle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowFirstFeedSyncCannedCycle.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE"
		End If
	End Sub
	''' <summary>
	''' Writes the B-axis rear offset flag. This box is not among the controls the axis handlers
	''' enable or disable.
	''' </summary>
	Private Sub chkAllowBaxisOffsetRear_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowBaxisOffsetRear.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE"
		End If
	End Sub
	''' <summary>
	''' Same result as the CheckedChanged handler. The last event to run decides what the header box
	''' shows.
	''' </summary>
	Private Sub chkAllowBaxisOffsetRear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowBaxisOffsetRear.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE"
		End If
	End Sub
	''' <summary>
	''' Focus alone rewrites the header line with the current value.
	''' </summary>
	Private Sub chkAllowBaxisOffsetRear_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowBaxisOffsetRear.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE"
		Else
			txtHeaderCode.Text = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE"
		End If
	End Sub
	''' <summary>
	''' Acts as the gate for the three MAX RPM sub-options. Ticking enables them; unticking clears
	''' and disables the per-operation box and disables the other two.
	''' </summary>
	Private Sub chkAllowPartMAXRPM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowPartMAXRPM.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=TRUE"
			' Enabling leaves the checked state of the three sub-options as it was, so a box
			' ticked earlier comes back still ticked.
			chkAllowMAXRPMOper.Enabled = True
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=FALSE"
			' Clearing a ticked chkAllowMAXRPMOper raises its CheckedChanged straight away, which
			' replaces the header text. The box then ends up showing
			' ":ALLOW_MAX_RPM_BY_OPER=FALSE" instead of the line just written. If it was already
			' clear, no event fires and the PART line stays.
			chkAllowMAXRPMOper.Checked = False
			chkAllowMAXRPMOper.Enabled = False
			' These two are disabled but keep their checked state, and no misc line is written for
			' them here.
			chkOperMaxRPMModal.Enabled = False
            chkForceMaxRPMPerToolChange.Enabled = False
        End If
	End Sub
	''' <summary>
	''' Same body as CheckedChanged, so a click repeats the same gate settings and the same
	''' header-line overwrite by the sub-option's handler.
	''' </summary>
	Private Sub chkAllowPartMAXRPM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowPartMAXRPM.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=TRUE"
			chkAllowMAXRPMOper.Enabled = True
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=FALSE"
			chkAllowMAXRPMOper.Checked = False
			chkAllowMAXRPMOper.Enabled = False
			chkOperMaxRPMModal.Enabled = False
            chkForceMaxRPMPerToolChange.Enabled = False
        End If
	End Sub
	''' <summary>
	''' Runs on focus. If the box is unticked, this clears and disables the sub-options again even
	''' though nothing changed.
	''' </summary>
	Private Sub chkAllowPartMAXRPM_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowPartMAXRPM.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=TRUE"
			chkAllowMAXRPMOper.Enabled = True
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_PART_MAX_RPM=FALSE"
			chkAllowMAXRPMOper.Checked = False
			chkAllowMAXRPMOper.Enabled = False
			chkOperMaxRPMModal.Enabled = False
            chkForceMaxRPMPerToolChange.Enabled = False
        End If
	End Sub
	''' <summary>
	''' Ticking enables the modal and force-per-tool boxes. Unticking only writes the FALSE header
	''' line and leaves those two as they are. They are disabled only through the chkAllowPartMAXRPM
	''' handlers.
	''' </summary>
	Private Sub chkAllowMAXRPMOper_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowMAXRPMOper.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=TRUE"
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=FALSE"
		End If
	End Sub
	''' <summary>
	''' Same body as CheckedChanged. The Checked value read here is the one after the toggle.
	''' </summary>
	Private Sub chkAllowMAXRPMOper_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowMAXRPMOper.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=TRUE"
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=FALSE"
		End If
	End Sub
	''' <summary>
	''' On focus this rewrites the header line. When the box is ticked it also re-enables the two
	''' dependent boxes.
	''' </summary>
	Private Sub chkAllowMAXRPMOper_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAllowMAXRPMOper.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=TRUE"
			chkOperMaxRPMModal.Enabled = True
            chkForceMaxRPMPerToolChange.Enabled = True
        Else
			txtHeaderCode.Text = ":ALLOW_MAX_RPM_BY_OPER=FALSE"
		End If
	End Sub
	''' <summary>
	''' Writes txtMiscCode, which all the sign and RPM misc handlers share, so only the last one is
	''' shown. Ticked gives ":C: SX=(-1)" and unticked gives ":C: SX=1".
	''' </summary>
	Private Sub chkSignXFront_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignXFront.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	''' <summary>
	''' Click repeats the same write after the toggle.
	''' </summary>
	Private Sub chkSignXFront_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignXFront.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	''' <summary>
	''' Focus alone rewrites the misc line with the current sign.
	''' </summary>
	Private Sub chkSignXFront_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignXFront.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	''' <summary>
	''' Same sign pattern for SI: ticked writes (-1), unticked writes 1. The axis handlers enable
	''' this box but never disable it.
	''' </summary>
	Private Sub chkSignIFront_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignIFront.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	''' <summary>
	''' Same result as CheckedChanged.
	''' </summary>
	Private Sub chkSignIFront_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignIFront.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	''' <summary>
	''' Runs on focus without a state change.
	''' </summary>
	Private Sub chkSignIFront_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignIFront.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	''' <summary>
	''' Misc flags use 1/0 where header flags use TRUE/FALSE. This box is enabled only through the
	''' MAX RPM handlers above.
	''' </summary>
	Private Sub chkOperMaxRPMModal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperMaxRPMModal.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=1"
		Else
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=0"
		End If
	End Sub
	''' <summary>
	''' Same write as CheckedChanged, after the toggle.
	''' </summary>
	Private Sub chkOperMaxRPMModal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperMaxRPMModal.Click
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=1"
		Else
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=0"
		End If
	End Sub
	''' <summary>
	''' Focus re-shows the current modal setting in the misc box.
	''' </summary>
	Private Sub chkOperMaxRPMModal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperMaxRPMModal.Enter
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=1"
		Else
			txtMiscCode.Text = ":C: S_RPM_CAP_MODAL=0"
		End If
	End Sub

    ''' <summary>
    ''' Same 1/0 misc pattern. This box is enabled and disabled together with the modal box by the
    ''' MAX RPM gate.
    ''' </summary>
    Private Sub chkForceMaxRPMPerToolChange_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkForceMaxRPMPerToolChange.CheckedChanged
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=1"
        Else
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=0"
        End If
    End Sub
    ''' <summary>
    ''' Click repeats the CheckedChanged write.
    ''' </summary>
    Private Sub chkForceMaxRPMPerToolChange_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkForceMaxRPMPerToolChange.Click
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=1"
        Else
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=0"
        End If
    End Sub
    ''' <summary>
    ''' On focus, replaces whatever misc line was shown with this box's current value.
    ''' </summary>
    Private Sub chkForceMaxRPMPerToolChange_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkForceMaxRPMPerToolChange.Enter
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=1"
        Else
            txtMiscCode.Text = ":C: FORCE_RPM_MAX_EACH_TOOL=0"
        End If
    End Sub

End Class
