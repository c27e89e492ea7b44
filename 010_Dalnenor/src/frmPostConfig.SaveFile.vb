' Builds a post-processor source file from the form's shared strings and arrays and writes it to
' disk. It then rewrites the matching library file: it replaces the A and B rotary attribute lines
' and makes sure a program-stop call follows the start-operation section. For 4- or 5-axis
' machines it also writes a kinematics file. SaveFile has two routes: an in-place save to Path
' that edits the library named in txtLibrary, and a save-as route through dlgSaveSave that reads a
' template or the old source's library and writes a new library beside the new source. Both routes
' assemble Post in the same section order and end at the SaveKin label, and file number 1 is
' reused for every read and write.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Saves the post in place when Path is set and Template is not "TEMPLATE"; otherwise asks for
	''' a file name, saves the post there and writes a new library; either way, for 4- and 5-axis
	''' machines, it then writes a kinematics file.
	''' </summary>
	Public Sub SaveFile()
		Dim FileToClose As Object
		Dim LineIn As String
		Dim llen As Short
		Dim k As String
		Dim attr As Object
		Dim Bheadflag As String
		Dim StopFlag As String
		' SaveLibpath starts as the folder part of a path and is later extended to a full library
		' file name.
		Dim SaveLibpath As String
		Dim SaveLibpath1 As String
		Dim tot As String
		Dim NewPost As String
		Dim n As Integer
		Dim LenOldFile As Short
		Dim kinpath As String
		Dim Temp As String
		Dim TempDir As String
		Dim slen As Short
		' The loop only repeats the save dialog when the chosen name contains "&". Path and
		' Template do not change inside it, so a second pass never takes the in-place route.
		Do
			k = ""
			kinpath = ""
			attr = 0
			FileToClose = 0
			' In-place route: the post already has a file and did not come from a template, so no
			' dialog is shown.
			If Path <> "" And Template <> "TEMPLATE" Then
				Me.Cursor = Cursors.WaitCursor
				Text = Path
				' The Load calls run before any of the shared strings and arrays are read into
				' Post below.
				LoadMachine() ' get data for general machine comments
				LoadHeader() 'Get header comments
				LoadMisc() 'Load misc. machine comments
				LoadMill() 'Load mill parameters
				LoadDrill() 'Load drill parameters
				LoadSetup() 'Load comments for table
				LoadAttributes() 'Load misc. user defined parameters
				LoadGcode() 'Load Default G code settings

				Post = ""
				' Post always opens with the same two header lines, followed by the 50 header
				' entries.
				Post = "*FADALM" & vbCrLf
				Post = Post & ":SYSTEM=MILL" & vbCrLf
				For n = 1 To 50 'Save header comments
					Post = Post & Header(n)
				Next n
				llen = Len(Path)
				slen = Len(txtLibrary.Text)
				Temp = txtLibrary.Text

				TempDir = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				' Cuts the library name's length off the end of Path to leave a folder. For
				' example, Path "C:\P\MYPOST.SRC" (15 chars) and library "MYPOST.LIB" (10 chars)
				' give "C:\P\". This assumes the source and library names have the same length.
				SaveLibpath = VB.Left(Path, llen - slen)

				' ConvertLibraryPath is called after both of these are set, and the :LIBRARY lines
				' below read NewPostLibPath and NewGeneralLibPath afterwards.
				NewPostLibPath = Temp
				NewSavePostPath = Path
				ConvertLibraryPath()

				Bheadflag = "*-----------------------------------" & vbCrLf
				Post = Post & Machine & Bheadflag & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
				For n = 1 To 500
					Post = Post & DrillOper(n) 'save drill ops.
				Next n
				For n = 1 To 500
					Post = Post & MillOper(n) 'save mill ops.
				Next n

				ToolFile = ""
				For n = 0 To 27
					' A section counts as empty when its value is "", starts with "None" or starts
					' with a line break. An empty section gets only its no-code name, and a filled
					' one gets its name and its value.
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n)
					Else
						Post = Post & SectionName(n) & SectionNumber(n) 'save VP comments
					End If
				Next n

				' The sections are written in a fixed order: 0-27, 101, 28-47, 121, 48-100,
				' 118-120, then the optional groups, and 102 last.
				For n = 101 To 101
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n)
					Else
						Post = Post & SectionName(n) & SectionNumber(n)
					End If
				Next n
				For n = 28 To 47
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n)
					Else
						Post = Post & SectionName(n) & SectionNumber(n)
					End If
				Next n

				' From index 118 up, the value index is 15 above the name index. For example,
				' SectionNumber(121) is written under SectionName(106).
				For n = 121 To 121
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n - 15)
					Else
						Post = Post & SectionName(n - 15) & SectionNumber(n)
					End If
				Next n
				For n = 48 To 100
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n)
					Else
						Post = Post & SectionName(n) & SectionNumber(n)
					End If
				Next n

				For n = 118 To 120
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						Post = Post & NoCodeSectionName(n - 15)
					Else
						Post = Post & SectionName(n - 15) & SectionNumber(n)
					End If
				Next n
				' Probe, cylindrical and world-coordinate sections are written only when their
				' check boxes are ticked. Otherwise they are left out entirely, not even as
				' no-code names.
				If chkProbe.Checked Then
					For n = 122 To 146
						If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
							Post = Post & NoCodeSectionName(n - 15)
						Else
							Post = Post & SectionName(n - 15) & SectionNumber(n)
						End If
					Next n
				End If
				If chkCylindrical.Checked Then
					For n = 147 To 175
						If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
							Post = Post & NoCodeSectionName(n - 15)
						Else
							Post = Post & SectionName(n - 15) & SectionNumber(n)
						End If
					Next n
				End If
				If chkWorldCoordinates.Checked Then
					For n = 176 To 192
						If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
							Post = Post & NoCodeSectionName(n - 15)
						Else
							Post = Post & SectionName(n - 15) & SectionNumber(n)
						End If
					Next n
				End If
				' save source section from mscpost (anything after the *END COMMENTS line
				For n = 0 To 200
					' The saved-section list ends at the first empty entry, and at most 201
					' entries are written. Each one is preceded by a "*" line and a ":SECTION="
					' line taken from MscSections.
					If SavedSections(n) = "" Then Exit For
					Post = Post & "*" & vbCrLf
					Post = Post & ":SECTION=" & MscSections(n) & vbCrLf
					Post = Post & SavedSections(n)
				Next

				Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
				For n = 102 To 102
					If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
						' Section 102 is always last and closes the comment block with "*END
						' COMMENTS".
						Post = Post & NoCodeSectionName(n) & vbCrLf & "*END COMMENTS"
					Else
						Post = Post & SectionName(n) & SectionNumber(n) & vbCrLf & "*END COMMENTS"
					End If
				Next n

				' Output mode replaces any existing file at Path.
				FileOpen(1, Path, OpenMode.Output)
				On Error GoTo MErrHandler
				PrintLine(1, Post)
				FileClose(1) ' save the comments

				LineIn = ""
				NewPost = ""
				FileOpen(1, Path, OpenMode.Input)
				On Error GoTo MErrHandler
				Do Until EOF(1)
					LineIn = LineInput(1)
					llen = Len(LineIn)
					' A line ending in "<EOL>*" is split so the "*" stands on its own line. For
					' example, "X<EOL>*" becomes "X<EOL>" followed by "*".
					If VB.Right(LineIn, 6) = "<EOL>*" Then
						LineIn = VB.Left(LineIn, llen - 1)
						NewPost = NewPost & LineIn & vbCrLf & "*" & vbCrLf
					Else
						NewPost = NewPost & LineIn & vbCrLf
					End If
				Loop
				FileClose(1)

				' Completes the library path, e.g. "C:\P\" plus "MYPOST.LIB".
				SaveLibpath = SaveLibpath & txtLibrary.Text

				' StopFlag is left "No" only when the last start-operation section read has no
				' program-stop call. A later pass uses it to decide whether to insert that call.
				StopFlag = "Yes"
				FileOpen(1, SaveLibpath, OpenMode.Input)
				Do Until EOF(1)
					LineIn = LineInput(1)
					' In the A attribute block, at most 10 lines are read. The ATTRCFUNC line
					' becomes the fixed CALC_ROT_ANGLE_A call, and WORD_ADDRESS_BEF takes the tilt
					' prefix. WORD_ADDRESS_AFT takes the tilt trailing text, whether the AFT line
					' is replaced, added before ATTREND or added before any other line.
					If LineIn = ":ATTRNAME=A" Then
						k = k & LineIn & vbCrLf
						For n = 1 To 10
							LineIn = LineInput(1)
							If VB.Left(LineIn, 11) = ":ATTRCFUNC=" Then k = k & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbCrLf
							If VB.Left(LineIn, 17) = ":WORD_ADDRESS_BEF" Then
								k = k & ":WORD_ADDRESS_BEF=|" & txtTilt.Text & vbCrLf
								LineIn = LineInput(1)
								If LineIn = ":ATTREND" Then
									k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
									k = k & LineIn & vbCrLf
									Exit For
								ElseIf VB.Left(LineIn, 17) = ":WORD_ADDRESS_AFT" Then
									k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
								Else
									k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf & LineIn & vbCrLf
								End If
							Else
								' Original ATTRCFUNC lines are dropped here because the
								' replacement was already appended above.
								If VB.Left(LineIn, 11) <> ":ATTRCFUNC=" Then k = k & LineIn & vbCrLf
								If LineIn = ":ATTREND" Then Exit For
							End If
						Next n
					Else
						' Copies the start-operation section up to 200 lines until the
						' program-stop call is found. When the call is found, the line below
						' appends it. When it is not found, Continue Do skips that append, since
						' the last line read was already copied.
						If LineIn = ":SECTION=CALC_START_OPERATION" Then
							StopFlag = "No"
							k = k & LineIn & vbCrLf
							For n = 1 To 200
								LineIn = LineInput(1)
								If LineIn = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
									StopFlag = "Yes"
									Exit For
								Else
									k = k & LineIn & vbCrLf
								End If
								If EOF(1) Then Exit For
							Next n
							If StopFlag = "No" Then Continue Do
						End If
						k = k & LineIn & vbCrLf
					End If
					If EOF(1) Then Exit Do
				Loop
				FileClose(1)
				' The library is read whole into k before this, so it can be reopened for output
				' and overwritten with the edited text.
				FileOpen(1, SaveLibpath, OpenMode.Output)
				PrintLine(1, k)
				FileClose(1)

				k = ""
				' Second pass over the rewritten library: the same rules as the A pass, but for
				' the B attribute with the rotation prefix and trailing text. This pass stops
				' early at end of file.
				FileOpen(1, SaveLibpath, OpenMode.Input)
				Do Until EOF(1)
					LineIn = LineInput(1)
					If LineIn = ":ATTRNAME=B" Then
						k = k & LineIn & vbCrLf
						For n = 1 To 10
							If EOF(1) Then Exit For
							LineIn = LineInput(1)
							If VB.Left(LineIn, 11) = ":ATTRCFUNC=" Then k = k & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbCrLf
							If VB.Left(LineIn, 17) = ":WORD_ADDRESS_BEF" Then
								k = k & ":WORD_ADDRESS_BEF=|" & txtRotation.Text & vbCrLf
								LineIn = LineInput(1)
								If LineIn = ":ATTREND" Then
									k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
									k = k & LineIn & vbCrLf
									Exit For
								ElseIf VB.Left(LineIn, 17) = ":WORD_ADDRESS_AFT" Then
									k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
								Else
									k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf & LineIn & vbCrLf
								End If
							Else
								If VB.Left(LineIn, 11) <> ":ATTRCFUNC=" Then k = k & LineIn & vbCrLf
								If LineIn = ":ATTREND" Then Exit For
							End If
						Next n
					Else
						k = k & LineIn & vbCrLf
					End If
					If EOF(1) Then Exit Do
				Loop
				FileClose(1)

				FileOpen(1, SaveLibpath, OpenMode.Output)
				PrintLine(1, k)
				FileClose(1)
				' Inserts the program-stop call after the third line that follows the
				' start-operation header, in the library just written.
				If StopFlag = "No" Then
					k = ""
					FileOpen(1, SaveLibpath, OpenMode.Input)
					Do Until EOF(1)
						LineIn = LineInput(1)
						k = k & LineIn & vbCrLf
						If LineIn = ":SECTION=CALC_START_OPERATION" Then
							LineIn = LineInput(1)
							k = k & LineIn & vbCrLf
							LineIn = LineInput(1)
							k = k & LineIn & vbCrLf
							LineIn = LineInput(1)
							k = k & LineIn & vbCrLf
							k = k & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
						End If
						If EOF(1) Then Exit Do
					Loop
					FileClose(1)

					FileOpen(1, SaveLibpath, OpenMode.Output)
					PrintLine(1, k)
					FileClose(1)
				End If
				Me.Cursor = Cursors.Default
				' The in-place route skips the dialog and goes straight to the kinematics file.
				GoTo SaveKin
			End If

			dlgSaveSave.Filter = "Source Files (*.SRC)|*.SRC"
			dlgSaveSave.InitialDirectory = My.Application.Info.DirectoryPath
			' Any error from here until the next handler is set ends SaveFile without a message,
			' including a failure in the dialog itself.
			On Error GoTo CancelHandler
			If dlgSaveSave.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
				Me.Cursor = Cursors.Default
				Exit Sub
			End If
			' Forward slashes are turned into backslashes so that the later cuts by length and
			' FileInfo see one separator style.
			dlgSaveSave.FileName = Replace(dlgSaveSave.FileName, "/", "\")

			' A name containing "&" shows Msg14 and the dialog opens again; any other name leaves
			' the loop.
			If InStr(1, dlgSaveSave.FileName, "&", CompareMethod.Text) <> 0 Then
				MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
			Else
				Exit Do
			End If
		Loop
		Path = dlgSaveSave.FileName
		Me.Cursor = Cursors.WaitCursor

		Text = Path

		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadMill()
		LoadDrill()
		LoadSetup()
		LoadAttributes()
		LoadGcode()
		Post = ""
		Post = "*FADALM" & vbCrLf
		Post = Post & ":SYSTEM=MILL" & vbCrLf
		For n = 1 To 50
			Post = Post & Header(n)
		Next n
		llen = Len(dlgSaveSave.FileName)
		slen = Len(dlgSaveSave.FileName)

		' Swaps the last three characters for "LIB" to name the new library beside the source. For
		' example, "C:\P\NEW.SRC" becomes "C:\P\NEW.LIB".
		Temp = VB.Left(dlgSaveSave.FileName, slen - 3)
		Temp = Temp & "LIB"
		TempDir = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
		SaveLibpath = VB.Left(dlgSaveSave.FileName, llen - slen)
		Dim fa As New FileInfo(dlgSaveSave.FileName)
		Dim lTemp As Integer
		' kinpath holds the folder with a trailing backslash, and only its length is used here.
		kinpath = fa.DirectoryName & "\"
		lTemp = Len(kinpath)
		' Keeps only the file name and swaps its extension. For example, "C:\P\NEW.SRC" minus the
		' 5-char folder "C:\P\" leaves "NEW.SRC", which becomes "NEW.LIB".
		NewPostLibPath = VB.Right(dlgSaveSave.FileName, slen - lTemp)
		lTemp = Len(NewPostLibPath)
		NewPostLibPath = VB.Left(NewPostLibPath, lTemp - 3)
		NewPostLibPath = NewPostLibPath & "LIB"
		' Post below is assembled in the same order and with the same empty-section rules as in
		' the in-place route.
		NewSavePostPath = Path
		ConvertLibraryPath()
		Bheadflag = "*-----------------------------------" & vbCrLf
		Post = Post & Machine & Bheadflag & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
		For n = 1 To 500
			Post = Post & DrillOper(n) 'save drill ops.
		Next n
		For n = 1 To 500
			Post = Post & MillOper(n) 'save mill ops.
		Next n

		ToolFile = ""
		For n = 0 To 27
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n) 'save VP comments
			End If
		Next n

		For n = 101 To 101
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next n
		For n = 28 To 47
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next n

		For n = 121 To 121
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n - 15)
			Else
				Post = Post & SectionName(n - 15) & SectionNumber(n)
			End If
		Next n
		For n = 48 To 100
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n)
			Else
				Post = Post & SectionName(n) & SectionNumber(n)
			End If
		Next n

		For n = 118 To 120
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n - 15)
			Else
				Post = Post & SectionName(n - 15) & SectionNumber(n)
			End If
		Next n
		If chkProbe.Checked Then
			For n = 122 To 146
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next n
		End If
		If chkCylindrical.Checked Then
			For n = 147 To 175
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next n
		End If
		If chkWorldCoordinates.Checked Then
			For n = 176 To 192
				If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(n - 15)
				Else
					Post = Post & SectionName(n - 15) & SectionNumber(n)
				End If
			Next n
		End If
		' save source section from mscpost (anything after the *END COMMENTS line
		For n = 0 To 200
			If SavedSections(n) = "" Then Exit For
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=" & MscSections(n) & vbCrLf
			Post = Post & SavedSections(n)
		Next

		Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
		For n = 102 To 102
			If SectionNumber(n) = "" Or VB.Left(SectionNumber(n), 4) = "None" Or VB.Left(SectionNumber(n), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(n) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(n) & SectionNumber(n) & vbCrLf & "*END COMMENTS"
			End If
		Next n

		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo MErrHandler
		PrintLine(1, Post)
		FileClose(1) ' save the comments
		LineIn = ""
		NewPost = ""
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo MErrHandler
		Do Until EOF(1)
			LineIn = LineInput(1)
			llen = Len(LineIn)
			If VB.Right(LineIn, 6) = "<EOL>*" Then
				LineIn = VB.Left(LineIn, llen - 1)
				NewPost = NewPost & LineIn & vbCrLf & "*" & vbCrLf
			Else
				NewPost = NewPost & LineIn & vbCrLf
			End If
		Loop
		FileClose(1)

		' This route writes the split "<EOL>*" text back over the source file.
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo MErrHandler
		PrintLine(1, NewPost)
		FileClose(1)
		'Save Library name.

		tot = SaveLibpath & Temp

		' A template post reads its library from MasterLibraryFiles under the name in txtLibrary.
		' Template is then set to "NO_TEMPLATE" so later saves with a Path use the in-place route.
		If Template = "TEMPLATE" Then
			SaveLibpath = TempDir & txtLibrary.Text
			Template = "NO_TEMPLATE"
			SaveLibpath1 = SaveLibpath
		Else
			' Otherwise the library sits beside the old source under the same name with a "LIB"
			' extension. For example, "C:\Q\OLD.SRC" gives "C:\Q\OLD.LIB".
			llen = Len(OldSource)
			SaveLibpath = VB.Left(OldSource, llen - 3)
			SaveLibpath = SaveLibpath & "LIB"
			SaveLibpath1 = SaveLibpath
		End If

		' write the attributes to the saved library file then save it under
		' new name, then set the TSL word to the new name.
		StopFlag = "Yes"
		FileOpen(1, SaveLibpath, OpenMode.Input)
		Do Until EOF(1)
			LineIn = LineInput(1)
			' The A attribute and start-operation rules here match those of the in-place route.
			' The difference is that the result is written to the new library path in tot, and the
			' library read is left unchanged.
			If LineIn = ":ATTRNAME=A" Then
				k = k & LineIn & vbCrLf
				For n = 1 To 10
					LineIn = LineInput(1)
					If VB.Left(LineIn, 11) = ":ATTRCFUNC=" Then k = k & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbCrLf
					If VB.Left(LineIn, 17) = ":WORD_ADDRESS_BEF" Then
						k = k & ":WORD_ADDRESS_BEF=|" & txtTilt.Text & vbCrLf
						LineIn = LineInput(1)
						If LineIn = ":ATTREND" Then
							k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
							k = k & LineIn & vbCrLf
							Exit For
						ElseIf VB.Left(LineIn, 17) = ":WORD_ADDRESS_AFT" Then
							k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
						Else
							k = k & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf & LineIn & vbCrLf
						End If
					Else
						If VB.Left(LineIn, 11) <> ":ATTRCFUNC=" Then k = k & LineIn & vbCrLf
						If LineIn = ":ATTREND" Then Exit For
					End If
				Next n
			Else
				If LineIn = ":SECTION=CALC_START_OPERATION" Then
					StopFlag = "No"
					k = k & LineIn & vbCrLf
					For n = 1 To 200
						LineIn = LineInput(1)
						If LineIn = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							StopFlag = "Yes"
							Exit For
						Else
							k = k & LineIn & vbCrLf
						End If
						If EOF(1) Then Exit For
					Next n
					If StopFlag = "No" Then Continue Do
				End If
				k = k & LineIn & vbCrLf
			End If
			If EOF(1) Then Exit Do
		Loop
		FileClose(1)
		SaveLibpath = tot
		' The library box now shows the new library path built from the chosen source name.
		txtLibrary.Text = Temp
		txtLibrary.Refresh()

		FileOpen(1, SaveLibpath, OpenMode.Output)
		PrintLine(1, k)
		FileClose(1)

		k = ""
		' SaveLibpath1 holds the library path chosen above, for the B attribute pass.
		SaveLibpath = SaveLibpath1
		FileOpen(1, SaveLibpath, OpenMode.Input)
		Do Until EOF(1)
			LineIn = LineInput(1)
			If LineIn = ":ATTRNAME=B" Then
				k = k & LineIn & vbCrLf
				For n = 1 To 10
					If EOF(1) Then Exit For
					LineIn = LineInput(1)
					If VB.Left(LineIn, 11) = ":ATTRCFUNC=" Then k = k & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbCrLf
					If VB.Left(LineIn, 17) = ":WORD_ADDRESS_BEF" Then
						k = k & ":WORD_ADDRESS_BEF=|" & txtRotation.Text & vbCrLf
						LineIn = LineInput(1)
						If LineIn = ":ATTREND" Then
							k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
							k = k & LineIn & vbCrLf
							Exit For
						ElseIf VB.Left(LineIn, 17) = ":WORD_ADDRESS_AFT" Then
							k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
						Else
							k = k & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf & LineIn & vbCrLf
						End If
					Else
						If VB.Left(LineIn, 11) <> ":ATTRCFUNC=" Then k = k & LineIn & vbCrLf
						If LineIn = ":ATTREND" Then Exit For
					End If
				Next n
			Else
				k = k & LineIn & vbCrLf
			End If
			If EOF(1) Then Exit Do
		Loop
		FileClose(1)
		SaveLibpath = tot
		FileOpen(1, SaveLibpath, OpenMode.Output)
		PrintLine(1, k)
		FileClose(1)

		' The same program-stop insertion as in the in-place route, applied to the new library at
		' tot.
		If StopFlag = "No" Then
			k = ""
			FileOpen(1, SaveLibpath, OpenMode.Input)
			Do Until EOF(1)
				LineIn = LineInput(1)
				k = k & LineIn & vbCrLf
				If LineIn = ":SECTION=CALC_START_OPERATION" Then
					LineIn = LineInput(1)
					k = k & LineIn & vbCrLf
					LineIn = LineInput(1)
					k = k & LineIn & vbCrLf
					LineIn = LineInput(1)
					k = k & LineIn & vbCrLf
					k = k & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
				End If
				If EOF(1) Then Exit Do
			Loop
			FileClose(1)

			FileOpen(1, SaveLibpath, OpenMode.Output)
			PrintLine(1, k)
			FileClose(1)
		End If

		' save .kin file for 4 and 5 axis machines
SaveKin:
		' The kinematics file is written only when either multi-axis box is ticked. Its name is
		' Path with the last three characters replaced by "kin", e.g. "C:\P\NEW.SRC" gives
		' "C:\P\NEW.kin".
		If chk5AxisMultiaxis.Checked = True Or chk4AxisMultiaxis.Checked = True Then
			LenOldFile = Len(Path)
			Dim msckinpath As String
			msckinpath = VB.Left(Path, (LenOldFile - 3))
			msckinpath = msckinpath & "kin"
			FileOpen(1, msckinpath, OpenMode.Output)
			' The file has 19 lines in a fixed order: axis type, coordinate type, three components
			' each for the spindle and both rotary directions, then base point, axis limits and
			' simulator, each followed by a "*" label.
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
		Me.Cursor = Cursors.Default
		Exit Sub

' A cancelled or failed dialog, or any error under this handler, ends the save without a message
' or cursor reset.
CancelHandler: Exit Sub
MErrHandler:
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' After a file error the message is shown, the open file is closed and the save ends, so
		' no file is rewritten with empty or partial content.
		FileClose(1)
		Me.Cursor = Cursors.Default
		Exit Sub
	End Sub
End Class
