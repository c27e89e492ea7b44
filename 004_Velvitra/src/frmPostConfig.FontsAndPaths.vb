' Formats the form's ten code text boxes from saved font settings, and resolves the file paths for
' the current job. LoadFonts parses the stored setting strings SFontSize, SFontStyle, SFont, SBack
' and SFore into SaveFontSize, SaveFontStyle, SaveFont, SaveBackColor and SaveForeColor.
' ApplyFonts then reads those values, so LoadFonts must run first if the boxes are to show the
' stored settings. ChangePaths splits Path into its directory (SourcePath) and upper-cased file
' name (GenName). It also rewrites CommandPath so the file reference after its first nine
' characters carries a drive and directory, and opens frmPath when that file cannot be found.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Gives each of the ten text boxes the same size, face, back and fore colour, and bold/italic
	''' style from the Save values. Each FontChange call returns a new Font that is assigned back,
	''' so every later step builds on the earlier ones. SaveFontStyle maps 0 to regular, 1 to
	''' italic, 2 to bold and 3 to bold italic; any other value leaves bold and italic as they
	''' already were.
	''' </summary>
	Public Sub ApplyFonts()
        Dim tSize As Short
        Dim tString As String
		
        txtMachCode.Font = VB6.FontChangeSize(txtMachCode.Font, SaveFontSize)
        txtMachCode.Font = VB6.FontChangeName(txtMachCode.Font, SaveFont)
        ' QBColor turns an index from 0 to 15 into an OLE colour, which FromOle converts to a .NET
        ' Color; an index outside that range raises an error.
        txtMachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtMachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, 0)
                txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, 0)
            Case 1
                txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, 0)
                txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, 1)
            Case 2
                txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, 1)
                txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, 0)
            Case 3
                txtMachCode.Font = VB6.FontChangeBold(txtMachCode.Font, 1)
                txtMachCode.Font = VB6.FontChangeItalic(txtMachCode.Font, 1)
        End Select
		
        ' Same steps as for txtMachCode; a change to one block has to be repeated in all ten
        ' blocks to keep the boxes alike.
        txtHeaderCode.Font = VB6.FontChangeSize(txtHeaderCode.Font, SaveFontSize)
        txtHeaderCode.Font = VB6.FontChangeName(txtHeaderCode.Font, SaveFont)
        txtHeaderCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtHeaderCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, 0)
                txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, 0)
            Case 1
                txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, 0)
                txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, 1)
            Case 2
                txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, 1)
                txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, 0)
            Case 3
                txtHeaderCode.Font = VB6.FontChangeBold(txtHeaderCode.Font, 1)
                txtHeaderCode.Font = VB6.FontChangeItalic(txtHeaderCode.Font, 1)
        End Select
		
        txtMiscCode.Font = VB6.FontChangeSize(txtMiscCode.Font, SaveFontSize)
        txtMiscCode.Font = VB6.FontChangeName(txtMiscCode.Font, SaveFont)
        txtMiscCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtMiscCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, 0)
                txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, 0)
            Case 1
                txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, 0)
                txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, 1)
            Case 2
                txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, 1)
                txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, 0)
            Case 3
                txtMiscCode.Font = VB6.FontChangeBold(txtMiscCode.Font, 1)
                txtMiscCode.Font = VB6.FontChangeItalic(txtMiscCode.Font, 1)
        End Select
		
        txtMillCode.Font = VB6.FontChangeSize(txtMillCode.Font, SaveFontSize)
        txtMillCode.Font = VB6.FontChangeName(txtMillCode.Font, SaveFont)
        txtMillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtMillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, 0)
                txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, 0)
            Case 1
                txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, 0)
                txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, 1)
            Case 2
                txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, 1)
                txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, 0)
            Case 3
                txtMillCode.Font = VB6.FontChangeBold(txtMillCode.Font, 1)
                txtMillCode.Font = VB6.FontChangeItalic(txtMillCode.Font, 1)
        End Select
		
        txtMill3DCode.Font = VB6.FontChangeSize(txtMill3DCode.Font, SaveFontSize)
        txtMill3DCode.Font = VB6.FontChangeName(txtMill3DCode.Font, SaveFont)
        txtMill3DCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtMill3DCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, 0)
                txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, 0)
            Case 1
                txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, 0)
                txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, 1)
            Case 2
                txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, 1)
                txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, 0)
            Case 3
                txtMill3DCode.Font = VB6.FontChangeBold(txtMill3DCode.Font, 1)
                txtMill3DCode.Font = VB6.FontChangeItalic(txtMill3DCode.Font, 1)
        End Select
		
        txtDrillCode.Font = VB6.FontChangeSize(txtDrillCode.Font, SaveFontSize)
        txtDrillCode.Font = VB6.FontChangeName(txtDrillCode.Font, SaveFont)
        txtDrillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtDrillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, 0)
                txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, 0)
            Case 1
                txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, 0)
                txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, 1)
            Case 2
                txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, 1)
                txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, 0)
            Case 3
                txtDrillCode.Font = VB6.FontChangeBold(txtDrillCode.Font, 1)
                txtDrillCode.Font = VB6.FontChangeItalic(txtDrillCode.Font, 1)
        End Select
		
        txtBoreCode.Font = VB6.FontChangeSize(txtBoreCode.Font, SaveFontSize)
        txtBoreCode.Font = VB6.FontChangeName(txtBoreCode.Font, SaveFont)
        txtBoreCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtBoreCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, 0)
                txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, 0)
            Case 1
                txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, 0)
                txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, 1)
            Case 2
                txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, 1)
                txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, 0)
            Case 3
                txtBoreCode.Font = VB6.FontChangeBold(txtBoreCode.Font, 1)
                txtBoreCode.Font = VB6.FontChangeItalic(txtBoreCode.Font, 1)
        End Select
		
        txtSetupCode.Font = VB6.FontChangeSize(txtSetupCode.Font, SaveFontSize)
        txtSetupCode.Font = VB6.FontChangeName(txtSetupCode.Font, SaveFont)
        txtSetupCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtSetupCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, 0)
                txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, 0)
            Case 1
                txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, 0)
                txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, 1)
            Case 2
                txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, 1)
                txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, 0)
            Case 3
                txtSetupCode.Font = VB6.FontChangeBold(txtSetupCode.Font, 1)
                txtSetupCode.Font = VB6.FontChangeItalic(txtSetupCode.Font, 1)
        End Select
		
        txtAttachCode.Font = VB6.FontChangeSize(txtAttachCode.Font, SaveFontSize)
        txtAttachCode.Font = VB6.FontChangeName(txtAttachCode.Font, SaveFont)
        txtAttachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtAttachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, 0)
                txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, 0)
            Case 1
                txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, 0)
                txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, 1)
            Case 2
                txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, 1)
                txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, 0)
            Case 3
                txtAttachCode.Font = VB6.FontChangeBold(txtAttachCode.Font, 1)
                txtAttachCode.Font = VB6.FontChangeItalic(txtAttachCode.Font, 1)
        End Select
		
        txtWindow.Font = VB6.FontChangeSize(txtWindow.Font, SaveFontSize)
        txtWindow.Font = VB6.FontChangeName(txtWindow.Font, SaveFont)
        txtWindow.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveBackColor))
        txtWindow.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(SaveForeColor))
        Select Case SaveFontStyle
            Case 0
                txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, 0)
                txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, 0)
            Case 1
                txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, 0)
                txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, 1)
            Case 2
                txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, 1)
                txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, 0)
            Case 3
                txtWindow.Font = VB6.FontChangeBold(txtWindow.Font, 1)
                txtWindow.Font = VB6.FontChangeItalic(txtWindow.Font, 1)
        End Select
	End Sub
	
    ''' <summary>
    ''' Each setting string holds its value from character 22 on. Mid with start 22 and length
    ''' Len(s) returns everything from there to the end, or an empty string when the setting is 21
    ''' characters or shorter. Values are matched against fixed lists rather than converted, so an
    ''' unlisted or malformed value leaves that Save variable unchanged instead of raising an error.
    ''' </summary>
    Public Sub LoadFonts()
		
        Dim i As Integer
        Dim j As Short
        Dim tString As String
        Dim tBColor As String
        Dim tFColor As String
        Dim tColor As Integer
		

        ' For example, a 23-character SFontSize ending in "12" gives tString = "12" and
        ' SaveFontSize = 12, while "13" matches no line and keeps the previous size.
        j = Len(SFontSize)
        tString = Mid(SFontSize, 22, j)
        If tString = "8" Then SaveFontSize = 8
        If tString = "9" Then SaveFontSize = 9
        If tString = "10" Then SaveFontSize = 10
        If tString = "11" Then SaveFontSize = 11
        If tString = "12" Then SaveFontSize = 12
        If tString = "14" Then SaveFontSize = 14
        If tString = "16" Then SaveFontSize = 16
        If tString = "18" Then SaveFontSize = 18
        If tString = "20" Then SaveFontSize = 20
        If tString = "22" Then SaveFontSize = 22
        If tString = "24" Then SaveFontSize = 24
        If tString = "26" Then SaveFontSize = 26
        If tString = "28" Then SaveFontSize = 28
        If tString = "36" Then SaveFontSize = 36
        If tString = "48" Then SaveFontSize = 48
        If tString = "72" Then SaveFontSize = 72
		
        ' Only the four style codes 0 to 3 that ApplyFonts understands are accepted.
        j = Len(SFontStyle)
        tString = Mid(SFontStyle, 22, j)
        If tString = "0" Then SaveFontStyle = 0
        If tString = "1" Then SaveFontStyle = 1
        If tString = "2" Then SaveFontStyle = 2
        If tString = "3" Then SaveFontStyle = 3

        ' The font name is copied as it is with no check, so an empty or unknown name goes
        ' straight to FontChangeName in ApplyFonts.
        j = Len(SFont)
        tString = Mid(SFont, 22, j)
        SaveFont = tString
        j = Len(SBack)
        tBColor = Mid(SBack, 22, j)
        j = Len(SFore)
        tFColor = Mid(SFore, 22, j)
        ' The loop runs once for the back colour and once for the fore colour, using the same 0 to
        ' 15 matching, so both end up as QBColor indices for ApplyFonts.
        For i = 1 To 2
            If i = 1 Then tString = tBColor
            If i = 2 Then tString = tFColor
            If tString = "0" Then tColor = 0
            If tString = "1" Then tColor = 1
            If tString = "2" Then tColor = 2
            If tString = "3" Then tColor = 3
            If tString = "4" Then tColor = 4
            If tString = "5" Then tColor = 5
            If tString = "6" Then tColor = 6
            If tString = "7" Then tColor = 7
            If tString = "8" Then tColor = 8
            If tString = "9" Then tColor = 9
            If tString = "10" Then tColor = 10
            If tString = "11" Then tColor = 11
            If tString = "12" Then tColor = 12
            If tString = "13" Then tColor = 13
            If tString = "14" Then tColor = 14
            If tString = "15" Then tColor = 15
            If i = 1 Then SaveBackColor = tColor
            If i = 2 Then SaveForeColor = tColor
        Next 
	End Sub
	
    ''' <summary>
    ''' Derives SourcePath and GenName from Path, turns the file reference inside CommandPath into a
    ''' full path, and checks that the file exists, asking for a new path through frmPath when it
    ''' does not.
    ''' </summary>
    Public Sub ChangePaths()
		
        Dim i As Integer 'general counter
        Dim j As Integer
        Dim z As Integer
        Dim tString As String
        Dim sysPath As Integer
        Dim getFile As String
        Dim endPath As String
        Dim tstring1 As String
        Dim tstring2 As String
		
        ' VB names are case-insensitive, so this clears the same variable declared as tString.
        tstring = ""
        On Error GoTo ErrorHandler
		
        ' Walks Path from its end toward the start, growing tstring by one character per step
        ' until a backslash is met, so tstring ends as the last path segment. For C:\Jobs\PART.NC
        ' the loop stops at i = 8 with tstring = "PART.NC".
        z = Len(Path)
        For i = 1 To z
            If Mid(Path, z - i + 1, 1) = "\" Then Exit For
            tstring = Strings.Right(Path, i)
        Next i
		
        ' tstring is still empty when Path is empty or ends in a backslash; the name is then taken
        ' from CommandPath after its first nine characters.
        If tstring = "" Then
            sysPath = Len(CommandPath)
            tstring = Strings.Right(CommandPath, sysPath - 9)
        End If
		
        j = Len(tstring)
		
        j = j
        ' Removing the name's length from the end of Path leaves the directory with its trailing
        ' backslash. In the example this gives SourcePath = C:\Jobs\ and GenName = PART.NC.
        sysPath = Len(Path)
        tstring1 = Strings.Left(Path, sysPath - j)
        SourcePath = tstring1
        GenName = UCase(tstring)
		
        ' CommandPath is read as a nine-character prefix followed by a file reference. The prefix
        ' is kept in tstring2 so it can be put back in front of the rewritten reference.
        sysPath = Len(CommandPath)
        tstring2 = Strings.Left(CommandPath, 9)
        getFile = Strings.Right(CommandPath, sysPath - 9)
        sysPath = Len(getFile)
		
        Dim endDir As String
        endDir = getFile
		
        endPath = ""
        Dim dl As Integer
        dl = InStr(1, endDir, "\", CompareMethod.Text)
        ' A colon in the second position marks a path with a drive, which is used unchanged. A
        ' reference with a backslash but no drive gets the first two characters of Path, so
        ' \Tools\A.TXT becomes C:\Tools\A.TXT. A bare file name is placed in SourcePath, so A.TXT
        ' becomes C:\Jobs\A.TXT in both CommandPath and endDir.
        If Mid(getFile, 2, 1) = ":" Then
            endDir = getFile
        Else
            If dl > 0 Then
                endDir = Strings.Left(Path, 2)
                CommandPath = tstring2 & endDir & getFile
                endDir = endDir & getFile
            Else
                CommandPath = tstring2 & tstring1 & getFile
                endDir = getFile
                If Mid(endDir, 2, 1) <> ":" Then
                    endDir = tstring1 & getFile
                End If
            End If
        End If
        ' Dir returns the matching file name, or an empty string when nothing matches endDir; a
        ' malformed name raises error 52, which is handled below.
        endPath = Dir(endDir, FileAttribute.Normal)
		
        ' BadPath is set and txtRename is filled with SPath before frmPath is shown modally, so
        ' execution waits here until that dialog closes.
        If endPath = "" Then
            BadPath = 1
            frmPath.txtRename.Text = SPath
            frmPath.ShowDialog()
        End If
        Exit Sub
		
ErrorHandler: 
        ' Error 52 is cleared, and Resume Next continues after the failing statement with endPath
        ' empty. When the failing statement is the Dir call, this reaches the not-found check, so
        ' the path dialog opens. Any other error shows its number in a critical box titled
        ' changepaths, and the method ends.
        If Err.Number = 52 Then
            Err.Clear()
            endPath = ""
            Resume Next
        End If
        MsgBox(Err.Number, MsgBoxStyle.Critical, "changepaths")
    End Sub
End Class
