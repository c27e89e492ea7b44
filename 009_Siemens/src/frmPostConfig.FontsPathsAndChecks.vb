' Applies the saved font, color and style settings to the form's code text boxes, and scans a
' source file for :LIBRARY= and :INCLUDE= lines to confirm that each referenced file can be found.
' CheckSource reads the file named by Path into SaveFiles and passes each directive to ChangePaths
' when it has no drive letter, or to FilesExist when it does. Both resolve the path and call Dir;
' when nothing matches, they set BadPath to 1 and show frmPath with the directive text from SPath.
' BadPath, CommandPath, SPath, SourcePath and GenName are shared values: CheckSource sets
' CommandPath and SPath before each call, and the callees write BadPath, SourcePath, GenName and
' sometimes CommandPath. When BadPath comes back as 1, CheckSource clears its buffer and scans the
' file again from the start.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The same steps run for each of the nine text boxes: size and then name from SaveFontSize and
	''' SaveFont, colors from the palette indices SaveBackColor and SaveForeColor, then bold and
	''' italic from SaveFontStyle. Each VB6.FontChange call returns a new Font, so each result is
	''' assigned back before the next change.
	''' </summary>
	Sub  ApplyFonts()
		
		txtMachCode.Font = VB6.FontChangeSize(txtMachCode.Font, SaveFontSize)
		txtMachCode.Font = VB6.FontChangeName(txtMachCode.Font, SaveFont)
		' QBColor accepts only palette indices 0 to 15 and returns an OLE color, which FromOle
		' turns into a System.Drawing.Color.
		txtMachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		' SaveFontStyle holds two flags: 0 plain, 1 italic, 2 bold, 3 bold italic. Any other value
		' matches no case, so bold and italic stay as the font already had them.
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
		' This block repeats for each remaining box, so a new display setting has to be added to
		' all nine blocks to stay consistent.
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
		
		txtWindow.Font = VB6.FontChangeSize(txtWindow.Font, SaveFontSize)
		txtWindow.Font = VB6.FontChangeName(txtWindow.Font, SaveFont)
		txtWindow.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtWindow.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		Select Case SaveFontStyle
			Case 0
				txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, False)
				txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, False)
			Case 1
				txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, False)
				txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, True)
			Case 2
				txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, True)
				txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, False)
			Case 3
				txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, True)
				txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, True)
		End Select
		
	End Sub
	
	''' <summary>
	''' Resolves a directive path that has no drive letter against the location of Path, writes the
	''' resolved form back into CommandPath, and checks with Dir that the file exists.
	''' </summary>
	Sub  ChangePaths()
		Dim X As Integer
		Dim p As Integer
		Dim StartLoc As Integer
		Dim MLength As Integer
		Dim RightPath As String
		Dim Rpath2 As String
		Dim Fnam As String
		Dim Templen As Integer
		Dim RLength As Integer
		Dim FileEx As String
		Dim SearchTerm As String
		
		Dim FolderName As String = ""
		On Error GoTo ERR1
		MLength = Len(Path)
		' The scan walks back from the end of Path until it finds a backslash. For
		' "C:\POST\JOB.MPF" (15 characters), it stops at X=8, leaving FolderName "JOB.MPF".
		For X = 1 To MLength
			If Mid(Path, MLength - X + 1, 1) = "\" Then
				Exit For
			End If
			FolderName = Strings.Right(Path, X)
		Next X
		' An empty Path, or one that ends in a backslash, leaves FolderName empty, so the text of
		' CommandPath after its nine-character prefix is used instead.
		If FolderName = "" Then
			RLength = Len(CommandPath)
			FolderName = Strings.Right(CommandPath, RLength - 9)
		End If
		
		StartLoc = Len(FolderName)
		StartLoc = StartLoc
		RLength = Len(Path)
		' SourcePath keeps the trailing backslash. In the example above it becomes "C:\POST\".
		SourcePath = Strings.Left(Path, RLength - StartLoc)
		GenName = UCase(FolderName)
		
		RLength = Len(CommandPath)
		' ":LIBRARY=" and ":INCLUDE=" are both nine characters long, so one split serves both
		' directives.
		RightPath = Strings.Left(CommandPath, 9)
		Rpath2 = Strings.Right(CommandPath, RLength - 9)
		Templen = Len(Rpath2)
		Fnam = Rpath2
		
		FileEx = ""
		p = InStr(1, Fnam, "\", CompareMethod.Text)
		' A colon in the second position means the path already carries a drive letter, so it is
		' searched unchanged.
		If Mid(Rpath2, 2, 1) = ":" Then
			SearchTerm = Rpath2
		Else
			
			' A backslash anywhere in the name takes the drive of Path. "\LIB\MILL.LIB" becomes
			' "C:\LIB\MILL.LIB", and "LIB\MILL.LIB" becomes "C:LIB\MILL.LIB".
			If p > 0 Then
				Fnam = Strings.Left(Path, 2)
				CommandPath = RightPath & Fnam & Rpath2
				SearchTerm = Fnam & Rpath2
			Else
				' A bare name is placed in the folder of Path: "MILL.LIB" becomes
				' "C:\POST\MILL.LIB".
				CommandPath = RightPath & SourcePath & Rpath2
				SearchTerm = SourcePath & Rpath2
				' When SourcePath does not begin with a drive letter, the search term is replaced
				' with "?".
				If Mid(SearchTerm, 2, 1) <> ":" Then
					SearchTerm = "?"
				End If
			End If
		End If
		FileEx = Dir(SearchTerm, FileAttribute.Normal)
l0: 
		' A missing file sets BadPath to 1, which tells CheckSource to stop and rescan. frmPath
		' then opens modally, prefilled with SPath, the uppercased directive line.
		If FileEx = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		Exit Sub
ERR1: 
		' Other errors show only their number and leave BadPath unchanged, so CheckSource goes on
		' to the next line.
		If Err().Number = 52 Then
			Err().Clear()
			FileEx = ""
			GoTo l0
		Else
			MsgBox(Err().Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "changepaths")
		End If
	End Sub
	
	
	'==============
	
	
	Sub  CheckSource()
		Dim x As Integer
		Dim FileNum As Integer
		
' A rescan jumps back here. All 10000 entries are cleared so that lines from a longer earlier read
' do not survive.
l0: 
		For x = 1 To 10000
			SaveFiles(x) = ""
		Next x
		On Error GoTo ERR1
		Dim FileLine As String
		' Lines are stored from index 1. A three-line file fills entries 1 to 3, and the sentinel
		' goes into entry 4.
		FileNum = 1
		FileOpen(1, Path, OpenMode.Input)
		Do While Not EOF(1)
			FileLine = LineInput(1)
			SaveFiles(FileNum) = FileLine
			FileNum = FileNum + 1
		Loop 
		FileClose(1)
		
		' "Done" marks the end of the data. A source line whose text is exactly "Done" also ends
		' the scan at that line.
		SaveFiles(FileNum) = "Done"
		' BadPath is reset here, so only values set during this pass count.
		BadPath = 0
		
		On Error GoTo ERR1
		For x = 1 To 10000
			LineCount = x
			If SaveFiles(LineCount) = "Done" Then
				Exit For
			End If
			If Strings.Left(SaveFiles(LineCount), 9) = ":LIBRARY=" Then
				' SPath keeps the uppercased directive for the path prompt, because ChangePaths
				' may rewrite CommandPath.
				CommandPath = UCase(SaveFiles(LineCount))
				SPath = CommandPath
				' Position 10 is the first character after the prefix. A leading "." calls
				' FileExists and leaves CheckSource at once, skipping the remaining lines and the
				' rescan check.
				If Mid(SaveFiles(LineCount), 10, 1) = "." Then
					BadPath = 0
					FileExists()
					Exit Sub
				End If
				' Position 11 is the second character of the path. ":LIBRARY=C:\LIB\MILL.LIB" goes
				' to FilesExist, while ":LIBRARY=MILL.LIB" goes to ChangePaths.
				If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
					ChangePaths()
					' BadPath 1 (file not found, prompt shown) or 2 (another error in FilesExist)
					' stops the scan at the first failing directive.
					If BadPath = 1 Then
						Exit For
					End If
					If BadPath = 2 Then
						Exit For
					End If
				Else
					FilesExist()
					If BadPath = 1 Then
						Exit For
					End If
					If BadPath = 2 Then
						Exit For
					End If
				End If
			End If
			' :INCLUDE= lines take exactly the same path as :LIBRARY= lines.
			If Strings.Left(SaveFiles(LineCount), 9) = ":INCLUDE=" Then
				CommandPath = UCase(SaveFiles(LineCount))
				SPath = CommandPath
				If Mid(SaveFiles(LineCount), 10, 1) = "." Then
					BadPath = 0
					FileExists()
					Exit Sub
				End If
				If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
					ChangePaths()
					If BadPath = 1 Then
						Exit For
					End If
					If BadPath = 2 Then
						Exit For
					End If
				Else
					FilesExist()
					If BadPath = 1 Then
						Exit For
					End If
					If BadPath = 2 Then
						Exit For
					End If
				End If
			End If
		Next x
		' After a missing file, the whole file is read again from Path and rechecked. This repeats
		' until a pass finds no missing file or ends with BadPath 2.
		If BadPath = 1 Then
			GoTo l0
		End If
		Exit Sub
ERR1: 
		' The handler closes file 1 whether or not it was opened, then shows only the error
		' number.
		FileClose(1)
		MsgBox(Err().Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "CheckSource")
	End Sub
	
	
	Sub  FilesExist()
		Dim x As Integer
		Dim FileEx As String
		Dim TempName As String
		Dim RLength As Integer
		
		On Error GoTo ERR1
		' Handles a directive whose path starts with a drive letter, so it is searched as written.
		RLength = Len(CommandPath)
		
		TempName = Strings.Left(CommandPath, 1)
		' TempName is the path after the nine-character prefix, for example "C:\LIB\MILL.LIB".
		TempName = Strings.Right(CommandPath, RLength - 9)
		FileEx = Dir(TempName, FileAttribute.Normal)
		
		x = 0
		' Here SourcePath holds the full file path, not the containing folder that ChangePaths
		' stores.
		SourcePath = UCase(TempName)
		GenName = ""
		' GenName is set only when the path ends in MILL.LIB or LATHE.LIB, and stays empty
		' otherwise.
		If Strings.Right(SourcePath, 8) = "MILL.LIB" Then
			GenName = "MILL.LIB"
		End If
		If Strings.Right(SourcePath, 9) = "LATHE.LIB" Then
			GenName = "LATHE.LIB"
		End If
l0: 
		' A missing file is handled as in ChangePaths: BadPath 1 and the frmPath prompt.
		If FileEx = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		
		Exit Sub
ERR1: 
		' Error 52 from Dir counts as a missing file and goes to the path prompt. Any other error
		' is shown and stops the scan.
		If Err().Number = 52 Then
			Err().Clear()
			FileEx = ""
			GoTo l0
		Else
			' BadPath 2 makes CheckSource stop without rescanning.
			BadPath = 2
			MsgBox(Err().Number, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "FilesExist")
		End If
	End Sub
End Class
