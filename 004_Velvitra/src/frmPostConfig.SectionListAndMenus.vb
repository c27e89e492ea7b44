' Handles the section list and the menu bar of the post configuration form. Choosing an entry in
' lstSectionList turns the checked option button and the list index into a SectionCount value.
' That value then picks the label and editor text from the SectionList and SectionNumber arrays,
' or from MscSections and SavedSections for the extra entries under option 2. The menu handlers
' open other forms, start external programs with Shell and open help files through HtmlHelp. They
' also cut, copy and paste with Undolist snapshots, and run new, open, save and exit flows that
' first ask with Msg34 whether to save.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs in two steps: the If blocks set SectionCount from the checked option and the list
	''' index, then the last block shows the matching text. A block with no case for the current
	''' index, including -1 when nothing is selected, leaves SectionCount at its previous value, so
	''' the display step then shows the last section chosen.
	''' </summary>
	Private Sub lstSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSectionList.SelectedIndexChanged
		' Option 1 maps indexes 0 to 4 onto 1, 2, 3, 4 and 100; the gap before 100 means the list
		' order, not arithmetic, fixes each value.
		If optSection(1).Checked = True Then
			If lstSectionList.SelectedIndex = 0 Then SectionCount = 1
			If lstSectionList.SelectedIndex = 1 Then SectionCount = 2
			If lstSectionList.SelectedIndex = 2 Then SectionCount = 3
			If lstSectionList.SelectedIndex = 3 Then SectionCount = 4
			If lstSectionList.SelectedIndex = 4 Then SectionCount = 100
		End If
		' Option 2 covers only indexes 0 to 5 here; higher indexes leave SectionCount unchanged
		' and are resolved through MscSections in the display step below.
		If optSection(2).Checked = True Then
			If lstSectionList.SelectedIndex = 0 Then SectionCount = 0
			If lstSectionList.SelectedIndex = 1 Then SectionCount = 74
			If lstSectionList.SelectedIndex = 2 Then SectionCount = 73
			If lstSectionList.SelectedIndex = 3 Then SectionCount = 98
			If lstSectionList.SelectedIndex = 4 Then SectionCount = 99
			If lstSectionList.SelectedIndex = 5 Then SectionCount = 111
		End If
		' Mostly consecutive from 5, but index 13 gives 20 while 14 and 15 give 18 and 19. The
		' list items are not in array order, so reordering or inserting list items means changing
		' these numbers to match.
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
			If lstSectionList.SelectedIndex = 19 Then SectionCount = 101
			If lstSectionList.SelectedIndex = 20 Then SectionCount = 102
			
		End If
		
		' Indexes 0 to 7 give 24 to 31, then 8 to 13 jump to 103 to 108, and 14 gives 110 with 109
		' skipped.
		If optSection(4).Checked = True Then
			If lstSectionList.SelectedIndex = 0 Then SectionCount = 24
			If lstSectionList.SelectedIndex = 1 Then SectionCount = 25
			If lstSectionList.SelectedIndex = 2 Then SectionCount = 26
			If lstSectionList.SelectedIndex = 3 Then SectionCount = 27
			If lstSectionList.SelectedIndex = 4 Then SectionCount = 28
			If lstSectionList.SelectedIndex = 5 Then SectionCount = 29
			If lstSectionList.SelectedIndex = 6 Then SectionCount = 30
			If lstSectionList.SelectedIndex = 7 Then SectionCount = 31
			If lstSectionList.SelectedIndex = 8 Then SectionCount = 103
			If lstSectionList.SelectedIndex = 9 Then SectionCount = 104
			If lstSectionList.SelectedIndex = 10 Then SectionCount = 105
			If lstSectionList.SelectedIndex = 11 Then SectionCount = 106
			If lstSectionList.SelectedIndex = 12 Then SectionCount = 107
			If lstSectionList.SelectedIndex = 13 Then SectionCount = 108
			If lstSectionList.SelectedIndex = 14 Then SectionCount = 110
		End If
		' Values 32 to 47 and 69 to 72 are interleaved out of order; for example, index 5 gives 44
		' and index 6 gives 37. Each line must stay paired with its list position.
		If optSection(5).Checked = True Then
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
		' Same pattern as above: values 48 to 68 in an order set by the list, with 59, 60 and 61
		' placed between the earlier numbers.
		If optSection(6).Checked = True Then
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
			If lstSectionList.SelectedIndex = 0 Then SectionCount = 92
			If lstSectionList.SelectedIndex = 1 Then SectionCount = 93
			If lstSectionList.SelectedIndex = 2 Then SectionCount = 94
			If lstSectionList.SelectedIndex = 3 Then SectionCount = 95
			If lstSectionList.SelectedIndex = 4 Then SectionCount = 96
			If lstSectionList.SelectedIndex = 5 Then SectionCount = 97
		End If
		' The probing list is strictly consecutive: SectionCount = SelectedIndex + 122, so index
		' 33 gives 155. It is checked after every option block, so when it is checked it supplies
		' the final value.
		If optProbing.Checked = True Then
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
			If lstSectionList.SelectedIndex = 25 Then SectionCount = 147
			If lstSectionList.SelectedIndex = 26 Then SectionCount = 148
			If lstSectionList.SelectedIndex = 27 Then SectionCount = 149
			If lstSectionList.SelectedIndex = 28 Then SectionCount = 150
			If lstSectionList.SelectedIndex = 29 Then SectionCount = 151
			If lstSectionList.SelectedIndex = 30 Then SectionCount = 152
			If lstSectionList.SelectedIndex = 31 Then SectionCount = 153
			If lstSectionList.SelectedIndex = 32 Then SectionCount = 154
			If lstSectionList.SelectedIndex = 33 Then SectionCount = 155
		End If
		' The display step runs after SectionCount is settled. Non-probing selections read both
		' arrays at SectionCount, except option 2 entries past index 5, which read the parallel
		' MscSections and SavedSections arrays instead.
		If optProbing.Checked = False Then
			If optSection(2).Checked = True Then
				' Example: option 2 with index 8 gives j = 8 - 6 = 2, so the label shows
				' MscSections(2) and the editor gets SavedSections(2). The loop only matches
				' indexes 6 to 200; a higher index changes neither control.
				If lstSectionList.SelectedIndex > 5 Then
					Dim j As Short
					Dim i As Integer
					j = 0
					For i = 6 To 200
						If lstSectionList.SelectedIndex = i Then
							j = i - 6
							lblSection.Text = Msg35 & ": " & MscSections(j)
							txtWindow.Text = SavedSections(j)
							Exit For
						End If
					Next i
				Else
					' This branch also runs for index -1, so it shows whatever SectionCount
					' already held.
					lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
					txtWindow.Text = SectionNumber(SectionCount)
				End If
			Else
				lblSection.Text = Msg35 & ": " & SectionList(SectionCount)
				txtWindow.Text = SectionNumber(SectionCount)
			End If
		Else
			' Probing reads the two arrays at different offsets from SectionCount. Example: index
			' 0 gives SectionCount 122, so the label uses SectionList(112) and the editor uses
			' SectionNumber(127).
			lblSection.Text = Msg35 & ": " & SectionList(SectionCount - 10)
			txtWindow.Text = SectionNumber(SectionCount + 5)
		End If
	End Sub
	
	Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
		frmAbout.Show()
	End Sub
	
	Public Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click
		Dim Examp As Integer
		Dim objList As Integer
		' The form's window handle becomes the owner of the help window. HH_HELP_FINDER opens the
		' viewer on the given .chm in the application folder, and the return value is kept but
		' never checked.
		Examp = Me.Handle.ToInt32
		Dim Hlp As String = My.Application.Info.DirectoryPath & "\postref.chm"
		objList = HtmlHelp(Examp, Hlp, HH_HELP_FINDER, 0)
	End Sub
	
	Public Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click
		frmCompile.Show()
	End Sub
	
	Public Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
		Dim Examp As Integer
		Dim objList As Integer
		Examp = Me.Handle.ToInt32
		Dim Hlp As String = My.Application.Info.DirectoryPath & "\mill.chm"
		objList = HtmlHelp(Examp, Hlp, HH_HELP_FINDER, 0)
	End Sub
	
	Public Sub mnuCopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCopy.Click
		' With no selection this returns before the clipboard is touched, so clipboard contents
		' are kept.
		If txtWindow.SelectedText = "" Then Exit Sub
		My.Computer.Clipboard.Clear()
		My.Computer.Clipboard.SetText(txtWindow.SelectedText)
	End Sub
	
	Public Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click
		If txtWindow.SelectedText = "" Then Exit Sub
		Dim i As Integer
		' Before the edit, the whole editor text goes into the first empty slot of Undolist 0 to
		' 20. If all 21 slots hold text, the cut still happens with no snapshot.
		For i = 0 To 20
			If Undolist(i) = "" Then
				Undolist(i) = txtWindow.Text
				Exit For
			End If
		Next i
		My.Computer.Clipboard.Clear()
		My.Computer.Clipboard.SetText(txtWindow.SelectedText)
		' Assigning an empty string to SelectedText removes the selected characters from the
		' editor.
		txtWindow.SelectedText = ""
	End Sub
	
	Public Sub mnuDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click
		frmDelete.Show()
	End Sub
	
	Public Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click
		Dim Itemid As Short
		' Any failure from Shell, such as a missing or bad ECEditorPath, jumps to ErrHand0. There
		' Err.Clear discards it, so the menu just does nothing.
		On Error GoTo ErrHand0
		' Shell starts the program with a normal focused window and returns at once; the timeout
		' of -1 has no effect when Wait is False.
		Itemid = Shell(ECEditorPath, AppWinStyle.NormalFocus, False, - 1)
		Exit Sub
ErrHand0: 
		Err.Clear()
	End Sub
	
	Public Sub mnuEDMEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMEditor.Click
		' GetIndex finds which item of the menu control array raised the event. Item 1 starts the
		' editor, item 2 its setup program, and item 3 runs no code.
		Dim Index As Short = mnuEDMEditor.GetIndex(eventSender)
		
		Dim Itemid As Short
		On Error GoTo ErrHand0
		If Index = 1 Then Itemid = Shell(EDMEditorPath, AppWinStyle.NormalFocus, False, - 1)
		If Index = 2 Then Itemid = Shell(EDMEditorSetupPath, AppWinStyle.NormalFocus, False, - 1)
		
		If Index = 3 Then
			
			
		End If
		Exit Sub
ErrHand0: 
		Err.Clear()
	End Sub
	
	Public Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click
		Dim Examp As Integer
		Dim objList As Integer
		Examp = Me.Handle.ToInt32
		Dim Hlp As String = My.Application.Info.DirectoryPath & "\edmpostref.chm"
		objList = HtmlHelp(Examp, Hlp, HH_HELP_FINDER, 0)
	End Sub
	
	Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		Dim Response As Short
		' Yes saves and then End stops the program at once. No stops it without saving, and Cancel
		' returns with the form still open.
		Response = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "")
		If Response = MsgBoxResult.Yes Then SaveFile() : End
		If Response = MsgBoxResult.No Then End
		If Response = MsgBoxResult.Cancel Then Exit Sub
		End
	End Sub
	
	Public Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
		' Each item in the recent files array shows a file path as its text. Path and OldSource
		' both get that text before QuickFileOpen runs.
		Dim Index As Short = mnuFileArray.GetIndex(eventSender)
		
		Path = mnuFileArray(Index).Text
		OldSource = mnuFileArray(Index).Text
		QuickFileOpen()
	End Sub
	
	Public Sub mnuMPSEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMPSEditor.Click
		Dim Index As Short = mnuMPSEditor.GetIndex(eventSender)
		
		Dim Itemid As Short
		On Error GoTo ErrHand0
		If Index = 1 Then Itemid = Shell(MPSEditorPath, AppWinStyle.NormalFocus, False, - 1)
		
		If Index = 2 Then
			' The viewer program and the help file are joined with one space into a single command
			' line, so the help file becomes the viewer's argument.
			Dim HelpCommand As String = AdobePath & " " & MPSHelpPath
			Itemid = Shell(HelpCommand, AppWinStyle.NormalFocus, False, - 1)
		End If
		Exit Sub
ErrHand0: 
		Err.Clear()
	End Sub
	
	Public Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
		Dim Response As Short
		Dim Itemid As Integer
		' Same save prompt as Exit and Open. Yes saves first, No goes on without saving, and only
		' Cancel stops the new-file action.
		Response = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "")
		If Response = MsgBoxResult.Yes Then
			SaveFile()
		ElseIf Response = MsgBoxResult.No Then
		ElseIf Response = MsgBoxResult.Cancel Then
			Exit Sub
		End If
		Direct = My.Application.Info.DirectoryPath
		' Direct keeps the first two characters of the application folder, for example "C:" from a
		' path under C:\. A fresh post.exe from that folder is then started and End closes this
		' instance.
		Direct = Microsoft.VisualBasic.Left(Direct, 2)
		Itemid = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus, False, - 1)
		End
	End Sub
	
	Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
		Dim Response As Short
		
		' FirstLoad is reset before the prompt, so it stays 0 even when the user cancels.
		FirstLoad = 0
		Response = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "")
		If Response = MsgBoxResult.Yes Then
			SaveFile()
		ElseIf Response = MsgBoxResult.No Then
		ElseIf Response = MsgBoxResult.Cancel Then
			Exit Sub
		End If
		' The current window title is stored in OldSource before OpenFile replaces the document.
		OldSource = Me.Text
		OpenFile()
	End Sub
	
	Public Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click
		Dim i As Integer
		' Takes the same bounded Undolist snapshot as Cut before the editor text changes.
		For i = 0 To 20
			If Undolist(i) = "" Then
				Undolist(i) = txtWindow.Text
				Exit For
			End If
		Next i
		' The clipboard text replaces any selection, or is inserted at the caret when nothing is
		' selected.
		txtWindow.SelectedText = My.Computer.Clipboard.GetText
	End Sub
	
	Public Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click
		
		' ApplyFonts runs only when the preferences dialog closes with Cancel; any other result
		' skips it here.
		If frmPreferences.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
			ApplyFonts()
		End If
	End Sub
	
	Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
		' A Template of "EXTERNAL_TEMPLATE" sends the save through SaveFileAs so a path is chosen;
		' any other value saves with SaveFile.
		If Template = "EXTERNAL_TEMPLATE" Then
			SaveFileAs()
		Else
			SaveFile()
		End If
	End Sub
	
End Class
