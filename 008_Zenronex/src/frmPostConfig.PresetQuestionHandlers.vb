' Keeps the controls of a post-configuration form in step with each other and with shared arrays
' in Module1. Checkbox handlers write fixed directive strings into txtMiscCode or txtHeaderCode,
' or switch a preset's text box, label and button on and off together, and optSpindleOp rebuilds
' lstSectionList and resets Module1.SectionCount. Each preset paste button takes one entry from
' Module1.CModal or Module1.NonModal, chosen by optModal(1), and passes it through the clipboard
' into c. It then stores the whole of c.Text in SavedSections or in
' Module1.SectionNumber(SectionCount). cmdPostOpSelect and cmdPostOpUnselect set or clear a batch
' of answers, and when they change chkSpindleOpWorkCoord, its handler rebuilds the attach block in
' txtAttachCode.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The CheckedChanged, Click and Enter handlers of chkFilePerTurret all write the same
    ''' directive, so txtMiscCode matches the box whether it changes in code, is clicked, or gets
    ''' focus. The sense is inverted: checked gives NOT_USING_MULTIPLE_FILES=NO and unchecked gives
    ''' =YES. The whole text box is overwritten, so this replaces any directive that chkSeqPerTurret
    ''' put there.
    ''' </summary>
    Private Sub chkFilePerTurret_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilePerTurret.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=NO"
        Else
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=YES"
        End If
    End Sub

    ''' <summary>
    ''' On a mouse click, Checked already holds the new state when Click is raised, so this repeats
    ''' the result that CheckedChanged has just written.
    ''' </summary>
    Private Sub chkFilePerTurret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilePerTurret.Click
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=NO"
        Else
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=YES"
        End If
    End Sub

    ''' <summary>
    ''' Enter refreshes the text when focus arrives. Because txtMiscCode is shared with
    ''' chkSeqPerTurret, tabbing back to this box restores its own directive in place of the other
    ''' one.
    ''' </summary>
    Private Sub chkFilePerTurret_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilePerTurret.Enter
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=NO"
        Else
            txtMiscCode.Text = ":C: NOT_USING_MULTIPLE_FILES=YES"
        End If

    End Sub

    ''' <summary>
    ''' Unlike chkFilePerTurret, the sense here is direct: checked gives SEQ_NUMBERS_PER_TURRET=YES.
    ''' Both boxes write to txtMiscCode, and whichever handler ran last decides its content.
    ''' </summary>
    Private Sub chkSeqPerTurret_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeqPerTurret.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=YES"
        Else
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=NO"
        End If

    End Sub

    ''' <summary>
    ''' Runs after CheckedChanged on a click and writes the same text again.
    ''' </summary>
    Private Sub chkSeqPerTurret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeqPerTurret.Click
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=YES"
        Else
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=NO"
        End If

    End Sub

    ''' <summary>
    ''' Reasserts this box's directive in the shared txtMiscCode when focus lands on it.
    ''' </summary>
    Private Sub chkSeqPerTurret_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeqPerTurret.Enter
        If CType(sender, CheckBox).Checked Then
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=YES"
        Else
            txtMiscCode.Text = ":C: SEQ_NUMBERS_PER_TURRET=NO"
        End If

    End Sub

    ''' <summary>
    ''' Enabling fraSetupQuestions also makes its child controls usable, and disabling it greys them
    ''' out. Their Checked values are left as they are, and only cmdPostOpSelect and
    ''' cmdPostOpUnselect set those.
    ''' </summary>
    Private Sub chkTurnOperSetup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTurnOperSetup.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            fraSetupQuestions.Enabled = True
        Else
            fraSetupQuestions.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Gives the same result as CheckedChanged, which has already run by the time Click is raised.
    ''' </summary>
    Private Sub chkTurnOperSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTurnOperSetup.Click
        If CType(sender, CheckBox).Checked Then
            fraSetupQuestions.Enabled = True
        Else
            fraSetupQuestions.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the frame state correct even if chkTurnOperSetup was changed without raising the other
    ''' two events.
    ''' </summary>
    Private Sub chkTurnOperSetup_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTurnOperSetup.Enter
        If CType(sender, CheckBox).Checked Then
            fraSetupQuestions.Enabled = True
        Else
            fraSetupQuestions.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Radio buttons raise CheckedChanged both on losing and on gaining the check, so this clears
    ''' the list and zeroes Module1.SectionCount in both cases but refills the list only when
    ''' optSpindleOp becomes checked. SectionCount at 0 means the paste buttons' Else branch writes
    ''' into SectionNumber(0) afterwards.
    ''' </summary>
    Private Sub optSpindleOp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSpindleOp.CheckedChanged
        lstSectionList.Items.Clear()
        Module1.SectionCount = 0
        If optSpindleOp.Checked = True Then
            ' The twenty entries take list indices 0 to 19, from "Transfer Startup" at 0 to
            ' "Transfer End" at 19. With this list, a paste never takes the SelectedIndex > 31
            ' path into SavedSections.
            lstSectionList.Items.Add("Transfer Startup")
            lstSectionList.Items.Add("Output Spindle State")
            lstSectionList.Items.Add("Output Chuck Open")
            lstSectionList.Items.Add("Output Chuck Close")
            lstSectionList.Items.Add("Output Arbor Open")
            lstSectionList.Items.Add("Output Arbor Close")
            lstSectionList.Items.Add("Output Collet Open")
            lstSectionList.Items.Add("Output Collet Close")
            lstSectionList.Items.Add("Output Spindle Orientation")
            lstSectionList.Items.Add("Output Spindle Comment")
            lstSectionList.Items.Add("Output Spindle Comnmand")
            lstSectionList.Items.Add("Output Feedrate")
            lstSectionList.Items.Add("Output Speed")
            lstSectionList.Items.Add("Output Reference Point")
            lstSectionList.Items.Add("Output Rapid Spindle to Position")
            lstSectionList.Items.Add("Output Feed Spindle to Position")
            lstSectionList.Items.Add("Output Spindle Sync")
            lstSectionList.Items.Add("Output Rapid Spindle To Home")
            lstSectionList.Items.Add("Output Feed Spindle To Home")
            lstSectionList.Items.Add("Transfer End")
        End If
    End Sub

    ''' <summary>
    ''' Each preset checkbox enables or disables its text box, its label and its insert button as
    ''' one group, so none of them can be used while the box is off. This group uses the
    ''' control-array element cmdCode(13) and not a named button.
    ''' </summary>
    Private Sub chkRear1MainZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear1MainZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear1MainZPreset.Enabled = True
            lblRear1MainZPreset.Enabled = True
            cmdCode(13).Enabled = True
        Else
            txtRear1MainZPreset.Enabled = False
            lblRear1MainZPreset.Enabled = False
            cmdCode(13).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses cmdCode(14) as its button.
    ''' </summary>
    Private Sub chkRear1MainXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear1MainXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear1MainXPreset.Enabled = True
            lblRear1MainXPreset.Enabled = True
            cmdCode(14).Enabled = True
        Else
            txtRear1MainXPreset.Enabled = False
            lblRear1MainXPreset.Enabled = False
            cmdCode(14).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear1SubZPreset, whose click handler below inserts entry 126 of CModal or NonModal.
    ''' </summary>
    Private Sub chkRear1SubZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear1SubZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear1SubZPreset.Enabled = True
            lblRear1SubZPreset.Enabled = True
            cmdRear1SubZPreset.Enabled = True
        Else
            txtRear1SubZPreset.Enabled = False
            lblRear1SubZPreset.Enabled = False
            cmdRear1SubZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear1SubXPreset, which inserts entry 127.
    ''' </summary>
    Private Sub chkRear1SubXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear1SubXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear1SubXPreset.Enabled = True
            lblRear1SubXPreset.Enabled = True
            cmdRear1SubXPreset.Enabled = True
        Else
            txtRear1SubXPreset.Enabled = False
            lblRear1SubXPreset.Enabled = False
            cmdRear1SubXPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses cmdCode(15) as its button.
    ''' </summary>
    Private Sub chkFront1MainZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront1MainZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront1MainZPreset.Enabled = True
            lblFront1MainZPreset.Enabled = True
            cmdCode(15).Enabled = True
        Else
            txtFront1MainZPreset.Enabled = False
            lblFront1MainZPreset.Enabled = False
            cmdCode(15).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses cmdCode(25), so the cmdCode indices across the groups (13, 14, 15, 25, 36) do not
    ''' follow the order of the checkboxes.
    ''' </summary>
    Private Sub chkFront1MainXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront1MainXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront1MainXPreset.Enabled = True
            lblFront1MainXPreset.Enabled = True
            cmdCode(25).Enabled = True
        Else
            txtFront1MainXPreset.Enabled = False
            lblFront1MainXPreset.Enabled = False
            cmdCode(25).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdFront1SubZPreset, which inserts entry 132.
    ''' </summary>
    Private Sub chkFront1SubZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront1SubZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront1SubZPreset.Enabled = True
            lblFront1SubZPreset.Enabled = True
            cmdFront1SubZPreset.Enabled = True
        Else
            txtFront1SubZPreset.Enabled = False
            lblFront1SubZPreset.Enabled = False
            cmdFront1SubZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdFront1SubXPreset, which inserts entry 133.
    ''' </summary>
    Private Sub chkFront1SubXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront1SubXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront1SubXPreset.Enabled = True
            lblFront1SubXPreset.Enabled = True
            cmdFront1SubXPreset.Enabled = True
        Else
            txtFront1SubXPreset.Enabled = False
            lblFront1SubXPreset.Enabled = False
            cmdFront1SubXPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear2MainZPreset, which inserts entry 128.
    ''' </summary>
    Private Sub chkRear2MainZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear2MainZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear2MainZPreset.Enabled = True
            lblRear2MainZPreset.Enabled = True
            cmdRear2MainZPreset.Enabled = True
        Else
            txtRear2MainZPreset.Enabled = False
            lblRear2MainZPreset.Enabled = False
            cmdRear2MainZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear2MainXPreset, which inserts entry 129.
    ''' </summary>
    Private Sub chkRear2MainXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear2MainXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear2MainXPreset.Enabled = True
            lblRear2MainXPreset.Enabled = True
            cmdRear2MainXPreset.Enabled = True
        Else
            txtRear2MainXPreset.Enabled = False
            lblRear2MainXPreset.Enabled = False
            cmdRear2MainXPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear2SubZPreset, which inserts entry 130.
    ''' </summary>
    Private Sub chkRear2SubZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear2SubZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear2SubZPreset.Enabled = True
            lblRear2SubZPreset.Enabled = True
            cmdRear2SubZPreset.Enabled = True
        Else
            txtRear2SubZPreset.Enabled = False
            lblRear2SubZPreset.Enabled = False
            cmdRear2SubZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdRear2SubXPreset, which inserts entry 131.
    ''' </summary>
    Private Sub chkRear2SubXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRear2SubXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtRear2SubXPreset.Enabled = True
            lblRear2SubXPreset.Enabled = True
            cmdRear2SubXPreset.Enabled = True
        Else
            txtRear2SubXPreset.Enabled = False
            lblRear2SubXPreset.Enabled = False
            cmdRear2SubXPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdFront2MainZPreset, which inserts entry 134.
    ''' </summary>
    Private Sub chkFront2MainZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront2MainZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront2MainZPreset.Enabled = True
            lblFront2MainZPreset.Enabled = True
            cmdFront2MainZPreset.Enabled = True
        Else
            txtFront2MainZPreset.Enabled = False
            lblFront2MainZPreset.Enabled = False
            cmdFront2MainZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdFront2MainXPreset, which inserts entry 135.
    ''' </summary>
    Private Sub chkFront2MainXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront2MainXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront2MainXPreset.Enabled = True
            lblFront2MainXPreset.Enabled = True
            cmdFront2MainXPreset.Enabled = True
        Else
            txtFront2MainXPreset.Enabled = False
            lblFront2MainXPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Gates cmdFront2SubZPreset, which inserts entry 136.
    ''' </summary>
    Private Sub chkFront2SubZPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront2SubZPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront2SubZPreset.Enabled = True
            lblFront2SubZPreset.Enabled = True
            cmdFront2SubZPreset.Enabled = True
        Else
            txtFront2SubZPreset.Enabled = False
            lblFront2SubZPreset.Enabled = False
            cmdFront2SubZPreset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This last group goes back to the control array and uses cmdCode(36).
    ''' </summary>
    Private Sub chkFront2SubXPreset_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFront2SubXPreset.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtFront2SubXPreset.Enabled = True
            lblFront2SubXPreset.Enabled = True
            cmdCode(36).Enabled = True
        Else
            txtFront2SubXPreset.Enabled = False
            lblFront2SubXPreset.Enabled = False
            cmdCode(36).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This directive goes to txtHeaderCode, not to txtMiscCode, so it never overwrites the turret
    ''' directives. It has no ":C:" prefix, and its values are TRUE and FALSE, not YES and NO.
    ''' </summary>
    Private Sub chkGenericPost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenericPost.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            txtHeaderCode.Text = ":GENERIC_POST=TRUE"
        Else
            txtHeaderCode.Text = ":GENERIC_POST=FALSE"
        End If

    End Sub

    ''' <summary>
    ''' Repeats the CheckedChanged result after a mouse click.
    ''' </summary>
    Private Sub chkGenericPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenericPost.Click
        If CType(sender, CheckBox).Checked Then
            txtHeaderCode.Text = ":GENERIC_POST=TRUE"
        Else
            txtHeaderCode.Text = ":GENERIC_POST=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' Writes the header directive again when the box gets focus.
    ''' </summary>
    Private Sub chkGenericPost_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGenericPost.Enter
        If CType(sender, CheckBox).Checked Then
            txtHeaderCode.Text = ":GENERIC_POST=TRUE"
        Else
            txtHeaderCode.Text = ":GENERIC_POST=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' optModal(1) selects the source array, and entry 128 is taken from CModal or NonModal and
    ''' turned into text by CStr. The clipboard is cleared and then set, so anything the user had
    ''' copied before is replaced by the snippet.
    ''' </summary>
    Private Sub cmdRear2MainZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear2MainZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(128)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(128)))
        End If
        ' GetText runs right after SetText, so the text handed to c.SelectedText is the entry
        ' chosen above.
        c.SelectedText = My.Computer.Clipboard.GetText()
        ' The snippet is pasted into c, and then the whole of c.Text is stored, not just the
        ' snippet. When a section at list index 32 or above is selected under optSection(2), it
        ' goes to SavedSections(index - 32). For example, index 35 goes to slot 3. Any other
        ' selection writes to SectionNumber(SectionCount).
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            ' Only indices 32 to 200 match a pass of this loop, so a selected index above 200
            ' stores nothing. The loop gives the same result as indexing SavedSections directly
            ' with SelectedIndex - 32.
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            ' SectionCount is not incremented here, so repeated pastes overwrite the same slot,
            ' each time with the full c.Text. This branch also runs when nothing is selected
            ' (SelectedIndex -1) and when the index is 31 or less.
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as cmdRear2MainZPreset_Click, using entry 126.
    ''' </summary>
    Private Sub cmdRear1SubZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear1SubZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(126)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(126)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        ' For example, with optSection(2) checked and SelectedIndex 31, the condition is false, so
        ' the text goes to SectionNumber(SectionCount) and not to SavedSections.
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 127.
    ''' </summary>
    Private Sub cmdRear1SubXPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear1SubXPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(127)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(127)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        ' For example, SelectedIndex 200 is the highest index the loop matches, and it stores into
        ' SavedSections(168).
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 132.
    ''' </summary>
    Private Sub cmdFront1SubZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFront1SubZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(132)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(132)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        ' Both operands of And are always evaluated, and since both are plain property reads, the
        ' order does not matter.
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 133.
    ''' </summary>
    Private Sub cmdFront1SubXPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFront1SubXPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(133)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(133)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 129.
    ''' </summary>
    Private Sub cmdRear2MainXPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear2MainXPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(129)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(129)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 134.
    ''' </summary>
    Private Sub cmdFront2MainZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFront2MainZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(134)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(134)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 135.
    ''' </summary>
    Private Sub cmdFront2MainXPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFront2MainXPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(135)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(135)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 130.
    ''' </summary>
    Private Sub cmdRear2SubZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear2SubZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(130)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(130)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 131.
    ''' </summary>
    Private Sub cmdRear2SubXPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRear2SubXPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(131)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(131)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 136.
    ''' </summary>
    Private Sub cmdFront2SubZPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFront2SubZPreset.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(136)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(136)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using entry 137.
    ''' </summary>
    Private Sub _cmdCode_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdCode_36.Click
        Dim I As Integer
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.CModal(137)))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CStr(Module1.NonModal(137)))
        End If
        c.SelectedText = My.Computer.Clipboard.GetText()
        ' With optSection(2) unchecked, any selected index goes to SectionNumber(SectionCount),
        ' even one above 31.
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 31 Then
            For I = 32 To 200
                If lstSectionList.SelectedIndex = I Then
                    SavedSections(I - 32) = c.Text
                End If
            Next I
        Else
            Module1.SectionNumber(Module1.SectionCount) = c.Text
        End If
    End Sub

    ''' <summary>
    ''' Fills in the default answers. Both chkOperCW boxes are checked and the stop labels show M00
    ''' and M01. Each follow-up group is then enabled and ticked only if its gating option is on:
    ''' chkDualSpindle for the spindle-operation frame, chkTurnOperSetup for the setup questions.
    ''' Within each group, chkWorkSubCoordinates decides whether the sub work coordinate box may be
    ''' used at all.
    ''' </summary>
    Private Sub cmdPostOpSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPostOpSelect.Click
        chkOperCW(1).Checked = True
        lblProStop.Text = "M00"
        chkOperCW(2).Checked = True
        lblOptStop.Text = "M01"

        If chkDualSpindle.Checked = True Then
            fraLatheSpindleOperation.Enabled = True
            ' Setting Checked raises CheckedChanged only when the value actually changes. When it
            ' does, the txtAttachCode rebuild runs at this point and reads the sub work coord,
            ' coolant and spindle code boxes as they were before the next lines set them.
            chkSpindleOpWorkCoord.Checked = True
            If chkWorkSubCoordinates.Checked = True Then
                chkSpindleOpSubWorkCoord.Enabled = True
                chkSpindleOpSubWorkCoord.Checked = True
            Else
                ' When chkWorkSubCoordinates is off, the box is both disabled and unchecked, so
                ' the rebuild of txtAttachCode never adds a "sub work coord" line for it.
                chkSpindleOpSubWorkCoord.Enabled = False
                chkSpindleOpSubWorkCoord.Checked = False
            End If
            chkSpindleOpCoolant.Checked = True
            chkSpindleOpSpindleCode.Checked = True
        Else
            ' Without a second spindle, the frame is disabled and all four answers are cleared.
            ' Clearing chkSpindleOpWorkCoord rebuilds txtAttachCode only if that box was checked
            ' before.
            fraLatheSpindleOperation.Enabled = False
            chkSpindleOpWorkCoord.Checked = False
            chkSpindleOpSubWorkCoord.Checked = False
            chkSpindleOpCoolant.Checked = False
            chkSpindleOpSpindleCode.Checked = False
        End If
        ' Here Enabled is set directly and does not depend on the chkTurnOperSetup handlers having
        ' run.
        If chkTurnOperSetup.Checked = True Then
            fraSetupQuestions.Enabled = True
            chkSetupQuestionsAbsInc.Checked = True
            chkSetupQuestionsWorkCoord.Checked = True
            If chkWorkSubCoordinates.Checked = True Then
                chkSetupQuestionsSubWorkCoord.Enabled = True
                chkSetupQuestionsSubWorkCoord.Checked = True
            Else
                chkSetupQuestionsSubWorkCoord.Enabled = False
                chkSetupQuestionsSubWorkCoord.Checked = False
            End If
            chkSetupQuestionsCoolant.Checked = True
        Else
            ' The setup questions are cleared as well as disabled, so no stale ticks stay behind
            ' the greyed-out frame.
            fraSetupQuestions.Enabled = False
            chkSetupQuestionsAbsInc.Checked = False
            chkSetupQuestionsWorkCoord.Checked = False
            chkSetupQuestionsSubWorkCoord.Checked = False
            chkSetupQuestionsCoolant.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors cmdPostOpSelect but clears every answer and blanks both stop labels. The frames'
    ''' Enabled state still follows chkDualSpindle and chkTurnOperSetup, so the user can tick items
    ''' again by hand after unselecting.
    ''' </summary>
    Private Sub cmdPostOpUnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPostOpUnselect.Click
        chkOperCW(1).Checked = False
        lblProStop.Text = ""
        chkOperCW(2).Checked = False
        lblOptStop.Text = ""

        If chkDualSpindle.Checked = True Then
            fraLatheSpindleOperation.Enabled = True
            ' When this box was checked, clearing it raises CheckedChanged and rebuilds
            ' txtAttachCode before the other three boxes are cleared. The block can then still
            ' list sub work coord, coolant or spindle code.
            chkSpindleOpWorkCoord.Checked = False
            If chkWorkSubCoordinates.Checked = True Then
                chkSpindleOpSubWorkCoord.Enabled = True
                chkSpindleOpSubWorkCoord.Checked = False
            Else
                ' The enabled state of the sub work coordinate box keeps following
                ' chkWorkSubCoordinates here, just as in cmdPostOpSelect.
                chkSpindleOpSubWorkCoord.Enabled = False
                chkSpindleOpSubWorkCoord.Checked = False
            End If
            chkSpindleOpCoolant.Checked = False
            chkSpindleOpSpindleCode.Checked = False
        Else
            ' This branch clears the same four boxes as the one above; only the frame's Enabled
            ' value differs.
            fraLatheSpindleOperation.Enabled = False
            chkSpindleOpWorkCoord.Checked = False
            chkSpindleOpSubWorkCoord.Checked = False
            chkSpindleOpCoolant.Checked = False
            chkSpindleOpSpindleCode.Checked = False
        End If
        ' The setup frame stays enabled while chkTurnOperSetup is on, even though all its answers
        ' are cleared.
        If chkTurnOperSetup.Checked = True Then
            fraSetupQuestions.Enabled = True
            chkSetupQuestionsAbsInc.Checked = False
            chkSetupQuestionsWorkCoord.Checked = False
            If chkWorkSubCoordinates.Checked = True Then
                chkSetupQuestionsSubWorkCoord.Enabled = True
                chkSetupQuestionsSubWorkCoord.Checked = False
            Else
                chkSetupQuestionsSubWorkCoord.Enabled = False
                chkSetupQuestionsSubWorkCoord.Checked = False
            End If
            chkSetupQuestionsCoolant.Checked = False
        Else
            ' Both branches leave every setup-question box unchecked; only Enabled and the sub
            ' work coordinate box's state differ.
            fraSetupQuestions.Enabled = False
            chkSetupQuestionsAbsInc.Checked = False
            chkSetupQuestionsWorkCoord.Checked = False
            chkSetupQuestionsSubWorkCoord.Checked = False
            chkSetupQuestionsCoolant.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the attach block from the current state of all four spindle-operation boxes,
    ''' although this handler is wired to chkSpindleOpWorkCoord alone. The block has a separator
    ''' line, an OPERID line, one OPERLIST line per checked box in the fixed order work coord, sub
    ''' work coord, coolant, spindle code, and then OPEREND. Each line ends in vbCrLf. For example,
    ''' with only coolant and spindle code checked, the block is five lines: separator, OPERID,
    ''' coolant, spindle code, OPEREND.
    ''' </summary>
    Private Sub chkSpindleOpWorkCoord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSpindleOpWorkCoord.CheckedChanged
        ' Emptying the text first makes every run a full rebuild, so firing the event again never
        ' duplicates lines.
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=LATHE_SPINDLE_OP" & vbCrLf
        If chkSpindleOpWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        ' This line depends on chkSpindleOpSubWorkCoord, which can only be checked while the
        ' form-wide chkWorkSubCoordinates option is on.
        If chkSpindleOpSubWorkCoord.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        ' Coolant and spindle code are read at the moment this handler runs. Changing those boxes
        ' later does not, through this handler, update the block.
        If chkSpindleOpCoolant.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkSpindleOpSpindleCode.Checked = True Then
            txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If
        ' OPEREND is always appended. With no box checked, the block is three lines: separator,
        ' OPERID and OPEREND.
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
End Class
