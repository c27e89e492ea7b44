' Turns stored setting strings into font and colour values, applies them to the form's code text
' boxes, and resolves the file paths the form works with. LoadFonts parses SFontSize, SFontStyle,
' SFont, SBack and SFore into the shared SaveFontSize, SaveFontStyle, SaveFont, SaveBackColor and
' SaveForeColor values. ApplyFonts reads those values, so LoadFonts has to run first for the
' stored settings to show. ChangePaths splits Path into SourcePath and GenName, rebuilds
' CommandPath with a drive or folder, and opens frmPath when the resulting file cannot be found.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Gives each text box the same size, face name, background and foreground, then sets bold and
	''' italic from SaveFontStyle: 0 plain, 1 italic, 2 bold, 3 bold italic. A style outside 0 to 3
	''' leaves bold and italic untouched. QBColor accepts only 0 to 15 and returns an OLE colour
	''' number, which FromOle converts to a Color.
	''' </summary>
	Sub ApplyFonts()
		
		'Same thing for the Text Font
		txtMachCode.Font = VB6.FontChangeSize(txtMachCode.Font, SaveFontSize)
		' Each FontChange call returns a new Font built from the current one, so the name change
		' keeps the size just set.
		txtMachCode.Font = VB6.FontChangeName(txtMachCode.Font, SaveFont)
		txtMachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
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
		
		'Same thing for the Text Font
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
		
		'Same thing for the Text Font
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
		
		'Same thing for the Text Font
		txtMillCode.Font = VB6.FontChangeSize(txtMillCode.Font, SaveFontSize)
		txtMillCode.Font = VB6.FontChangeName(txtMillCode.Font, SaveFont)
		txtMillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		Select Case SaveFontStyle
			Case 0
				txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, False)
				txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, False)
			Case 1
				txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, False)
				txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, True)
			Case 2
				txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, True)
				txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, False)
			Case 3
				txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, True)
				txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, True)
		End Select
		
		'Same thing for the Text Font
		txtMill3DCode.Font = VB6.FontChangeSize(txtMill3DCode.Font, SaveFontSize)
		txtMill3DCode.Font = VB6.FontChangeName(txtMill3DCode.Font, SaveFont)
		txtMill3DCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtMill3DCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		Select Case SaveFontStyle
			Case 0
				txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, False)
				txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, False)
			Case 1
				txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, False)
				txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, True)
			Case 2
				txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, True)
				txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, False)
			Case 3
				txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, True)
				txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, True)
		End Select
		
		'Same thing for the Text Font
		txtDrillCode.Font = VB6.FontChangeSize(txtDrillCode.Font, SaveFontSize)
		txtDrillCode.Font = VB6.FontChangeName(txtDrillCode.Font, SaveFont)
		txtDrillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtDrillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		Select Case SaveFontStyle
			Case 0
				txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, False)
				txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, False)
			Case 1
				txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, False)
				txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, True)
			Case 2
				txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, True)
				txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, False)
			Case 3
				txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, True)
				txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, True)
		End Select
		
		'Same thing for the Text Font
		txtBoreCode.Font = VB6.FontChangeSize(txtBoreCode.Font, SaveFontSize)
		txtBoreCode.Font = VB6.FontChangeName(txtBoreCode.Font, SaveFont)
		txtBoreCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
		txtBoreCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
		Select Case SaveFontStyle
			Case 0
				txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, False)
				txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, False)
			Case 1
				txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, False)
				txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, True)
			Case 2
				txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, True)
				txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, False)
			Case 3
				txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, True)
				txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, True)
		End Select
		
		'Same thing for the Text Font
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
		
		'Same thing for the Text Font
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
		
		'Same thing for the Text Font
		txtWindow.Font = VB6.FontChangeSize(txtWindow.Font, SaveFontSize)
		txtWindow.Font = VB6.FontChangeName(txtWindow.Font, SaveFont)
		' txtWindow gets the same treatment as the code boxes, so every text area here shares one
		' look.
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
	''' Each setting string carries its value from character 22 onward, and Mid with the string's
	''' full length as count simply takes the rest. For example, a 21-character prefix followed by
	''' "12" gives TSize "12" and SaveFontSize 12. A string of 21 characters or fewer yields an
	''' empty value, which matches nothing below.
	''' </summary>
	Sub LoadFonts()
		Dim i As Integer
		Dim tTemp As Short
		Dim TSize As String
		Dim TStyle As String
		Dim TBack As String
		Dim TFore As String
		Dim TColor As Integer
		
		tTemp = Len(SFontSize)
		TSize = Mid(SFontSize, 22, tTemp)
		' Only the listed sizes are accepted. Any other text, such as "13" or " 12", leaves
		' SaveFontSize at whatever value it already held.
		If TSize = "8" Then SaveFontSize = 8
		If TSize = "9" Then SaveFontSize = 9
		If TSize = "10" Then SaveFontSize = 10
		If TSize = "11" Then SaveFontSize = 11
		If TSize = "12" Then SaveFontSize = 12
		If TSize = "14" Then SaveFontSize = 14
		If TSize = "16" Then SaveFontSize = 16
		If TSize = "18" Then SaveFontSize = 18
		If TSize = "20" Then SaveFontSize = 20
		If TSize = "22" Then SaveFontSize = 22
		If TSize = "24" Then SaveFontSize = 24
		If TSize = "26" Then SaveFontSize = 26
		If TSize = "28" Then SaveFontSize = 28
		If TSize = "36" Then SaveFontSize = 36
		If TSize = "48" Then SaveFontSize = 48
		If TSize = "72" Then SaveFontSize = 72
		
		tTemp = Len(SFontStyle)
		TStyle = Mid(SFontStyle, 22, tTemp)
		' These codes mean plain, italic, bold and bold italic in ApplyFonts. Any other text keeps
		' the previous SaveFontStyle.
		If TStyle = "0" Then SaveFontStyle = 0
		If TStyle = "1" Then SaveFontStyle = 1
		If TStyle = "2" Then SaveFontStyle = 2
		If TStyle = "3" Then SaveFontStyle = 3
		
		tTemp = Len(SFont)
		' TStyle is reused here to hold the font face name, which is taken as it stands without
		' any check.
		TStyle = Mid(SFont, 22, tTemp)
		SaveFont = TStyle
		
		tTemp = Len(SBack)
		TBack = Mid(SBack, 22, tTemp)
		
		tTemp = Len(SFore)
		TFore = Mid(SFore, 22, tTemp)
		
		' Two passes share one lookup. Pass 1 turns the background text into SaveBackColor and
		' pass 2 turns the foreground text into SaveForeColor, accepting 0 to 15, the range
		' QBColor takes.
		For i = 1 To 2
			If i = 1 Then TStyle = TBack
			If i = 2 Then TStyle = TFore
			If TStyle = "0" Then TColor = 0
			If TStyle = "1" Then TColor = 1
			If TStyle = "2" Then TColor = 2
			If TStyle = "3" Then TColor = 3
			If TStyle = "4" Then TColor = 4
			If TStyle = "5" Then TColor = 5
			If TStyle = "6" Then TColor = 6
			If TStyle = "7" Then TColor = 7
			If TStyle = "8" Then TColor = 8
			If TStyle = "9" Then TColor = 9
			If TStyle = "10" Then TColor = 10
			If TStyle = "11" Then TColor = 11
			If TStyle = "12" Then TColor = 12
			If TStyle = "13" Then TColor = 13
			If TStyle = "14" Then TColor = 14
			If TStyle = "15" Then TColor = 15
			' TColor is not reset between passes. An unrecognised background therefore gives 0,
			' the Integer default, and an unrecognised foreground repeats the background number.
			' For example, a background of "1" and a foreground of "x" both give 1.
			If i = 1 Then SaveBackColor = TColor
			If i = 2 Then SaveForeColor = TColor
		Next i
		
	End Sub
	
	''' <summary>
	''' Expects Path to hold a full file name and CommandPath a 9-character prefix followed by a
	''' file reference. It works out the folder and name from Path, makes the command file reference
	''' absolute where it can, and then checks that the file exists.
	''' </summary>
	Sub ChangePaths()
		Dim LIndex As Short
		Dim PIndex As Short
		Dim SIndex As Short
		Dim CPath As String
		Dim LLine As String
		Dim PathCode As String
		Dim DirTest As String
		Dim FilePath As String
		Dim SubPath As String
		
		SubPath = ""
		On Error GoTo CError
		
		LIndex = Len(Path)
		' Walks Path backwards one character at a time, keeping the rightmost PIndex characters
		' until it meets a backslash. SubPath ends up as the name after the last backslash, so
		' "C:\Posts\MILL.PST" gives "MILL.PST". A Path with no backslash gives the whole of Path.
		For PIndex = 1 To LIndex
			If Mid(Path, LIndex - PIndex + 1, 1) = "\" Then GoTo CPathSkip1
			SubPath = VB.Right(Path, PIndex)
		Next PIndex
CPathSkip1: 
		' SubPath is still empty when Path is empty or ends in a backslash. The name is then taken
		' from CommandPath after its 9-character prefix.
		If SubPath = "" Then
			SIndex = Len(CommandPath)
			SubPath = VB.Right(CommandPath, SIndex - 9)
		End If
		
		PIndex = Len(SubPath)
		PIndex = PIndex
		SIndex = Len(Path)
		' Cutting the name's length off the end leaves the folder with its trailing backslash,
		' e.g. "C:\Posts\". GenName is the name in upper case, "MILL.PST".
		SourcePath = VB.Left(Path, SIndex - PIndex)
		
		GenName = UCase(SubPath)
		
		SIndex = Len(CommandPath)
		' CPath keeps the 9-character prefix so it can be put back unchanged in front of the
		' rebuilt reference held in LLine.
		CPath = VB.Left(CommandPath, 9)
		LLine = VB.Right(CommandPath, SIndex - 9)
		SIndex = Len(LLine)
		PathCode = LLine
		DirTest = ""
		
		LIndex = InStr(1, PathCode, "\", CompareMethod.Text)
		' A drive letter in LLine, as in "D:\x\cmd.txt", means the reference is already absolute.
		' CommandPath is left as it is and only the existence check runs.
		If Mid(LLine, 2, 1) = ":" Then
			
			FilePath = LLine
			GoTo CPathSkip2
		End If
		
		' A reference with a backslash but no drive gets Path's drive, so with Path
		' "C:\Posts\MILL.PST", "\Tools\cmd.txt" becomes "C:\Tools\cmd.txt". A bare name is placed
		' in SourcePath instead, giving "C:\Posts\cmd.txt".
		If LIndex > 0 Then 
			PathCode = VB.Left(Path, 2)
			CommandPath = CPath & PathCode & LLine
			FilePath = PathCode & LLine
		Else 
			CommandPath = CPath & SourcePath & LLine
			FilePath = SourcePath & LLine
			' SourcePath lacks a drive whenever Path did, and in that case FilePath is set to "?"
			' before the check.
			If Mid(FilePath, 2, 1) <> ":" Then FilePath = "?"
		End If
		
CPathSkip2: 
		
		' Dir returns an empty string when no normal file matches FilePath.
		DirTest = Dir(FilePath, FileAttribute.Normal)
CPathSkip3: 
		' A missing file sets BadPath to 1 and opens frmPath modally with SPath in txtRename. The
		' method does not continue until that dialog closes.
		If DirTest = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		
		GoTo CPathExit
		
CError: 
		' Error 52 (bad file name or number) can come from Dir for a malformed FilePath. It is
		' treated as a missing file by jumping back into the not-found branch. Any other error
		' shows only its number in a message box and ends the method.
		If Err.Number = 52 Then
			Err.Clear()
			DirTest = ""
			GoTo CPathSkip3
		End If
		
		MsgBox((Err.Number), MsgBoxStyle.Critical, "changepaths")
		
CPathExit: 
	End Sub
End Class
