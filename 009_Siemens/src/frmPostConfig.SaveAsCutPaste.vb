' Saves the post configuration as a chosen .SRC file with a matching .LIB library beside it, and
' provides cut and paste for the editing window. SaveFileAs repeats the save dialog until it gets
' a name without "&" that is either new or confirmed for overwrite. It then runs the Load
' routines, builds the whole post text in Post, writes it, and rewrites it once more to split
' lines ending in "<EOL>*". Finally it copies the source library into the new .LIB, making sure
' CALC_START_OPERATION calls CALC_POST_PROGRAM_STOP. CutFile and PasteFile save the window text in
' the first free Undolist slot before changing it.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Sub SaveFileAs()
		Dim FileExist, LibText, LibFile, PauseFlag As String
		Dim OldPostLibPath, LibraryFile, ProcedureLib, BackupPath, q1 As String
		Dim z, e, k As Short
		Dim PostText, q3 As String
		Dim q2, q As Integer
		Do 
			LibText = ""
			q3 = ""
			' OldSource keeps the path in use before Path is replaced below, so its library can be
			' copied later; template saves skip this.
			If Template <> "TEMPLATE" Then
				If OldSource = "" Then
					OldSource = Path
				End If
			End If
			With dlgSaveAsSave
				.Filter = "Source Files (*.SRC)|*.SRC"
				.InitialDirectory = My.Application.Info.DirectoryPath
				.FilterIndex = 1
			End With
			' A dialog error jumps to L1, which leaves the sub without a message.
			On Error GoTo L1
			If dlgSaveAsSave.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
				Cursor = System.Windows.Forms.Cursors.Default
				Exit Sub
			End If
			dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
			If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) <> 0 Then
				MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
			Else
				Path = dlgSaveAsSave.FileName
				' Opening a missing file raises an error that jumps to L0, so a new name goes
				' straight to saving. An existing file needs a Yes; No shows the dialog again.
				On Error GoTo L0
				FileOpen(1, Path, OpenMode.Input)
				If Not EOF(1) Then FileExist = LineInput(1)
				FileClose(1)
				k = MsgBox(Msg3 & Path & vbNewLine & vbNewLine & Msg33, vbQuestion + vbYesNo, Msg13)
				If k = vbYes Then Exit Do
			End If
		Loop 
L0:
		' The error raised by the missing-file check must be cleared before L2 can be installed as
		' the handler.
		On Error GoTo -1
		On Error GoTo L2
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.Text = Path
		' These Load calls must run before any Post text is assembled below.
		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadLathe()
		LoadSetup()
		LoadAttributes()
		LoadGcode()
		Post = ""
		Post = "*SIEMENST" & vbNewLine
		If opt2Axis.Checked Then
			Post = Post & ":SYSTEM=LATHE" & vbNewLine
		Else
			Post = Post & ":SYSTEM=LATHE4AX" & vbNewLine
		End If
		For q2 = 1 To 50
			Post = Post & Header(q2)
		Next q2
		
		' z and e are equal, so LibFile starts empty. BackupPath swaps the last three characters
		' for LIB, so C:\P\A.SRC becomes C:\P\A.LIB.
		z = Len(dlgSaveAsSave.FileName)
		e = Len(dlgSaveAsSave.FileName)
		BackupPath = VB.Left(dlgSaveAsSave.FileName, e - 3)
		BackupPath = BackupPath & "LIB"
		ProcedureLib = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
		LibFile = VB.Left(dlgSaveAsSave.FileName, CShort(z - e))
		
		' Strips the folder and swaps the extension. For C:\P\A.SRC, q3 is C:\P\ (5 characters),
		' which leaves A.SRC and then A.LIB.
		Dim fi As System.IO.FileInfo = New System.IO.FileInfo(dlgSaveAsSave.FileName)
		q3 = fi.DirectoryName
		q3 = q3 & "\"
		q = Len(q3)
		NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, e - q)
		q = Len(NewPostLibPath)
		NewPostLibPath = VB.Left(NewPostLibPath, q - 3)
		NewPostLibPath = NewPostLibPath & "LIB"
		NewSavePostPath = dlgSaveAsSave.FileName
		
		ConvertLibraryPath()
		q1 = "*-----------------------------------" & vbNewLine
		Post = Post & Machine & q1 & ":LIBRARY=" & NewPostLibPath & vbNewLine & ":LIBRARY=" & NewGeneralLibPath & vbNewLine & Attach & Setup
		For q2 = 1 To 500
			Post = Post & LatheOper(q2)
		Next q2
		If Product = "ProCAM" Then
			ConfigureTools()
			ConvertIncludePath()
			Post = Post & ToolFile
		End If
		For q2 = 0 To 45
			If SectionNumber(q2) = "None" Then
				Post = Post & NoCodeSectionName(q2)
			Else
				Post = Post & SectionName(q2) & SectionNumber(q2)
			End If
		Next q2
		' Stops at the first empty entry. An entry of "None" plus a newline keeps its header but
		' writes no body.
		For q2 = 0 To 200
			If SavedSections(q2) = "" Then Exit For
			Post = Post & "*" & vbNewLine
			Post = Post & ":SECTION=" & MscSections(q2) & vbNewLine
			If SavedSections(q2) <> "None" & vbNewLine Then
				Post = Post & SavedSections(q2)
			End If
		Next q2
		' Either checkbox adds both the program stop and the optional stop sections.
		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			Post = Post & "*" & vbNewLine
			Post = Post & ":SECTION=PROGRAM_STOP" & vbNewLine
			Post = Post & ":T:<N><M:00><EOL>" & vbNewLine
			Post = Post & "*" & vbNewLine
			Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
			Post = Post & ":T:<N><M:01><EOL>" & vbNewLine
		End If
		Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
		' Section 46 comes last and is closed by *END COMMENTS. A value that is empty, starts with
		' None or starts with a line break counts as having no code.
		For q2 = 46 To 46
			If SectionNumber(q2) = "" Or VB.Left(SectionNumber(q2), 4) = "None" Or VB.Left(SectionNumber(q2), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(q2) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(q2) & SectionNumber(q2) & vbCrLf & "*END COMMENTS"
			End If
		Next q2
		
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo L2
		PrintLine(1, Post)
		FileClose(1)
		
		' Second pass: a line such as ":T:<N><EOL>*" is rewritten as ":T:<N><EOL>" followed by a
		' separate "*" line.
		FileExist = ""
		PostText = ""
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo L2
		Do While Not EOF(1)
			FileExist = LineInput(1)
			z = Len(FileExist)
			If VB.Right(FileExist, 6) = "<EOL>*" Then
				FileExist = VB.Left(FileExist, z - 1)
				PostText = PostText & FileExist & vbNewLine & "*" & vbNewLine
			Else
				PostText = PostText & FileExist & vbNewLine
			End If
		Loop 
		FileClose(1)
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo L2
		PrintLine(1, PostText)
		FileClose(1)
		
		OldPostLibPath = LibFile & BackupPath
		
		' A template save reads from the master library folder and clears the template flag.
		' Otherwise it reads the old source's .LIB.
		If Template = "TEMPLATE" Then
			LibFile = ProcedureLib & txtLibrary.Text
			Template = "NO_TEMPLATE"
			LibraryFile = LibFile
		Else
			z = Len(OldSource)
			LibFile = VB.Left(OldSource, z - 3)
			LibFile = LibFile & "LIB"
			LibraryFile = LibFile
		End If
		LibText = ""
		PauseFlag = "Yes"
		' PauseFlag turns No on entering CALC_START_OPERATION. It returns to Yes only if the call
		' line appears within the next 200 lines.
		FileOpen(1, LibFile, OpenMode.Input)
		Do While Not EOF(1)
			FileExist = LineInput(1)
			If FileExist = ":SECTION=CALC_START_OPERATION" Then
				PauseFlag = "No"
				LibText = LibText & FileExist & vbNewLine
				For q2 = 1 To 200
					FileExist = LineInput(1)
					' The call line is kept in LibText, and PauseFlag goes back to Yes.
					If FileExist = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
						LibText = LibText & FileExist & vbNewLine
						PauseFlag = "Yes"
						Exit For
					End If
					LibText = LibText & FileExist & vbNewLine
					If EOF(1) Then Exit For
				Next q2
				If EOF(1) Then Exit Do
			Else
				LibText = LibText & FileExist & vbNewLine
			End If
			If EOF(1) Then Exit Do
		Loop 
		FileClose(1)
		
		LibFile = OldPostLibPath
		' OldPostLibPath holds the new .LIB path built from BackupPath, so the copy goes beside
		' the new .SRC.
		FileOpen(1, LibFile, OpenMode.Output)
		PrintLine(1, LibText)
		FileClose(1)
		
		' When the call was not found, the new library is reread. The call is inserted after the
		' three lines that follow the section header, so the section needs at least three lines.
		If PauseFlag = "No" Then
			LibText = ""
			FileOpen(1, LibFile, OpenMode.Input)
			Do While Not EOF(1)
				FileExist = LineInput(1)
				LibText = LibText & FileExist & vbNewLine
				If FileExist = ":SECTION=CALC_START_OPERATION" Then
					FileExist = LineInput(1)
					LibText = LibText & FileExist & vbNewLine
					FileExist = LineInput(1)
					LibText = LibText & FileExist & vbNewLine
					FileExist = LineInput(1)
					LibText = LibText & FileExist & vbNewLine
					LibText = LibText & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
				End If
				If EOF(1) Then Exit Do
			Loop 
			FileClose(1)
			
			FileOpen(1, LibFile, OpenMode.Output)
			PrintLine(1, LibText)
			FileClose(1)
		End If
		
		' txtLibrary shows NewPostLibPath from its third character on.
		txtLibrary.Text = Mid(NewPostLibPath, 3)
		FileExist = ""
		Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
L1: 
		Exit Sub
L2: 
		' Any file error after the dialog ends here, closing file 1 and restoring the cursor.
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
	End Sub
	
	Sub CutFile()
		Dim c As Short
		' With nothing selected, cut does nothing and no undo snapshot is taken.
		If txtWindow.SelectedText = "" Then Exit Sub
		
		' Undolist has 21 slots; once all are used, no snapshot is stored.
		For c = 0 To 20
			If Undolist(c) = "" Then
				Undolist(c) = txtWindow.Text
				Exit For
			End If
		Next c
		My.Computer.Clipboard.Clear()
		My.Computer.Clipboard.SetText(txtWindow.SelectedText)
		txtWindow.SelectedText = ""
		' The edited window text replaces the current section's code.
		SectionNumber(SectionCount) = txtWindow.Text
		
	End Sub
	
	Sub PasteFile()
		Dim c As Short
		
		' Paste always stores an undo snapshot, even when the clipboard is empty.
		For c = 0 To 20
			If Undolist(c) = "" Then
				Undolist(c) = txtWindow.Text
				Exit For
			End If
		Next c
		txtWindow.SelectedText = My.Computer.Clipboard.GetText
		SectionNumber(SectionCount) = txtWindow.Text
		
	End Sub
End Class
