' Rebuilds the form's generated setting text and related control states whenever an option button
' in one of the form's control arrays is checked or entered, and moves focus through each group
' with the Return key. Each group has up to three handlers: CheckedChanged and Enter write the
' same output, and KeyPress cycles focus to the next button in the group. txtHeaderCode and
' txtMiscCode are shared by every group and overwritten on each event, so they always show only
' the lines of the group touched last. Option Strict Off is needed because the handlers read
' Checked from the untyped eventSender through late binding.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the axis controls and header text from whether the first 5-axis button is checked,
	''' not from which button received focus. When opt5Axis(1) is checked, the 4-axis X and Y
	''' choices are enabled and the rotation and tilt fields are hidden. Otherwise the reverse
	''' happens and cboMulti is enabled. For example, entering opt5Axis(2) while it is checked gives
	''' ":5AXIS_MILLING=TRUE" with both 4-axis flags FALSE.
	''' </summary>
	Private Sub opt5Axis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5Axis.Enter
		Dim Index As Short = opt5Axis.GetIndex(eventSender)
		If opt5Axis(1).Checked = True Then
			cboMulti.Enabled = False
			optXAxis(1).Enabled = True
			optXAxis(2).Enabled = True
			optXAxis(3).Enabled = True
			optYAxis(1).Enabled = True
			optYAxis(2).Enabled = True
			optYAxis(3).Enabled = True
			lblRotation.Visible = False
			txtRotate(1).Visible = False
			lblTilt.Visible = False
			txtTilt(1).Visible = False
			lblRotateTrailing.Visible = False
			txtRotate(2).Visible = False
			lblTiltTrailing.Visible = False
			txtTilt(2).Visible = False
		Else
			' The 5-axis mode locks out the single-axis groups and shows both the leading and
			' trailing rotate and tilt fields together.
			cboMulti.Enabled = True
			optXAxis(1).Enabled = False
			optXAxis(2).Enabled = False
			optXAxis(3).Enabled = False
			optYAxis(1).Enabled = False
			optYAxis(2).Enabled = False
			optYAxis(3).Enabled = False
			lblRotation.Visible = True
			txtRotate(1).Visible = True
			lblTilt.Visible = True
			txtTilt(1).Visible = True
			lblRotateTrailing.Visible = True
			txtRotate(2).Visible = True
			lblTiltTrailing.Visible = True
			txtTilt(2).Visible = True
		End If
		' The header text is cleared before appending, so it holds only this group's three lines
		' and never accumulates output from earlier events.
		txtHeaderCode.Text = ""
		If opt5Axis(1).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
			txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
			txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		Else
			' Both branches write the two 4-axis flags as FALSE, so only the first line differs
			' between the modes.
			txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=TRUE" & vbCrLf
			txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
			txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' CheckedChanged fires for the button being unchecked as well as the one being checked. The
	''' Checked guard makes the header rebuild run once per change, for the newly selected button.
	''' </summary>
	Private Sub optArc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArc.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			' Two-way choice: button 1 gives CENTER, and any other checked button gives RADIAL.
			If optArc(1).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
			Else
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
			End If
		End If
	End Sub
	
	''' <summary>
	''' Produces the same output as optArc_CheckedChanged, but with no Checked guard. Focusing
	''' either button rewrites the header from the group's current state.
	''' </summary>
	Private Sub optArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.Enter
		Dim Index As Short = optArc.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If optArc(1).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Return toggles focus between the two arc buttons (1 to 2, 2 to 1). Every other key passes
	''' through unchanged.
	''' </summary>
	Private Sub optArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArc.GetIndex(eventSender)
		' Keys.Return has the value 13, so this compares the character code of the pressed key
		' with the carriage-return code.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optArc(2).Focus()
			End If
			If Index = 2 Then
				optArc(1).Focus()
			End If
		End If
		' The character is written back as it was. Handled is set only when the code is zero,
		' which leaves normal key processing in place for all other keys.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Maps the checked button's index to an AIC value one lower. For example, index 3 writes ":C:
	''' AIC=2". txtMiscCode is replaced outright, not appended to.
	''' </summary>
	Private Sub optArcCenter_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArcCenter.GetIndex(eventSender)
			If Index = 1 Then
				txtMiscCode.Text = ":C: AIC=0" & vbCrLf
			End If
			If Index = 2 Then
				txtMiscCode.Text = ":C: AIC=1" & vbCrLf
			End If
			If Index = 3 Then
				txtMiscCode.Text = ":C: AIC=2" & vbCrLf
			End If
			If Index = 4 Then
				txtMiscCode.Text = ":C: AIC=3" & vbCrLf
			End If
		End If
	End Sub
	
	''' <summary>
	''' Same index-to-AIC mapping as optArcCenter_CheckedChanged, applied to the button that gains
	''' focus whether or not it is checked.
	''' </summary>
	Private Sub optArcCenter_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.Enter
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		If Index = 1 Then
			txtMiscCode.Text = ":C: AIC=0" & vbCrLf
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: AIC=1" & vbCrLf
		End If
		If Index = 3 Then
			txtMiscCode.Text = ":C: AIC=2" & vbCrLf
		End If
		If Index = 4 Then
			txtMiscCode.Text = ":C: AIC=3" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Return moves focus around the four buttons in a ring: 1 to 2 to 3 to 4, then back to 1.
	''' </summary>
	Private Sub optArcCenter_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArcCenter.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optArcCenter(2).Focus()
			End If
			If Index = 2 Then
				optArcCenter(3).Focus()
			End If
			If Index = 3 Then
				optArcCenter(4).Focus()
			End If
			If Index = 4 Then
				optArcCenter(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Checking optIpm replaces the misc text with FEEDTYPE=1. optIpr writes FEEDTYPE=2, so the two
	''' form a pair.
	''' </summary>
	Private Sub optIpm_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpm.CheckedChanged
		If eventSender.Checked Then
			txtMiscCode.Text = ":C: FEEDTYPE=1" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Entering the button writes FEEDTYPE=1 even before it is checked.
	''' </summary>
	Private Sub optIpm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpm.Enter
		txtMiscCode.Text = ":C: FEEDTYPE=1" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return sends focus to optIpr, the other button of the feed-type pair.
	''' </summary>
	Private Sub optIpm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optIpm.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			optIpr.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Counterpart of optIpm_CheckedChanged, writing FEEDTYPE=2 when optIpr becomes checked.
	''' </summary>
	Private Sub optIpr_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.CheckedChanged
		If eventSender.Checked Then
			txtMiscCode.Text = ":C: FEEDTYPE=2" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Writes FEEDTYPE=2 as soon as optIpr gets focus, independent of its checked state.
	''' </summary>
	Private Sub optIpr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.Enter
		txtMiscCode.Text = ":C: FEEDTYPE=2" & vbCrLf
	End Sub
	
	''' <summary>
	''' Shared between optIpr_KeyPress and optIpr_Leave. It is True only for the span of the Focus
	''' call that optIpr_KeyPress makes.
	''' </summary>
	Private blnIprEnterJump As Boolean
	
	''' <summary>
	''' Return moves focus back to optIpm. The flag brackets the move so that the Leave handler,
	''' which runs while focus changes, does not redirect focus to optSeq(1).
	''' </summary>
	Private Sub optIpr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optIpr.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			blnIprEnterJump = True
			optIpm.Focus()
			' The flag is reset right after Focus returns. Suppression therefore depends on Leave
			' being raised inside the Focus call; a Leave raised later would see False.
			blnIprEnterJump = False
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' This fires on every departure from optIpr. Except for the Enter-key jump to optIpm in
	''' optIpr_KeyPress, it requests focus on optSeq(1).
	''' </summary>
	Private Sub optIpr_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.Leave
		If Not blnIprEnterJump Then
			optSeq(1).Focus()
		End If
	End Sub
	
	''' <summary>
	''' Two-way choice like optArc: button 1 writes SINGLE_MACROS=YES, and any other checked button
	''' writes NO. The header text is cleared first.
	''' </summary>
	Private Sub optMacroCall_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMacroCall.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optMacroCall.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			If optMacroCall(1).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=YES" & vbCrLf
			Else
				txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=NO" & vbCrLf
			End If
		End If
	End Sub
	
	''' <summary>
	''' Repeats the CheckedChanged output whenever a macro-call button gains focus, reading the
	''' group's state instead of the sender.
	''' </summary>
	Private Sub optMacroCall_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMacroCall.Enter
		Dim Index As Short = optMacroCall.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If optMacroCall(1).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=YES" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=NO" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Return toggles focus between macro-call buttons 1 and 2.
	''' </summary>
	Private Sub optMacroCall_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optMacroCall.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optMacroCall.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optMacroCall(2).Focus()
			End If
			If Index = 2 Then
				optMacroCall(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Each of the five buttons maps to one QUAD value. Because the guard passes only for the
	''' checked button and radio buttons in a group exclude each other, exactly one line is
	''' appended.
	''' </summary>
	Private Sub optQuad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optQuad.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			If optQuad(1).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbCrLf
			End If
			If optQuad(2).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbCrLf
			End If
			If optQuad(3).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbCrLf
			End If
			If optQuad(4).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbCrLf
			End If
			' chkCoord is usable only with the COORD choice. This branch enables it for button 5
			' and disables it for every other selection.
			If optQuad(5).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbCrLf
				chkCoord.Enabled = True
			Else
				chkCoord.Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Writes the same QUAD line as optQuad_CheckedChanged. Here chkCoord is only enabled when
	''' button 5 is checked and is left as it was otherwise.
	''' </summary>
	Private Sub optQuad_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.Enter
		Dim Index As Short = optQuad.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If optQuad(1).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbCrLf
		End If
		If optQuad(2).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbCrLf
		End If
		If optQuad(3).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbCrLf
		End If
		If optQuad(4).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbCrLf
		End If
		If optQuad(5).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbCrLf
			chkCoord.Enabled = True
		End If
	End Sub
	
	''' <summary>
	''' Return cycles focus through buttons 1 to 5, wrapping from 5 back to 1.
	''' </summary>
	Private Sub optQuad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optQuad.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optQuad.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optQuad(2).Focus()
			End If
			If Index = 2 Then
				optQuad(3).Focus()
			End If
			If Index = 3 Then
				optQuad(4).Focus()
			End If
			If Index = 4 Then
				optQuad(5).Focus()
			End If
			If Index = 5 Then
				optQuad(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Fills lstSectionList with the section names of the category whose button was checked,
	''' indices 1 to 8. The list is cleared first, so it never mixes categories. An index outside 1
	''' to 8 leaves it empty.
	''' </summary>
	Private Sub optSection_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSection.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optSection.GetIndex(eventSender)
			lstSectionList.Items.Clear()
			' SectionCount is reset together with the list each time the category changes.
			SectionCount = 0
			If Index = 1 Then
				lstSectionList.Items.Add("Init Tool Change")
				lstSectionList.Items.Add("Init Preload Tool Change")
				lstSectionList.Items.Add("Sub Tool Change")
				lstSectionList.Items.Add("Sub Preload Tool Change")
				lstSectionList.Items.Add("Output Tool")
			End If
			If Index = 2 Then
				lstSectionList.Items.Add("Start of Tape")
				lstSectionList.Items.Add("Absolute Preset")
				lstSectionList.Items.Add("Program Stop")
				lstSectionList.Items.Add("End of Tape")
				lstSectionList.Items.Add("End of Tape Preload")
				lstSectionList.Items.Add("Post Comments")
				Dim x As Integer
				' After the six fixed names, category 2 appends every non-empty entry of
				' MscSections from index 0 through 200, in array order, skipping blank slots.
				' MscSections must therefore have at least 201 elements.
				For x = 0 To 200
					If MscSections(x) <> "" Then
						lstSectionList.Items.Add(MscSections(x))
					End If
				Next x
			End If
			If Index = 3 Then
				lstSectionList.Items.Add("1st Rapid Z Down")
				lstSectionList.Items.Add("Rapid Z Down Preload Tool")
				lstSectionList.Items.Add("5 Axis 1st Rapid Z Down")
				lstSectionList.Items.Add("Rapid Z Down")
				lstSectionList.Items.Add("5 Axis Rapid Z Down")
				lstSectionList.Items.Add("Rapid Z Up")
				lstSectionList.Items.Add("5 Axis Rapid Z Up")
				lstSectionList.Items.Add("Last Rapid Z Up")
				lstSectionList.Items.Add("5 Axis Last Rapid Z Up")
				lstSectionList.Items.Add("Rapid From Tool Change")
				lstSectionList.Items.Add("Rapid Leadin From T. Chg.")
				lstSectionList.Items.Add("5 Axis Rapid From Tool Chg.")
				lstSectionList.Items.Add("Rapid Move")
				lstSectionList.Items.Add("5 Axis Rapid Move")
				lstSectionList.Items.Add("Rapid Leadin Move")
				lstSectionList.Items.Add("Rapid Leadout Move")
				lstSectionList.Items.Add("Rapid Rapid to T. Chg.")
				lstSectionList.Items.Add("Rapid Leadout to T. Chg.")
				lstSectionList.Items.Add("5 Axis Rapid to T. Chg.")
				lstSectionList.Items.Add("Rapid Move Mill X")
				lstSectionList.Items.Add("Rapid Move Mill Y")
			End If
			If Index = 4 Then
				lstSectionList.Items.Add("Feed Z Down")
				lstSectionList.Items.Add("5 Axis Feed Z Down")
				lstSectionList.Items.Add("Line Leadin Move")
				lstSectionList.Items.Add("Line Move")
				lstSectionList.Items.Add("5 Axis Line Move")
				lstSectionList.Items.Add("Line Leadout Move")
				lstSectionList.Items.Add("Arc Move")
				lstSectionList.Items.Add("Radius Move")
				lstSectionList.Items.Add("Line Leadin Move Mill X")
				lstSectionList.Items.Add("Line Leadin Move Mill Y")
				lstSectionList.Items.Add("Line Move Mill X")
				lstSectionList.Items.Add("Line Move Mill Y")
				lstSectionList.Items.Add("Line Leadout Move Mill X")
				lstSectionList.Items.Add("Line Leadout Move Mill Y")
				lstSectionList.Items.Add("Fast Line")
			End If
			If Index = 5 Then
				lstSectionList.Items.Add("Drill Position")
				lstSectionList.Items.Add("Drill Cycle")
				lstSectionList.Items.Add("Spot Drill Cycle")
				lstSectionList.Items.Add("Peck Drill Cycle")
				lstSectionList.Items.Add("Variable Peck Cycle")
				lstSectionList.Items.Add("High Speed Peck Cycle")
				lstSectionList.Items.Add("Tapping Cycle")
				lstSectionList.Items.Add("Rigid Tapping Cycle")
				lstSectionList.Items.Add("Reverse Tapping Cycle")
				lstSectionList.Items.Add("Reverse Rigid Tapping Cycle")
				lstSectionList.Items.Add("Ream Cycle")
				lstSectionList.Items.Add("Ream w/Dwell Cycle")
				lstSectionList.Items.Add("Boring Cycle")
				lstSectionList.Items.Add("Bore w/Dwell Cycle")
				lstSectionList.Items.Add("Back Boring Cycle")
				lstSectionList.Items.Add("Fine Boring Cycle")
				lstSectionList.Items.Add("Drill Pattern at Angle")
				lstSectionList.Items.Add("Continue Drilling")
				lstSectionList.Items.Add("End Drill Cycle")
				lstSectionList.Items.Add("Cancel Drill Cycle")
			End If
			If Index = 6 Then
				lstSectionList.Items.Add("Pattern Drill")
				lstSectionList.Items.Add("Pattern Spot Drill")
				lstSectionList.Items.Add("Pattern Peck Drill")
				lstSectionList.Items.Add("Pattern Variable Peck")
				lstSectionList.Items.Add("Pattern High Speed Peck")
				lstSectionList.Items.Add("Pattern Tapping")
				lstSectionList.Items.Add("Pattern Rigid Tapping")
				lstSectionList.Items.Add("Pattern Reverse Tapping")
				lstSectionList.Items.Add("Pattern Reverse Rigid Tapping")
				lstSectionList.Items.Add("Pattern Ream")
				lstSectionList.Items.Add("Pattern Ream w/Dwell")
				lstSectionList.Items.Add("Pattern Boring")
				lstSectionList.Items.Add("Pattern Bore w/Dwell")
				lstSectionList.Items.Add("Pattern Back Boring")
				lstSectionList.Items.Add("Pattern Fine Boring")
				lstSectionList.Items.Add("Arc Pattern")
				lstSectionList.Items.Add("Bolt Hole Pattern")
				lstSectionList.Items.Add("Grid X Pattern")
				lstSectionList.Items.Add("Grid Y Pattern")
				lstSectionList.Items.Add("Square X Pattern")
				lstSectionList.Items.Add("Square Y Pattern")
			End If
			If Index = 7 Then
				lstSectionList.Items.Add("Begin Macro")
				lstSectionList.Items.Add("End Macro")
				lstSectionList.Items.Add("Single Macro Call")
				lstSectionList.Items.Add("Single Macro Rotate Call")
				lstSectionList.Items.Add("Single 1st Macro Rapid")
				lstSectionList.Items.Add("Single Macro Rapid")
				lstSectionList.Items.Add("Macro Rotate 1st Rapid")
				lstSectionList.Items.Add("Macro Rotate Rapid")
				lstSectionList.Items.Add("Macro Work Coord")
				lstSectionList.Items.Add("Macro 1st Rapid Work Coord")
				lstSectionList.Items.Add("Macro Rapid Work Coord")
				lstSectionList.Items.Add("Offset X")
				lstSectionList.Items.Add("Offset Y")
				lstSectionList.Items.Add("Offset Part")
				lstSectionList.Items.Add("Offset Rotate Part")
				lstSectionList.Items.Add("Offset Rotate X")
				lstSectionList.Items.Add("Offset Rotate Y")
			End If
			If Index = 8 Then
				lstSectionList.Items.Add("Rotate About X")
				lstSectionList.Items.Add("Rotate About Y")
				lstSectionList.Items.Add("Rotate About Z")
				lstSectionList.Items.Add("Return X")
				lstSectionList.Items.Add("Return Y")
				lstSectionList.Items.Add("Return Z")
			End If
		End If
	End Sub
	
	''' <summary>
	''' Maps the checked sequence button to a SEQ_CONFIG value and toggles the txtSeq fields and
	''' cmdCode(113). Buttons 1 to 3 give values 0 to 2, enable the three txtSeq fields and disable
	''' cmdCode(113). Any higher index gives 3 and disables txtSeq.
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
			' Covers buttons 4 and above in one branch. The following check then overrides the
			' button for index 4 alone.
			If Index > 3 Then
				txtMiscCode.Text = ":C: SEQ_CONFIG=3" & vbCrLf
				txtSeq(1).Enabled = False
				txtSeq(2).Enabled = False
				txtSeq(3).Enabled = False
				cmdCode(113).Enabled = True
			End If
			' This runs after the branch above, so cmdCode(113) ends up enabled only for indices 5
			' and 6. For example, index 4 gives SEQ_CONFIG=3 with txtSeq disabled and cmdCode(113)
			' off, while index 5 gives the same text with cmdCode(113) on.
			If Index = 4 Then
				cmdCode(113).Enabled = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Same mapping and control toggling as optSeq_CheckedChanged, applied to the focused button
	''' without checking whether it is selected.
	''' </summary>
	Private Sub optSeq_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSeq.Enter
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
	''' Return cycles focus through the six sequence buttons in order, wrapping from 6 back to 1.
	''' </summary>
	Private Sub optSeq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optSeq.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optSeq.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optSeq(2).Focus()
			End If
			If Index = 2 Then
				optSeq(3).Focus()
			End If
			If Index = 3 Then
				optSeq(4).Focus()
			End If
			If Index = 4 Then
				optSeq(5).Focus()
			End If
			If Index = 5 Then
				optSeq(6).Focus()
			End If
			If Index = 6 Then
				optSeq(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the header and axis controls for the checked X-axis button, which has three states.
	''' Button 1 turns 4-axis X milling off and re-enables the Y-axis and 5-axis choices. Buttons 2
	''' and 3 write TRUE or CENTER, disable those choices and show the rotation fields.
	''' </summary>
	Private Sub optXAxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optXAxis.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optXAxis.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			If optXAxis(1).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
				optYAxis(1).Enabled = True
				optYAxis(2).Enabled = True
				optYAxis(3).Enabled = True
				opt5Axis(1).Enabled = True
				opt5Axis(2).Enabled = True
				lblRotation.Visible = False
				txtRotate(1).Visible = False
				lblTilt.Visible = False
				txtTilt(1).Visible = False
				lblRotateTrailing.Visible = False
				txtRotate(2).Visible = False
				lblTiltTrailing.Visible = False
				txtTilt(2).Visible = False
			End If
			' In X-axis mode only the rotate fields are shown and the tilt fields stay hidden. The
			' 5-axis state in opt5Axis_Enter shows both.
			If optXAxis(2).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=TRUE" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
				optYAxis(1).Enabled = False
				optYAxis(2).Enabled = False
				optYAxis(3).Enabled = False
				opt5Axis(1).Enabled = False
				opt5Axis(2).Enabled = False
				lblRotation.Visible = True
				txtRotate(1).Visible = True
				lblTilt.Visible = False
				txtTilt(1).Visible = False
				lblRotateTrailing.Visible = True
				txtRotate(2).Visible = True
				lblTiltTrailing.Visible = False
				txtTilt(2).Visible = False
			End If
			' Identical control changes to button 2. Only the X_MILLING value differs: CENTER
			' instead of TRUE.
			If optXAxis(3).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=CENTER" & vbCrLf
				txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
				optYAxis(1).Enabled = False
				optYAxis(2).Enabled = False
				optYAxis(3).Enabled = False
				opt5Axis(1).Enabled = False
				opt5Axis(2).Enabled = False
				lblRotation.Visible = True
				txtRotate(1).Visible = True
				lblTilt.Visible = False
				txtTilt(1).Visible = False
				lblRotateTrailing.Visible = True
				txtRotate(2).Visible = True
				lblTiltTrailing.Visible = False
				txtTilt(2).Visible = False
			End If
		End If
	End Sub
End Class
