' Saves the post configuration under a new name chosen by the user, then builds its companion
' files. SaveFileAs gathers the Load routines' strings into one source text, writes it, and
' rewrites it so a trailing "*" after "<EOL>" gets its own line. It then copies the matching
' library with the A and B rotary attribute lines replaced from the tilt and rotation text boxes,
' and can also write a kinematics file. CutFile and PasteFile edit the text window, push the
' previous text onto the undo list, and store the result back in SectionNumber(SectionCount),
' which SaveFileAs later reads.
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.io
Imports System.IO.IOException
Imports System.Char

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' All file work uses file number 1, so each step closes it before the next FileOpen.
	''' </summary>
	Sub SaveFileAs()
		Dim n As Integer
		Dim Buffer As String

' Control comes back here when the chosen name contains "&", so the dialog is shown again.
LegalPath:
		Buffer = ""

		' Remembers the current path as the old source only once, and only for a non-template
		' post; later the library is looked for beside it with its extension swapped.
		If Template <> "TEMPLATE" Then
			If OldSource = "" Then
				OldSource = Path
			End If
		End If

		dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
		dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
		dlgSaveAsSave.FilterIndex = 1
		On Error GoTo CantLoad

		If dlgSaveAsSave.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub

		End If
		dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")

		' A compare mode of 1 is a text comparison; any "&" anywhere in the full path rejects it.
		If InStr(1, dlgSaveAsSave.FileName, "&", 1) <> 0 Then
			MsgBox(Msg14, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal + MsgBoxStyle.OKOnly, Msg1)
			GoTo LegalPath
		End If

		Path = dlgSaveAsSave.FileName
		'resets Path to the correct filename
		On Error GoTo OpenError
		' Opening for input only tests whether the file exists; the line read is never used.
		' Success and failure both reach OpenError.
		FileOpen(1, Path, OpenMode.Input) 'checks if file already exists
		Buffer = LineInput(1)
		FileClose(1)
OpenError:
		' Clears the error raised by a missing file so that a new handler can be set; without it
		' the next error would not be trapped.
		On Error GoTo -1
		On Error GoTo CantBuild
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.Text = Path
		' These loads must run before the text is built, because they fill the Header, Machine,
		' Setup, operation and section strings used below.
		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadMill()
		LoadDrill()
		LoadSetup()
		LoadGcode()
		Post = ""
		Post = "*FADALM" & vbCrLf
		Post = Post & ":SYSTEM=MILL" & vbCrLf
		For n = 1 To 50
			Post = Post & Header(n)
		Next

		Dim Len_Renamed As Short
		Dim FindSource As Short
		Dim SearchFileLoad As String
		Dim BuildString As String
		Dim FindLeftLibrary As String
		Dim Found As Integer

		'Here we are going to create the library file and load
		'it into path.  The library is then copied back to the library
		'folder.

		Len_Renamed = Len(dlgSaveAsSave.FileName)
		FindSource = Len(dlgSaveAsSave.FileName)

		' Drops the last three characters and adds "LIB", so "C:\Posts\MILL.SRC" becomes
		' "C:\Posts\MILL.LIB". This assumes a three-letter extension.
		BuildString = VB.Left(dlgSaveAsSave.FileName, FindSource - 3)
		BuildString = BuildString & "LIB"

		SearchFileLoad = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

		' Both lengths come from the same name, so this takes zero characters and OldPost below is
		' just BuildString.
		FindLeftLibrary = VB.Left(dlgSaveAsSave.FileName, Len_Renamed - FindSource)

		Dim objFile As System.IO.FileInfo
		Dim Parent As String
		objFile = New System.IO.FileInfo(dlgSaveAsSave.FileName)
		Parent = objFile.DirectoryName
		Parent = Parent & "\"
		Found = Len(Parent)

		' Keeps only the file name after the directory and its "\", for example "MILL.SRC", which
		' then becomes "MILL.LIB" for the first :LIBRARY= line.
		NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, FindSource - Found)
		Found = Len(NewPostLibPath)
		NewPostLibPath = VB.Left(NewPostLibPath, Found - 3)
		NewPostLibPath = NewPostLibPath & "LIB"

		NewSavePostPath = dlgSaveAsSave.FileName
		ConvertLibraryPath()

		Dim Line As String
		Line = "*-----------------------------------" & vbCrLf
		Post = Post & Machine & Line

		Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup

		For n = 1 To 500
			Post = Post & DrillOper(n)
		Next

		For n = 1 To 500
			Post = Post & MillOper(n)
		Next

		ToolFile = ""

		' Each section slot that is empty, starts with "None" or starts with a line break is
		' written by its bare name only. Otherwise the name is followed by its code. The loop
		' order below sets the order of sections in the file.
		For n = 0 To 27
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next

		For n = 101 To 101
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next

		For n = 28 To 47
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next

		For n = 121 To 121
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				' Slots 118 to 192 take their names from 15 places lower, so slot 121 uses name
				' 106 and slot 118 uses name 103.
				Post = Post & NoCodeSectionName(n - 15)
			Else
				Post = Post & SectionName(n - 15) & SectionNumber(n)
			End If
		Next

		For n = 48 To 100
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next

		For n = 118 To 120
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n - 15)
			Else
				Post = Post & SectionName(n - 15) & SectionNumber(n)
			End If
		Next

		' Probe, cylindrical and world-coordinate sections are written only when their check boxes
		' are ticked.
		If chkProbe.Checked = True Then

			For n = 122 To 146
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next
		End If

		If chkCylindrical.Checked = True Then

			For n = 147 To 175
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next
		End If

		If chkWorldCoordinates.Checked = True Then

			For n = 176 To 192
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next
		End If

		' User-saved sections are written in order up to the first empty slot, each headed by its
		' name from MscSections.
		For n = 0 To 200
			If SavedSections(n) = "" Then Exit For
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=" & MscSections(n) & vbCrLf
			Post = Post & SavedSections(n)
		Next

		Post = Post & MiscSections
		Post = Post & MiscPostParam & McodeGcodeParam

		' Slot 102 always goes last and closes the file with "*END COMMENTS".
		For n = 102 To 102
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(n) & SectionNumber(n) & vbCrLf & "*END COMMENTS"
			End If
		Next

		FileOpen(1, Path, OpenMode.Output) 'creates a code file
		On Error GoTo CantBuild
		PrintLine(1, Post)
		FileClose(1)

		'New code to clean up
		Dim Test As String
		Dim TestPost As String
		Dim NewPost, OldPost As String
		Dim Chopper As Short

		Test = ""
		TestPost = ""
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo CantBuild
		Do While EOF(1) <> True
			Test = LineInput(1)
			Len_Renamed = Len(Test)
			' A line ending in "<EOL>*" loses the "*", which is then written on its own line:
			' "X<EOL>*" becomes "X<EOL>" and then "*".
			If VB.Right(Test, 6) = "<EOL>*" Then
				Test = VB.Left(Test, Len_Renamed - 1)
				TestPost = TestPost & Test & vbCrLf & "*" & vbCrLf
			Else
				TestPost = TestPost & Test & vbCrLf
			End If
		Loop

		FileClose(1)

		FileOpen(1, Path, OpenMode.Output) 'creates a code file
		On Error GoTo CantBuild
		PrintLine(1, TestPost)
		FileClose(1)

		'Save another file name then load source file into template
		'delete section and rewrite path

		OldPost = FindLeftLibrary & BuildString

		' A template build reads the master library named in txtLibrary and switches off template
		' mode. Otherwise the library beside the old source is read.
		If Template = "TEMPLATE" Then
			SearchFileLoad = SearchFileLoad & txtLibrary.Text
			Template = "NO_TEMPLATE"
			NewPost = SearchFileLoad
		Else
			Chopper = Len(OldSource)
			SearchFileLoad = VB.Left(OldSource, Chopper - 3)
			SearchFileLoad = SearchFileLoad & "LIB"
			NewPost = SearchFileLoad
		End If

		'Clear duplicate code between master library and template
		'then write into path

		Dim SaveBuffer As String

		SaveBuffer = ""
		Dim FindCalcStopCode As String
		' Starts as "Yes" so that a library with no CALC_START_OPERATION section needs no later
		' insert.
		FindCalcStopCode = "Yes"

		FileOpen(1, SearchFileLoad, OpenMode.Input)
		Do Until EOF(1)
			Buffer = LineInput(1)
			' In the A attribute block of up to ten lines, the calc function is replaced with the
			' fixed A call, and the before/after word addresses come from txtTilt and
			' txtTiltTrailing. An after line is added even when the block had none.
			If Buffer = ":ATTRNAME=A" Then
				SaveBuffer = SaveBuffer & Buffer & vbCrLf

				For n = 1 To 10
					Buffer = LineInput(1)
					If VB.Left(Buffer, 11) = ":ATTRCFUNC=" Then
						SaveBuffer = SaveBuffer & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbCrLf
					End If
					If VB.Left(Buffer, 17) = ":WORD_ADDRESS_BEF" Then
						SaveBuffer = SaveBuffer & ":WORD_ADDRESS_BEF=|" & txtTilt.Text & vbCrLf
						Buffer = LineInput(1)

						If Buffer = ":ATTREND" Then
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
							SaveBuffer = SaveBuffer & Buffer & vbCrLf
							Exit For
						End If
						If VB.Left(Buffer, 17) = ":WORD_ADDRESS_AFT" Then
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
						Else
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf & Buffer & vbCrLf
						End If
					Else
						If VB.Left(Buffer, 11) <> ":ATTRCFUNC=" Then
							SaveBuffer = SaveBuffer & Buffer & vbCrLf
						End If
						If Buffer = ":ATTREND" Then Exit For
					End If
				Next
			Else
				' Copies the start-operation section until the program-stop call. If the call is
				' found, the flag goes back to "Yes" and the call is written by the general append
				' after the loop. If it is not found within 200 lines or before end of file,
				' Continue Do skips that append, because the last line was already added.
				If Buffer = ":SECTION=CALC_START_OPERATION" Then
					FindCalcStopCode = "No"
					SaveBuffer = SaveBuffer & Buffer & vbCrLf
					For n = 1 To 200

						Buffer = LineInput(1)
						If Buffer = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							FindCalcStopCode = "Yes"
							Exit For
						End If

						SaveBuffer = SaveBuffer & Buffer & vbCrLf
						If EOF(1) Then Exit For
					Next
					If FindCalcStopCode = "No" Then Continue Do
				End If
				SaveBuffer = SaveBuffer & Buffer & vbCrLf
			End If
			If EOF(1) Then Exit Do

		Loop
		FileClose(1)

		' From here every pass reads and writes the new library beside the saved source, and
		' txtLibrary shows its full path.
		NewPost = OldPost
		txtLibrary.Text = BuildString
		txtLibrary.Refresh()

		FileOpen(1, NewPost, OpenMode.Output) 'creates a code file
		PrintLine(1, SaveBuffer)
		FileClose(1)

		SaveBuffer = ""
		NewPost = OldPost
		FileOpen(1, NewPost, OpenMode.Input)
		Do Until EOF(1)
			Buffer = LineInput(1)
			' This second pass over the new library edits the B attribute block in the same way as
			' A, using txtRotation and txtRotateTrailing.
			If Buffer = ":ATTRNAME=B" Then
				SaveBuffer = SaveBuffer & Buffer & vbCrLf
				For n = 1 To 10
					If EOF(1) Then Exit For
					Buffer = LineInput(1)
					If VB.Left(Buffer, 11) = ":ATTRCFUNC=" Then
						SaveBuffer = SaveBuffer & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbCrLf
					End If
					If VB.Left(Buffer, 17) = ":WORD_ADDRESS_BEF" Then
						SaveBuffer = SaveBuffer & ":WORD_ADDRESS_BEF=|" & txtRotation.Text & vbCrLf
						Buffer = LineInput(1)

						If Buffer = ":ATTREND" Then
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
							SaveBuffer = SaveBuffer & Buffer & vbCrLf
							Exit For
						End If
						If VB.Left(Buffer, 17) = ":WORD_ADDRESS_AFT" Then
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
						Else
							SaveBuffer = SaveBuffer & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf & Buffer & vbCrLf
						End If
					Else
						If VB.Left(Buffer, 11) <> ":ATTRCFUNC=" Then
							SaveBuffer = SaveBuffer & Buffer & vbCrLf
						End If
						If Buffer = ":ATTREND" Then Exit For
					End If
				Next
			Else
				SaveBuffer = SaveBuffer & Buffer & vbCrLf
			End If
			If EOF(1) Then Exit Do
		Loop
		FileClose(1)

		NewPost = OldPost
		FileOpen(1, NewPost, OpenMode.Output) 'creates a code file
		PrintLine(1, SaveBuffer)
		FileClose(1)

		' When the stop call was missing, it is inserted after the section header and its next
		' three lines. This needs at least three lines after the header.
		If FindCalcStopCode = "No" Then
			SaveBuffer = ""
			FileOpen(1, NewPost, OpenMode.Input)
			Do Until EOF(1)
				Buffer = LineInput(1)
				SaveBuffer = SaveBuffer & Buffer & vbCrLf
				If Buffer = ":SECTION=CALC_START_OPERATION" Then
					Buffer = LineInput(1)
					SaveBuffer = SaveBuffer & Buffer & vbCrLf
					Buffer = LineInput(1)
					SaveBuffer = SaveBuffer & Buffer & vbCrLf
					Buffer = LineInput(1)
					SaveBuffer = SaveBuffer & Buffer & vbCrLf
					SaveBuffer = SaveBuffer & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
				End If
				If EOF(1) Then Exit Do
			Loop
			FileClose(1)

			FileOpen(1, NewPost, OpenMode.Output) 'creates a code file
			PrintLine(1, SaveBuffer)
			FileClose(1)
		End If

		' The kinematics file takes the source path with its last three characters replaced by
		' "kin". Its values are written by position, one per line, with the limits and base point
		' labelled after an asterisk.
		If chk5AxisMultiaxis.Checked = True Or chk4AxisMultiaxis.Checked = True Then

			Dim Len_KINRenamed As Short
			Dim Find_KINSource As String
			Len_KINRenamed = Len(Path)
			Find_KINSource = VB.Left(Path, Len_KINRenamed - 3)
			Find_KINSource = Find_KINSource & "kin"

			FileOpen(1, Find_KINSource, OpenMode.Output)
			PrintLine(1, AxisType)
			PrintLine(1, CoordType)
			PrintLine(1, SpindleDir(1))
			PrintLine(1, SpindleDir(2))
			PrintLine(1, SpindleDir(3))
			PrintLine(1, FirstRotaryDir(1))
			PrintLine(1, FirstRotaryDir(2))
			PrintLine(1, FirstRotaryDir(3))
			PrintLine(1, SecondRotaryDir(1))
			PrintLine(1, SecondRotaryDir(2))
			PrintLine(1, SecondRotaryDir(3))
			PrintLine(1, BasePointX & " * Rotation Axis Base Point X  (Millimeters Only)")
			PrintLine(1, BasePointY & " * Rotation Axis Base Point Y  (Millimeters Only)")
			PrintLine(1, BasePointZ & " * Rotation Axis Base Point Z  (Millimeters Only)")
			PrintLine(1, FirstRotaryMin & " * 1st Rotation Axis Limit Min")
			PrintLine(1, FirstRotaryMax & " * 1st Rotation Axis Limit Max")
			PrintLine(1, SecondRotaryMin & " * 2nd Rotation Axis Limit Min")
			PrintLine(1, SecondRotaryMax & " * 2nd Rotation Axis Limit Max")
			PrintLine(1, MachineSimulator & " * Default Machine Simulation")
			FileClose(1)
		End If
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
' A failure while showing the dialog ends the save silently, leaving the cursor as it was.
CantLoad:
		Exit Sub
' Shows the message, closes the file and stops the save.
CantBuild:
		MsgBox(Msg1, MsgBoxStyle.Exclamation + MsgBoxStyle.ApplicationModal + MsgBoxStyle.OKOnly, Msg11)
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
	End Sub


	''' <summary>
	''' Does nothing when no text is selected, so the undo list and clipboard are left alone.
	''' </summary>
	Public Sub CutFile()
		If txtWindow.SelectedText = "" Then Exit Sub
		Dim n As Integer

		'save current window for second undo
		For n = 0 To 20
			' The first empty slot of the 21 undo slots gets the current text. When all are full,
			' nothing is saved for undo.
			If Undolist(n) = "" Then
				Undolist(n) = txtWindow.Text
				Exit For
			End If
		Next

		'copy current text
		My.Computer.Clipboard.Clear()
		If txtWindow.SelectedText <> "" Then My.Computer.Clipboard.SetText(txtWindow.SelectedText)

		txtWindow.SelectedText = ""
		' Keeps the section array in step with the window, since SaveFileAs writes from
		' SectionNumber and not from the text box.
		SectionNumber(SectionCount) = txtWindow.Text
	End Sub

	Public Sub PasteFile()

		Dim n As Integer

		'save current window for second undo
		For n = 0 To 20
			' Uses the same undo slot search as CutFile before the clipboard text replaces the
			' selection.
			If Undolist(n) = "" Then
				Undolist(n) = txtWindow.Text
				Exit For
			End If
		Next

		txtWindow.SelectedText = My.Computer.Clipboard.GetText()

		' Stores the pasted result in the current section so that the next save includes it.
		SectionNumber(SectionCount) = txtWindow.Text
	End Sub

End Class
