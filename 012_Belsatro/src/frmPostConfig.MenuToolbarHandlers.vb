' Handles the post configuration form's menu, toolbar and a few control events. Five
' radius/diameter combo boxes each rewrite txtMiscCode with a two-line CALC_INIT_CODES section.
' The file and exit commands share one Yes/No/Cancel save prompt; each answer then saves through
' SaveSource, reopens through OpenSource, shows another form, or launches post.exe and ends the
' program. Cut, copy and paste act on txtWindow when tab 14 is selected and on txtMillSections
' otherwise, first storing the whole text in UndoList or UndoMillList so that UndoText or
' UndoMillText can restore it. Help items open HTML Help files from the application folder.
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Private Sub cboTurning_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTurning.SelectedIndexChanged

        ' Radius writes 1 and Diameter writes 2 into the RAD_OR_DIAM(LAX) line, and any other item
        ' leaves txtMiscCode as it was. The first assignment replaces the whole box, so earlier
        ' content is lost, including the line written by another of these combo boxes. The most
        ' recent choice across the five boxes wins.
        If cboTurning.SelectedItem = "Radius" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(LAX)=1" & vbCrLf
        End If
        If cboTurning.SelectedItem = "Diameter" Then
            ' For Diameter the box ends up holding two CRLF-terminated lines: the section header
            ' and :C: RAD_OR_DIAM(LAX)=2.
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(LAX)=2" & vbCrLf
        End If

    End Sub

    Private Sub cboMillOD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillOD.SelectedIndexChanged

        ' Same rule as cboTurning, but the line carries the MOAX token.
        If cboMillOD.SelectedItem = "Radius" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MOAX)=1" & vbCrLf
        End If
        If cboMillOD.SelectedItem = "Diameter" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MOAX)=2" & vbCrLf
        End If

    End Sub

    Private Sub cboMillFace_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillFace.SelectedIndexChanged

        ' Same rule as cboTurning, but the line carries the MFAX token.
        If cboMillFace.SelectedItem = "Radius" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MFAX)=1" & vbCrLf
        End If
        If cboMillFace.SelectedItem = "Diameter" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MFAX)=2" & vbCrLf
        End If

    End Sub

    Private Sub cboBaxis_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboBaxis.SelectedIndexChanged

        ' Same rule as cboTurning, but the line carries the MBAX token.
        If cboBaxis.SelectedItem = "Radius" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MBAX)=1" & vbCrLf
        End If
        If cboBaxis.SelectedItem = "Diameter" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(MBAX)=2" & vbCrLf
        End If

    End Sub

    Private Sub cboMultiaxis_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMultiaxis.SelectedIndexChanged

        ' Same rule as cboTurning, but the line carries the M5AX token.
        If cboMultiaxis.SelectedItem = "Radius" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(M5AX)=1" & vbCrLf
        End If
        If cboMultiaxis.SelectedItem = "Diameter" Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: RAD_OR_DIAM(M5AX)=2" & vbCrLf
        End If

    End Sub

    Private Sub mnsSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnsSaveAs.Click

        ' Save As goes through SaveSourceAs, while the menu Save and the toolbar SaveFile button
        ' both go through SaveSource.
        SaveSourceAs()

    End Sub

    Private Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click

        SaveSource()

    End Sub

    Private Sub SaveFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveFile.Click

        ' The toolbar button does the same as mnuSave_Click.
        SaveSource()

    End Sub

    Private Sub CloseSource_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CloseSource.Click

        Dim r As Integer
        ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the YesNoCancel button set, which is why
        ' only Yes, No and Cancel are tested below. The icon is the question mark.
        r = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Yes stores the form caption in Module1.Control and saves before launching post.exe; No
        ' launches it without saving.
        If r = MsgBoxResult.Yes Then
            Module1.Control = Me.Text
            Call SaveSource()
            If TestDirectory = "" Then
                Direct = My.Application.Info.DirectoryPath
            Else
                Direct = TestDirectory
            End If
            ' Direct keeps only its first two characters, so a folder such as C:\Programs gives
            ' C:.
            Direct = VB.Left(Direct, 2)
            If TestDirectory = "" Then
                ' post.exe is started from TestDirectory when that is set, otherwise from the
                ' application folder. Shell puts the new process ID in FileTag and throws if the
                ' file cannot be found. End follows, stopping this program right after the launch.
                FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
            Else
                FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
            End If
            End
        Else
            If r = MsgBoxResult.No Then
                If TestDirectory = "" Then
                    Direct = My.Application.Info.DirectoryPath
                Else
                    Direct = TestDirectory
                End If
                Direct = VB.Left(Direct, 2)
                If TestDirectory = "" Then
                    FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
                Else
                    FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
                End If
                End
            Else
                ' Cancel also ends the program here, without saving or launching post.exe.
                If r = MsgBoxResult.Cancel Then End
            End If
        End If

    End Sub

    Private Sub mnuClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClose.Click

        Dim r As Integer
        r = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Same prompt and outcomes as CloseSource_Click, written as three separate tests rather
        ' than nested Else branches. The Yes and No branches each end the program, so at most one
        ' of the three tests acts.
        If r = MsgBoxResult.Yes Then
            Module1.Control = Me.Text
            Call SaveSource()
            If TestDirectory = "" Then
                Direct = My.Application.Info.DirectoryPath
            Else
                Direct = TestDirectory
            End If
            Direct = VB.Left(Direct, 2)
            If TestDirectory = "" Then
                FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
            Else
                FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
            End If
            End
        End If
        If r = MsgBoxResult.No Then
            If TestDirectory = "" Then
                Direct = My.Application.Info.DirectoryPath
            Else
                Direct = TestDirectory
            End If
            Direct = VB.Left(Direct, 2)
            If TestDirectory = "" Then
                FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
            Else
                FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
            End If
            End
        End If
        ' As in CloseSource_Click, Cancel ends the program rather than returning to the form.
        If r = MsgBoxResult.Cancel Then End

    End Sub

    Private Sub frmPostConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' This runs before the form closes, so Cancel keeps it open.
        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Yes and No both launch post.exe and end the program from inside this close handler, with
        ' the same steps as CloseSource_Click.
        If r = MsgBoxResult.Yes Then
            Module1.Control = Me.Text
            Call SaveSource()
            If TestDirectory = "" Then
                Direct = My.Application.Info.DirectoryPath
            Else
                Direct = TestDirectory
            End If
            Direct = VB.Left(Direct, 2)
            If TestDirectory = "" Then
                FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
            Else
                FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
            End If
            End
        End If
        If r = MsgBoxResult.No Then
            If TestDirectory = "" Then
                Direct = My.Application.Info.DirectoryPath
            Else
                Direct = TestDirectory
            End If
            Direct = VB.Left(Direct, 2)
            If TestDirectory = "" Then
                FileTag = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
            Else
                FileTag = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
            End If
            End
        End If
        ' Only Cancel reaches this test with any effect, because the Yes and No branches never get
        ' here once End has run.
        If r = MsgBoxResult.Cancel Then eventArgs.Cancel = True : Exit Sub

    End Sub

    Private Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click

        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Unlike the close commands, Yes and No here keep the program running and only replace the
        ' loaded source.
        If r = MsgBoxResult.Yes Then
            Call SaveSource()
            ' PostName is blanked so that OpenSource does not receive a path left over from a
            ' recent-file entry.
            PostName = ""
            Call OpenSource()
        Else
            If r = MsgBoxResult.No Then
                PostName = ""
                Call OpenSource()
            Else
                If r = MsgBoxResult.Cancel Then Exit Sub
            End If
        End If

    End Sub

    Private Sub Open_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Open.Click

        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' The toolbar button does the same as mnuOpen_Click.
        If r = MsgBoxResult.Yes Then
            Call SaveSource()
            PostName = ""
            Call OpenSource()
        Else
            If r = MsgBoxResult.No Then
                PostName = ""
                Call OpenSource()
            Else
                If r = MsgBoxResult.Cancel Then Exit Sub
            End If
        End If

    End Sub

    Private Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray1.Click, mnuFileArray2.Click, mnuFileArray3.Click, mnuFileArray4.Click

        ' A recent entry's text is its source's path; with PostName set, OpenSource opens it
        ' without the dialog.
        Path = CType(eventSender, System.Windows.Forms.ToolStripMenuItem).Text
        PostName = Path
        ' No save prompt is shown here, unlike mnuOpen_Click, so unsaved edits to the current
        ' source are not offered for saving first.
        Call OpenSource()

    End Sub

    Private Sub Delete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Delete.Click

        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Yes saves first. Yes or No then shows frmDelete modelessly through its default instance,
        ' so this form stays usable while it is open.
        If r = MsgBoxResult.Yes Then
            Call SaveSource()
            frmDelete.Show()
        Else
            If r = MsgBoxResult.No Then
                frmDelete.Show()
            Else
                If r = MsgBoxResult.Cancel Then Exit Sub
            End If
        End If

    End Sub

    Private Sub mnuDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click

        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' The menu item does the same as Delete_Click.
        If r = MsgBoxResult.Yes Then
            Call SaveSource()
            frmDelete.Show()
        Else
            If r = MsgBoxResult.No Then
                frmDelete.Show()
            Else
                If r = MsgBoxResult.Cancel Then Exit Sub
            End If
        End If

    End Sub

    Private Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click

        ' Opens frmCompile modelessly, with no save prompt.
        frmCompile.Show()

    End Sub

    Private Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click

        ' ApplyFonts runs only when the dialog returns Cancel; any other result skips it.
        If frmPreferences.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Call ApplyFonts()
        End If

    End Sub

    Private Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click

        ' If Shell fails, for example because ECEditorPath is empty or names no file, control
        ' jumps to L0 and the error is cleared, so the menu item quietly does nothing.
        On Error GoTo L0
        Dim ErrorNumber As Integer
        ' Shell returns the new process's ID, not an error code.
        ErrorNumber = Shell(ECEditorPath, AppWinStyle.NormalFocus)
        Exit Sub
L0:
        Err.Clear()

    End Sub

    Private Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click

        Dim r As Short = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "")
        ' Yes saves and then ends; No ends without saving; Cancel returns and the program keeps
        ' running.
        If r = MsgBoxResult.Yes Then
            Call SaveSource()
            End
        End If
        If r = MsgBoxResult.No Then End
        If r = MsgBoxResult.Cancel Then Exit Sub

    End Sub

    Private Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUndo.Click

        ' Tab 14 maps to the txtWindow undo list and tab 15 to the mill one. On any other tab Undo
        ' does nothing, whereas cut, copy and paste act on txtMillSections for every tab but 14.
        If TabControl.SelectedIndex = 14 Then Call UndoText()
        If TabControl.SelectedIndex = 15 Then Call UndoMillText()

    End Sub

    Private Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click

        Dim Count As Integer

        If TabControl.SelectedIndex = 14 Then
            ' An empty selection exits before any snapshot is stored, so a cut that changes
            ' nothing uses no undo slot.
            If txtWindow.SelectedText = "" Then Exit Sub
            ' Takes a snapshot of the whole text before the edit, in the first free slot of 1 to
            ' 20, the slots UndoText restores. UndoList must already hold at least 21 entries. A
            ' Nothing slot compares equal to "", so an unset slot counts as free. When all 20 slots
            ' are filled, no snapshot is kept for this edit.
            For Count = 1 To 20
                If UndoList(Count) = "" Then
                    UndoList(Count) = txtWindow.Text
                    Exit For
                End If
            Next

            My.Computer.Clipboard.Clear()
            ' The selection is copied before it is cleared. In the reverse order SetText would
            ' receive an empty string, which it rejects with an exception.
            My.Computer.Clipboard.SetText(txtWindow.SelectedText)
            ' Assigning "" to SelectedText deletes the selected characters and leaves the caret
            ' where they were.
            txtWindow.SelectedText = ""
        Else
            ' Any tab other than 14 edits txtMillSections, with UndoMillList as its snapshot list
            ' under the same 20-slot rule.
            If txtMillSections.SelectedText = "" Then Exit Sub
            For Count = 1 To 20
                If UndoMillList(Count) = "" Then
                    UndoMillList(Count) = txtMillSections.Text
                    Exit For
                End If
            Next

            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtMillSections.SelectedText)
            txtMillSections.SelectedText = ""
        End If

    End Sub

    Private Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click

        If TabControl.SelectedIndex = 14 Then
            ' Copy changes no text, so it stores no undo snapshot.
            If txtWindow.SelectedText = "" Then Exit Sub
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtWindow.SelectedText)
        Else
            If txtMillSections.SelectedText = "" Then Exit Sub
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtMillSections.SelectedText)
        End If

    End Sub

    Private Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click

        Dim Count As Integer

        If TabControl.SelectedIndex = 14 Then
            ' Unlike cut, paste stores a snapshot without checking the selection or the clipboard,
            ' so every paste uses one of the 20 slots while any remain free.
            For Count = 1 To 20
                If UndoList(Count) = "" Then
                    UndoList(Count) = txtWindow.Text
                    Exit For
                End If
            Next

            ' SelectedText replaces the current selection, or inserts at the caret when nothing is
            ' selected. An empty clipboard gives "", which simply deletes the selection.
            txtWindow.SelectedText = My.Computer.Clipboard.GetText()
        Else
            For Count = 1 To 20
                If UndoMillList(Count) = "" Then
                    UndoMillList(Count) = txtMillSections.Text
                    Exit For
                End If
            Next

            txtMillSections.SelectedText = My.Computer.Clipboard.GetText()
        End If

    End Sub

    Private Sub Cut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cut.Click

        Dim Count As Integer

        ' The toolbar button repeats the steps of mnuCut_Click, including the undo snapshot.
        If TabControl.SelectedIndex = 14 Then
            If txtWindow.SelectedText = "" Then Exit Sub
            For Count = 1 To 20
                If UndoList(Count) = "" Then
                    UndoList(Count) = txtWindow.Text
                    Exit For
                End If
            Next

            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtWindow.SelectedText)
            txtWindow.SelectedText = ""
        Else
            If txtMillSections.SelectedText = "" Then Exit Sub
            For Count = 1 To 20
                If UndoMillList(Count) = "" Then
                    UndoMillList(Count) = txtMillSections.Text
                    Exit For
                End If
            Next

            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtMillSections.SelectedText)
            txtMillSections.SelectedText = ""
        End If

    End Sub

    Private Sub Copy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Copy.Click

        ' The toolbar button repeats the steps of mnuCopy_Click.
        If TabControl.SelectedIndex = 14 Then
            If txtWindow.SelectedText = "" Then Exit Sub
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtWindow.SelectedText)
        Else
            If txtMillSections.SelectedText = "" Then Exit Sub
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txtMillSections.SelectedText)
        End If

    End Sub

    Private Sub Paste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Paste.Click

        Dim Count As Integer

        ' The toolbar button repeats the steps of mnuPaste_Click, including the undo snapshot.
        If TabControl.SelectedIndex = 14 Then
            For Count = 1 To 20
                If UndoList(Count) = "" Then
                    UndoList(Count) = txtWindow.Text
                    Exit For
                End If
            Next

            txtWindow.SelectedText = My.Computer.Clipboard.GetText()
        Else
            For Count = 1 To 20
                If UndoMillList(Count) = "" Then
                    UndoMillList(Count) = txtMillSections.Text
                    Exit For
                End If
            Next

            txtMillSections.SelectedText = My.Computer.Clipboard.GetText()
        End If

    End Sub

    Private Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click

        Dim hwndHelp As Integer
        ' The form's window handle is passed to HtmlHelp as the caller that owns the help window.
        hwndHelp = Me.Handle.ToInt32()
        ' This local Path shadows the shared Path that mnuFileArray_Click sets. It is never
        ' assigned, so it passes 0, and the shared value is left untouched.
        Dim Path As Integer
        Dim st As Integer
        Dim HelpFile As String
        ' The help file is looked for only in the application folder, even when TestDirectory is
        ' set.
        HelpFile = My.Application.Info.DirectoryPath & "\mill.chm"
        ' HtmlHelp's result goes to st and is not read, so this code reports nothing when the file
        ' is missing.
        st = HtmlHelp(hwndHelp, HelpFile, Path, 0)

    End Sub

    Private Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click

        Dim hwndHelp As Integer
        hwndHelp = Me.Handle.ToInt32()
        Dim Path As Integer
        Dim st As Integer
        Dim HelpFile As String
        ' Same call as mnuContents_Click, but with turning.chm.
        HelpFile = My.Application.Info.DirectoryPath & "\turning.chm"
        st = HtmlHelp(hwndHelp, HelpFile, Path, 0)

    End Sub

    Private Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click

        Dim hwndHelp As Integer
        hwndHelp = Me.Handle.ToInt32()
        Dim Path As Integer
        Dim st As Integer
        Dim HelpFile As String
        ' Same call as mnuContents_Click, but with edmpostref.chm.
        HelpFile = My.Application.Info.DirectoryPath & "\edmpostref.chm"
        st = HtmlHelp(hwndHelp, HelpFile, Path, 0)

    End Sub

    Private Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click

        Dim hwndHelp As Integer
        hwndHelp = Me.Handle.ToInt32()
        Dim Path As Integer
        Dim st As Integer
        Dim HelpFile As String
        ' Same call as mnuContents_Click, but with postref.chm.
        HelpFile = My.Application.Info.DirectoryPath & "\postref.chm"
        st = HtmlHelp(hwndHelp, HelpFile, Path, 0)

    End Sub

    Private Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click

        ' frmAbout is shown modelessly through its default instance.
        frmAbout.Show()

    End Sub

    Private Sub chkMultiaxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMultiaxis.CheckedChanged

        ' All eight multiaxis controls follow the check box together. Disabling a frame also
        ' disables every control inside it.
        If chkMultiaxis.Checked = True Then
            lblMultiaxis.Enabled = True
            frm5AxisType.Enabled = True
            fraCoord.Enabled = True
            fraRotaryAxisDirection.Enabled = True
            fraBasePoints.Enabled = True
            fraMachineLimits.Enabled = True
            lblMachSim.Enabled = True
            cboMachSim.Enabled = True
        Else
            lblMultiaxis.Enabled = False
            frm5AxisType.Enabled = False
            fraCoord.Enabled = False
            fraRotaryAxisDirection.Enabled = False
            fraBasePoints.Enabled = False
            fraMachineLimits.Enabled = False
            lblMachSim.Enabled = False
            cboMachSim.Enabled = False
        End If

    End Sub

    Private Sub SaveFile_Disposed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveFile.Disposed

    End Sub

End Class
