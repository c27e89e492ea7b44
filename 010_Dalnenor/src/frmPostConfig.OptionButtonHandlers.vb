' Turns the selections in the post configuration form's option-button groups into one-line setting
' strings and fills lstSectionList with section names. Most groups are control arrays, and each
' handler finds the sender's position with GetIndex. A typical group has three handlers:
' CheckedChanged writes the setting when a button becomes checked, Enter writes it when a button
' gets focus, and KeyPress moves focus to the next button in a fixed cycle when Return is pressed.
' The handlers replace the text of their target box rather than adding to it, so txtMiscCode
' (shared by optArcCenter, optIpm, optIpr and optSeq) and txtHeaderCode (shared by optMacroCall,
' optQuad and optXAxis) show only what the last handler to write there put in. Option Strict Off
' is needed because several handlers read Checked from the Object-typed eventSender through late
' binding.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the AIC value as the entered button's index minus one, so entering optArcCenter(3)
    ''' gives ":C: AIC=2". An index outside 1 to 4 leaves txtMiscCode unchanged. The handler reacts
    ''' to focus and not to the checked state, so moving focus with Return also rewrites the
    ''' setting.
    ''' </summary>
    Private Sub optArcCenter_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.Enter
        Dim Index As Short = optArcCenter.GetIndex(eventSender)
        If Index = 1 Then txtMiscCode.Text = ":C: AIC=0" & vbCrLf
        If Index = 2 Then txtMiscCode.Text = ":C: AIC=1" & vbCrLf
        If Index = 3 Then txtMiscCode.Text = ":C: AIC=2" & vbCrLf
        If Index = 4 Then txtMiscCode.Text = ":C: AIC=3" & vbCrLf
    End Sub

    ''' <summary>
    ''' When Return is pressed, focus moves around the four buttons in the order 1, 2, 3, 4 and back
    ''' to 1. The Enter event on the new button then rewrites txtMiscCode for that button.
    ''' </summary>
    Private Sub optArcCenter_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArcCenter.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = optArcCenter.GetIndex(eventSender)
        ' Keys.Return has the value 13, the same code Asc gives for the carriage return character,
        ' so comparing the Short with the enum matches Return.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then optArcCenter(2).Focus()
            If Index = 2 Then optArcCenter(3).Focus()
            If Index = 3 Then optArcCenter(4).Focus()
            If Index = 4 Then optArcCenter(1).Focus()
        End If
        ' The character is written back unchanged, and Handled is set only for a zero code, so
        ' Return is not marked as handled after focus moves. The other KeyPress handlers end the
        ' same way.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and for the one gaining it. The
    ''' late-bound Checked test lets only the newly checked button write: FEEDTYPE=1 here, and
    ''' FEEDTYPE=2 for optIpr.
    ''' </summary>
    Private Sub optIpm_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpm.CheckedChanged
        If eventSender.Checked Then txtMiscCode.Text = ":C: FEEDTYPE=1" & vbCrLf
    End Sub

    ''' <summary>
    ''' Writes without testing Checked, so tabbing onto optIpm shows FEEDTYPE=1 even while optIpr is
    ''' still the checked button.
    ''' </summary>
    Private Sub optIpm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpm.Enter
        txtMiscCode.Text = ":C: FEEDTYPE=1" & vbCrLf
    End Sub

    Private Sub optIpm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optIpm.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Return sends focus to optIpr, and optIpr's own handler sends it back, so the two buttons
        ' form a two-step cycle.
        If KeyAscii = System.Windows.Forms.Keys.Return Then optIpr.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub optIpr_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.CheckedChanged
        If eventSender.Checked Then txtMiscCode.Text = ":C: FEEDTYPE=2" & vbCrLf
    End Sub

    Private Sub optIpr_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.Enter
        txtMiscCode.Text = ":C: FEEDTYPE=2" & vbCrLf
    End Sub

    Private Sub optIpr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optIpr.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then optIpm.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Every time optIpr loses focus, for any reason, focus is requested on optSeq(1). If focus
    ''' lands there, optSeq's Enter handler writes SEQ_CONFIG=0 into txtMiscCode and replaces the
    ''' FEEDTYPE line.
    ''' </summary>
    Private Sub optIpr_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optIpr.Leave
        optSeq(1).Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds txtHeaderCode from empty, so it holds exactly one SINGLE_MACROS line. The value is
    ''' YES when optMacroCall(1) is checked and NO otherwise, which covers optMacroCall(2).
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
    ''' Reads the group's checked state rather than the identity of the entered button. Tabbing onto
    ''' optMacroCall(2) while optMacroCall(1) is still checked therefore writes YES.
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
    ''' Return swaps focus between the two buttons, 1 to 2 and 2 to 1.
    ''' </summary>
    Private Sub optMacroCall_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optMacroCall.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = optMacroCall.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then optMacroCall(2).Focus()
            If Index = 2 Then optMacroCall(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the box, then each checked button appends its own line. With one button checked the
    ''' box holds a single QUAD line; for example, optQuad(3) gives ":QUAD=NO360".
    ''' </summary>
    Private Sub optQuad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optQuad.GetIndex(eventSender)
            txtHeaderCode.Text = ""
            If optQuad(1).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbCrLf
            If optQuad(2).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbCrLf
            If optQuad(3).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbCrLf
            If optQuad(4).Checked Then txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbCrLf
            ' chkCoord is enabled only while optQuad(5) is checked and is disabled for any other
            ' choice in this group.
            If optQuad(5).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbCrLf
                chkCoord.Enabled = True
            Else
                chkCoord.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the CheckedChanged handler, this one only ever enables chkCoord and never disables
    ''' it. Focusing a button therefore leaves chkCoord as it was unless optQuad(5) is checked.
    ''' </summary>
    Private Sub optQuad_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.Enter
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
    ''' Return sends focus out of this group into the optArc array. Index n goes to optArc(n + 1)
    ''' and index 5 wraps to optArc(1), so pressing Return on optQuad(2) focuses optArc(3).
    ''' </summary>
    Private Sub optQuad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optQuad.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = optQuad.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then optArc(2).Focus()
            If Index = 2 Then optArc(3).Focus()
            If Index = 3 Then optArc(4).Focus()
            If Index = 4 Then optArc(5).Focus()
            If Index = 5 Then optArc(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each time a category button becomes checked, the list is emptied and SectionCount is reset
    ''' to zero before the fixed names for that category are added. Names and counts from an earlier
    ''' category are never kept.
    ''' </summary>
    Private Sub optSection_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSection.CheckedChanged
        If eventSender.Checked Then
            ' Indexes 1 through 8 each load their own fixed list. Any other index leaves the list
            ' empty unless the optProbing check further down fills it.
            Dim Index As Short = optSection.GetIndex(eventSender)
            lstSectionList.Items.Clear()
            SectionCount = 0
            If Index = 1 Then
                lstSectionList.Items.Add("Init Tool Change")
                lstSectionList.Items.Add("Init Preload Tool Change")
                lstSectionList.Items.Add("Sub Tool Change")
                lstSectionList.Items.Add("Sub Preload Tool Change")
            End If
            If Index = 2 Then
                lstSectionList.Items.Add("Start of Tape")
                lstSectionList.Items.Add("Absolute Preset")
                lstSectionList.Items.Add("Program Stop")
                lstSectionList.Items.Add("End of Tape")
                lstSectionList.Items.Add("End of Tape Preload")
                lstSectionList.Items.Add("Post Comments")
                ' Category 2 also appends every non-empty MscSections entry from 0 through 200, in
                ' array order, after its six fixed names. MscSections must have at least 201
                ' elements, or this loop goes out of range.
                Dim A As Integer
                For A = 0 To 200
                    If MscSections(A) <> "" Then lstSectionList.Items.Add(MscSections(A))
                Next A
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
                lstSectionList.Items.Add("Rotate Multiaxis")
            End If
            ' This check runs after the category branches whatever button fired. A checked
            ' optProbing throws away the list just built, clears it and SectionCount again, and
            ' loads the probing sections instead.
            If optProbing.Checked Then
                lstSectionList.Items.Clear()
                SectionCount = 0
                lstSectionList.Items.Add("Line Move Probe Mill")
                lstSectionList.Items.Add("Rapid Move Probe Mill")
                lstSectionList.Items.Add("5axis Rapid Move Probe Mill")
                lstSectionList.Items.Add("Rapid Probe From Tool Change Mill")
                lstSectionList.Items.Add("5axis Rapid Probe From Tool Change Mill")
                lstSectionList.Items.Add("Rapid Z Up Probe Mill")
                lstSectionList.Items.Add("Last Rapid Z Up Probe Mill")
                lstSectionList.Items.Add("Rapid Z Down Probe Mill")
                lstSectionList.Items.Add("First Rapid Z Down Probe Mill")
                lstSectionList.Items.Add("Feed Z Probe Mill")
                lstSectionList.Items.Add("Probe Surface X Toolpath")
                lstSectionList.Items.Add("Probe Surface Y Toolpath")
                lstSectionList.Items.Add("Probe Surface Z Toolpath")
                lstSectionList.Items.Add("Probe Web X Toolpath")
                lstSectionList.Items.Add("Probe Web Y Toolpath")
                lstSectionList.Items.Add("Probe Pocket X Toolpath")
                lstSectionList.Items.Add("Probe Pocket Y Toolpath")
                lstSectionList.Items.Add("Probe Island Pocket X Toolpath")
                lstSectionList.Items.Add("Probe Island Pocket Y Toolpath")
                lstSectionList.Items.Add("Probe Boss Toolpath")
                lstSectionList.Items.Add("Probe Bore Toolpath")
                lstSectionList.Items.Add("Probe Island Bore Toolpath")
                lstSectionList.Items.Add("Probe 3point Boss Toolpath")
                lstSectionList.Items.Add("Probe 3point Bore Toolpath")
                lstSectionList.Items.Add("Probe 3point Island Bore Toolpath")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Buttons 1 to 3 write SEQ_CONFIG equal to the index minus one, enable txtSeq(1) to txtSeq(3),
    ''' and disable cmdCode(113).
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
            ' Every index above 3 writes SEQ_CONFIG=3, disables the three txtSeq boxes and enables
            ' cmdCode(113).
            If Index > 3 Then
                txtMiscCode.Text = ":C: SEQ_CONFIG=3" & vbCrLf
                txtSeq(1).Enabled = False
                txtSeq(2).Enabled = False
                txtSeq(3).Enabled = False
                cmdCode(113).Enabled = True
            End If
            ' This check must stay after the Index > 3 block, because it turns cmdCode(113) back
            ' off for index 4 only. Index 4 gives SEQ_CONFIG=3 with cmdCode(113) disabled, while
            ' indexes 5 and 6 leave it enabled.
            If Index = 4 Then
                cmdCode(113).Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the CheckedChanged logic for the focused button without testing Checked. Cycling
    ''' focus with Return therefore changes txtMiscCode and the enabled controls before any button
    ''' is checked. Keep both copies the same when changing either.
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
    ''' Return moves focus through all six buttons, 1 to 6 and back to 1. The literal 13 is the same
    ''' code as Keys.Return used elsewhere.
    ''' </summary>
    Private Sub optSeq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optSeq.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = optSeq.GetIndex(eventSender)
        Select Case KeyAscii
            Case 13
                If Index = 1 Then optSeq(2).Focus()
                If Index = 2 Then optSeq(3).Focus()
                If Index = 3 Then optSeq(4).Focus()
                If Index = 4 Then optSeq(5).Focus()
                If Index = 5 Then optSeq(6).Focus()
                If Index = 6 Then optSeq(1).Focus()
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds txtHeaderCode from empty as three lines for the checked button. 5AXIS_MILLING and
    ''' 4AXIS_Y_MILLING are FALSE in all three cases; only the 4AXIS_X_MILLING value varies, as
    ''' FALSE, TRUE or CENTER.
    ''' </summary>
    Private Sub optXAxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optXAxis.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optXAxis.GetIndex(eventSender)
            txtHeaderCode.Text = ""
            ' Button 1 re-enables the optYAxis and opt5Axis buttons that buttons 2 and 3 disable,
            ' and hides all four rotation and tilt label and box pairs.
            If optXAxis(1).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
                optYAxis(1).Enabled = True
                optYAxis(2).Enabled = True
                optYAxis(3).Enabled = True
                opt5Axis(1).Enabled = True
                opt5Axis(2).Enabled = True
                lblRotation.Visible = False
                txtRotation.Visible = False
                lblTilt.Visible = False
                txtTilt.Visible = False
                lblRotateTrailing.Visible = False
                txtRotateTrailing.Visible = False
                lblTiltTrailing.Visible = False
                txtTiltTrailing.Visible = False
            End If
            ' Buttons 2 and 3 differ only in the X value written. Both disable optYAxis and
            ' opt5Axis and show only the rotation and rotate-trailing fields, keeping the tilt
            ' fields hidden.
            If optXAxis(2).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=TRUE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
                optYAxis(1).Enabled = False
                optYAxis(2).Enabled = False
                optYAxis(3).Enabled = False
                opt5Axis(1).Enabled = False
                opt5Axis(2).Enabled = False
                lblRotation.Visible = True
                txtRotation.Visible = True
                lblTilt.Visible = False
                txtTilt.Visible = False
                lblRotateTrailing.Visible = True
                txtRotateTrailing.Visible = True
                lblTiltTrailing.Visible = False
                txtTiltTrailing.Visible = False
            End If
            If optXAxis(3).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=CENTER" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
                optYAxis(1).Enabled = False
                optYAxis(2).Enabled = False
                optYAxis(3).Enabled = False
                opt5Axis(1).Enabled = False
                opt5Axis(2).Enabled = False
                lblRotation.Visible = True
                txtRotation.Visible = True
                lblTilt.Visible = False
                txtTilt.Visible = False
                lblRotateTrailing.Visible = True
                txtRotateTrailing.Visible = True
                lblTiltTrailing.Visible = False
                txtTiltTrailing.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the CheckedChanged handler line for line but acts on focus. Change the two together
    ''' so the header text and the control states agree whichever event ran last.
    ''' </summary>
    Private Sub optXAxis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optXAxis.Enter
        Dim Index As Short = optXAxis.GetIndex(eventSender)
        txtHeaderCode.Text = ""
        If optXAxis(1).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
            optYAxis(1).Enabled = True
            optYAxis(2).Enabled = True
            optYAxis(3).Enabled = True
            opt5Axis(1).Enabled = True
            opt5Axis(2).Enabled = True
            lblRotation.Visible = False
            txtRotation.Visible = False
            lblTilt.Visible = False
            txtTilt.Visible = False
            lblRotateTrailing.Visible = False
            txtRotateTrailing.Visible = False
            lblTiltTrailing.Visible = False
            txtTiltTrailing.Visible = False
        End If
        If optXAxis(2).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=TRUE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
            optYAxis(1).Enabled = False
            optYAxis(2).Enabled = False
            optYAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            lblRotation.Visible = True
            txtRotation.Visible = True
            lblTilt.Visible = False
            txtTilt.Visible = False
            lblRotateTrailing.Visible = True
            txtRotateTrailing.Visible = True
            lblTiltTrailing.Visible = False
            txtTiltTrailing.Visible = False
        End If
        If optXAxis(3).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=CENTER" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
            optYAxis(1).Enabled = False
            optYAxis(2).Enabled = False
            optYAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            lblRotation.Visible = True
            txtRotation.Visible = True
            lblTilt.Visible = False
            txtTilt.Visible = False
            lblRotateTrailing.Visible = True
            txtRotateTrailing.Visible = True
            lblTiltTrailing.Visible = False
            txtTiltTrailing.Visible = False
        End If
    End Sub

End Class
