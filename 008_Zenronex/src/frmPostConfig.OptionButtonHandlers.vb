' These handlers turn option-button choices on the post-processor configuration form into fixed
' configuration text and control states. Each choice writes a line into txtHeaderCode or
' txtMiscCode and enables, disables, checks or clears the controls that depend on it. Most groups
' have a CheckedChanged handler and an Enter handler that do the same work, so the text is rebuilt
' both when a button becomes checked and when it gets focus. Each handler replaces the whole text
' box, so only the latest group's line remains. KeyPress handlers move focus around a group on
' Return. Option Strict Off is needed because eventSender.Checked is read late-bound on an Object.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs on focus entry and does nothing unless the button is checked. It sets the two-axis
	''' header, clears and hides the multi-turret library field and disables the front and
	''' second-rear setup controls and the per-turret options. The rear1 sub-spindle controls follow
	''' chkDualSpindle.
	''' </summary>
	Private Sub opt2Axis_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles opt2Axis.Enter
		If eventSender.Checked Then
			txtHeaderCode.Text = ":SYSTEM=LATHE"
			' The library name is cleared as well as hidden, so the field holds no value while
			' this mode is selected.
			txtMultiTurretLib.Text = ""
			txtMultiTurretLib.Visible = False
			lblMultiTurretLib.Visible = False
			fraRear2Setup.Enabled = False
			fraFront1Setup.Enabled = False
			fraFront2Setup.Enabled = False
			cmdFront2MainZPreset.Enabled = False
			cmdFront2MainXPreset.Enabled = False
			fraFront2SubSpindle.Enabled = False
			cmdFront2SubZPreset.Enabled = False
			cmdCode(36).Enabled = False
			' Each per-turret option is unchecked before it is disabled, so a state set in
			' four-axis mode does not stay checked where the user can no longer change it.
			chkFilePerTurret.Checked = False
			chkFilePerTurret.Enabled = False
			chkSeqPerTurret.Checked = False
			chkSeqPerTurret.Enabled = False
			cmdCode(13).Enabled = True
			cmdCode(14).Enabled = True
			chkSignXFront.Enabled = False
			chkSignIFront.Enabled = False
			chkSignXFront.Checked = False
			chkSignIFront.Checked = False
			chkSortByTurret.Checked = False
			chkSortByTurret.Enabled = False
			chkAllowFirstFeedSyncCannedCycle.Checked = False
			chkAllowFirstFeedSyncCannedCycle.Enabled = False
			' Only the rear1 sub-spindle controls depend on chkDualSpindle here; the front1
			' sub-spindle controls are not touched in this mode.
			If chkDualSpindle.Checked = True Then
				fraRear1SubSpindle.Enabled = True
				cmdRear1SubZPreset.Enabled = True
				cmdRear1SubXPreset.Enabled = True
			Else
				fraRear1SubSpindle.Enabled = False
				cmdRear1SubZPreset.Enabled = False
				cmdRear1SubXPreset.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Sets the four-axis header and shows the multi-turret library field with its default name. It
	''' enables the front1 setup and the per-turret options but leaves their checked state as it
	''' was. cmdCode(15) and cmdCode(25) are enabled here and are not changed by opt2Axis_Enter. The
	''' second-front controls stay disabled.
	''' </summary>
	Private Sub opt4Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Axis.CheckedChanged
		If eventSender.Checked Then
			txtHeaderCode.Text = ":SYSTEM=LATHE4AX"
			' Overwrites any library name typed earlier with the default every time this runs.
			txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
			txtMultiTurretLib.Visible = True
			lblMultiTurretLib.Visible = True
			fraRear2Setup.Enabled = False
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
			cmdCode(13).Enabled = True
			cmdCode(14).Enabled = True
			cmdCode(15).Enabled = True
			cmdCode(25).Enabled = True
			chkSortByTurret.Enabled = True
			chkAllowFirstFeedSyncCannedCycle.Enabled = True
			' With dual spindle, the sub-spindle controls for both rear1 and front1 follow the
			' checkbox together.
			If chkDualSpindle.Checked = True Then
				fraRear1SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
				cmdRear1SubZPreset.Enabled = True
				cmdRear1SubXPreset.Enabled = True
				cmdFront1SubZPreset.Enabled = True
				cmdFront1SubXPreset.Enabled = True
			Else
				fraRear1SubSpindle.Enabled = False
				fraFront1SubSpindle.Enabled = False
				cmdRear1SubZPreset.Enabled = False
				cmdRear1SubXPreset.Enabled = False
				cmdFront1SubZPreset.Enabled = False
				cmdFront1SubXPreset.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Repeats opt4Axis_CheckedChanged line for line, so the same state results whether the button
	''' is clicked or tabbed onto. Any change must be made in both handlers.
	''' </summary>
	Private Sub opt4Axis_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles opt4Axis.Enter
		If eventSender.Checked Then
			
			txtHeaderCode.Text = ":SYSTEM=LATHE4AX"
			txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
			txtMultiTurretLib.Visible = True
			lblMultiTurretLib.Visible = True
			fraRear2Setup.Enabled = False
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
			cmdCode(13).Enabled = True
			cmdCode(14).Enabled = True
			cmdCode(15).Enabled = True
			cmdCode(25).Enabled = True
			chkSortByTurret.Enabled = True
			chkAllowFirstFeedSyncCannedCycle.Enabled = True
			
			
			If chkDualSpindle.Checked = True Then
				fraRear1SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
				cmdRear1SubZPreset.Enabled = True
				cmdRear1SubXPreset.Enabled = True
				cmdFront1SubZPreset.Enabled = True
				cmdFront1SubXPreset.Enabled = True
			Else
				fraRear1SubSpindle.Enabled = False
				fraFront1SubSpindle.Enabled = False
				cmdRear1SubZPreset.Enabled = False
				cmdRear1SubXPreset.Enabled = False
				cmdFront1SubZPreset.Enabled = False
				cmdFront1SubXPreset.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Clears the header and writes exactly one ARCS line. The choice depends only on optArc(1):
	''' checked gives ":ARCS=CENTER", otherwise ":ARCS=RADIAL". It does not depend on which button
	''' raised the event.
	''' </summary>
	Private Sub optArc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArc.GetIndex(eventSender)
			
			txtHeaderCode.Text = ""
			If optArc(1).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
			Else
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
			End If
		End If
	End Sub
	
	''' <summary>
	''' Runs without testing Checked, so tabbing onto either arc button rewrites the header from the
	''' group's current state.
	''' </summary>
	Private Sub optArc_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optArc.Enter
		Dim Index As Short = optArc.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		If optArc(1).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Return is compared through Keys.Return, whose value 13 matches the carriage-return character
	''' code. It swaps focus between the two arc buttons, 1 to 2 and 2 to 1.
	''' </summary>
	Private Sub optArc_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArc.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optArc(2).Focus()
			If Index = 2 Then optArc(1).Focus()
		End If
		' The character is written back unchanged, and Handled is set only for a zero character,
		' so the Return keystroke itself still passes on.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Maps button index 1 to 4 onto AIC values 0 to 3, the index minus one. For example, index 3
	''' gives ":C: AIC=2". The line replaces all of txtMiscCode, and an index outside 1 to 4 leaves
	''' the text unchanged.
	''' </summary>
	Private Sub optArcCenter_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArcCenter.GetIndex(eventSender)
			If Index = 1 Then txtMiscCode.Text = ":C: AIC=0" & vbCrLf
			If Index = 2 Then txtMiscCode.Text = ":C: AIC=1" & vbCrLf
			If Index = 3 Then txtMiscCode.Text = ":C: AIC=2" & vbCrLf
			If Index = 4 Then txtMiscCode.Text = ":C: AIC=3" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Same mapping as optArcCenter_CheckedChanged, but without the Checked test, so the button
	''' that gets focus sets the value.
	''' </summary>
	Private Sub optArcCenter_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.Enter
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		If Index = 1 Then txtMiscCode.Text = ":C: AIC=0" & vbCrLf
		If Index = 2 Then txtMiscCode.Text = ":C: AIC=1" & vbCrLf
		If Index = 3 Then txtMiscCode.Text = ":C: AIC=2" & vbCrLf
		If Index = 4 Then txtMiscCode.Text = ":C: AIC=3" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return cycles focus 1 to 2, 2 to 3, 3 to 4, and 4 back to 1.
	''' </summary>
	Private Sub optArcCenter_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArcCenter.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optArcCenter(2).Focus()
			If Index = 2 Then optArcCenter(3).Focus()
			If Index = 3 Then optArcCenter(4).Focus()
			If Index = 4 Then optArcCenter(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Diameter mode writes RAD_OR_DIAM=2 and radius mode writes 1. Both replace all of
	''' txtMiscCode, the same box the arc-centre and sequence choices write to.
	''' </summary>
	Private Sub optDiam_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDiam.CheckedChanged
		If eventSender.Checked Then
			txtMiscCode.Text = ":C: RAD_OR_DIAM=2" & vbCrLf
		End If
	End Sub
	
	Private Sub optDiam_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optDiam.Enter
		txtMiscCode.Text = ":C: RAD_OR_DIAM=2" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return moves focus to the radius button, and optRad_KeyPress moves it back, so the pair
	''' toggles.
	''' </summary>
	Private Sub optDiam_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optDiam.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			optRad.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the header from whichever optQuad buttons are checked and appends one line per
	''' checked button. In a normal radio group that is a single line; for example, optQuad(3) gives
	''' ":QUAD=NO360". Only the COORD choice enables chkCoord, and every other choice disables it.
	''' </summary>
	Private Sub optQuad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = optQuad.GetIndex(eventSender)
			
			txtHeaderCode.Text = ""
			If optQuad(1).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbCrLf
			If optQuad(2).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbCrLf
			If optQuad(3).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbCrLf
			If optQuad(4).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbCrLf
			
			If optQuad(5).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbCrLf
				chkCoord.Enabled = True
			Else
				chkCoord.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the same QUAD line as optQuad_CheckedChanged without testing Checked. chkCoord is
	''' only enabled here, never disabled, so disabling it depends on optQuad_CheckedChanged.
	''' </summary>
	Private Sub optQuad_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optQuad.Enter
		Dim Index As Short = optQuad.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		If optQuad(1).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbCrLf
		If optQuad(2).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbCrLf
		If optQuad(3).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbCrLf
		If optQuad(4).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbCrLf
		
		If optQuad(5).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbCrLf
			chkCoord.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Return cycles focus through the five QUAD buttons, from 5 back to 1.
	''' </summary>
	Private Sub optQuad_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optQuad.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optQuad.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optQuad(2).Focus()
			If Index = 2 Then optQuad(3).Focus()
			If Index = 3 Then optQuad(4).Focus()
			If Index = 4 Then optQuad(5).Focus()
			If Index = 5 Then optQuad(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Radius mode; it mirrors optDiam_CheckedChanged with the value 1.
	''' </summary>
	Private Sub optRad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRad.CheckedChanged
		If eventSender.Checked Then
			txtMiscCode.Text = ":C: RAD_OR_DIAM=1" & vbCrLf
		End If
	End Sub
	
	Private Sub optRad_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optRad.Enter
		txtMiscCode.Text = ":C: RAD_OR_DIAM=1" & vbCrLf
	End Sub
	
	Private Sub optRad_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optRad.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			optDiam.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Empties lstSectionList and resets SectionCount to 0, then fills the list with the fixed
	''' section names for the chosen category in a set order. An index outside 1 to 6 leaves the
	''' list empty. Any selection tied to the old list is lost.
	''' </summary>
	Private Sub optSection_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSection.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optSection.GetIndex(eventSender)
			Dim i As Integer
			
			lstSectionList.Items.Clear()
			SectionCount = 0
			If Index = 1 Then
				lstSectionList.Items.Add("Init Tool Change")
				lstSectionList.Items.Add("Init Tool Change Front")
				lstSectionList.Items.Add("Init Preload Tool Change")
				lstSectionList.Items.Add("Sub Tool Change")
				lstSectionList.Items.Add("Sub Tool Change Front")
				lstSectionList.Items.Add("Sub Preload Tool Change")
				lstSectionList.Items.Add("Init Tool change Lathe Rear1")
				lstSectionList.Items.Add("Init Tool change Lathe Rear2")
				lstSectionList.Items.Add("Init Tool change Lathe Front1")
				lstSectionList.Items.Add("Init Tool change Lathe Front2")
				lstSectionList.Items.Add("Sub Tool change Lathe Rear1")
				lstSectionList.Items.Add("Sub Tool change Lathe Rear2")
				lstSectionList.Items.Add("Sub Tool change Lathe Front1")
				lstSectionList.Items.Add("Sub Tool change Lathe Front2")
				
			End If
			If Index = 2 Then
				lstSectionList.Items.Add("Start of Tape")
				lstSectionList.Items.Add("Start of Tape Rear")
				lstSectionList.Items.Add("Start of Tape Front")
				lstSectionList.Items.Add("Change CCS")
				lstSectionList.Items.Add("Change Direct RPM")
				lstSectionList.Items.Add("End Drill Cycle")
				lstSectionList.Items.Add("Bar Puller")
				lstSectionList.Items.Add("Bar Feeder")
				lstSectionList.Items.Add("Tapping cycle")
				lstSectionList.Items.Add("Tail Stock In")
				lstSectionList.Items.Add("Tail Stock Out")
				lstSectionList.Items.Add("Cancel Tool")
				lstSectionList.Items.Add("Absolute Preset")
				lstSectionList.Items.Add("End of Tape")
				lstSectionList.Items.Add("End of Tape Front")
				lstSectionList.Items.Add("Post Comments")
				lstSectionList.Items.Add("Start Of Tape Rear1")
				lstSectionList.Items.Add("Start Of Tape Rear2")
				lstSectionList.Items.Add("Start Of Tape Front1")
				lstSectionList.Items.Add("Start Of Tape Front2")
				lstSectionList.Items.Add("Add Rear Sync Code")
				lstSectionList.Items.Add("Add Rear Sync Code Multi")
				lstSectionList.Items.Add("Add Front Sync Code")
				lstSectionList.Items.Add("Add Front Sync Code Multi")
				lstSectionList.Items.Add("End Of Tape Rear1")
				lstSectionList.Items.Add("End Of Tape Rear2")
				lstSectionList.Items.Add("End Of Tape Front1")
				lstSectionList.Items.Add("End Of Tape Front2")
				lstSectionList.Items.Add("Output Dwell")
				lstSectionList.Items.Add("Change Speed")
				lstSectionList.Items.Add("Shift Offset Primary")
				lstSectionList.Items.Add("Shift Offset Secondary")
				' Reads MscSections entries 0 to 200 inclusive, 201 of them, so the array must
				' have at least that many elements. Non-empty entries are appended after the fixed
				' names in array order; empty or Nothing entries compare equal to "" and are
				' skipped.
				For i = 0 To 200
					If MscSections(i) <> "" Then lstSectionList.Items.Add(MscSections(i))
				Next i
				
			End If
			If Index = 3 Then
				lstSectionList.Items.Add("Rapid From Tool Change")
				lstSectionList.Items.Add("Rapid To Tool Change")
				lstSectionList.Items.Add("Rapid Pullout X")
				lstSectionList.Items.Add("Rapid Pullout Z")
				lstSectionList.Items.Add("Rapid Move")
				lstSectionList.Items.Add("Canned X Position")
				lstSectionList.Items.Add("Canned Z Position")
				lstSectionList.Items.Add("Rapid Move Lathe X")
				lstSectionList.Items.Add("Rapid Move Lathe Z")
				lstSectionList.Items.Add("Rapid Move Lathe X From TC")
				lstSectionList.Items.Add("Rapid Move Lathe Z From TC")
				lstSectionList.Items.Add("Rapid To Tool Change Lathe X")
				lstSectionList.Items.Add("Rapid To Tool Change Lathe Z")
			End If
			If Index = 4 Then
				lstSectionList.Items.Add("Line Leadin Move")
				lstSectionList.Items.Add("Line Move")
				lstSectionList.Items.Add("Line Leadout Move")
				lstSectionList.Items.Add("Arc Move")
				lstSectionList.Items.Add("Radius Move")
				' The B-axis move names are added only if chkTurnBaxisSimultaneus is checked when
				' this handler runs. Changing that checkbox later does not refresh the list until
				' a section button is checked again.
				If chkTurnBaxisSimultaneus.Checked Then
					lstSectionList.Items.Add("Line Move Baxis")
					lstSectionList.Items.Add("Line Leadin Move Baxis")
					lstSectionList.Items.Add("Line Leadout Move Baxis")
					lstSectionList.Items.Add("Arc Move Baxis")
					lstSectionList.Items.Add("Radius Move Baxis")
				End If
			End If
			If Index = 5 Then
				lstSectionList.Items.Add("First System Drill Cycle")
				lstSectionList.Items.Add("System Drilling Cycle")
				lstSectionList.Items.Add("System Threading Cycle")
				lstSectionList.Items.Add("System Tapping Cycle")
			End If
			If Index = 6 Then
				lstSectionList.Items.Add("Canned Rough ID OD")
				lstSectionList.Items.Add("Canned Rough Face")
				lstSectionList.Items.Add("First Multiple Thread")
				lstSectionList.Items.Add("Multiple Thread")
				lstSectionList.Items.Add("Canned Threading")
				lstSectionList.Items.Add("Canned Drill single")
				lstSectionList.Items.Add("Canned Drill Multiple")
				lstSectionList.Items.Add("Canned Tapping Cycle")
			End If
		End If
	End Sub
	
	''' <summary>
	''' Indices 1 to 3 write SEQ_CONFIG 0 to 2, enable the three txtSeq fields and disable
	''' cmdCode(113). Any index above 3 writes SEQ_CONFIG=3, disables the fields and enables
	''' cmdCode(113). Index 4 then disables cmdCode(113) again. For example, index 4 leaves
	''' cmdCode(113) disabled and index 5 leaves it enabled, both with SEQ_CONFIG=3.
	''' </summary>
	Private Sub optSeq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSeq.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = optSeq.GetIndex(eventSender)
			
			If Index = 1 Then
				txtMiscCode.Text = ":C: SEQ_CONFIG=0" & vbCrLf
				txtSeq(1).Enabled = True
				txtSeq(2).Enabled = True
				txtSeq(3).Enabled = True
				cmdCode(113).Enabled = False
			End If
			If Index = 2 Then
				txtMiscCode.Text = ":C: SEQ_CONFIG=1" & vbCrLf
				txtSeq(1).Enabled = True
				txtSeq(2).Enabled = True
				txtSeq(3).Enabled = True
				cmdCode(113).Enabled = False
			End If
			If Index = 3 Then
				txtMiscCode.Text = ":C: SEQ_CONFIG=2" & vbCrLf
				txtSeq(1).Enabled = True
				txtSeq(2).Enabled = True
				txtSeq(3).Enabled = True
				cmdCode(113).Enabled = False
			End If
			If Index > 3 Then
				txtMiscCode.Text = ":C: SEQ_CONFIG=3" & vbCrLf
				txtSeq(1).Enabled = False
				txtSeq(2).Enabled = False
				txtSeq(3).Enabled = False
				cmdCode(113).Enabled = True
			End If
			' This check must come after the Index > 3 block, because it overrides the enable that
			' block just set for index 4.
			If Index = 4 Then
				cmdCode(113).Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Repeats optSeq_CheckedChanged without the Checked test, in the same order, so index 4 also
	''' ends with cmdCode(113) disabled.
	''' </summary>
	Private Sub optSeq_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optSeq.Enter
		Dim Index As Short = optSeq.GetIndex(eventSender)
		
		If Index = 1 Then
			txtMiscCode.Text = ":C: SEQ_CONFIG=0" & vbCrLf
			txtSeq(1).Enabled = True
			txtSeq(2).Enabled = True
			txtSeq(3).Enabled = True
			cmdCode(113).Enabled = False
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: SEQ_CONFIG=1" & vbCrLf
			txtSeq(1).Enabled = True
			txtSeq(2).Enabled = True
			txtSeq(3).Enabled = True
			cmdCode(113).Enabled = False
		End If
		If Index = 3 Then
			txtMiscCode.Text = ":C: SEQ_CONFIG=2" & vbCrLf
			txtSeq(1).Enabled = True
			txtSeq(2).Enabled = True
			txtSeq(3).Enabled = True
			cmdCode(113).Enabled = False
		End If
		If Index > 3 Then
			txtMiscCode.Text = ":C: SEQ_CONFIG=3" & vbCrLf
			txtSeq(1).Enabled = False
			txtSeq(2).Enabled = False
			txtSeq(3).Enabled = False
			cmdCode(113).Enabled = True
		End If
		If Index = 4 Then
			cmdCode(113).Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Return cycles focus through the six sequence buttons, from 6 back to 1.
	''' </summary>
	Private Sub optSeq_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optSeq.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optSeq.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optSeq(2).Focus()
			If Index = 2 Then optSeq(3).Focus()
			If Index = 3 Then optSeq(4).Focus()
			If Index = 4 Then optSeq(5).Focus()
			If Index = 5 Then optSeq(6).Focus()
			If Index = 6 Then optSeq(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
