' Builds a FANUC lathe post-processor source file from the form's options and shared section
' arrays, writes it to disk, then updates the matching library file. SaveFile saves in place to
' Path, or asks for a name through a Save dialog when Path is empty or Template is "TEMPLATE", and
' then derives the library name from that name. Both branches assemble the same text in Post in a
' fixed section order. Each then rewrites the file once to split lines ending in "<EOL>*", and
' scans the library for the sequence-register sections and for a CALL(CALC_POST_PROGRAM_STOP) line
' after CALC_START_OPERATION, adding any that are missing. All file I/O uses file number 1, so
' each open is closed before the next.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Needs Path, Template, OldSource and the shared section arrays to be set beforehand. Leaves
	''' txtLibrary, txtGeneralLibrary and the multi-turret controls reset to the saved state.
	''' </summary>
	Public Sub SaveFile()
		Dim Xa As Short
		Dim Output As String
		Dim Outp As String
		Dim X As Integer
		Dim Y As Short
		Dim Input As String
		Dim LibOutput As String
		Dim EndofLine As String
		Dim MscPath As String
		Dim NewMscPath As String
		Dim LibPath As String
		Dim temp As String
		Dim SourceName As String
		Dim FindPath As Integer
		' Holds "Yes" or "No" as text, not a Boolean. "No" means a CALC_START_OPERATION header was
		' seen without a following CALL(CALC_POST_PROGRAM_STOP) line.
		Dim SeqRegFound As String
		' Set to 1 when the library already has the CALC_REG_P_SEQ section, so that the register
		' sections are not appended again.
		Dim FoundPath As Integer

TrySave: 
		Outp = ""
		SourceName = ""
		' Saves in place only for an already-named, non-template file. Otherwise control falls to
		' SaveSaveAS and the dialog.
		If Path <> "" And Template <> "TEMPLATE" Then
			Me.Cursor = Cursors.WaitCursor
			Me.Text = Path
			' These run before Post is assembled, because the code below reads Header, Machine,
			' Attach, Setup, LatheOper and the section arrays.
			LoadMachine()
			LoadHeader()
			LoadMisc()
			LoadLathe()
			LoadSetup()
			LoadAttributes()
			LoadGcode()

			Post = ""
			Outp = ""
			' The SYSTEM line is LATHE for 2-axis and LATHE4AX for 4, 6 or 8 axes. If no axis
			' option is checked, no SYSTEM line is written.
			Post = "*FANUCT" & vbCrLf
			If opt2Axis.Checked Then Post = (Post & ":SYSTEM=LATHE" & vbCrLf)
			If opt4Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)
			If opt6Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)
			If opt8Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)

			' Entries are joined with no separator, so each Header element must carry its own line
			' break.
			For X = 1 To 50 ' Header
				Post = Post & Header(X)
			Next
			Xa = Len(Path)
			Y = Len(txtLibrary.Text)
			LibOutput = txtLibrary.Text
			LibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
			MscPath = VB.Left(Path, Xa - Y)
			NewPostLibPath = LibOutput
			NewSavePostPath = Path
			' Called only after NewPostLibPath and NewSavePostPath are set. The LIBRARY lines
			' below read NewPostLibPath, NewGeneralLibPath and NewMultiTurretLibPath.
			ConvertLibraryPath()

			EndofLine = "*-----------------------------------" & vbCrLf
			' For 2-axis, the library order is the post library and then the general library. The
			' multi-turret options put the multi-turret library first. That order is kept in the
			' written file.
			If opt2Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
			If opt4Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
			If opt6Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
			If opt8Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)

			For X = 1 To 500 'LatheOpers
				Post = Post & LatheOper(X)
			Next

			' Each section is written either as its no-code form when SectionNumber is "None", or
			' as its name followed by its code. The index ranges are emitted in this listed order,
			' not numeric order, so moving a loop changes the section order in the file.
			For X = 0 To 13 'specialized stuff
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			' In these ranges the name index runs 3 ahead of the code index. For example, X=86
			' pairs SectionName(86) with SectionNumber(83), and X=110 pairs with
			' SectionNumber(107).
			For X = 86 To 101 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 108 To 109 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 14 To 18 'specialized stuff
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
					' For sections 17 and 18 with code present, a sequence-number option adds an N
					' line that records SAVE_P.
					If X = 17 Then
						If optSeq(4).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
						If optSeq(5).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
						If optSeq(6).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					End If
					If X = 18 Then
						If optSeq(4).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
						If optSeq(5).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
						If optSeq(6).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					End If
				End If

				' END_BOUNDARY with its SAVE_Q line is added after section 18 whenever a sequence
				' option is checked, even when SectionNumber(18) is "None".
				If X = 18 Then
					If optSeq(4).Checked Then
						Post = Post & "*" & vbCrLf
						Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
						Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
					End If
					If optSeq(5).Checked Then
						Post = Post & "*" & vbCrLf
						Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
						Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
					End If
					If optSeq(6).Checked Then
						Post = Post & "*" & vbCrLf
						Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
						Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
					End If
				End If

			Next

			For X = 60 To 65 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 19 To 29 ' VariableSegments
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			For X = 56 To 58 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 37 To 40 ' VariableSegments
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			For X = 110 To 114 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 30 To 32 ' VariableSegments
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			For X = 55 To 55 ' VariableSegments
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 33 To 34 ' DelayOpers
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			For X = 35 To 36 ' M00/M01
				If SectionNumber(X) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X)
				End If
			Next

			For X = 102 To 105 'circles pockets
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 66 To 85 'hole opers
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next

			For X = 106 To 107 'hole opers
				If SectionNumber(X - 3) = "None" Then
					Post = Post & NoCodeSectionName(X)
				Else
					Post = Post & SectionName(X) & SectionNumber(X - 3)
				End If
			Next
			'tool stuff they put in
			For X = 0 To 200
				' Copies user-added sections in index order and stops at the first empty
				' SavedSections entry, so entries after a gap are not written. Each entry gets a
				' "*" line and a SECTION header taken from MscSections at the same index.
				If SavedSections(X) = "" Then
					Exit For
				Else
					Post = Post & "*" & vbCrLf
					Post = Post & ":SECTION=" & MscSections(X) & vbCrLf
					Post = Post & SavedSections(X)
				End If
			Next
			' If either chkOperCW(1) or chkOperCW(2) is checked, fixed PROGRAM_STOP (M00) and
			' OPTIONAL_STOP (M01) sections are appended.
			If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				Post = Post & "*" & vbCrLf
				Post = Post & ":SECTION=PROGRAM_STOP" & vbCrLf
				Post = Post & ":T:<N><M:00><EOL>" & vbCrLf
				Post = Post & "*" & vbCrLf
				Post = Post & ":SECTION=OPTIONAL_STOP" & vbCrLf
				Post = Post & ":T:<N><M:01><EOL>" & vbCrLf
			End If

			Post = Post & MiscSections & MiscPostParam & McodeGcodeParam

			For X = 46 To 46 'Sections in the todo list
				' Section 46 counts as empty when it is blank, starts with "None" or starts with a
				' line break. Either form ends with "*END COMMENTS", which closes the file text.
				If SectionNumber(X) = "" Or VB.Left(SectionNumber(X), 4) = "None" Or VB.Left(SectionNumber(X), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(X) & vbCrLf & "*END COMMENTS"
				Else
					Post = Post & SectionName(X) & SectionNumber(X) & vbCrLf & "*END COMMENTS"
				End If
			Next
			FileOpen(1, Path, OpenMode.Output)
			On Error GoTo FileErr
			' PrintLine writes Post and adds a final line break.
			PrintLine(1, Post)
			FileClose(1)
			Input = ""
			Output = ""
			FileOpen(1, Path, OpenMode.Input)
			On Error GoTo FileErr
			' Re-reads the just-written file line by line. A line ending in "<EOL>*" comes from an
			' appended piece ending in <EOL> joined to one beginning with "*". It is split so the
			' "*" stands on its own line; for example, "<N><M:01><EOL>*" becomes "<N><M:01><EOL>"
			' followed by "*".
			Do While Not EOF(1)
				Input = LineInput(1)
				Xa = Len(Input)
				If VB.Right(Input, 6) = "<EOL>*" Then
					Input = VB.Left(Input, Xa - 1)
					Output = Output & Input & vbCrLf & "*" & vbCrLf
				Else
					Output = Output & Input & vbCrLf
				End If
			Loop
			FileClose(1)
			' Overwrites the file with the corrected text. This is the final content of the source
			' file.
			FileOpen(1, Path, OpenMode.Output)
			PrintLine(1, Output)
			FileClose(1)

			'check for sequence number register code
			FoundPath = 0
			MscPath = MscPath & txtLibrary.Text
			FileOpen(1, MscPath, OpenMode.Input)
			Do While Not EOF(1)
				Input = LineInput(1)
				If Input = ":SECTION=CALC_REG_P_SEQ(NVAL)" Then
					FoundPath = 1
					Exit Do
				End If
				' Ends the loop once the last line has been read, so LineInput is not called past
				' the end.
				If EOF(1) Then Exit Do
			Loop
			FileClose(1)

			SeqRegFound = "Yes"
			' Copies the whole library into Outp. SeqRegFound is set to "No" at each
			' CALC_START_OPERATION header and back to "Yes" if the CALL line follows, so the last
			' such header decides its final value.
			FileOpen(1, MscPath, OpenMode.Input)
			'find the seq number reg code and put in P_SEQ
			Do While Not EOF(1)
				Input = LineInput(1)
				If Input = ":SECTION=CALC_START_OPERATION" Then
					SeqRegFound = "No"
					Outp = (Outp & Input & vbCrLf)
					' Scans at most 200 lines after the CALC_START_OPERATION header. A
					' CALL(CALC_POST_PROGRAM_STOP) line found here is copied into Outp and ends the
					' scan. The lines after it are copied by the outer loop.
					For X = 1 To 200
						Input = LineInput(1)
						If Input = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							SeqRegFound = "Yes"
							Outp = (Outp & Input & vbCrLf)
							Exit For
						Else
							Outp = (Outp & Input & vbCrLf)
						End If
						If EOF(1) Then Exit For
					Next
					If EOF(1) Then Exit Do
				Else
					Outp = (Outp & Input & vbCrLf)
				End If
				If EOF(1) Then Exit Do
			Loop
			FileClose(1)

			FileOpen(1, MscPath, OpenMode.Output)
			PrintLine(1, Outp)
			If (optSeq(4).Checked Or optSeq(5).Checked Or optSeq(6).Checked) And FoundPath = 0 Then
				PrintLine(1, "*-----------------------------------")
				PrintLine(1, "*")
				PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
				PrintLine(1, "*")
				PrintLine(1, "*   P Sequence register")
				PrintLine(1, "*")
				PrintLine(1, ":C: SETON()")
				PrintLine(1, ":C: NVAL=(P_SEQ+1)")
				PrintLine(1, ":C: SAVE_P=NVAL")
				PrintLine(1, "*-----------------------------------")
				PrintLine(1, "*")
				PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
				PrintLine(1, "*")
				PrintLine(1, "*   Q Sequence register")
				PrintLine(1, "*")
				PrintLine(1, ":C: SETON()")
				' Both registers increment from P_SEQ. The Q section also stores the new value
				' into P_SEQ.
				PrintLine(1, ":C: NVAL=(P_SEQ+1)")
				PrintLine(1, ":C: SAVE_Q=NVAL")
				PrintLine(1, ":C: P_SEQ=NVAL")
			End If
			FileClose(1)

			' Inserts the CALL line after the third line following the CALC_START_OPERATION
			' header. For a header followed by lines a, b and c, the CALL line comes right after
			' c.
			If SeqRegFound = "No" Then
				Outp = ""
				FileOpen(1, MscPath, OpenMode.Input)
				Do While Not EOF(1)
					Input = LineInput(1)
					Outp = (Outp & Input & vbCrLf)
					If Input = ":SECTION=CALC_START_OPERATION" Then
						Input = LineInput(1)
						Outp = (Outp & Input & vbCrLf)
						Input = LineInput(1)
						Outp = (Outp & Input & vbCrLf)
						Input = LineInput(1)
						Outp = (Outp & Input & vbCrLf)
						Outp = (Outp & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf)
					End If
					If EOF(1) Then Exit Do
				Loop
				FileClose(1)

				FileOpen(1, MscPath, OpenMode.Output)
				PrintLine(1, Outp)
				FileClose(1)
			End If

			Outp = ""
			' Restores the library text box and the fixed general library name after
			' ConvertLibraryPath and the saves.
			txtLibrary.Text = LibOutput
			txtGeneralLibrary.Text = "LATHE.LIB"

			' The multi-turret library controls are shown with their default name for every option
			' except 2-axis, where they are hidden and cleared.
			If opt2Axis.Checked = False Then
				lblMultiTurretLib.Visible = True
				txtMultiTurretLib.Visible = True
				txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
			Else
				lblMultiTurretLib.Visible = False
				txtMultiTurretLib.Visible = False
				txtMultiTurretLib.Text = ""
			End If

			Me.Cursor = Cursors.Default
			Exit Sub
		End If
SaveSaveAS: 
		dlgSaveSave.Filter = "Source Files (*.SRC)|*.SRC"
		dlgSaveSave.InitialDirectory = My.Application.Info.DirectoryPath
		dlgSaveSave.FilterIndex = 1
		' Any error from the dialog jumps to ErrHandler, which leaves the sub with no message.
		On Error GoTo ErrHandler

		If dlgSaveSave.ShowDialog() = DialogResult.Cancel Then
			Me.Cursor = Cursors.Default
			Exit Sub
		End If
		' Normalises forward slashes to backslashes before the name is checked and split.
		dlgSaveSave.FileName = Replace(dlgSaveSave.FileName, "/", "\")

		' A name containing "&" is refused with a message. TrySave then re-checks its condition
		' and either saves to the current Path or shows the dialog again.
		If InStr(1, dlgSaveSave.FileName, "&", CompareMethod.Text) Then
			MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
			GoTo TrySave
		Else
			GoTo SaveSaveFile
		End If
SaveSaveFile: 
		' From here on, Path is the chosen file, so later in-place saves skip the dialog as long
		' as Template is no longer "TEMPLATE".
		Path = dlgSaveSave.FileName
		Me.Cursor = Cursors.WaitCursor
		Me.Text = Path
		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadLathe()
		LoadSetup()
		LoadAttributes()
		LoadGcode()

		Post = ""
		Post = "*FANUCT" & vbCrLf
		If opt2Axis.Checked Then Post = (Post & ":SYSTEM=LATHE" & vbCrLf)
		If opt4Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)
		If opt6Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)
		If opt8Axis.Checked Then Post = (Post & ":SYSTEM=LATHE4AX" & vbCrLf)

		For X = 1 To 50 ' Header
			Post = Post & Header(X)
		Next 
		Xa = Len(dlgSaveSave.FileName)
		Y = Len(dlgSaveSave.FileName)
		' Replaces the last three characters (the extension) with "LIB". For example,
		' "C:\P\ABC.SRC" gives "C:\P\ABC.LIB".
		LibOutput = VB.Left(dlgSaveSave.FileName, Y - 3)
		LibOutput = LibOutput & "LIB"
		LibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
		MscPath = VB.Left(dlgSaveSave.FileName, Xa - Y)
		Dim f As New FileInfo(dlgSaveSave.FileName)
		' Keeps only the folder with a trailing backslash. Its length is used to cut the bare file
		' name from the full path.
		SourceName = f.DirectoryName
		SourceName = SourceName & "\"
		FindPath = Len(SourceName)
		' Leaves the file name without its folder, then swaps its extension for "LIB". For
		' example, "C:\P\ABC.SRC" gives "ABC.LIB" for the LIBRARY line.
		NewPostLibPath = VB.Right(dlgSaveSave.FileName, Y - FindPath)
		FindPath = Len(NewPostLibPath)
		NewPostLibPath = VB.Left(NewPostLibPath, FindPath - 3)
		NewPostLibPath = NewPostLibPath & "LIB"
		NewSavePostPath = Path
		ConvertLibraryPath()

		EndofLine = "*-----------------------------------" & vbCrLf
		If opt2Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
		If opt4Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
		If opt6Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)
		If opt8Axis.Checked Then Post = (Post & Machine & EndofLine & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup)


		For X = 1 To 500 'LatheOpers
			Post = Post & LatheOper(X)
		Next 

		For X = 0 To 13 'specialized stuff
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 86 To 101 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 108 To 109 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 14 To 18 'specialized stuff
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
				If X = 17 Then
					If optSeq(4).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					If optSeq(5).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					If optSeq(6).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
				End If
				If X = 18 Then
					If optSeq(4).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					If optSeq(5).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
					If optSeq(6).Checked Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
				End If
			End If

			If X = 18 Then
				If optSeq(4).Checked Then
					Post = Post & "*" & vbCrLf
					Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
					Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
				End If
				If optSeq(5).Checked Then
					Post = Post & "*" & vbCrLf
					Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
					Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
				End If
				If optSeq(6).Checked Then
					Post = Post & "*" & vbCrLf
					Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
					Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
				End If
			End If

		Next 

		For X = 60 To 65 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 19 To 29 ' VariableSegments
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 56 To 58 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 37 To 40 ' VariableSegments
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 110 To 114 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 30 To 32 ' VariableSegments
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 55 To 55 ' VariableSegments
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 33 To 34 ' DelayOpers
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 35 To 36 ' M00/M01
			If SectionNumber(X) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X)
			End If
		Next 

		For X = 102 To 105 'circles pockets
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 66 To 85 'hole opers
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 

		For X = 106 To 107 'hole opers
			If SectionNumber(X - 3) = "None" Then
				Post = Post & NoCodeSectionName(X)
			Else
				Post = Post & SectionName(X) & SectionNumber(X - 3)
			End If
		Next 
		'tool stuff they put in
		For X = 0 To 200
			If SavedSections(X) = "" Then
				Exit For
			Else
				Post = Post & "*" & vbCrLf
				Post = Post & ":SECTION=" & MscSections(X) & vbCrLf
				Post = Post & SavedSections(X)
			End If
		Next 
		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=PROGRAM_STOP" & vbCrLf
			Post = Post & ":T:<N><M:00><EOL>" & vbCrLf
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=OPTIONAL_STOP" & vbCrLf
			Post = Post & ":T:<N><M:01><EOL>" & vbCrLf
		End If

		Post = Post & MiscSections & MiscPostParam & McodeGcodeParam

		For X = 46 To 46 'Sections in the todo list
			If SectionNumber(X) = "" Or VB.Left(SectionNumber(X), 4) = "None" Or VB.Left(SectionNumber(X), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(X) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(X) & SectionNumber(X) & vbCrLf & "*END COMMENTS"
			End If
		Next 
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo FileErr
		PrintLine(1, Post)
		FileClose(1)
		Input = ""
		Output = ""
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo FileErr
		Do While Not EOF(1)
			Input = LineInput(1)
			Xa = Len(Input)
			If VB.Right(Input, 6) = "<EOL>*" Then
				Input = VB.Left(Input, Xa - 1)
				Output = Output & Input & vbCrLf & "*" & vbCrLf
			Else
				Output = Output & Input & vbCrLf
			End If
		Loop 
		FileClose(1)
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo FileErr
		PrintLine(1, Output)
		FileClose(1)

		'check for sequence number register code
		NewMscPath = MscPath & LibOutput
		' The library source is chosen here. A template copies from the master library folder and
		' resets Template, so the next save goes in place. Otherwise the library of OldSource is
		' used, with its extension replaced by "LIB".
		If Template = "TEMPLATE" Then
			MscPath = LibPath & txtLibrary.Text
			Template = "NO_TEMPLATE"
			temp = MscPath
		Else
			Xa = Len(OldSource)
			MscPath = VB.Left(OldSource, Xa - 3)
			MscPath = MscPath & "LIB"
			temp = MscPath
		End If
		FoundPath = 0
		' Reads from the source library chosen above, not from the new file name.
		FileOpen(1, MscPath, OpenMode.Input)
		Do While Not EOF(1)
			Input = LineInput(1)
			If Input = ":SECTION=CALC_REG_P_SEQ(NVAL)" Then
				FoundPath = 1
				Exit Do
			End If
			If EOF(1) Then Exit Do
		Loop
		FileClose(1)

		Outp = ""
		SeqRegFound = "Yes"
		' Same copy and CALL check as the in-place branch, but the result goes to a new file.
		FileOpen(1, MscPath, OpenMode.Input)
		'find the seq number reg code and put in P_SEQ
		Do While Not EOF(1)
			Input = LineInput(1)
			If Input = ":SECTION=CALC_START_OPERATION" Then
				SeqRegFound = "No"
				Outp = (Outp & Input & vbCrLf)
				For X = 1 To 200
					Input = LineInput(1)
					If Input = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
						SeqRegFound = "Yes"
						Outp = (Outp & Input & vbCrLf)
						Exit For
					Else
						Outp = (Outp & Input & vbCrLf)
					End If
					If EOF(1) Then Exit For
				Next 
				If EOF(1) Then Exit Do
			Else
				Outp = (Outp & Input & vbCrLf)
			End If
			If EOF(1) Then Exit Do
		Loop
		FileClose(1)

		' Switches the target to the new library beside the saved source file, so the source
		' library is left unchanged.
		MscPath = NewMscPath
		FileOpen(1, MscPath, OpenMode.Output)
		PrintLine(1, Outp)
		If (optSeq(4).Checked Or optSeq(5).Checked Or optSeq(6).Checked) And FoundPath = 0 Then
			PrintLine(1, "*-----------------------------------")
			PrintLine(1, "*")
			PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
			PrintLine(1, "*")
			PrintLine(1, "*   P Sequence register")
			PrintLine(1, "*")
			PrintLine(1, ":C: SETON()")
			PrintLine(1, ":C: NVAL=(P_SEQ+1)")
			PrintLine(1, ":C: SAVE_P=NVAL")
			PrintLine(1, "*-----------------------------------")
			PrintLine(1, "*")
			PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
			PrintLine(1, "*")
			PrintLine(1, "*   Q Sequence register")
			PrintLine(1, "*")
			PrintLine(1, ":C: SETON()")
			PrintLine(1, ":C: NVAL=(P_SEQ+1)")
			PrintLine(1, ":C: SAVE_Q=NVAL")
			PrintLine(1, ":C: P_SEQ=NVAL")
		End If
		FileClose(1)

		' Runs only when the copied library lacked the CALL line. It re-reads the new library just
		' written at NewMscPath and inserts the line after the third line following the header.
		If SeqRegFound = "No" Then
			Outp = ""
			FileOpen(1, MscPath, OpenMode.Input)
			Do While Not EOF(1)
				Input = LineInput(1)
				Outp = (Outp & Input & vbCrLf)
				If Input = ":SECTION=CALC_START_OPERATION" Then
					Input = LineInput(1)
					Outp = (Outp & Input & vbCrLf)
					Input = LineInput(1)
					Outp = (Outp & Input & vbCrLf)
					Input = LineInput(1)
					Outp = (Outp & Input & vbCrLf)
					Outp = (Outp & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf)
				End If
				If EOF(1) Then Exit Do
			Loop
			FileClose(1)


			' Rewrites the new library with the inserted CALL line.
			FileOpen(1, MscPath, OpenMode.Output)
			PrintLine(1, Outp)
			If (optSeq(4).Checked Or optSeq(5).Checked Or optSeq(6).Checked) And FoundPath = 0 Then
				PrintLine(1, "*-----------------------------------")
				PrintLine(1, "*")
				PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
				PrintLine(1, "*")
				PrintLine(1, "*   P Sequence register")
				PrintLine(1, "*")
				PrintLine(1, ":C: SETON()")
				PrintLine(1, ":C: NVAL=(P_SEQ+1)")
				PrintLine(1, ":C: SAVE_P=NVAL")
				PrintLine(1, "*-----------------------------------")
				PrintLine(1, "*")
				PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
				PrintLine(1, "*")
				PrintLine(1, "*   Q Sequence register")
				PrintLine(1, "*")
				PrintLine(1, ":C: SETON()")
				PrintLine(1, ":C: NVAL=(P_SEQ+1)")
				PrintLine(1, ":C: SAVE_Q=NVAL")
				PrintLine(1, ":C: P_SEQ=NVAL")
			End If
			FileClose(1)
		End If

		' Points the library box at the full path of the new library file.
		txtLibrary.Text = LibOutput
		txtGeneralLibrary.Text = "LATHE.LIB"

		If opt2Axis.Checked = False Then
			lblMultiTurretLib.Visible = True
			txtMultiTurretLib.Visible = True
			txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
		Else
			lblMultiTurretLib.Visible = False
			txtMultiTurretLib.Visible = False
			txtMultiTurretLib.Text = ""
		End If


		Input = ""


		Me.Cursor = Cursors.Default
		Exit Sub
' Used only for dialog errors. It exits without changing the cursor or showing a message.
ErrHandler: 
		Exit Sub
FileErr: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' Shows the file error, closes the open file and ends the save, so no file is rewritten
		' with empty or partial content.
		FileClose(1)
		Me.Cursor = Cursors.Default
		Exit Sub
	End Sub
End Class
