' Applies the saved font and colour settings to the form's code text boxes, and checks that the
' library and include files named in a source file can be found. CheckSource reads the file at
' Path into SaveFiles and scans it for :LIBRARY= and :INCLUDE= lines. It sets CommandPath and
' SPath for each such line, then hands it to ChangePaths or FilesExist according to the path's
' form. Those helpers test the path with Dir and set SourcePath and GenName. On a miss they set
' the shared BadPath to 1 and open frmPath, which makes CheckSource restart.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Gives the eight code text boxes and c one look, applying size, face name, QBColor colours
	''' and then bold and italic. Each VB6.FontChange call returns a new Font that is assigned back,
	''' so every step builds on the last. QBColor accepts only 0 to 15.
	''' </summary>
	Sub ApplyFonts()
		txtMachCode.Font = VB6.FontChangeSize(txtMachCode.Font, SaveFontSize)
		txtMachCode.Font = VB6.FontChangeName(txtMachCode.Font, SaveFont)
		
		txtMachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		' SaveFontStyle 0 is regular, 1 italic, 2 bold and 3 bold italic. Any other value keeps
		' the bold and italic the font already had. Each box below repeats this mapping.
		Select Case SaveFontStyle
			Case 0
				txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, False)
				txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, False)
			Case 1
				txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, False)
				txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, True)
			Case 2
				txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, True)
				txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, False)
			Case 3
				txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, True)
				txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, True)
		End Select
		
		txtHeaderCode.Font = VB6.FontChangeSize(txtHeaderCode.Font, SaveFontSize)
		txtHeaderCode.Font = VB6.FontChangeName(txtHeaderCode.Font, SaveFont)
		
		txtHeaderCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtHeaderCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, False)
				txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, False)
			Case 1
				txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, False)
				txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, True)
			Case 2
				txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, True)
				txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, False)
			Case 3
				txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, True)
				txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, True)
		End Select
		
		txtMiscCode.Font = VB6.FontChangeSize(txtMiscCode.Font, SaveFontSize)
		txtMiscCode.Font = VB6.FontChangeName(txtMiscCode.Font, SaveFont)
		
		txtMiscCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMiscCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, False)
				txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, False)
			Case 1
				txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, False)
				txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, True)
			Case 2
				txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, True)
				txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, False)
			Case 3
				txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, True)
				txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, True)
		End Select
		
		txtTurningCode.Font = VB6.FontChangeSize(txtTurningCode.Font, SaveFontSize)
		txtTurningCode.Font = VB6.FontChangeName(txtTurningCode.Font, SaveFont)
		
		txtTurningCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtTurningCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtTurningCode.Font = VB6.FontChangeBold(txtTurningCode.Font, False)
				txtTurningCode.Font = VB6.FontChangeItalic(txtTurningCode.Font, False)
			Case 1
				txtTurningCode.Font = VB6.FontChangeBold(txtTurningCode.Font, False)
				txtTurningCode.Font = VB6.FontChangeItalic(txtTurningCode.Font, True)
			Case 2
				txtTurningCode.Font = VB6.FontChangeBold(txtTurningCode.Font, True)
				txtTurningCode.Font = VB6.FontChangeItalic(txtTurningCode.Font, False)
			Case 3
				txtTurningCode.Font = VB6.FontChangeBold(txtTurningCode.Font, True)
				txtTurningCode.Font = VB6.FontChangeItalic(txtTurningCode.Font, True)
		End Select
		
		txtSpecialCode.Font = VB6.FontChangeSize(txtSpecialCode.Font, SaveFontSize)
		txtSpecialCode.Font = VB6.FontChangeName(txtSpecialCode.Font, SaveFont)
		
		txtSpecialCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtSpecialCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtSpecialCode.Font = VB6.FontChangeBold(txtSpecialCode.Font, False)
				txtSpecialCode.Font = VB6.FontChangeItalic(txtSpecialCode.Font, False)
			Case 1
				txtSpecialCode.Font = VB6.FontChangeBold(txtSpecialCode.Font, False)
				txtSpecialCode.Font = VB6.FontChangeItalic(txtSpecialCode.Font, True)
			Case 2
				txtSpecialCode.Font = VB6.FontChangeBold(txtSpecialCode.Font, True)
				txtSpecialCode.Font = VB6.FontChangeItalic(txtSpecialCode.Font, False)
			Case 3
				txtSpecialCode.Font = VB6.FontChangeBold(txtSpecialCode.Font, True)
				txtSpecialCode.Font = VB6.FontChangeItalic(txtSpecialCode.Font, True)
		End Select
		
		txtOptionalCode.Font = VB6.FontChangeSize(txtOptionalCode.Font, SaveFontSize)
		txtOptionalCode.Font = VB6.FontChangeName(txtOptionalCode.Font, SaveFont)
		
		txtOptionalCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtOptionalCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtOptionalCode.Font = VB6.FontChangeBold(txtOptionalCode.Font, False)
				txtOptionalCode.Font = VB6.FontChangeItalic(txtOptionalCode.Font, False)
			Case 1
				txtOptionalCode.Font = VB6.FontChangeBold(txtOptionalCode.Font, False)
				txtOptionalCode.Font = VB6.FontChangeItalic(txtOptionalCode.Font, True)
			Case 2
				txtOptionalCode.Font = VB6.FontChangeBold(txtOptionalCode.Font, True)
				txtOptionalCode.Font = VB6.FontChangeItalic(txtOptionalCode.Font, False)
			Case 3
				txtOptionalCode.Font = VB6.FontChangeBold(txtOptionalCode.Font, True)
				txtOptionalCode.Font = VB6.FontChangeItalic(txtOptionalCode.Font, True)
		End Select
		
		txtSetupCode.Font = VB6.FontChangeSize(txtSetupCode.Font, SaveFontSize)
		txtSetupCode.Font = VB6.FontChangeName(txtSetupCode.Font, SaveFont)
		
		txtSetupCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtSetupCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, False)
				txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, False)
			Case 1
				txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, False)
				txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, True)
			Case 2
				txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, True)
				txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, False)
			Case 3
				txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, True)
				txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, True)
		End Select
		
		txtAttachCode.Font = VB6.FontChangeSize(txtAttachCode.Font, SaveFontSize)
		txtAttachCode.Font = VB6.FontChangeName(txtAttachCode.Font, SaveFont)
		
		txtAttachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtAttachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, False)
				txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, False)
			Case 1
				txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, False)
				txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, True)
			Case 2
				txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, True)
				txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, False)
			Case 3
				txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, True)
				txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, True)
		End Select
		
		c.Font = VB6.FontChangeSize(c.Font, SaveFontSize)
		c.Font = VB6.FontChangeName(c.Font, SaveFont)
		
		c.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		c.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		
		Select Case SaveFontStyle
			Case 0
				c.Font = VB6.FontChangeBold(c.Font, False)
				c.Font = VB6.FontChangeItalic(c.Font, False)
			Case 1
				c.Font = VB6.FontChangeBold(c.Font, False)
				c.Font = VB6.FontChangeItalic(c.Font, True)
			Case 2
				c.Font = VB6.FontChangeBold(c.Font, True)
				c.Font = VB6.FontChangeItalic(c.Font, False)
			Case 3
				c.Font = VB6.FontChangeBold(c.Font, True)
				c.Font = VB6.FontChangeItalic(c.Font, True)
		End Select
	End Sub
	
	''' <summary>
	''' Resolves a CommandPath line that has no drive letter against the source file in Path. It may
	''' rewrite CommandPath with the folder or drive it adds.
	''' </summary>
	Sub ChangePaths()
		
		Dim i, X, e, n As Integer
		Dim LeftChars, RightChars, MessStr, NewString, SourceSearch As String
		Dim pos As Integer
		Dim FilePath As String
		Dim Source, Temp As String
		Dim MatchFound As String
		
		
		Temp = ""
		On Error GoTo IfError7
		
		MatchFound = ""
		
		' Grows Temp from the right of Path until the next character to the left is a backslash.
		' For C:\POST\MILL.SRC, n = 8 gives MILL.SRC and n = 9 hits the backslash. With no
		' backslash at all, Temp ends as the whole of Path.
		X = Len(Path)
		For n = 1 To X Step 1
			If VB.Left(VB.Right(Path, n), 1) = "\" Then Exit For
			Temp = VB.Right(Path, n)
		Next n
		
		' Temp is empty only when Path is empty or ends in a backslash. In that case the name
		' after CommandPath's 9-character prefix is used.
		If Temp = "" Then
			Temp = VB.Right(CommandPath, Len(CommandPath) - 9)
		End If
		
		e = Len(Temp)
		e = e
		X = Len(Path)
		
		' Stripping the name keeps the trailing backslash, so C:\POST\MILL.SRC gives C:\POST\,
		' ready for a bare name to be appended.
		Source = VB.Left(Path, X - e)
		SourcePath = Source
		GenName = UCase(Temp)
		X = Len(CommandPath)
		
		' :LIBRARY= and :INCLUDE= are both 9 characters long, so this split works for either
		' prefix.
		LeftChars = VB.Left(CommandPath, 9)
		MessStr = VB.Right(CommandPath, X - 9)
		
		
		X = Len(MessStr)
		SourceSearch = MessStr
		NewString = ""
		
		
		pos = InStr(1, SourceSearch, "\", CompareMethod.Text)
		
		
		' CheckSource calls this method only when the line's 11th character is not a colon, so
		' calls from there skip this branch.
		If Mid(MessStr, 2, 1) = ":" Then
			
			FilePath = MessStr
		Else
			' A folder path without a drive takes Path's drive. For example, \LIB\MILL.LIB with
			' Path C:\POST\A.SRC gives FilePath C:\LIB\MILL.LIB.
			If pos > 0 Then 
				SourceSearch = VB.Left(Path, 2)
				CommandPath = LeftChars & SourceSearch & MessStr
				FilePath = SourceSearch & MessStr
			Else
				' For a bare name, CommandPath gets the source folder in front of it. FilePath
				' gets the same folder, and is kept only if it then starts with a drive.
				CommandPath = LeftChars & Source & MessStr
				FilePath = Source & MessStr
				If Mid(FilePath, 2, 1) <> ":" Then
					FilePath = "?"
				End If
			End If
		End If
		
		' Dir returns an empty string when nothing matches. A bad name raises error 52 instead,
		' and the handler turns that into the same empty result.
		NewString = Dir(FilePath)
		
CheckName: 
		
		' If BadPath is still 1 after the modal dialog closes, CheckSource stops its scan and
		' starts over.
		If NewString = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		
		Exit Sub
IfError7: 
		
		' Error 52 counts as a missing file. Any other error shows its number and leaves BadPath
		' as it was.
		If Err.Number = 52 Then
			Err.Clear()
			
			NewString = ""
			GoTo CheckName
		Else
			MsgBox(Err.Number, MsgBoxStyle.Critical, "changepaths")
		End If
	End Sub
	
	Sub CheckSource()
' A restart jumps back here, so SaveFiles is cleared and the file is read again.
RestartCheck: 
		Dim Counter, I, Pos2, Pos1, DirPlace, PosR As Integer
		Dim SourceSearch, NewString, lastFilepath, MacroNameplace As String
		Dim MacroPosition As Integer
		Dim MacroNe As Integer
		Counter = 1
		
		
		' Clearing indexes 1 to 10000 removes any Done marker or lines left over from an earlier,
		' longer file.
		Do Until Counter > 10000
			SaveFiles(Counter) = ""
			Counter = Counter + 1
		Loop 
		
		
		On Error GoTo FileError
		
		Counter = 1
		
		FileOpen(1, Path, OpenMode.Input)
		
		Do Until EOF(1)
			SourceSearch = LineInput(1)
			SaveFiles(Counter) = SourceSearch
			Counter = Counter + 1
		Loop 
		
		FileClose(1)
		
		' The scan stops at the first Done entry, so a line in the file that reads exactly Done
		' also ends the scan.
		SaveFiles(Counter) = "Done"
		BadPath = 0
		
		On Error GoTo FileError
		' LineCount is not declared locally, so this scan index is shared beyond this method.
		For LineCount = 1 To 10000
			
			If SaveFiles(LineCount) = "Done" Then Exit For
			
			' Library lines ending in LATHE_MULTI_TURRET.LIB are skipped. The helpers read
			' CommandPath and show SPath, so both are set before either helper runs.
			If VB.Left(SaveFiles(LineCount), 9) = ":LIBRARY=" Then
				If VB.Right(SaveFiles(LineCount), 22) <> "LATHE_MULTI_TURRET.LIB" Then
					CommandPath = UCase(SaveFiles(LineCount))
					SPath = CommandPath
					' Character 10 is the first one after the prefix, so a line such as
					' :LIBRARY=.\X.LIB goes to FileExists. The method then returns without
					' checking any later lines.
					If Mid(SaveFiles(LineCount), 10, 1) = "." Then
						BadPath = 0
						FileExists()
						Exit Sub
					Else
						' Character 11 holds the drive colon in :LIBRARY=C:\LIB\MILL.LIB. Lines
						' without it go to ChangePaths; lines with it only have their existence
						' checked by FilesExist.
						If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
							ChangePaths()
							If BadPath = 1 Then Exit For
							If BadPath = 2 Then Exit For
						Else
							FilesExist()
							If BadPath = 1 Then Exit For
							If BadPath = 2 Then Exit For
						End If
					End If
				End If
			End If
			If VB.Left(SaveFiles(LineCount), 9) = ":INCLUDE=" Then
				CommandPath = UCase(SaveFiles(LineCount))
				SPath = CommandPath
				If Mid(SaveFiles(LineCount), 10, 1) = "." Then
					BadPath = 0
					FileExists()
					Exit Sub
				Else
					If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
						ChangePaths()
						If BadPath = 1 Then Exit For
						If BadPath = 2 Then Exit For
					Else
						FilesExist()
						If BadPath = 1 Then Exit For
						If BadPath = 2 Then Exit For
					End If
				End If
			End If
		Next LineCount 
		
		' BadPath 2 also ends the scan, but it reaches Exit Sub without a restart.
		If BadPath = 1 Then GoTo RestartCheck
		
		Exit Sub
FileError: 
		
		' A read error shows its number and closes file 1, and SaveFiles keeps whatever lines were
		' read before the error.
		MsgBox(Err.Number, MsgBoxStyle.Critical, "CheckSource")
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Checks a drive-qualified path taken from CommandPath. GenName is set to MILL.LIB or
	''' LATHE.LIB when the path ends in that name, and is otherwise empty. A missing file sets
	''' BadPath to 1 and opens frmPath.
	''' </summary>
	Sub FilesExist()
		
		Dim needname, filepath1, filepath2, filepath3, menunum As String
		Dim NewString, Tempo, SearchName, NewName, LeftChars, RightChars As String
		Dim j, pos, X, e As Integer
		
		On Error GoTo IfError7
		
		X = Len(CommandPath)
		LeftChars = VB.Left(CommandPath, 1)
		RightChars = VB.Right(CommandPath, X - 9)
		' If Dir raises error 52 here, the handler runs before SourcePath and GenName are set, so
		' both keep their earlier values.
		NewString = Dir(RightChars)
		j = 0
		
		SourcePath = UCase(RightChars)
		GenName = ""
		
		If VB.Right(SourcePath, 8) = "MILL.LIB" Then
			GenName = "MILL.LIB"
		End If
		If VB.Right(SourcePath, 9) = "LATHE.LIB" Then
			GenName = "LATHE.LIB"
		End If
CheckName: 
		If NewString = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		Exit Sub
IfError7: 
		' Any error other than 52 ends the method silently and leaves BadPath unchanged.
		If Err.Number = 52 Then
			Err.Clear()
			
			NewString = ""
			GoTo CheckName
		End If
	End Sub
	
End Class
