Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Clears one group of option check boxes per button in the cmdUnSelect control array. Button 1
	''' clears pocket, lace, misc and profile; 2 clears slice, UV, rough, topo, curve and free; 3
	''' clears the drilling, tapping and gun options; 4 clears boring and reaming. Any other index
	''' clears nothing.
	''' </summary>
	Private Sub cmdUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnSelect.Click
        ' GetIndex returns the clicked button's position in the cmdUnSelect array. The four If
        ' blocks below test it one after another, and each index matches at most one of them, so a
        ' single click clears a single group.
        Dim Index As Short = cmdUnSelect.GetIndex(eventSender)
        Dim x As Integer
        If Index = 1 Then
            ' Loops start at 1, so element 0 of each check box array is left as it is. The upper
            ' bounds (5, 6 or 7) differ per array and must not exceed the highest index each array
            ' holds.
            For x = 1 To 5
                ' Setting CheckState raises the box's change events whenever the value actually
                ' changes, so any handlers wired to these boxes run once for each box that was
                ' checked when it is cleared here.
                chkPocket(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkLace(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMisc(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            For x = 1 To 7
                chkProfile(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
        End If
        If Index = 2 Then
            ' All six arrays in this group share the upper bound 5, so a single loop clears them
            ' together.
            For x = 1 To 5
                chkSlice(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkUV(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRough(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTopo(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCurve(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFree(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
        End If
        If Index = 3 Then
            For x = 1 To 5
                chkDrill(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrill(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeck(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            For x = 1 To 6
                chkVarPeck(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            For x = 1 To 6
                chkSpotDrill(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTap(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTap(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            ' These five gun options are single check boxes rather than arrays, so each is cleared
            ' once after the loops.
            chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        If Index = 4 Then
            For x = 1 To 5
                chkBore(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReam(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            For x = 1 To 6
                chkBackBore(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwell(x).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwell(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
            For x = 1 To 7
                chkFineBore(x).CheckState = System.Windows.Forms.CheckState.Unchecked
            Next x
        End If
    End Sub

    Private Sub frmPostConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim x As Integer
        Dim A As Integer
        Dim STemp As String
        ' FirstLoad is reset to False at the start of every load of this form, before any of the
        ' setup calls below.
        FirstLoad = False
        ' Each combo gets consecutive integers starting at 0, so an item's index equals its value:
        ' cboMetric(1) holds 0 to 5, cboGlobal(1) 0 to 6, cboGlobal(2) 0 to 9 and cboGlobal(3) 0
        ' to 4.
        For A = 0 To 5
            ' Items are added as Integer values rather than strings, so each item's displayed text
            ' is its number.
            cboMetric(1).Items.Add(A)
        Next A
        For A = 0 To 6
            cboGlobal(1).Items.Add(A)
        Next A
        For A = 0 To 9
            cboGlobal(2).Items.Add(A)
        Next A
        For A = 0 To 4
            cboGlobal(3).Items.Add(A)
        Next A
        ' The edit menu entries start disabled. mnuCopy_Click still checks the selection itself
        ' before it touches the clipboard.
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        ' These setup calls run in this fixed order before Template is examined. Their effects are
        ' therefore in place before OpenSource is called below and before univ.ini is read.
        RegQuerys()

        Arrays()
        LoadModal()
        LoadNonModal()
        TypeArray()
        ' Clears all 21 Undolist slots, 0 to 20.
        For x = 0 To 20
            Undolist(x) = ""
        Next x
        STemp = ""
        ' Controller gets the same fixed text on every load, whatever Template holds.
        Controller = "FADALM"
        ' SaveTemplate keeps the Template value seen at load. Nothing in this handler changes
        ' Template afterwards.
        SaveTemplate = Template
        ' "TEMPLATE" shows a message and End terminates the application, so nothing after this
        ' runs. NO_TEMPLATE and EXTERNAL_TEMPLATE are handled identically. Any other Template
        ' value neither sets PostName nor calls OpenSource.
        If Template = "TEMPLATE" Then
            Me.Text = Control & " - Template"
            KinFile = 0
            MsgBox("This method of post Templates has been discontinued")
            End
        End If
        If Template = "NO_TEMPLATE" Then
            Me.Text = Control
            ' PostName and OldSource are both set from Control, and KinFile is zeroed, before
            ' OpenSource runs. OpenSource therefore starts from these values.
            PostName = Control
            OldSource = Control
            KinFile = 0
            OpenSource()
        End If
        If Template = "EXTERNAL_TEMPLATE" Then
            Me.Text = Control
            PostName = Control
            OldSource = Control
            KinFile = 0
            OpenSource()
        End If
        ' LoadMenu runs for every template value that gets this far, including values that skipped
        ' OpenSource.
        LoadMenu()
        STemp = My.Application.Info.DirectoryPath & "\univ.ini"
        ' The handler stays active for the rest of the Sub. A missing ini file, a file with too
        ' few lines, or a failure in LoadFonts, ApplyFonts or Load_Language all land at Defaults.
        ' Defaults resets Preferences to English and skips the font settings.
        On Error GoTo Defaults
        ' File number 1 is fixed. If that number is already open elsewhere, FileOpen raises an
        ' error and the handler goes to Defaults.
        FileOpen(1, STemp, OpenMode.Input)
        Preferences = LineInput(1)
        STemp = LineInput(1)
        STemp = LineInput(1)
        STemp = LineInput(1)
        STemp = LineInput(1)
        STemp = LineInput(1)
        STemp = LineInput(1)
        Product = STemp
        STemp = LineInput(1)
        ' Each of these five strings still carries its 21-character prefix here. LoadFonts strips
        ' it when it parses them.
        SFontSize = LineInput(1)
        SFontStyle = LineInput(1)
        SFont = LineInput(1)
        SBack = LineInput(1)
        SFore = LineInput(1)
        ' The file is closed before LoadFonts runs, so an error in LoadFonts, ApplyFonts or
        ' Load_Language reaches Defaults after the file has been closed.
        FileClose(1)
        ' LoadFonts must come before ApplyFonts, because ApplyFonts reads the Save values that
        ' LoadFonts fills in. A value LoadFonts cannot parse keeps whatever it held before, and
        ' ApplyFonts uses that.
        LoadFonts()
        ApplyFonts()
        Load_Language()
        STemp = ""
        ' Exit Sub keeps the success path from falling through into Defaults.
        Exit Sub
Defaults:
        FileClose(1)
        Preferences = "English"
        ' While this handler is active, an error raised inside it is not caught again by Defaults
        ' and goes to the caller.
        Load_Language()
        STemp = ""
    End Sub

    Private Sub frmPostConfig_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        ' Pins the form to the top-left corner of the MDI parent with no border or caption
        ' buttons. It is sized to the parent less 12 pixels of width and 33 of height.
        Me.Left = 0
        Me.Top = 0
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ControlBox = False
        ' Width and Height come from MDIDalnenor's current size each time the handler runs, less
        ' fixed margins. For example, a 1024 by 768 parent gives a form of 1012 by 735.
        Me.Width = MDIDalnenor.Width - 12
        Me.Height = MDIDalnenor.Height - 33
        ' The tab control is sized after the form itself, so it picks up the new Width and Height
        ' set just above.
        SSTab1.Height = Me.Height
        SSTab1.Width = Me.Width
        ' Fixed-size tabs of a tenth of the width less 5, so ten tabs fill one row. A 1005 pixel
        ' wide tab control gives 100 pixel tabs.
        SSTab1.ItemSize = New System.Drawing.Size(CInt((SSTab1.Width - 5) / 10), 20)
        SSTab1.SizeMode = TabSizeMode.Fixed
        ' Refresh repaints the tab strip with the new fixed tab size straight away.
        SSTab1.Refresh()
    End Sub

    Private Sub frmPostConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' YesOrNo holds the MsgBoxResult as a number. Option Strict Off allows that conversion and
        ' the comparisons with MsgBoxResult below.
        Dim YesOrNo As Short

        ' Cancel keeps the form open and skips relaunching post.exe and ending the process below.
        ' Yes saves before the relaunch, and No relaunches without saving.
        YesOrNo = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")
        Select Case YesOrNo
            Case MsgBoxResult.Yes
                ' After SaveFile returns, execution leaves the Select and continues to the
                ' relaunch, the same path that No takes.
                SaveFile()
            Case MsgBoxResult.No
            Case MsgBoxResult.Cancel
                eventArgs.Cancel = True
                Exit Sub
        End Select
        Direct = My.Application.Info.DirectoryPath
        ' Keeps only the first two characters of the application folder, e.g. "D:" from
        ' "D:\Tools\Mill".
        Direct = Microsoft.VisualBasic.Left(Direct, 2)

        ' post.exe is started first so the launcher comes back up. End then stops this whole
        ' process, including any other open forms.
        Dim Result As Integer = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
        End
    End Sub

    ''' <summary>
    ''' Maps the selected list row under the checked option group to a SectionCount index into
    ''' SectionList and SectionNumber. Several groups are not sequential (under optSection(3) row 13
    ''' gives 20 and row 14 gives 18), so list order differs from table order and rows cannot be
    ''' turned into indexes with an offset. If no group matches, or the row has no entry (including
    ''' SelectedIndex -1 when the selection is cleared), SectionCount keeps its previous value.
    ''' </summary>
    Private Sub lstSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSectionList.SelectedIndexChanged
        ' cnt is the counter for the row loops used under optSection(2).
        Dim cnt As Integer

        ' Every group block is tested in turn. If more than one of these options were checked
        ' together, the last matching block's value would stand.
        If optSection(1).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 1
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 2
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 3
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 4
        End If

        If optSection(2).Checked = True Then
            ' Under optSection(2) only rows 0 to 5 map to SectionCount: row 0 to 0, rows 1 and 2
            ' to 74 and 73, then 98, 99 and 102. Rows above 5 leave SectionCount alone and are
            ' shown from MscSections below.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 0
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 74
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 73
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 98
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 99
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 102
        End If

        If optSection(3).Checked = True Then
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 5
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 6
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 7
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 8
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 9
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 10
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 11
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 12
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 13
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 14
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 15
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 16
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 17
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 20
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 18
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 19
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 21
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 22
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 23
        End If

        If optSection(4).Checked = True Then
            ' Rows 0 to 7 map to 24 to 31 in order, and row 8 jumps to 101.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 24
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 25
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 26
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 27
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 28
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 29
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 30
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 31
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 101
        End If

        If optSection(5).Checked = True Then
            ' This group interleaves. 32 to 36 come first, then 44, 37, 38, 45, 46, 39, 43, 40,
            ' 42, 41, 47, and finally 70, 69, 72, 71. Row 6, for example, gives 37.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 32
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 33
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 34
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 35
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 36
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 44
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 37
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 38
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 45
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 46
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 39
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 43
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 40
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 42
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 41
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 47
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 70
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 69
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 72
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 71
        End If

        If optSection(6).Checked = True Then
            ' Another interleaved group covering 48 to 68. Row 4 gives 59, row 5 gives 52, and
            ' rows 14 to 20 run straight from 62 to 68.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 48
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 49
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 50
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 51
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 59
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 52
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 53
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 60
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 61
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 54
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 58
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 55
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 57
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 56
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 62
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 63
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 64
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 65
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 66
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 67
            If lstSectionList.SelectedIndex = 20 Then SectionCount = 68
        End If

        If optSection(7).Checked = True Then
            ' Rows 3 to 5 run backwards (80, 79, 78), and rows 11 to 15 give 88, 90, 86, 87, 89.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 75
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 76
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 77
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 80
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 79
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 78
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 81
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 82
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 83
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 84
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 85
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 88
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 90
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 86
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 87
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 89
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 91
        End If

        If optSection(8).Checked = True Then
            ' Rows 0 to 5 give 92 to 97. Row 6 gives 175, which is why that row is treated
            ' separately in the display blocks below.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 92
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 93
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 94
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 95
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 96
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 97
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 175
        End If

        If optProbing.Checked Then
            ' Probing rows are sequential: SectionCount is the row plus 122, so row 24 gives 146.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 122
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 123
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 124
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 125
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 126
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 127
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 128
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 129
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 130
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 131
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 132
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 133
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 134
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 135
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 136
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 137
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 138
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 139
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 140
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 141
            If lstSectionList.SelectedIndex = 20 Then SectionCount = 142
            If lstSectionList.SelectedIndex = 21 Then SectionCount = 143
            If lstSectionList.SelectedIndex = 22 Then SectionCount = 144
            If lstSectionList.SelectedIndex = 23 Then SectionCount = 145
            If lstSectionList.SelectedIndex = 24 Then SectionCount = 146
        End If

        If optCylindrical.Checked Then
            ' Cylindrical rows are the row plus 147, covering 147 to 174 for rows 0 to 27.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 147
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 148
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 149
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 150
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 151
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 152
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 153
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 154
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 155
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 156
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 157
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 158
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 159
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 160
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 161
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 162
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 163
            If lstSectionList.SelectedIndex = 17 Then SectionCount = 164
            If lstSectionList.SelectedIndex = 18 Then SectionCount = 165
            If lstSectionList.SelectedIndex = 19 Then SectionCount = 166
            If lstSectionList.SelectedIndex = 20 Then SectionCount = 167
            If lstSectionList.SelectedIndex = 21 Then SectionCount = 168
            If lstSectionList.SelectedIndex = 22 Then SectionCount = 169
            If lstSectionList.SelectedIndex = 23 Then SectionCount = 170
            If lstSectionList.SelectedIndex = 24 Then SectionCount = 171
            If lstSectionList.SelectedIndex = 25 Then SectionCount = 172
            If lstSectionList.SelectedIndex = 26 Then SectionCount = 173
            If lstSectionList.SelectedIndex = 27 Then SectionCount = 174
        End If

        If optWorldCoordinates.Checked Then
            ' World coordinate rows are the row plus 176, covering 176 to 192 for rows 0 to 16.
            If lstSectionList.SelectedIndex = 0 Then SectionCount = 176
            If lstSectionList.SelectedIndex = 1 Then SectionCount = 177
            If lstSectionList.SelectedIndex = 2 Then SectionCount = 178
            If lstSectionList.SelectedIndex = 3 Then SectionCount = 179
            If lstSectionList.SelectedIndex = 4 Then SectionCount = 180
            If lstSectionList.SelectedIndex = 5 Then SectionCount = 181
            If lstSectionList.SelectedIndex = 6 Then SectionCount = 182
            If lstSectionList.SelectedIndex = 7 Then SectionCount = 183
            If lstSectionList.SelectedIndex = 8 Then SectionCount = 184
            If lstSectionList.SelectedIndex = 9 Then SectionCount = 185
            If lstSectionList.SelectedIndex = 10 Then SectionCount = 186
            If lstSectionList.SelectedIndex = 11 Then SectionCount = 187
            If lstSectionList.SelectedIndex = 12 Then SectionCount = 188
            If lstSectionList.SelectedIndex = 13 Then SectionCount = 189
            If lstSectionList.SelectedIndex = 14 Then SectionCount = 190
            If lstSectionList.SelectedIndex = 15 Then SectionCount = 191
            If lstSectionList.SelectedIndex = 16 Then SectionCount = 192
        End If

        ' The display blocks below run one after another, and each may overwrite lblSection and
        ' txtWindow. The last block that applies decides what is shown. For any non-probing
        ' selection the optWorldCoordinates blocks at the end win, so editing only an earlier
        ' block may change nothing visible.
        If optProbing.Checked = False Then
            If optSection(2).Checked = True Then
                ' Under optSection(2), rows from 6 upward (past the six fixed rows) bypass
                ' SectionCount and read MscSections and SavedSections at SelectedIndex minus 6, so
                ' row 9 shows element 3. The loop only matches rows 6 to 200, so a higher row
                ' leaves the label and text unchanged here.
                If lstSectionList.SelectedIndex > 5 Then
                    Dim x As Short
                    x = 0
                    For cnt = 6 To 200
                        If lstSectionList.SelectedIndex = cnt Then
                            x = cnt - 6
                            lblSection.Text = Msg35 & ": " & MscSections(x)
                            txtWindow.Text = SavedSections(x)
                            Exit For
                        End If
                    Next
                Else
                    ' For rows 0 to 5 of this group, the label and the text share the same index,
                    ' SectionCount.
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                    txtWindow.Text = SectionNumber(SectionCount)
                End If
            Else
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                txtWindow.Text = SectionNumber(SectionCount)
                If optSection(8).Checked = True And lstSectionList.SelectedIndex = 6 Then
                    ' Sections numbered 122 and above take their label from SectionList fifteen
                    ' places lower than their text in SectionNumber. For example, probing row 0
                    ' gives SectionCount 122, so the label reads SectionList(107) while the text
                    ' comes from SectionNumber(122). Group 8 row 6 gives 175, with label 160.
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                    txtWindow.Text = SectionNumber(SectionCount)
                End If
                ' A cylindrical label is also taken fifteen places lower. Row 0 gives 147, so the
                ' label reads SectionList(132) and the text SectionNumber(147).
                If optCylindrical.Checked = True Then
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                    txtWindow.Text = SectionNumber(SectionCount)
                End If
            End If
        End If

        ' For probing, only this block runs and the Else branch with its further passes is
        ' skipped. Row 3 gives 125, so the label comes from SectionList(110) and the text from
        ' SectionNumber(125).
        If optProbing.Checked = True Then
            lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
            txtWindow.Text = SectionNumber(SectionCount)
        Else
            ' This second pass is skipped for cylindrical, which is handled on its own just below.
            If optCylindrical.Checked = False Then
                If optSection(2).Checked = True Then
                    If lstSectionList.SelectedIndex > 5 Then
                        Dim x As Short
                        x = 0
                        For cnt = 6 To 200
                            If lstSectionList.SelectedIndex = cnt Then
                                x = cnt - 6
                                lblSection.Text = Msg35 & ": " & MscSections(x)
                                txtWindow.Text = SavedSections(x)
                                Exit For
                            End If
                        Next
                    Else
                        lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                        txtWindow.Text = SectionNumber(SectionCount)
                    End If
                Else
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                    txtWindow.Text = SectionNumber(SectionCount)
                    If optSection(8).Checked = True And lstSectionList.SelectedIndex = 6 Then
                        lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                        txtWindow.Text = SectionNumber(SectionCount)
                    End If
                End If
            End If

            If optCylindrical.Checked = True Then
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                ' Refresh repaints the label at once instead of waiting for the next paint.
                lblSection.Refresh()
                txtWindow.Text = SectionNumber(SectionCount)
            End If

            ' For every non-probing selection, exactly one of this block and the next runs. This
            ' one repeats the first pass for every group except world coordinates, including the
            ' fifteen-lower cylindrical label.
            If optWorldCoordinates.Checked = False Then
                If optSection(2).Checked = True Then
                    If lstSectionList.SelectedIndex > 5 Then
                        Dim x As Short
                        x = 0
                        For cnt = 6 To 200
                            If lstSectionList.SelectedIndex = cnt Then
                                x = cnt - 6
                                lblSection.Text = Msg35 & ": " & MscSections(x)
                                txtWindow.Text = SavedSections(x)
                                Exit For
                            End If
                        Next
                    Else
                        lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                        txtWindow.Text = SectionNumber(SectionCount)
                    End If
                Else
                    lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
                    txtWindow.Text = SectionNumber(SectionCount)
                    If optSection(8).Checked = True And lstSectionList.SelectedIndex = 6 Then
                        lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                        txtWindow.Text = SectionNumber(SectionCount)
                    End If
                    If optCylindrical.Checked = True Then
                        lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                        txtWindow.Text = SectionNumber(SectionCount)
                    End If
                End If
            End If

            ' For world coordinates, row 0 gives 176, so the label comes from SectionList(161) and
            ' the text from SectionNumber(176).
            If optWorldCoordinates.Checked = True Then
                lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 15)
                lblSection.Refresh()
                txtWindow.Text = SectionNumber(SectionCount)
            End If
        End If

    End Sub
    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        ' Show opens the About form without blocking, so the click returns at once.
        frmAbout.Show()
    End Sub

    Public Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click
        Dim x As Integer
        Dim hWnd As Integer
        Dim topic As Integer
        Dim HelpPath As String
        ' get access handle to this window
        hWnd = Me.Handle.ToInt32
        ' topic is never assigned, so 0 is passed with it. postref.chm is looked up in the
        ' application folder.
        HelpPath = My.Application.Info.DirectoryPath & "\postref.chm"
        ' invoke CHM file
        x = HtmlHelp(hWnd, HelpPath, topic, 0)
    End Sub

    Public Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click
        ' frmCompile opens without blocking and stays alongside this form.
        frmCompile.Show()
    End Sub

    Public Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
        Dim x As Integer
        Dim hWnd As Integer
        Dim topic As Integer
        Dim HelpPath As String
        ' get access handle to this window
        hWnd = Me.Handle.ToInt32
        ' topic is never assigned, so 0 is passed with it. mill.chm is looked up in the
        ' application folder.
        HelpPath = My.Application.Info.DirectoryPath & "\mill.chm"

        ' invoke CHM file
        x = HtmlHelp(hWnd, HelpPath, topic, 0)
    End Sub

    Public Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click
        ' Only txtWindow's selection is copied, whichever code box has focus. With nothing
        ' selected, the clipboard is left as it was.
        If txtWindow.SelectedText = "" Then Exit Sub
        ' copy selected text to Windows clipboard
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtWindow.SelectedText)
    End Sub

End Class
