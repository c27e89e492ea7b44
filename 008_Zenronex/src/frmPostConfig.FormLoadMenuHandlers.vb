' Sets up the post configuration editor form and handles its window and menu events. On load it
' fills the digit combo boxes and disables the edit commands, then calls the shared setup routines
' in a fixed order. It branches on Template to open the source, then reads font and language
' preferences from univ.ini. The section list handler turns the chosen group and list position
' into a SectionCount and shows that section's name and text in the editor box c. The menus share
' a 21-slot Undolist, and the New and close paths start a fresh post.exe before ending this
' process.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Private Sub frmPostConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Object
        Dim FF As String


        ' The four combo boxes get plain digit choices: 0–5 for the metric box, and 0–6, 0–9 and
        ' 0–4 for the three global boxes.
        For i = 0 To 5
            cboMetric.Item(1).Items.Add(i)
        Next i
        For i = 0 To 6
            cboGlobal.Item(1).Items.Add(i)
        Next i
        For i = 0 To 9
            cboGlobal.Item(2).Items.Add(i)
        Next i
        For i = 0 To 4
            cboGlobal.Item(3).Items.Add(i)
        Next i

        ' Undo, Cut, Copy and Paste start disabled, so nothing can be edited until something else
        ' turns them back on.
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False

        ' The registry reads and the array, modal, non-modal and type setup all run before
        ' OpenSource, so whatever they fill is ready when a source is loaded.
        RegistryQuery()
        EDMRegistryQuery()

        Arrays()

        LoadModal()

        LoadNonModal()

        TypeArray()

        ' All 21 undo slots (0–20) are set to empty; Cut and Paste only store a snapshot in a slot
        ' that is still empty.
        For k As Integer = 0 To 20
            Undolist(k) = ""
        Next k

        FF = ""
        Controller = "FANUCT"

        ' SaveTemplate keeps the Template value the form was opened with.
        SaveTemplate = Template
        ' The "TEMPLATE" mode is refused: after the message, End stops the whole application.
        If Template = "TEMPLATE" Then
            Me.Text = Control & " - Template"
            MsgBox("This method of post Templates has been discontinued")
            End
        End If

        ' Both "NO_TEMPLATE" and "EXTERNAL_TEMPLATE" load the same way here; they differ later, in
        ' mnuSave_Click.
        If Template = "NO_TEMPLATE" Then
            Me.Text = Control
            PostName = Control
            OldSource = Control
            OpenSource()
        End If

        If Template = "EXTERNAL_TEMPLATE" Then
            Me.Text = Control
            PostName = Control
            OldSource = Control
            OpenSource()
        End If

        LoadMenu()
        FF = My.Application.Info.DirectoryPath & "\univ.ini"

        ' The handler is only set after LoadMenu, so it covers the ini read and the font and
        ' language calls below, not the earlier setup.
        On Error GoTo L0

        FileOpen(1, FF, OpenMode.Input)
        Preferences = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Product = Dummy
        Dummy = LineInput(1)
        SFontSize = LineInput(1)
        SFontStyle = LineInput(1)
        SFont = LineInput(1)
        SBack = LineInput(1)
        SFore = LineInput(1)

        FileClose(1)

        ' Fonts are loaded and applied only once all thirteen lines have been read, so a short or
        ' missing file skips them and goes to the English fallback.
        LoadFonts()
        ApplyFonts()

        Load_Language()

        FF = ""

        Exit Sub

' This is also reached if LoadFonts, ApplyFonts or the first Load_Language fails; then
' Load_Language runs a second time, with English.
L0:
        FileClose(1)
        Preferences = "English"
        Load_Language()


        FF = ""
    End Sub

    Private Sub frmPostConfig_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        ' The form is pinned to the top-left of its parent with no border or window buttons, so it
        ' always fills the area of MDIZenronex.
        Left = 0
        Top = 0
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False

        Me.MinimizeBox = False
        Me.ControlBox = False

        ' The form is 20 units narrower and 45 shorter than MDIZenronex, and the tab control is
        ' set to the form's full size.
        Me.Width = MDIZenronex.Width - 20
        Me.Height = MDIZenronex.Height - 45
        SSTab1.Height = Me.Height
        SSTab1.Width = Me.Width
        ' Fixed tab width is one tenth of the width left after 9 units. For example, a width of
        ' 1009 gives (1009-9)/10 = 100 per tab, with CInt rounding any fraction.
        SSTab1.ItemSize = New System.Drawing.Size(CInt((SSTab1.Width - 9) / 10), 20)
        SSTab1.SizeMode = Windows.Forms.TabSizeMode.Fixed
        SSTab1.Refresh()

    End Sub

    Private Sub frmPostConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Answer As Short
        Dim Shell As Integer
        ' AbortRetryIgnore (2) plus OkCancel (1) adds up to 3, the YesNoCancel style, so the
        ' prompt shows Yes, No and Cancel buttons.
        Answer = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "")
        If Answer = MsgBoxResult.Yes Then SaveFile()
        If Answer = MsgBoxResult.No Then GoTo L0
        ' Cancel keeps the form open and skips the relaunch. Yes saves first, and No goes straight
        ' to L0.
        If Answer = MsgBoxResult.Cancel Then eventArgs.Cancel = True : Exit Sub
L0:
        ' Direct keeps only the drive prefix of the application folder; for example, "D:\Apps"
        ' becomes "D:".
        Direct = My.Application.Info.DirectoryPath
        Direct = VB.Left(Direct, 2)

        ' Closing always launches a new post.exe from the application folder in a normal, focused
        ' window, then End stops this process.
        Shell = Microsoft.VisualBasic.Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), 1)

        End

    End Sub


    Private Sub lstSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSectionList.SelectedIndexChanged
        Dim ii As Integer
        Dim kk As Short
        ' Each group option has its own table from list position to SectionCount. A position not
        ' in the active table leaves SectionCount at its previous value, and so does no selection
        ' (-1).
        If optSection.Item(1).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 3
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 4
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 5
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 6
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 7
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 8
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 91
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 92
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 93
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 94
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 95
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 96
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 97
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 98
        End If

        If optSection.Item(2).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 0
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 1
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 2
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 9
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 10
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 16
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 27
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 52
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 53
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 28
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 29
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 30
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 31
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 32
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 33
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 46
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 83
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 84
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 85
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 86
            If lstSectionList.SelectedIndex = 20 Then SectionCount = 87
            If lstSectionList.SelectedIndex = 21 Then SectionCount = 88
            If lstSectionList.SelectedIndex = 22 Then SectionCount = 89
            If lstSectionList.SelectedIndex = 23 Then SectionCount = 90
            If lstSectionList.SelectedIndex = 24 Then SectionCount = 99
            If lstSectionList.SelectedIndex = 25 Then SectionCount = 100
            If lstSectionList.SelectedIndex = 26 Then SectionCount = 101
            If lstSectionList.SelectedIndex = 27 Then SectionCount = 102
            If lstSectionList.SelectedIndex = 28 Then SectionCount = 103
            If lstSectionList.SelectedIndex = 29 Then SectionCount = 104
            If lstSectionList.SelectedIndex = 30 Then SectionCount = 105
            If lstSectionList.SelectedIndex = 31 Then SectionCount = 106

        End If

        If optSection.Item(3).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 15
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 13
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 11
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 12
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 14
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 39
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 40
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 57
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 58
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 59
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 60
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 61
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 62

        End If
        ' In this group, positions 5–9 map only while chkTurnBaxisSimultaneus is checked;
        ' otherwise SectionCount keeps its last value.
        If optSection.Item(4).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 34
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 35
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 36
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 37
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 38
            If chkTurnBaxisSimultaneus.Checked = True Then
                If lstSectionList.SelectedIndex = 5 Then SectionCount = 107
                If lstSectionList.SelectedIndex = 6 Then SectionCount = 108
                If lstSectionList.SelectedIndex = 7 Then SectionCount = 109
                If lstSectionList.SelectedIndex = 8 Then SectionCount = 110
                If lstSectionList.SelectedIndex = 9 Then SectionCount = 111
            End If
        End If
        If optSection.Item(5).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 23
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 24
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 19
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 54
        End If
        If optSection.Item(6).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 17
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 18
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 20
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 21
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 22
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 25
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 26
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 55
        End If
        If optSpindleOp.Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 63
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 64
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 65
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 66
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 67
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 68
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 69
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 70
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 71
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 72
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 73
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 74
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 75
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 76
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 77
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 78
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 79
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 80
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 81
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 82
            If lstSectionList.SelectedIndex = 20 Then SectionCount = 83
        End If

        ' In group 2, list positions above 31 are extra sections kept in MscSections and
        ' SavedSections, not in SectionList.
        If optSection.Item(2).Checked = True Then
            If lstSectionList.SelectedIndex > 31 Then
                kk = 0

                ' The loop finds kk = SelectedIndex - 32 for positions 32–200; for example,
                ' position 35 shows MscSections(3) and SavedSections(3). Positions above 200
                ' change nothing.
                For ii = 32 To 200
                    If lstSectionList.SelectedIndex = ii Then
                        kk = ii - 32

                        lblSection.Text = Msg35 & ": " & MscSections(kk)
                        c.Text = SavedSections(kk)
                        c.Refresh()

                        Exit For
                    End If

                Next ii
            Else
                ' SectionCount values of 50 and up take their label three entries further on; for
                ' example, 52 shows SectionList(55). The editor text still comes from
                ' SectionNumber(52), with no shift.
                If SectionCount < 50 Then
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                Else
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount + 3)
                End If
                ' For list positions 0–31 the standard path below is used, the same as for every
                ' other group.
                c.Text = SectionNumber(SectionCount)
            End If

        Else
            If SectionCount < 50 Then
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
            Else
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount + 3)
            End If
            c.Text = SectionNumber(SectionCount)

        End If
    End Sub

    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()
    End Sub

    Public Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click
        Dim HWnd As Integer
        Dim ReturnVal As Integer
        Dim HFile As String

        ' The form's window handle is passed so the help viewer opens owned by this form;
        ' HH_HELP_FINDER opens the viewer for postref.chm in the application folder.
        HWnd = Me.Handle.ToInt32
        HFile = My.Application.Info.DirectoryPath & "\postref.chm"

        ReturnVal = HtmlHelp(HWnd, HFile, HH_HELP_FINDER, 0)
    End Sub

    Public Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click
        frmCompile.Show()
    End Sub


    Public Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
        Dim HWnd As Integer
        Dim ReturnVal As Integer
        Dim HFile As String

        HWnd = Me.Handle.ToInt32
        ' Same help call as All Commands, but it opens mill.chm.
        HFile = My.Application.Info.DirectoryPath & "\mill.chm"

        ReturnVal = HtmlHelp(HWnd, HFile, HH_HELP_FINDER, 0)

    End Sub

    Public Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click

        ' An empty selection returns before the clipboard is cleared, so whatever was copied
        ' earlier stays.
        If c.SelectedText = "" Then Exit Sub
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(c.SelectedText)

    End Sub

    Public Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click
        Dim K As Integer
        If c.SelectedText = "" Then Exit Sub
        ' Before cutting, the whole editor text is saved in the first empty undo slot. If all 21
        ' are full, the cut still happens but no snapshot is kept.
        For K = 0 To 20
            If Undolist(K) = "" Then
                Undolist(K) = c.Text
                Exit For
            End If
        Next K
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(c.SelectedText)
        c.SelectedText = ""
    End Sub

    Public Sub mnuDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click
        frmDelete.Show()
    End Sub

    Public Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click
        Dim Return_Renamed As Integer

        ' If EC_edit.exe cannot be started, for example because it is not under the "EC Editor"
        ' subfolder, the error is cleared and nothing is shown to the user.
        On Error GoTo L0
        ECEditorPath = My.Application.Info.DirectoryPath & "\EC Editor\EC_edit.exe"
        Return_Renamed = Shell(ECEditorPath, 1)
        Exit Sub
L0:
        Err.Clear()
    End Sub

    Public Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click
        Dim HWnd As Integer
        Dim ReturnVal As Integer
        Dim HFile As String

        HWnd = Me.Handle.ToInt32
        ' Same help call as the other help items, but it opens edmpostref.chm.
        HFile = My.Application.Info.DirectoryPath & "\edmpostref.chm"

        ReturnVal = HtmlHelp(HWnd, HFile, HH_HELP_FINDER, 0)
    End Sub

    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Dim Answer As Short
        ' Uses the same Yes/No/Cancel prompt as closing. Yes saves and then ends, No ends without
        ' saving, and Cancel keeps editing.
        Answer = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "")
        If Answer = MsgBoxResult.Yes Then
            SaveFile()
            End
        End If
        If Answer = MsgBoxResult.No Then End
        If Answer = MsgBoxResult.Cancel Then Exit Sub
        End
    End Sub

    Public Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
        ' mnuFileArray is a menu control array. The clicked item's index is found from the sender,
        ' and its caption is used as the file path.
        Dim Index As Short = mnuFileArray.GetIndex(eventSender)
        Path = Me.mnuFileArray(Index).Text
        OldSource = Me.mnuFileArray(Index).Text
        QuickFileOpen()
    End Sub

    Public Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
        Dim Answer As Short
        Dim Shell As Integer
        ' New does not clear the editor. After the same save prompt it starts a fresh post.exe and
        ' ends this process, just as closing does.
        Answer = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "")
        If Answer = MsgBoxResult.Yes Then SaveFile()
        If Answer = MsgBoxResult.No Then GoTo L0
        If Answer = MsgBoxResult.Cancel Then Exit Sub
L0:
        Direct = My.Application.Info.DirectoryPath
        Direct = VB.Left(Direct, 2)

        Shell = Microsoft.VisualBasic.Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), 1)

        End
    End Sub

    Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
        Dim Answer As Short
        ' Yes here calls SaveFileAs rather than SaveFile, and then the open continues.
        Answer = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "")
        If Answer = MsgBoxResult.Yes Then SaveFileAs()
        If Answer = MsgBoxResult.No Then GoTo L0
        If Answer = MsgBoxResult.Cancel Then Exit Sub

L0:
        ' The current title is kept in OldSource before OpenFile replaces the loaded source.
        OldSource = Me.Text
        OpenFile()
    End Sub

    Public Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click
        Dim K As Integer
        ' Paste saves an undo snapshot in the first empty slot, the same way Cut does, before
        ' replacing the selection with the clipboard text.
        For K = 0 To 20
            If Undolist(K) = "" Then
                Undolist(K) = c.Text
                Exit For
            End If
        Next K
        c.SelectedText = My.Computer.Clipboard.GetText()

    End Sub

    Public Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click
        ' Fonts are applied again only when the preferences dialog returns Cancel.
        If frmPreferences.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            ApplyFonts()
        End If


    End Sub

    Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
        ' A source opened as "EXTERNAL_TEMPLATE" is always saved through SaveFileAs; the other
        ' modes overwrite with SaveFile.
        If Template = "EXTERNAL_TEMPLATE" Then
            SaveFileAs()
        Else
            SaveFile()
        End If

    End Sub


End Class
