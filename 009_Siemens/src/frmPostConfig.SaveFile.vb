' Builds a post-processor source text from the form's shared fields and writes it to a .SRC file.
' It then rewrites the companion .LIB library so that its CALC_START_OPERATION section calls
' CALC_POST_PROGRAM_STOP. If Path is set and Template is not "TEMPLATE", it saves in place and
' edits the library named in txtLibrary. Otherwise it asks for a file name, and the new library is
' named after it. That library is copied from the master folder (for a template) or from the
' library beside OldSource. Both branches assemble Post in the same order and then run the same
' clean-up pass on the written file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Public Sub SaveFile()
' This is the target of GoTo Retry when the chosen name contains "&". Path and Template have not
' changed by then, so the save dialog opens again.
Retry: 
		Dim LibraryPath As String
		Dim LibraryFilePath As String
		LibraryFilePath = ""
		Dim TemplateLibraryPath As String
		Dim SourceFile As String
		Dim TestString As String
		Dim i As Integer
		Dim FinalText As String
		Dim SubPathSize As Short
		Dim OldSize As Short
		Dim SavedLibraryPath As String
		Dim MasterLibrary As String
		Dim LibraryFileName As String
		Dim NewFileSize As Short
		Dim SystemLine As String
		Dim dirString As String

		dirString = ""
		
		' "And" evaluates both sides. The in-place branch needs an existing target and no pending
		' template.
		If Path <> "" And Template <> "TEMPLATE" Then
			Me.Cursor = Cursors.WaitCursor
			Me.Text = Path
			
			' These run before any of the shared fields that Post is built from (Header, Machine,
			' Attach, Setup, LatheOper, the section arrays) are read.
			Call LoadMachine()
			Call LoadHeader()
			Call LoadMisc()
			Call LoadLathe()
			Call LoadSetup()
			Call LoadAttributes()
			Call LoadGcode()
			
			LibraryFilePath = ""
			Post = ""
			Post = "*SIEMENST" & vbNewLine
			If opt2Axis.Checked = True Then
				Post = Post & ":SYSTEM=LATHE" & vbNewLine
			Else
				Post = Post & ":SYSTEM=LATHE4AX" & vbNewLine
			End If
			' Header slots are 1-based; slot 0 is never written.
			For i = 1 To 50
				Post = Post & Header(i)
			Next i
			
			OldSize = Len(Path)
			SubPathSize = Len(txtLibrary.Text)
			SavedLibraryPath = txtLibrary.Text
			MasterLibrary = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
			' The folder of Path, whatever the length of the library name. For example "C:\P\A.SRC"
			' with "B1.LIB" gives "C:\P\".
			LibraryPath = VB.Left(Path, InStrRev(Path, "\"))
			NewPostLibPath = SavedLibraryPath
			NewSavePostPath = Path
			' ConvertLibraryPath is handed NewPostLibPath and NewSavePostPath first. The two
			' :LIBRARY= lines below then use NewPostLibPath and NewGeneralLibPath.
			Call ConvertLibraryPath()
			SystemLine = "*-----------------------------------" & vbNewLine
			Post = Post & Machine & SystemLine & ":LIBRARY=" & NewPostLibPath & vbNewLine & ":LIBRARY=" & NewGeneralLibPath & vbNewLine & Attach & Setup
			For i = 1 To 500
				Post = Post & LatheOper(i)
			Next i
			
			If Product = "ProCAM" Then
				Call ConfigureTools()
				Call ConvertIncludePath()
				Post = Post & ToolFile
			End If
			
			' Sections 0 to 45 whose number is exactly "None" contribute only their bare name
			' text. Others contribute name plus number.
			For i = 0 To 45
				If SectionNumber(i) = "None" Then
					Post = Post & NoCodeSectionName(i)
				Else
					Post = Post & SectionName(i) & SectionNumber(i)
				End If
			Next i
			
			' SavedSections is read until its first empty entry. An entry of "None" plus a newline
			' keeps the section header but adds no body.
			For i = 0 To 200
				If SavedSections(i) = "" Then
					Exit For
				End If
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=" & MscSections(i) & vbNewLine
				If SavedSections(i) <> "None" & vbNewLine Then
					Post = Post & SavedSections(i)
				End If
			Next i
			
			' If either chkOperCW(1) or chkOperCW(2) is checked, fixed PROGRAM_STOP (M00) and
			' OPTIONAL_STOP (M01) sections are added.
			If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=PROGRAM_STOP" & vbNewLine
				Post = Post & ":T:<N><M:00><EOL>" & vbNewLine
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
				Post = Post & ":T:<N><M:01><EOL>" & vbNewLine
			End If
			
			Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
			
			' This loop handles only section 46, which closes the text with "*END COMMENTS". It
			' counts as unset when its number is empty, starts with "None" or starts with a line
			' break.
			For i = 46 To 46
				If SectionNumber(i) = "" Or VB.Left(SectionNumber(i), 4) = "None" Or VB.Left(SectionNumber(i), 2) = vbNewLine Then
					Post = Post & NoCodeSectionName(i) & vbNewLine & "*END COMMENTS"
				Else
					Post = Post & SectionName(i) & SectionNumber(i) & vbNewLine & "*END COMMENTS"
				End If
			Next i

			FileOpen(1, Path, OpenMode.Output)
			' This handler shows the message and ends the save, so no file is rewritten with empty
			' or partial content after a failed file step.
			On Error GoTo Err_Renamed
			PrintLine(1, Post)
			FileClose(1)
			
			SourceFile = ""
			FinalText = ""
			FileOpen(1, Path, OpenMode.Input)
			On Error GoTo Err_Renamed
			' The file is re-read line by line. Any line ending in "<EOL>*" has its final "*"
			' moved onto a line of its own. For example, ":T:<N><M:00><EOL>*" (length 18) is cut
			' to its first 17 characters, followed by a separate "*" line.
			Do While Not EOF(1)
				SourceFile = LineInput(1)
				OldSize = Len(SourceFile)
				If VB.Right(SourceFile, 6) = "<EOL>*" Then
					SourceFile = VB.Left(SourceFile, OldSize - 1)
					FinalText = FinalText & SourceFile & vbNewLine & "*" & vbNewLine
				Else
					FinalText = FinalText & SourceFile & vbNewLine
				End If
			Loop 
			FileClose(1)
			
			' The cleaned text replaces the file written moments before.
			FileOpen(1, Path, OpenMode.Output)
			PrintLine(1, FinalText)
			FileClose(1)
			
			' The library is the file named in txtLibrary, in the same folder as Path.
			LibraryPath = LibraryPath & txtLibrary.Text
			TestString = "Yes"
			FileOpen(1, LibraryPath, OpenMode.Input)
			' This is the first pass over the library. It copies every line, and on
			' ":SECTION=CALC_START_OPERATION" it copies up to 200 more lines looking for the CALL
			' line. TestString ends as "No" only if the last such section scanned lacked it within
			' that window.
			Do While Not EOF(1)
				SourceFile = LineInput(1)
				If SourceFile = ":SECTION=CALC_START_OPERATION" Then
					TestString = "No"
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
					For i = 1 To 200
						SourceFile = LineInput(1)
						If SourceFile = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							TestString = "Yes"
							LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
							Exit For
						Else
							LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						End If
						If EOF(1) Then Exit For
					Next i
					' Inner reads can reach end of file, so the outer loop is left here instead of
					' calling LineInput past the end.
					If EOF(1) Then Exit Do
				Else
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
				End If
				If EOF(1) Then Exit Do
			Loop 
			FileClose(1)

			
			' The copied text is written back even when unchanged. This normalises line endings
			' before any insert.
			FileOpen(1, LibraryPath, OpenMode.Output)
			PrintLine(1, LibraryFilePath)
			FileClose(1)

			' The second pass copies the header line and the three lines after it, then inserts
			' the CALL line. This assumes at least three lines follow the header.
			If TestString = "No" Then
				LibraryFilePath = ""
				FileOpen(1, LibraryPath, OpenMode.Input)
				Do While Not EOF(1)
					SourceFile = LineInput(1)
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
					If SourceFile = ":SECTION=CALC_START_OPERATION" Then
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						LibraryFilePath = LibraryFilePath & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbNewLine
					End If
					If EOF(1) Then Exit Do
				Loop
				FileClose(1)

				FileOpen(1, LibraryPath, OpenMode.Output)
				PrintLine(1, LibraryFilePath)
				FileClose(1)
			End If

			LibraryFilePath = ""
			
			' This restores the text box to the name read at the start.
			txtLibrary.Text = SavedLibraryPath
			
			Me.Cursor = Cursors.Default
			Exit Sub
			
		Else
			
			' The save-as branch covers both first saves and template saves.
			dlgSaveSave.Filter = "Source Files (*.SRC)|*.SRC"
			dlgSaveSave.InitialDirectory = My.Application.Info.DirectoryPath
			dlgSaveSave.FilterIndex = 1
			On Error GoTo Err_Exit
			If dlgSaveSave.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
				Me.Cursor = Cursors.Default
				Exit Sub
			Else
				' Forward slashes are turned into backslashes so the later "\" based path splits
				' work.
				dlgSaveSave.FileName = Replace(dlgSaveSave.FileName, "/", "\")
				If InStr(1, dlgSaveSave.FileName, "&", CompareMethod.Text) <> 0 Then
					MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
					GoTo Retry
				End If
			End If
			
			Path = dlgSaveSave.FileName
			Me.Cursor = Cursors.WaitCursor
			Me.Text = Path
			Call LoadMachine()
			Call LoadHeader()
			Call LoadMisc()
			Call LoadLathe()
			Call LoadSetup()
			Call LoadAttributes()
			Call LoadGcode()
			
			Post = ""
			Post = "*SIEMENST" & vbNewLine
			If opt2Axis.Checked = True Then
				Post = Post & ":SYSTEM=LATHE" & vbNewLine
			Else
				Post = Post & ":SYSTEM=LATHE4AX" & vbNewLine
			End If
			For i = 1 To 50
				Post = Post & Header(i)
			Next i
			
			' OldSize and NewFileSize are equal, so LibraryPath on the line after SavedLibraryPath
			' becomes an empty string. LibraryFileName therefore ends up being SavedLibraryPath
			' alone.
			OldSize = Len(dlgSaveSave.FileName)
			NewFileSize = Len(dlgSaveSave.FileName)
			' The extension is swapped by dropping the last three characters. For example,
			' "C:\P\A.SRC" becomes "C:\P\A.LIB". This assumes a three-letter extension.
			SavedLibraryPath = VB.Left(dlgSaveSave.FileName, NewFileSize - 3)
			SavedLibraryPath = SavedLibraryPath & "LIB"
			MasterLibrary = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
			LibraryPath = VB.Left(dlgSaveSave.FileName, OldSize - NewFileSize)
			Dim DirStringSize As Integer
			Dim fiFile As FileInfo = New FileInfo(dlgSaveSave.FileName)
			dirString = fiFile.DirectoryName
			If VB.Right(dirString, 1) <> "\" Then dirString = dirString & "\"
			DirStringSize = Len(dirString)
			' NewPostLibPath keeps only the file name without its folder, with LIB in place of the
			' extension. For example, "C:\P\A.SRC" with folder "C:\P\" (5 characters) gives
			' "A.SRC", then "A.LIB".
			NewPostLibPath = VB.Right(dlgSaveSave.FileName, NewFileSize - DirStringSize)
			DirStringSize = Len(NewPostLibPath)
			NewPostLibPath = VB.Left(NewPostLibPath, DirStringSize - 3)
			NewPostLibPath = NewPostLibPath & "LIB"
			NewSavePostPath = Path
			Call ConvertLibraryPath()

			SystemLine = "*-----------------------------------" & vbNewLine
			' The assembly below matches the in-place branch step for step, so a change to one
			' branch's layout must be made in both.
			Post = Post & Machine & SystemLine & ":LIBRARY=" & NewPostLibPath & vbNewLine & ":LIBRARY=" & NewGeneralLibPath & vbNewLine & Attach & Setup
			For i = 1 To 500
				Post = Post & LatheOper(i)
			Next i
			
			If Product = "ProCAM" Then
				Call ConfigureTools()
				Call ConvertIncludePath()
				Post = Post & ToolFile
			End If
			
			For i = 0 To 45
				If SectionNumber(i) = "None" Then
					Post = Post & NoCodeSectionName(i)
				Else
					Post = Post & SectionName(i) & SectionNumber(i)
				End If
			Next i
			
			For i = 0 To 200
				If SavedSections(i) = "" Then
					Exit For
				End If
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=" & MscSections(i) & vbNewLine
				If SavedSections(i) <> "None" & vbNewLine Then
					Post = Post & SavedSections(i)
				End If
			Next i
			
			If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=PROGRAM_STOP" & vbNewLine
				Post = Post & ":T:<N><M:00><EOL>" & vbNewLine
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
				Post = Post & ":T:<N><M:01><EOL>" & vbNewLine
			End If
			
			Post = Post & MiscSections & MiscPostParam & McodeGcodeParam

			For i = 46 To 46
				If SectionNumber(i) = "" Or VB.Left(SectionNumber(i), 4) = "None" Or VB.Left(SectionNumber(i), 2) = vbNewLine Then
					Post = Post & NoCodeSectionName(i) & vbNewLine & "*END COMMENTS"
				Else
					Post = Post & SectionName(i) & SectionNumber(i) & vbNewLine & "*END COMMENTS"
				End If
			Next i

			FileOpen(1, Path, OpenMode.Output)
			On Error GoTo Err_Renamed
			PrintLine(1, Post)
			FileClose(1)
			
			SourceFile = ""
			FinalText = ""
			FileOpen(1, Path, OpenMode.Input)
			On Error GoTo Err_Renamed
			Do While Not EOF(1)
				SourceFile = LineInput(1)
				OldSize = Len(SourceFile)
				If VB.Right(SourceFile, 6) = "<EOL>*" Then
					SourceFile = VB.Left(SourceFile, OldSize - 1)
					FinalText = FinalText & SourceFile & vbNewLine & "*" & vbNewLine
				Else
					FinalText = FinalText & SourceFile & vbNewLine
				End If
			Loop 
			FileClose(1)
			
			FileOpen(1, Path, OpenMode.Output)
			On Error GoTo Err_Renamed
			PrintLine(1, FinalText)
			FileClose(1)
			' This is the destination of the library copy: the .LIB beside the new .SRC.
			LibraryFileName = LibraryPath & SavedLibraryPath
			' A template copies its library from the MasterLibraryFiles folder and then clears the
			' template flag. Later saves therefore take the in-place branch. Otherwise the source
			' is OldSource with its extension swapped to LIB.
			If Template = "TEMPLATE" Then
				LibraryPath = MasterLibrary & txtLibrary.Text
				Template = "NO_TEMPLATE"
				TemplateLibraryPath = LibraryPath
			Else
				OldSize = Len(OldSource)
				LibraryPath = VB.Left(OldSource, OldSize - 3)
				LibraryPath = LibraryPath & "LIB"
				TemplateLibraryPath = LibraryPath
			End If
			LibraryFilePath = ""
			TestString = "Yes"
			' The source library is scanned the same way as in the in-place branch. Here, though,
			' it is read from one file and written to another.
			FileOpen(1, LibraryPath, OpenMode.Input)
			Do While Not EOF(1)
				SourceFile = LineInput(1)
				If SourceFile = ":SECTION=CALC_START_OPERATION" Then
					TestString = "No"
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
					For i = 1 To 200
						SourceFile = LineInput(1)
						If SourceFile = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							TestString = "Yes"
							LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
							Exit For
						Else
							LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						End If
						If EOF(1) Then Exit For
					Next i
					If EOF(1) Then Exit Do
				Else
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
				End If
				If EOF(1) Then Exit Do
			Loop 
			FileClose(1)
			
			' The second pass below reads and rewrites the new copy, not the source library.
			LibraryPath = LibraryFileName
			FileOpen(1, LibraryPath, OpenMode.Output)
			PrintLine(1, LibraryFilePath)
			FileClose(1)

			If TestString = "No" Then
				LibraryFilePath = ""
				FileOpen(1, LibraryPath, OpenMode.Input)
				Do While Not EOF(1)
					SourceFile = LineInput(1)
					LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
					If SourceFile = ":SECTION=CALC_START_OPERATION" Then
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						SourceFile = LineInput(1)
						LibraryFilePath = LibraryFilePath & SourceFile & vbNewLine
						LibraryFilePath = LibraryFilePath & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbNewLine
					End If
					If EOF(1) Then Exit Do
				Loop
				FileClose(1)

				FileOpen(1, LibraryPath, OpenMode.Output)
				PrintLine(1, LibraryFilePath)
				FileClose(1)
			End If
			
			' The text box now holds the full path of the new library. A later in-place save
			' appends this to the folder of Path.
			txtLibrary.Text = SavedLibraryPath
			SourceFile = ""
			
			Me.Cursor = Cursors.Default
			
			Exit Sub
			
		End If
		
' Err_Exit handles failures from the dialog setup onward until Err_Renamed takes over. It resets
' the cursor before reporting.
Err_Exit: 
		Me.Cursor = Cursors.Default
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Exit Sub
		
' Err_Renamed also closes file number 1, so a failure mid-read or mid-write does not leave the
' handle open for the next save.
Err_Renamed: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Me.Cursor = Cursors.Default
		Exit Sub
		
	End Sub

End Class
