' Event handlers for the post configuration form, which turn control choices into configuration
' code text and keep menus, toolbar items and code buttons in step with the active page. Option
' buttons in optSection fill lstSectionList with the section names for one group. Option buttons
' in optSeq write a SEQ_CONFIG line to txtMiscCode and enable or disable the txtSeq boxes and
' cmdCode(113). txtMiscCode is a shared one-line preview that several handlers overwrite, so it
' shows whichever control last fired. The tab control's Enter handler sets focus, clipboard menu
' state and cmdCode button visibility per page, and the txtController handlers rebuild the Machine
' attribute text together with the controller block shown in txtMachCode.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

''' <summary>
''' Rebuilds the section list for the option button that has just been checked. Indexes 1 to 6 each
''' add a fixed set of names, and index 2 also adds the custom names from MscSections. Any other
''' index leaves the list empty.
''' </summary>
Private Sub optSection_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSection.CheckedChanged

' CheckedChanged also fires for the button that is being unchecked in the same group, so this
' guard keeps the list from being cleared and filled twice. eventSender is an Object, so Checked
' is resolved by late binding.
If eventSender.Checked Then

    ' Converts the sender into its position in the optSection control array, and that position
    ' selects the group of names.
    Dim Index As Short = optSection.GetIndex(eventSender)

    ' The list and SectionCount are reset together so that both start empty before the new group
    ' is added.
    lstSectionList.Items.Clear()
    SectionCount = 0
    If Index = 1 Then ' Acts as a Tool Change Button
        lstSectionList.Items.Add("Init Tool Change")
        lstSectionList.Items.Add("Init Tool Change Front")
        lstSectionList.Items.Add("Init Preload Tool Change")
        lstSectionList.Items.Add("Sub Tool Change")
        lstSectionList.Items.Add("Sub Tool Change Front")
        lstSectionList.Items.Add("Sub Preload Tool Change")
    End If

    ' This group gets sixteen fixed names, followed by any non-empty custom names.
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
        Dim i3 As Integer
        ' Scans slots 0 through 200 inclusive, which is 201 entries, so MscSections must have an
        ' upper bound of at least 200. Gaps are allowed and the order is kept: if only slots 0 and
        ' 5 hold names, exactly those two are added, in that order.
        For i3 = 0 To 200
            ' The empty Then branch means only non-empty slots are added. In Visual Basic, Nothing
            ' = "" is True for strings, so unset slots are skipped as well.
            If MscSections(i3) = "" Then
            Else
                lstSectionList.Items.Add(MscSections(i3))
            End If
        Next i3

    End If

    If Index = 3 Then
        lstSectionList.Items.Add("Rapid From Tool Change")
        lstSectionList.Items.Add("Rapid To Tool Change")
        lstSectionList.Items.Add("Rapid Pullout X")
        lstSectionList.Items.Add("Rapid Pullout Z")
        lstSectionList.Items.Add("Rapid Move")
        lstSectionList.Items.Add("Canned X Position")
        lstSectionList.Items.Add("Canned Z Position")

    End If

    If Index = 4 Then
        lstSectionList.Items.Add("Line Leadin Move")
        lstSectionList.Items.Add("Line Move")
        lstSectionList.Items.Add("Line Leadout Move")
        lstSectionList.Items.Add("Arc Move")
        lstSectionList.Items.Add("Radius Move")
    End If


    If Index = 5 Then 'Looks at Drill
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
''' Maps the checked sequence option to a SEQ_CONFIG value and sets the editing controls to match.
''' The same logic is repeated in optSeq_Enter, so both must be changed together.
''' </summary>
Private Sub optSeq_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSeq.CheckedChanged
    If eventSender.Checked Then

    Dim Index As Short = optSeq.GetIndex(eventSender)

' Indexes 1, 2 and 3 give SEQ_CONFIG values 0, 1 and 2, which is the index minus one. Each of them
' enables the three txtSeq boxes and disables cmdCode(113).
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
' This is Index >= 4. Index 5 or 6 gives SEQ_CONFIG=3 with the txtSeq boxes disabled and
' cmdCode(113) enabled.
If Not Index < 4 Then
    txtMiscCode.Text = ":C: SEQ_CONFIG=3" & vbCrLf
    txtSeq(1).Enabled = False
    txtSeq(2).Enabled = False
    txtSeq(3).Enabled = False
    cmdCode(113).Enabled = True
End If
' This must run after the block above: for index 4 it turns cmdCode(113) off again, so that button
' ends up enabled only for index 5 or above.
If Index = 4 Then
    cmdCode(113).Enabled = False
End If

    End If
End Sub
''' <summary>
''' Repeats the CheckedChanged logic when a sequence button gets focus, so the preview and control
''' states follow the focused button even before it is checked. Indexes below 1 change nothing.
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
If Not Index < 4 Then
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
''' Pressing Enter moves focus around the six sequence buttons in a cycle: 1 to 2, and so on through
''' 5 to 6, then 6 back to 1. The focus change raises optSeq_Enter on the target, which rewrites
''' txtMiscCode.
''' </summary>
Private Sub optSeq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optSeq.KeyPress
Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = optSeq.GetIndex(eventSender)

' Keys.Return has the value 13, the same as the carriage return character code, so it can be
' compared directly with KeyAscii.
If KeyAscii = System.Windows.Forms.Keys.Return Then
    If Index = 1 Then optSeq(2).Focus()
    If Index = 2 Then optSeq(3).Focus()
    If Index = 3 Then optSeq(4).Focus()
    If Index = 4 Then optSeq(5).Focus()
    If Index = 5 Then optSeq(6).Focus()
    If Index = 6 Then optSeq(1).Focus()
End If
' KeyAscii is not changed here, so the character is written back as typed. Handled is set only
' when a NUL character arrives.
eventArgs.KeyChar = Chr(KeyAscii)
If KeyAscii = 0 Then
    eventArgs.Handled = True
End If
End Sub
''' <summary>
''' A Static local keeps its value between calls. It is initialised once from the first selected
''' index and then overwritten on every change, so it holds the most recently selected tab.
''' </summary>
Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
    Static iLastIndex As Short = SSTab1.SelectedIndex
    iLastIndex = SSTab1.SelectedIndex

End Sub
''' <summary>
''' Runs when the tab control becomes the active control, not on every tab switch. For the selected
''' page it sets focus to a first control and sets the clipboard menus and toolbar items. Only the
''' Stop Codes page enables those menus.
''' </summary>
Private Sub SSTab1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.Enter
    ' Form.Height and Form.Width include the border and title bar, so the tab control is sized to
    ' the form's outer size.
    SSTab1.Height = Me.Height
SSTab1.Width = Me.Width

'General Page
If SSTab1.SelectedIndex = 0 Then
    txtMachineName.Focus()
    txtMachineName.SelectionStart = 0
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    ' Toolbar items are addressed by position (7, 8, 9 and 11). Inserting or removing items before
    ' them would move these states onto other buttons.
    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Options Page
If SSTab1.SelectedIndex = 1 Then
    chkNumFormat(1).Focus()

    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Sequence Page
If SSTab1.SelectedIndex = 2 Then
    ' Gives focus to whichever sequence button is checked. That raises optSeq_Enter, which
    ' refreshes txtMiscCode and the txtSeq states for this page.
    If optSeq(1).Checked = True Then
        optSeq(1).Focus()
    End If
    If optSeq(2).Checked = True Then
        optSeq(2).Focus()
    End If
    If optSeq(3).Checked = True Then
        optSeq(3).Focus()
    End If
    If optSeq(4).Checked = True Then
        optSeq(4).Focus()
    End If
    If optSeq(5).Checked = True Then
        optSeq(5).Focus()
    End If
     If optSeq(6).Checked = True Then
        optSeq(6).Focus()
    End If
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False

    ' The lathe tool label, combo box and frame are shown only when Product equals this literal;
    ' any other value hides all three.
    If Product = "ProCAM" Then
        lblLatheTools.Visible = True
        cboLatheTools.Visible = True
        fraTools.Visible = True
    Else
        lblLatheTools.Visible = False
        cboLatheTools.Visible = False
        fraTools.Visible = False
    End If
End If

'Feature Definition : Profile Page
If SSTab1.SelectedIndex = 3 Then

 chkProfile(1).Focus()
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Drill Page
If SSTab1.SelectedIndex = 4 Then
   chkDrill(1).Focus()
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Bar Page
If SSTab1.SelectedIndex = 5 Then

    chkBar(1).Focus()
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Canned page
If SSTab1.SelectedIndex = 6 Then

End If

'Post Page
If SSTab1.SelectedIndex = 7 Then
    chkSetupProNum.Focus()

    mnuUndo.Enabled = False
    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Spindle Control Page
If SSTab1.SelectedIndex = 8 Then
    chkProStop.Focus()
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End If

'Stop Codes Page
If SSTab1.SelectedIndex = 9 Then
    ' Buttons 13, 14, 15, 25, 26 and 36 start disabled, and each is re-enabled by its own check
    ' box. CheckState converts to Boolean: Unchecked (0) gives False, while Checked (1) and
    ' Indeterminate (2) both give True.
    mnuUndo.Enabled = True
    mnuCut.Enabled = True
    mnuCopy.Enabled = True
    mnuPaste.Enabled = True
    cmdCode(13).Enabled = False
    cmdCode(14).Enabled = False
    cmdCode(15).Enabled = False
    cmdCode(25).Enabled = False
    cmdCode(26).Enabled = False
    cmdCode(36).Enabled = False
    If chkZPreset.CheckState Then
        cmdCode(13).Enabled = True
    End If
    If chkXPreset.CheckState Then
        cmdCode(14).Enabled = True
    End If
    If chkWPreset.CheckState Then
        cmdCode(15).Enabled = True
    End If
    If chkUPreset.CheckState Then
        cmdCode(25).Enabled = True
    End If
    If chkMaxrpm.CheckState Then
        cmdCode(26).Enabled = True
    End If
    If chkStartSync.CheckState Then
        cmdCode(36).Enabled = True
    End If
    ' Visibility is reset on every visit before the option-based hiding runs. A change to optA,
    ' optB or optC therefore takes effect the next time this page is entered. cmdCode(46) is not
    ' touched here, and the array must reach index 124.
    Dim i As Integer
    For i = 1 To 45
      cmdCode(i).Visible = True
    Next
    For i = 47 To 124
      cmdCode(i).Visible = True
    Next
    ' Buttons 47, 48, 49, 93, 102, 111, 112, 122 and 124 are hidden only when optA is checked.
    If optA.Checked = True Then
      cmdCode(47).Visible = False
      cmdCode(48).Visible = False
      cmdCode(49).Visible = False
      cmdCode(93).Visible = False
      cmdCode(102).Visible = False
      cmdCode(111).Visible = False
      cmdCode(112).Visible = False
      cmdCode(122).Visible = False
      cmdCode(124).Visible = False
    End If
    If optC.Checked = True Then
      cmdCode(16).Visible = False
      cmdCode(17).Visible = False
      cmdCode(18).Visible = False
      cmdCode(28).Visible = False
      cmdCode(29).Visible = False
      cmdCode(30).Visible = False
      cmdCode(31).Visible = False
      cmdCode(32).Visible = False
    End If
    ' As a worked case, with optB checked this block hides 79, 81, 95 to 100 and 123, and the
    ' block further down also hides 27, 51, 52, 53 and 101.
    If optA.Checked = True Or optB.Checked = True Then
      cmdCode(79).Visible = False
      cmdCode(81).Visible = False
      cmdCode(95).Visible = False
      cmdCode(96).Visible = False
      cmdCode(97).Visible = False
      cmdCode(98).Visible = False
      cmdCode(99).Visible = False
      cmdCode(100).Visible = False
      cmdCode(123).Visible = False
    End If
    ' Together with the block above, cmdCode(123) is hidden whenever optA, optB or optC is
    ' checked, so it is visible only when none of the three is checked.
    If optA.Checked = True Or optC.Checked = True Then
      cmdCode(123).Visible = False
    End If
    ' Buttons 27, 51, 52, 53 and 101 stay visible only when neither optB nor optC is checked.
    If optB.Checked = True Or optC.Checked = True Then
      cmdCode(27).Visible = False
      cmdCode(51).Visible = False
      cmdCode(52).Visible = False
      cmdCode(53).Visible = False
      cmdCode(101).Visible = False
    End If
End If

End Sub
''' <summary>
''' Converts the event into VB6-style values. Integer division turns MouseButtons.Left
''' (&amp;H100000) into 1 and Right (&amp;H200000) into 2. Shift (&amp;H10000) becomes 1, Control
''' becomes 2 and Alt becomes 4, with combinations adding up. Coordinates are converted to twips,
''' though only Button is used here.
''' </summary>
Private Sub SSTab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseUp
    Dim Button As Short = eventArgs.Button \ &H100000
    Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
    Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
    Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

    ' Is compares references, so this matches when the form's cursor was set from Cursors.Help.
    ' Releasing the left button then restores the default cursor.
    If (Me.Cursor Is System.Windows.Forms.Cursors.Help) Then
        If (Button = 1) Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If
    End If

End Sub

Private Sub tmrCheckKey_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrCheckKey.Tick


End Sub
''' <summary>
''' Rewrites the whole preview on every keystroke, with no validation. For example, "0.5" gives ":C:
''' ARC_ROUNDING_POINT=0.5" followed by CRLF, and an empty box gives the key with nothing after the
''' equals sign.
''' </summary>
Private Sub txtArcRound_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.TextChanged

txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
End Sub

''' <summary>
''' txtMiscCode is shared with other fields, so entering this box restores its own line in the
''' preview.
''' </summary>
Private Sub txtArcRound_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.Enter

txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf

End Sub
''' <summary>
''' Enter moves focus to chkSmallArc, and every other key passes through unchanged.
''' </summary>
Private Sub txtArcRound_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtArcRound.KeyPress
Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
If KeyAscii = System.Windows.Forms.Keys.Return Then chkSmallArc.Focus()
eventArgs.KeyChar = Chr(KeyAscii)
If KeyAscii = 0 Then
    eventArgs.Handled = True
End If
End Sub

''' <summary>
''' Entering the box makes it read-only. The Leave handler sets Enabled, not ReadOnly, so the box
''' stays read-only after focus leaves.
''' </summary>
Private Sub txtAttachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Enter
    txtAttachCode.ReadOnly = True

End Sub

Private Sub txtAttachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Leave
    txtAttachCode.Enabled = True
End Sub

''' <summary>
''' Applies the same clipboard menu and toolbar states that most tab pages use.
''' </summary>
Private Sub txtCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCode.Enter
    mnuUndo.Enabled = False

    mnuCut.Enabled = False
    mnuCopy.Enabled = False
    mnuPaste.Enabled = False

    tbrToolBar.Items(7).Enabled = False
    tbrToolBar.Items(8).Enabled = False
    tbrToolBar.Items(9).Enabled = False
    tbrToolBar.Items(11).Enabled = False
End Sub


''' <summary>
''' Rebuilds the Machine text from an empty string on every change, so the blocks are replaced
''' rather than added again. Machine gets three attribute blocks in order: machine name, controller
''' type, then a shorter traverse rate block. Each block starts with a dashed separator and ends
''' with :ATTREND.
''' </summary>
Private Sub txtController_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.TextChanged
     Machine = ""
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
    ' The machine name is read at the moment this handler runs. Editing txtMachineName does not
    ' rebuild Machine through this handler.
    Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
    ' The controller text is inserted verbatim. For example, "ABC" produces the line
    ' ":ATTRDEFAULT=ABC".
    Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf

    ' txtMachCode shows only the controller block, built as a copy of the one in Machine. Any
    ' change to that block has to be made in both places here and in txtController_Click.
    txtMachCode.Text = ""
    txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

    ' The traverse block is added after txtMachCode has been built, so it appears only in Machine.
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=10" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
End Sub
''' <summary>
''' Produces the same Machine and txtMachCode text as the TextChanged handler. A click therefore
''' refreshes the machine name and traverse values even when the controller text has not changed.
''' The two handlers must be kept in step.
''' </summary>
Private Sub txtController_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Click

    Machine = ""
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf
    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=60" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
    Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
    Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
    Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
    Machine = Machine & ":ATTRUSED=1" & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf

    txtMachCode.Text = ""
    txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
    txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

    Machine = Machine & "*-----------------------------------" & vbCrLf
    Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
    Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
    Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
    Machine = Machine & ":ATTRSEL=N" & vbCrLf
    Machine = Machine & ":ATTRINLEN=10" & vbCrLf
    Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
    Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
    Machine = Machine & ":ATTREND" & vbCrLf

End Sub

End Class
