' Handles the configuration form's toolbar commands and turns the option checkboxes inside each
' lathe operation frame into text blocks. Toolbar clicks are dispatched on the clicked item's
' caption, so the Select Case labels must match the toolbar button texts exactly; Close, Open
' Source and Delete Source first ask whether to save, and the chosen branch then calls SaveFile,
' OpenFile or frmDelete, or launches post.exe. Each frame's MouseClick handler rebuilds one output
' text box from its checkbox control array: profiling, roughing and miscellaneous turning write to
' txtTurningCode, while drilling, threading, grooving and cutoff write to txtSpecialCode. Undo
' reads the shared Undolist array, and Close reads the shared TestDirectory value and writes
' Direct.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the caption text of the clicked ToolStrip item decides the action, so renaming a
    ''' toolbar button without changing its Case label makes that button do nothing.
    ''' </summary>
    Private Sub tbrToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrToolBar.ItemClicked
        Dim s As Integer
        ' Option Strict Off lets the MsgBoxResult returned by MsgBox be stored in a Short and
        ' compared with vbYes and vbNo without explicit conversion.
        Dim response As Short
        Select Case e.ClickedItem.Text
            Case "Close"
                ' The prompt is Msg34 followed by the form caption in spaces and parentheses, so a
                ' caption of Lathe gives a prompt ending in ( Lathe ). Yes saves before leaving,
                ' No leaves without saving, and Cancel keeps the form open; MsgBox also returns
                ' Cancel when the box is dismissed with Escape.
                response = MsgBox((Msg34) & " ( " & Me.Text & " )", vbExclamation + vbYesNoCancel, "")
                If response = vbYes Then
                    ' User chose Yes.
                    SaveFile()
                    ' A non-empty TestDirectory overrides the application folder, both for Direct
                    ' and for where post.exe is looked up; an empty string means the installed
                    ' application folder is used.
                    If TestDirectory = "" Then
                        Direct = My.Application.Info.DirectoryPath
                    Else
                        Direct = TestDirectory
                    End If
                    ' Direct keeps only the first two characters of the chosen folder, which for a
                    ' drive path is the drive letter and colon, so D:\Test\Post becomes D:. For a
                    ' UNC path it would be just the two leading backslashes.
                    Direct = VB.Left(Direct, 2)
                    If TestDirectory = "" Then
                        ' Shell starts post.exe from the chosen folder in a normal focused window
                        ' and returns its task ID in s. GetFullPath normalises the joined path, so
                        ' a TestDirectory of D:\Test\Post\..\Run resolves to D:\Run\post.exe. If
                        ' the file cannot be found Shell raises an error before End is reached,
                        ' after SaveFile has already run.
                        s = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
                    Else
                        s = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
                    End If
                ElseIf response = vbNo Then
                    ' User chose No.
                    If TestDirectory = "" Then
                        ' The folder choice and launch are the same as in the Yes branch, only
                        ' without SaveFile, so unsaved edits are dropped when End runs.
                        Direct = My.Application.Info.DirectoryPath
                    Else
                        Direct = TestDirectory
                    End If
                    Direct = VB.Left(Direct, 2)
                    If TestDirectory = "" Then
                        s = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
                    Else
                        s = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
                    End If
                Else
                    ' User chose Cancel.
                    Exit Sub
                End If
                ' Yes and No end the program as Exit and closing the window do, so the closing
                ' prompt is not asked again and post.exe is not launched a second time.
                End
            ' Opening another source first offers to save the current one, and OpenFile follows in
            ' both the Yes and No branches; Cancel returns without calling OpenFile.
            Case "Open Source"
                response = MsgBox((Msg34) & " ( " & Me.Text & " )", vbExclamation + vbYesNoCancel, "")
                If response = vbYes Then
                    ' User chose Yes.
                    SaveFile()
                    ' SaveFile runs to completion before OpenFile starts, so the current content
                    ' is written out before anything else is opened.
                    OpenFile()
                ElseIf response = vbNo Then
                    ' User chose No.
                    OpenFile()
                Else
                    ' User chose Cancel.
                    Exit Sub
                End If
            Case "Save Source"
                ' Only the exact string EXTERNAL_TEMPLATE in Template routes saving to SaveFileAs;
                ' every other value, including an empty one, goes to SaveFile.
                If Template = "EXTERNAL_TEMPLATE" Then
                    SaveFileAs()
                Else
                    SaveFile()
                End If
            ' This uses the same save prompt as Open Source, after which frmDelete is shown. Show
            ' is modeless, so this handler returns while the delete form is still open.
            Case "Delete Source"
                response = MsgBox((Msg34) & " ( " & Me.Text & " )", vbExclamation + vbYesNoCancel, "")
                If response = vbYes Then
                    ' User chose Yes.
                    SaveFile()
                    frmDelete.Show()
                ElseIf response = vbNo Then
                    ' User chose No.
                    frmDelete.Show()
                Else
                    ' User chose Cancel.
                    Exit Sub
                End If
            Case "Print"
            Case "Cut"
                CutFile()
            Case "Copy"
                ' Clipboard.SetText rejects an empty string, so an empty selection returns here,
                ' which also leaves whatever is already on the clipboard in place.
                If txtWindow.SelectedText = "" Then Exit Sub
                ' Clearing first removes every existing clipboard format, so after Copy only the
                ' plain selected text is on the clipboard.
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(txtWindow.SelectedText)
            Case "Paste"
                PasteFile()
            ' Undolist is treated as a stack filled from index 0 upward, with the first empty slot
            ' marking its top. The loop finds that slot, restores the entry just below it into
            ' txtWindow and empties that entry, so repeated Undo walks back through older
            ' snapshots. Example: with slots 0 to 2 filled and slot 3 empty, Position reaches 3,
            ' txtWindow gets Undolist(2) and slot 2 is cleared, leaving slot 2 as the new top.
            Case "Undo"
                Dim Position As Integer
                ' Only slots 0 to 20 are scanned; if all 21 are filled the loop ends without
                ' restoring anything.
                For Position = 0 To 20
                    ' This test runs on every pass but only decides anything on the first. It
                    ' guarantees Position is at least 1 whenever the empty-slot test below
                    ' succeeds, so Position - 1 never reaches -1.
                    If Undolist(0) = "" Then Exit Sub    'if nothing on stack then quit
                    If Undolist(Position) = "" Then
                        txtWindow.Text = Undolist(Position - 1)
                        Undolist(Position - 1) = ""
                        Exit Sub
                    End If
                Next
            Case "Item Help"
                ' Switches the form into What's This help mode through the VB6 compatibility
                ' library, so the next click on a control asks for that control's help instead of
                ' running its action.
                VB6.Support.WhatsThisMode(Me)
        End Select
    End Sub

    ''' <summary>
    ''' Clicking the profiling frame itself, not one of its checkboxes, rebuilds txtTurningCode. A
    ''' MouseClick is raised on the control under the pointer, so a click on a checkbox does not
    ''' reach this handler. The block is a separator line, an OPERID line, one OPERLIST line per
    ''' ticked box in index order, then OPEREND, each ending in CR LF. Example: with boxes 1 and 4
    ''' ticked the text is the separator, :OPERID=LATHE_PROFILING, :OPERLIST=tool tip center,
    ''' :OPERLIST=coolant and :OPEREND.
    ''' </summary>
    Private Sub fraProfile_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraProfile.MouseClick
        ' Assigning rather than appending discards whatever the text box held, including a block
        ' written by another turning frame, so only the block from the most recently clicked frame
        ' is shown.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf
        ' Testing Not Unchecked means an Indeterminate box counts as ticked, just like a Checked
        ' one. Indexes start at 1 and the label for each index is fixed here, so inserting a
        ' checkbox into the array means renumbering every later line.
        If Not chkProfile.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkProfile.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        If Not chkProfile.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkProfile.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkProfile.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkProfile.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkProfile.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkProfile.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkProfile.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkProfile.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkProfile.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkProfile.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkProfile.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkProfile.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkProfile.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkProfile.Item(16).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        ' OPEREND is appended even when no box is ticked, which gives a three-line block with no
        ' OPERLIST entries.
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Roughing follows the profiling pattern and writes to the same txtTurningCode box, but reads
    ''' 17 boxes instead of 16.
    ''' </summary>
    Private Sub fraRough_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraRough.MouseClick
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
        If Not chkRough.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkRough.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        ' Index 3 here is machine path type, which the profiling list lacks, so from this line on
        ' each label sits one index higher than in fraProfile_MouseClick; for example, coolant is
        ' box 5 here but box 4 there.
        If Not chkRough.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
        If Not chkRough.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkRough.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkRough.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkRough.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkRough.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkRough.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkRough.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkRough.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkRough.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkRough.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkRough.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkRough.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkRough.Item(16).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkRough.Item(17).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' The miscellaneous turning block reads 15 boxes and has no machine compensation entry, so abs
    ''' inc is box 2 here, compared with box 3 in profiling and box 4 in roughing.
    ''' </summary>
    Private Sub fraTurnMisc_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraTurnMisc.MouseClick
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
        If Not chkMisc.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkMisc.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkMisc.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkMisc.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkMisc.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkMisc.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkMisc.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkMisc.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkMisc.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkMisc.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkMisc.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkMisc.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkMisc.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkMisc.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkMisc.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Drilling and the three handlers after it write to txtSpecialCode, so each replaces whatever
    ''' block another of these four frames produced, while txtTurningCode is left alone.
    ''' </summary>
    Private Sub fraDrill_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraDrill.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
        If Not chkDrill.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkDrill.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkDrill.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkDrill.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkDrill.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkDrill.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkDrill.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkDrill.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        ' Tapping cycle at index 9 appears only in the drilling list, which places parts catcher
        ' and the labels after it one index later than in threading, grooving and cutoff.
        If Not chkDrill.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
        If Not chkDrill.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkDrill.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkDrill.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkDrill.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkDrill.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkDrill.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkDrill.Item(16).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Threading reads 15 boxes whose index-to-label mapping is identical to grooving and cutoff;
    ''' only the OPERID name and the chkThread array differ.
    ''' </summary>
    Private Sub fraThread_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraThread.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
        If Not chkThread.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkThread.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkThread.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkThread.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkThread.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkThread.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkThread.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkThread.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkThread.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkThread.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkThread.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkThread.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkThread.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkThread.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkThread.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Grooving replaces txtSpecialCode with a LATHE_GROOVING block; with no boxes ticked the
    ''' result is the separator, :OPERID=LATHE_GROOVING and :OPEREND.
    ''' </summary>
    Private Sub fraGroove_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraGroove.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
        If Not chkGroove.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkGroove.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkGroove.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkGroove.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkGroove.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkGroove.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkGroove.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkGroove.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkGroove.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkGroove.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkGroove.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkGroove.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkGroove.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkGroove.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkGroove.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Cutoff writes a LATHE_CUTOFF block in the same form. Because it shares txtSpecialCode with
    ''' drilling, threading and grooving, clicking this frame after any of them overwrites their
    ''' block.
    ''' </summary>
    Private Sub fraCutoff_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraCutoff.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_CUTOFF" & vbCrLf
        If Not chkCutoff.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If Not chkCutoff.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If Not chkCutoff.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        If Not chkCutoff.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If Not chkCutoff.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If Not chkCutoff.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If Not chkCutoff.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If Not chkCutoff.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If Not chkCutoff.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If Not chkCutoff.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If Not chkCutoff.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If Not chkCutoff.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If Not chkCutoff.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If Not chkCutoff.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If Not chkCutoff.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
End Class
