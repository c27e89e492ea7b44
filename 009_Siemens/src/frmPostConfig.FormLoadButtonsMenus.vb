' Drives the Siemens post configuration form, with shared state tying the handlers together. On
' load it fills the number combo boxes and runs the registry and table loaders. It opens the
' source for the two non-template modes, then reads language, product and font settings from
' univ.ini. Selecting a row in lstSectionList sets SectionCount and shows that slot's text in
' txtWindow; the cmdCode buttons paste code text through the clipboard and write the edited window
' back to the same slot, so a section should be chosen before codes are inserted. Rows above 15 of
' the second group use SavedSections and MscSections, and every other row uses SectionNumber and
' SectionList. The Z preset handler rebuilds the Setup attribute block, and the menu handlers
' cover clipboard editing with a 21-slot Undolist, help files, companion windows and the save
' prompt.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the Z preset checkbox gets focus, not when its state changes. It tidies
    ''' txtZPreset, then rebuilds the whole Setup block from every setup checkbox in a fixed order.
    ''' Each ticked box adds an ATTRLIST name line and an ATTRLISTDEF line carrying its text box's
    ''' value.
    ''' </summary>
    Private Sub chkZPreset_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkZPreset.Enter
        ' The default is set before the block is built, so a ticked Z preset with no value goes
        ' out as ":ATTRLISTDEF=10".
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            If txtZPreset.Text = "" Then txtZPreset.Text = "10"
        Else
            ' Clearing the text when unticked means a later re-tick starts again from the 10
            ' default.
            txtZPreset.Text = ""
        End If
        ' Setup is reassigned here rather than appended to, so each call discards the previous
        ' block.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' In each single-line If, both statements after Then, split by the colon, run only when
        ' the box is ticked. The line order fixes the entry order: with only program number (text
        ' 1) and z preset ticked, the block lists program number with ATTRLISTDEF=1, then z preset
        ' with ATTRLISTDEF=10.
        If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=program number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=program id" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=material" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=chord length" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=part number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=job name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        If chkCustomerName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=company name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        If chkProgrammer.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=programmer" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=operation description" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=date" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
        If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then Setup = Setup & ":ATTRLIST=revision" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        ' The trailer is written whether or not any entry was added, so with nothing ticked the
        ' block holds only the header and trailer lines.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Pressing Enter moves focus on to the X preset box, giving a keyboard path through the preset
    ''' fields. The character itself is written back unchanged.
    ''' </summary>
    Private Sub chkZPreset_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkZPreset.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkXPreset.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Only a NUL character marks the key as handled; any other key, Return included, still
        ' reaches the checkbox.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Index is the position of the clicked button in the cmdCode control array and picks the table
    ''' entry to insert. Each branch puts its text on the clipboard, pastes it into txtWindow and
    ''' then stores the whole window text for the current section.
    ''' </summary>
    Private Sub cmdCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCode.Click
        Dim Index As Short = cmdCode.GetIndex(eventSender)
        Dim i As Object
        Dim a As Integer
        ' Buttons 74 and 75 build a tag from the table entry plus the txtCode text and a closing
        ' '>'. For example, if txtCode holds 5, the inserted text is the table entry followed by
        ' 5>.
        If Index = 74 Or Index = 75 Then
            ' optModal(1) chooses the CModal table; any other state falls back to NonModal.
            If optModal(1).Checked = True Then
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + ">")
            Else
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + ">")
            End If
            ' Going through the clipboard replaces whatever the user had copied. Assigning
            ' SelectedText replaces the current selection, or inserts at the caret when nothing is
            ' selected.
            txtWindow.SelectedText = My.Computer.Clipboard.GetText()
            ' Entries past row 15 of the second section group are kept in SavedSections. Every
            ' other section is stored in SectionNumber at the slot picked in
            ' lstSectionList_SelectedIndexChanged.
            If optSection(2).Checked = True And lstSectionList.SelectedIndex > 15 Then
                ' List row a maps to SavedSections(a - 16), so row 20 stores into
                ' SavedSections(4). A row above 200 matches nothing and is not stored.
                For a = 16 To 200
                    i = a - 16
                    If lstSectionList.SelectedIndex = a Then SavedSections(i) = txtWindow.Text
                Next
            Else
                ' SectionCount holds whatever lstSectionList_SelectedIndexChanged last set, so the
                ' text lands in the slot of the most recently chosen section.
                SectionNumber(SectionCount) = txtWindow.Text
            End If
            Exit Sub
        End If

        ' Button 113 inserts one of two tool strings chosen by optSeq(5) or optSeq(6). If neither
        ' is checked, the clipboard is not set and whatever it already held is pasted.
        If Index = 113 Then
            If optSeq(5).Checked = True Then
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText("N<%:TOOL>")
            End If
            If optSeq(6).Checked = True Then
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText("N<%:CALC_CHANGE_TOOL>")
            End If
            txtWindow.SelectedText = My.Computer.Clipboard.GetText()
            If optSection(2).Checked = True And lstSectionList.SelectedIndex > 15 Then
                For a = 16 To 200
                    i = a - 16
                    If lstSectionList.SelectedIndex = a Then SavedSections(i) = txtWindow.Text
                Next
            Else
                SectionNumber(SectionCount) = txtWindow.Text
            End If
            Exit Sub
        End If

        ' All other indexes insert the table entry for that index unchanged.
        If optModal(1).Checked = True Then
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(CModal(Index))
        Else
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(NonModal(Index))
        End If
        txtWindow.SelectedText = My.Computer.Clipboard.GetText()
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 15 Then
            For a = 16 To 200
                i = a - 16
                If lstSectionList.SelectedIndex = a Then SavedSections(i) = txtWindow.Text
            Next
        Else
            SectionNumber(SectionCount) = txtWindow.Text
        End If

    End Sub
    ''' <summary>
    ''' Only SectionNumber at the current SectionCount is cleared; SavedSections entries are left as
    ''' they are.
    ''' </summary>
    Private Sub cmdCodeClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCodeClear.Click
        txtWindow.Text = ""
        SectionNumber(SectionCount) = ""
    End Sub
    ''' <summary>
    ''' The button index picks the checkbox groups. 1 ticks the profile, rough and misc boxes; 2 the
    ''' drill, thread, groove and cutoff boxes; 3 the bar boxes and chkTail(1). The loops start at
    ''' 1, so any element 0 is left alone.
    ''' </summary>
    Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
        Dim Index As Short = cmdSelect.GetIndex(eventSender)
        Dim i As Integer
        If Index = 1 Then
            For i = 1 To 16
                chkProfile(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
            For i = 1 To 17
                chkRough(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
            For i = 1 To 15
                chkMisc(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
        End If
        If Index = 2 Then
            For i = 1 To 16
                chkDrill(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
            For i = 1 To 15
                chkThread(i).CheckState = System.Windows.Forms.CheckState.Checked
                chkGroove(i).CheckState = System.Windows.Forms.CheckState.Checked
                chkCutoff(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
        End If
        If Index = 3 Then
            For i = 1 To 15
                chkBar(i).CheckState = System.Windows.Forms.CheckState.Checked
            Next i
            chkTail(1).CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub
    ''' <summary>
    ''' Uses the same index-to-group mapping and ranges as cmdSelect_Click; keep the two in step
    ''' when a group's size changes.
    ''' </summary>
    Private Sub cmdUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnSelect.Click
        Dim Index As Short = cmdUnSelect.GetIndex(eventSender)
        Dim i As Integer
        If Index = 1 Then
            For i = 1 To 16
                chkProfile(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
            For i = 1 To 17
                chkRough(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
            For i = 1 To 15
                chkMisc(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
        End If
        If Index = 2 Then
            For i = 1 To 16
                chkDrill(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
            For i = 1 To 15
                chkThread(i).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGroove(i).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCutoff(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
        End If
        If Index = 3 Then
            For i = 1 To 15
                chkBar(i).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next i
            chkTail(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub
    Private Sub frmPostConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Object
        ' i is an Object, so the items added are integers 0 to 5, not strings.
        For i = 0 To 5
            cboMetric(1).Items.Add(i)
        Next
        For i = 0 To 6
            cboGlobal(1).Items.Add(i)
        Next
        For i = 0 To 9
            cboGlobal(2).Items.Add(i)
        Next
        For i = 0 To 4
            cboGlobal(3).Items.Add(i)
        Next
        cboLatheTools.Items.Add("32")
        cboLatheTools.Items.Add("99")

        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        ' The registry and table loaders run here, before the source is opened and before the
        ' menu, fonts and language are loaded.
        RegistryQuery()
        EDMRegistryQuery()
        Arrays()
        LoadModal()
        LoadNonModal()
        TypeArray()
        Dim i2 As Integer
        ' Undolist has 21 slots, 0 to 20, matching the search range in mnuCut_Click; an empty
        ' string marks a free slot.
        For i2 = 0 To 20
            Undolist(i2) = ""
        Next
        Dim FileC As String = ""
        Controller = "SIEMENST"
        ' SaveTemplate keeps the mode Template held at load.
        SaveTemplate = Template
        ' The TEMPLATE mode is refused: after the message, End stops the whole program rather than
        ' just this form.
        If Template = "TEMPLATE" Then
            Me.Text = Control & " - Template"
            MsgBox("This method of post Templates has been discontinued") 'A template can be made using the configuration Wizard.
            End
        End If
        ' NO_TEMPLATE and EXTERNAL_TEMPLATE take the same path: the title, PostName and OldSource
        ' all become Control before OpenSource runs. Any other Template value opens no source.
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
        FileC = My.Application.Info.DirectoryPath & "\univ.ini"
        ' Any error after this point jumps to UnivINI. That includes a missing file, too few
        ' lines, or a failure inside the font or language calls.
        On Error GoTo UnivINI
        FileOpen(1, FileC, OpenMode.Input)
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
        LoadFonts()
        ApplyFonts()
        ' Only these two product names change the lathe tool controls; any other value leaves
        ' their visibility as designed.
        If Product = "ProCAM" Then
            lblLatheTools.Visible = True
            cboLatheTools.Visible = True
            lblLatheTools.Refresh()
            cboLatheTools.Refresh()
        End If
        If Product = "CAMWorks" Then
            lblLatheTools.Visible = False
            cboLatheTools.Visible = False
            lblLatheTools.Refresh()
            cboLatheTools.Refresh()
        End If
        Load_Language()
        FileC = ""

        Exit Sub
' The fallback sets English and still loads the language text, but skips LoadFonts, ApplyFonts and
' the product-specific lathe controls.
UnivINI:
        FileClose(1)
        Preferences = "English"
        Load_Language()
        FileC = ""
    End Sub
    ''' <summary>
    ''' Every resize pins the form to the top-left corner and strips its border and caption buttons.
    ''' It then sizes the form to the MDISiemens window less fixed margins, with the tab control
    ''' filling it.
    ''' </summary>
    Private Sub frmPostConfig_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        Me.Left = 0
        Me.Top = 0
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        MaximizeBox = False
        MinimizeBox = False
        ControlBox = False
        Me.Width = MDISiemens.Width - 12
        Me.Height = MDISiemens.Height - 33
        SSTab1.Height = Me.Height
        SSTab1.Width = Me.Width
        ' Tabs get a fixed width so that ten of them span the control: a 1005-pixel-wide tab
        ' control gives (1005 - 5) / 10 = 100-pixel tabs.
        SSTab1.ItemSize = New System.Drawing.Size((SSTab1.Width - 5) / 10, 20)
        SSTab1.SizeMode = Windows.Forms.TabSizeMode.Fixed
        SSTab1.Refresh()
    End Sub
    Private Sub frmPostConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Save As Short
        ' Yes saves and then continues, No continues without saving, and Cancel keeps the form
        ' open.
        Save = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton1, "SAVE")
        If Save = vbYes Then SaveFile() : GoTo skipper
        If Save = vbNo Then GoTo skipper
        If Save = vbCancel Then eventArgs.Cancel = True : Exit Sub
skipper:
        ' Direct ends up as the first two characters of the program folder, so a folder of D:\Apps
        ' gives D:.
        Direct = My.Application.Info.DirectoryPath
        Direct = Microsoft.VisualBasic.Left(Direct, 2)
        Dim lngNotUsed As Integer
        ' post.exe is started from the program folder in a normal focused window, and End then
        ' stops this program. The returned process id is not used.
        lngNotUsed = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), 1)
        End
    End Sub
    ''' <summary>
    ''' Translates the checked group and list row into a SectionCount slot. For example, group 2 row
    ''' 5 selects slot 16, and group 3 row 0 selects slot 15. A row with no entry for its group
    ''' leaves SectionCount at its previous value.
    ''' </summary>
    Private Sub lstSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSectionList.SelectedIndexChanged
        If optSection(1).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 3
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 4
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 5
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 6
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 7
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 8
        End If
        If optSection(2).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 0
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 1
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 2
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 9
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 10
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 16
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 27
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 42
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 43
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 28
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 29
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 30
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 31
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 32
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 33
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 46
        End If
        If optSection(3).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 15
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 13
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 11
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 12
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 14
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 39
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 40
        End If
        If optSection(4).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 34
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 35
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 36
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 37
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 38
        End If
        If optSection(5).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 23
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 24
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 19
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 44
        End If
        If optSection(6).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 17
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 18
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 20
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 21
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 22
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 25
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 26
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 45
        End If
        ' A cleared selection (-1) matches no row and falls to the else branch, which reloads the
        ' previously chosen slot.
        If optSection(2).Checked = True Then
            If lstSectionList.SelectedIndex > 15 Then
                Dim a As Integer
                Dim x As Short
                x = 0
                ' Row 18, for example, shows MscSections(2) and SavedSections(2). This row - 16
                ' offset must match the one used in cmdCode_Click.
                For a = 16 To 200
                    If lstSectionList.SelectedIndex = a Then
                        x = a - 16
                        lblSection.Text = Msg35 & ": " & MscSections(x)
                        txtWindow.Text = SavedSections(x)
                        Exit For
                    End If
                Next a
            Else
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                txtWindow.Text = SectionNumber(SectionCount)
            End If
        Else
            lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
            txtWindow.Text = SectionNumber(SectionCount)
        End If
    End Sub
    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()

    End Sub
    ''' <summary>
    ''' Opens the named help file from the program folder in the HtmlHelp finder view, passing the
    ''' window handle narrowed with ToInt32.
    ''' </summary>
    Public Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click
        Dim Str As String
        Str = My.Application.Info.DirectoryPath & "\postref.chm"
        HtmlHelp(Me.Handle.ToInt32, Str, HH_HELP_FINDER, 0)
    End Sub
    Public Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click
        frmCompile.Show()
    End Sub
    Public Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
        Dim Str As String
        Str = My.Application.Info.DirectoryPath & "\mill.chm"
        HtmlHelp(Me.Handle.ToInt32, Str, HH_HELP_FINDER, 0)
    End Sub
    ''' <summary>
    ''' With an empty selection, Copy does nothing and the clipboard keeps its old text.
    ''' </summary>
    Public Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click
        If txtWindow.SelectedText = "" Then Exit Sub
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtWindow.SelectedText)
    End Sub
    ''' <summary>
    ''' Before cutting, the full editor text is stored in the first empty Undolist slot. Once all 21
    ''' slots are filled, the cut still happens but no undo copy is kept.
    ''' </summary>
    Public Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click
        Dim a As Integer
        If txtWindow.SelectedText = "" Then Exit Sub
        For a = 0 To 20
            If Undolist(a) = "" Then
                Undolist(a) = txtWindow.Text
                Exit For
            End If
        Next a
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtWindow.SelectedText)
        ' Only the editor changes here; SectionNumber and SavedSections are not updated by this
        ' handler.
        txtWindow.SelectedText = ""
    End Sub
    Public Sub mnuDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click
        frmDelete.Show()
    End Sub
    ''' <summary>
    ''' Any failure to start the editor, such as a missing EC_edit.exe, is cleared without a
    ''' message.
    ''' </summary>
    Public Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click
        On Error GoTo Run_Err
        ECEditorPath = My.Application.Info.DirectoryPath & "\EC Editor\EC_edit.exe"
        Dim lngNotUsed As Integer
        lngNotUsed = Shell(ECEditorPath, 1)
        Exit Sub
Run_Err:
        Err.Clear()
    End Sub
    Public Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click
        Dim Str As String
        Str = My.Application.Info.DirectoryPath & "\edmpostref.chm"
        HtmlHelp(Me.Handle.ToInt32, Str, HH_HELP_FINDER, 0)
    End Sub
    ''' <summary>
    ''' Uses the same save prompt as the closing handler, but Yes and No end the program directly
    ''' without starting post.exe. Cancel returns to the form.
    ''' </summary>
    Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Dim Save As Short
        Save = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton1, "SAVE")
        If Save = vbYes Then SaveFile() : End
        If Save = vbNo Then End
        If Save = vbCancel Then Exit Sub
        End
    End Sub
    ''' <summary>
    ''' The clicked file-list item's caption is used as the path, and both Path and OldSource are
    ''' set to it before QuickFileOpen runs.
    ''' </summary>
    Public Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
        Dim Index As Short = mnuFileArray.GetIndex(eventSender)
        Path = mnuFileArray(Index).Text
        OldSource = mnuFileArray(Index).Text
        QuickFileOpen()
    End Sub
End Class
