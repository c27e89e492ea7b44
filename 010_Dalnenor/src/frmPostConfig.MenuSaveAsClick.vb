' Saves the post configuration under a new SRC name and writes the matching LIB file and, for
' multiaxis machines, a kin file; the other handlers in the file open the turning help, undo edits
' and set arc options. The save handler sets Path, runs the Load routines that fill the form-level
' fields, and assembles Post from them in a fixed section order. It writes Post, then reads it
' back to split lines ending in "<EOL>*". The LIB file is copied from a template or the previous
' library and rewritten in up to three passes, so the A block, the B block and the start-operation
' CALL line each come out regenerated.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Shares state with the rest of the form through Path, OldSource, Template, Post and the
	''' section arrays. Path is replaced by the chosen file name before the Load routines run, and
	''' OldSource keeps the earlier path so the old library can still be found.
	''' </summary>
	Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
		Dim b As String
		Dim t As String
		' =========== NEW additions ================
		Dim AttributeList As String
		Dim AttrPath As String
		' ========= END =============
		Dim Lengthen As Short
		Dim libraryfile As String
		Dim Length As Short
		Dim CurrentLine As String
		Dim l As Integer
		Dim PathCg As Short
		Dim WholePathNoLib As String
		Dim ConvertPath As String
		Dim KinPath As String
		Dim StartOpC As String

' Target of the retry when the chosen name contains "&". It clears the accumulators so a second
' pass through the dialog starts from empty strings.
GetLibPath: 
		ConvertPath = ""
		AttributeList = ""
		
		' OldSource is set only when it is still empty, so the first path seen is kept. For a
		' non-template save, the library is later copied from OldSource with its extension
		' changed, e.g. "C:\P\Old.SRC" gives "C:\P\Old.LIB".
		If Template <> "TEMPLATE" Then
			If OldSource = "" Then
				OldSource = Path ' Make the old path = current path
			End If
		End If
		
		With dlgSaveAsSave
			.Filter = "Source Files (*.SRC)|*.SRC"
			.InitialDirectory = My.Application.Info.DirectoryPath
			.FilterIndex = 1
			'At this point, GoTo error handler if user choose 'cancel'
			On Error GoTo UserBreak
			
			'UPGRADE_WARNING: Couldn't resolve default property of object dlgSaveAsSave.ShowSave. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			If .ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
				Me.Cursor = Cursors.Default
				Exit Sub
			End If
			' Backslashes are made uniform before the length arithmetic below, which cuts the name
			' by character counts.
			dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
			' A name containing "&" triggers a warning and jumps back to GetLibPath, which shows
			' the dialog again.
			If InStr(1, .FileName, "&", CompareMethod.Text) <> 0 Then 'Alert user only
				' (Cannot have '&' within file name)
				MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
				GoTo GetLibPath
			End If
		End With
		
		' If code gets to here the file input is going to be good
		' to report to the user.  Any errors must be trapped in the
		' userbreak routine
		Path = dlgSaveAsSave.FileName
		' Opening the file for input only probes it. If the open fails, for example because the
		' file is new, control jumps to Error_Renamed, which is the next statement anyway, so both
		' outcomes continue the same way.
		On Error GoTo Error_Renamed
		' This next part is more of a test of the file name
		FileOpen(1, Path, OpenMode.Input)
		b = LineInput(1)
		FileClose(1)
		
Error_Renamed:
		' Clears the pending error so a new handler can be installed. From here on, UserBreak2
		' reports each failure and resumes at the following statement instead of aborting the
		' save.
		On Error GoTo -1
		On Error GoTo UserBreak2
		FileClose(1)
		Me.Cursor = Cursors.WaitCursor
		
		Me.Text = Path ' Change Form's current File
		
		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadMill()
		LoadDrill()
		LoadSetup()
		LoadAttributes()
		LoadGcode()
		
		Post = "" ' Start with a clean file
		
		' The output begins with two fixed header lines, then all 50 Header entries in order.
		Post = "*FADALM" & vbCrLf
		Post = Post & ":SYSTEM=MILL" & vbCrLf
		For l = 1 To 50
			Post = Post & Header(l)
		Next l
		
		' Length and Lengthen hold the same value, so t below becomes Left(name, 0), an empty
		' string, and WholePathNoLib ends up equal to libraryfile.
		Length = Len(dlgSaveAsSave.FileName) ' Find # characters in the path name
		Lengthen = Len(dlgSaveAsSave.FileName)
		' Assumes a three-character extension: "C:\Posts\Mill.SRC" loses "SRC" and gains "LIB",
		' giving "C:\Posts\Mill.LIB" as the full library path.
		libraryfile = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, Lengthen - 3)
		libraryfile = libraryfile & "LIB" ' Libraries are the different from SRC
		
		' Folder that holds template libraries; used only when Template is "TEMPLATE".
		Dim userDir As String = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

		t = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, Length - Lengthen)
		'Earlier, we just appended to dlgSaveAsSave.FileName to create the library path.
		'It did not work with user-entered paths for the save dialog. Instead, construct the library
		'path from the file name.
		' originally within '\Library\'  now user's master library area. . .

		Dim temp_savepost_leng As Integer
		Dim dirName As String = New System.IO.FileInfo(dlgSaveAsSave.FileName).DirectoryName
		If Microsoft.VisualBasic.Right(dirName, 1) <> "\" Then dirName = dirName & "\" 'add the backslash
		temp_savepost_leng = Len(dirName)
		' DirectoryName has no trailing backslash except at a drive root, hence the one added above. For
		' "C:\Posts\Mill.SRC" the directory part is 9 characters, leaving "Mill.SRC", which
		' becomes "Mill.LIB".
		NewPostLibPath = Microsoft.VisualBasic.Right(dlgSaveAsSave.FileName, Lengthen - temp_savepost_leng)
		temp_savepost_leng = Len(NewPostLibPath)
		NewPostLibPath = Microsoft.VisualBasic.Left(NewPostLibPath, temp_savepost_leng - 3) ' remove the .SRC extension
		NewPostLibPath = NewPostLibPath & "LIB"

		NewSavePostPath = dlgSaveAsSave.FileName ' Setup to save NC file here

		' Runs before Post receives its :LIBRARY lines, which read NewGeneralLibPath.
		ConvertLibraryPath()
		
		' A divider Graphic for the editor
		Dim disc As String
		disc = "*-----------------------------------" & vbCrLf
		
		' The first :LIBRARY line carries only the new library's file name, without its folder;
		' the second carries NewGeneralLibPath.
		Post = Post & Machine & disc & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
		
		' All 500 slots of each operation array are appended; empty slots add nothing.
		For l = 1 To 500
			Post = Post & DrillOper(l)
		Next l
		For l = 1 To 500
			Post = Post & MillOper(l)
		Next l
		
		ToolFile = ""
		
		' Each section follows the same rule. If its code is empty, starts with "None" or starts
		' with a line break, only its NoCodeSectionName is written; otherwise SectionName is
		' written followed by the code. Sections are emitted in the order 0-27, 101, 28-47, 121,
		' 48-100, 118-120, the optional groups, the saved sections, the misc text and finally 102.
		For l = 0 To 27
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l)
			Else
				Post = Post & SectionName(l) & SectionNumber(l)
			End If
		Next l
		
		For l = 101 To 101
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l)
			Else
				Post = Post & SectionName(l) & SectionNumber(l)
			End If
		Next l
		
		For l = 28 To 47
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l)
			Else
				Post = Post & SectionName(l) & SectionNumber(l)
			End If
		Next l
		
		' From 118 upward the code comes from SectionNumber(l) but the names from index l-15. For
		' example, 121 uses the names at 106, and 176-192 use those at 161-177.
		For l = 121 To 121
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l - 15)
			Else
				Post = Post & SectionName(l - 15) & SectionNumber(l)
			End If
		Next l
		
		For l = 48 To 100
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l)
			Else
				Post = Post & SectionName(l) & SectionNumber(l)
			End If
		Next l
		
		For l = 118 To 120
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l - 15)
			Else
				Post = Post & SectionName(l - 15) & SectionNumber(l)
			End If
		Next l
		
		' Each optional group is written only when its box is ticked: probe 122-146, cylindrical
		' 147-175, world coordinates 176-192.
		If chkProbe.Checked = True Then
			For l = 122 To 146
				If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(l - 15)
				Else
					Post = Post & SectionName(l - 15) & SectionNumber(l)
				End If
			Next l
		End If
		
		If chkCylindrical.Checked = True Then
			For l = 147 To 175
				If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(l - 15)
				Else
					Post = Post & SectionName(l - 15) & SectionNumber(l)
				End If
			Next l
		End If
		
		If chkWorldCoordinates.Checked = True Then
			For l = 176 To 192
				If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
					Post = Post & NoCodeSectionName(l - 15)
				Else
					Post = Post & SectionName(l - 15) & SectionNumber(l)
				End If
			Next l
		End If
		
		
		' SavedSections is read up to its first empty entry. Each entry gets a "*" divider line
		' and a :SECTION header whose name comes from MscSections at the same index.
		For l = 0 To 200
			If SavedSections(l) = "" Then
				Exit For
			End If
			
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=" & MscSections(l) & vbCrLf
			
			Post = Post & SavedSections(l)
		Next l
		
		Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
		
		' Section 102 is always written last and is followed by "*END COMMENTS", which has no line
		' break of its own; PrintLine adds the final one.
		For l = 102 To 102
			If SectionNumber(l) = "" Or Microsoft.VisualBasic.Left(SectionNumber(l), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(l), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(l) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(l) & SectionNumber(l) & vbCrLf & "*END COMMENTS"
			End If
		Next l
		' First write of Post; the file is then read back and rewritten with the "<EOL>*" lines
		' split.
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo UserBreak2
		PrintLine(1, Post)
		FileClose(1)
		b = ""
		CurrentLine = ""
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo UserBreak2
		Do While EOF(1) = False
			b = LineInput(1)
			Length = Len(b)
			' A line such as "X<EOL>*" loses only its last character and becomes "X<EOL>" followed
			' by a separate "*" line. All other lines are copied unchanged.
			If Microsoft.VisualBasic.Right(b, 6) = "<EOL>*" Then
				b = Microsoft.VisualBasic.Left(b, Length - 1)
				CurrentLine = CurrentLine & b & vbCrLf & "*" & vbCrLf
			Else
				CurrentLine = CurrentLine & b & vbCrLf
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo UserBreak2
		' CurrentLine already ends with vbCrLf and PrintLine adds another, so the rewritten file
		' ends with an empty line.
		PrintLine(1, CurrentLine)
		FileClose(1)
		
		WholePathNoLib = t & libraryfile
		' With a template, the source is the master-library file named in txtLibrary. Template is
		' then reset so later saves copy from OldSource instead.
		If Template = "TEMPLATE" Then
			t = userDir & txtLibrary.Text
			
			Template = "NO_TEMPLATE"
			
			AttrPath = t
		Else
			Length = Len(OldSource)
			t = Microsoft.VisualBasic.Left(OldSource, Length - 3)
			t = t & "LIB"
			
			AttrPath = t
			
		End If
		
		'To get specific attributes, look in the list of Post subroutines
		
		StartOpC = "Yes"
		'Open the template library path to load the attributes
		FileOpen(1, t, OpenMode.Input)
		Do While EOF(1) = False
			b = LineInput(1)
			' The A-axis attribute block is regenerated from txtTilt and txtTiltTrailing. The
			' SELECT=1 variant has "-" appended to the leading address. The old block is then
			' skipped for up to 50 lines, up to its :ATTREND; any lines beyond that limit are
			' copied through as ordinary lines.
			If b = ":ATTRNAME=A" Then
				AttributeList = AttributeList & b & vbCrLf
				AttributeList = AttributeList & ":ATTRTYPE=POST" & vbCrLf
				AttributeList = AttributeList & ":ATTRVTYPE=DECIMAL" & vbCrLf
				AttributeList = AttributeList & ":ATTREMARK=Angle A" & vbCrLf
				AttributeList = AttributeList & ":CODETYPE=SELECT_FORMAT" & vbCrLf
				AttributeList = AttributeList & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbCrLf
				AttributeList = AttributeList & ":VAR=ROTATION TYPE" & vbCrLf
				AttributeList = AttributeList & ":SELECT=0" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_BEF=|" & txtTilt.Text & vbCrLf
				AttributeList = AttributeList & ":VARB=A" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
				AttributeList = AttributeList & ":MODAL=YES" & vbCrLf
				AttributeList = AttributeList & ":UNITFLAG=NON_CONVERT" & vbCrLf
				AttributeList = AttributeList & ":CANNOT_BE_SIGNED" & vbCrLf
				AttributeList = AttributeList & ":SELECT=1" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_BEF=|" & txtTilt.Text & "-" & vbCrLf
				AttributeList = AttributeList & ":VARB=A" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_AFT=|" & txtTiltTrailing.Text & vbCrLf
				AttributeList = AttributeList & ":MODAL=YES" & vbCrLf
				AttributeList = AttributeList & ":UNITFLAG=NON_CONVERT" & vbCrLf
				AttributeList = AttributeList & ":CANNOT_BE_SIGNED" & vbCrLf
				AttributeList = AttributeList & ":ATTREND" & vbCrLf
				For l = 1 To 50
					b = LineInput(1)
					If b = ":ATTREND" Then Exit For
				Next l
				
			Else
				' The start-operation section is copied line by line, up to 200 lines. If the CALL
				' line is met, StartOpC becomes "Yes" and that line, still held in b, is appended
				' by the shared statement below. Otherwise StartOpC stays "No", and Continue Do
				' skips that statement so the last copied line is not added twice.
				If b = ":SECTION=CALC_START_OPERATION" Then
					StartOpC = "No"
					AttributeList = AttributeList & b & vbCrLf
					For l = 1 To 200
						b = LineInput(1)
						If b = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							StartOpC = "Yes"
							Exit For
						End If
						AttributeList = AttributeList & b & vbCrLf
						If EOF(1) Then Exit For
					Next l
					
					If StartOpC = "No" Then Continue Do
				End If
				AttributeList = AttributeList & b & vbCrLf
			End If
			' The read happens at the top of the loop, so EOF is tested again here after the inner
			' loops, which may have consumed the rest of the file.
			If EOF(1) Then Exit Do
		Loop 
		FileClose(1)
		
		t = WholePathNoLib
		
		' The form now shows the new library path, so the next save with a template reads from it.
		txtLibrary.Text = libraryfile
		txtLibrary.Refresh()
		
		' Changed the library file path to the new library path
		FileOpen(1, t, OpenMode.Output)
		PrintLine(1, AttributeList)
		FileClose(1)
		
		
		' Second pass over the library just written: the B-axis block is regenerated from
		' txtRotation and txtRotateTrailing, with the same skip to :ATTREND. Every other line is
		' copied as read.
		AttributeList = ""
		t = WholePathNoLib
		FileOpen(1, t, OpenMode.Input)
		Do While EOF(1) = False
			b = LineInput(1)
			' Same rebuild for the B axis from the rotation text boxes. This pass reads the library
			' file written above and rewrites it.
			If b = ":ATTRNAME=B" Then
				AttributeList = AttributeList & b & vbCrLf
				AttributeList = AttributeList & ":ATTRTYPE=POST" & vbCrLf
				AttributeList = AttributeList & ":ATTRVTYPE=DECIMAL" & vbCrLf
				AttributeList = AttributeList & ":ATTREMARK=Angle B" & vbCrLf
				AttributeList = AttributeList & ":CODETYPE=SELECT_FORMAT" & vbCrLf
				AttributeList = AttributeList & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbCrLf
				AttributeList = AttributeList & ":VAR=ROTATION TYPE" & vbCrLf
				AttributeList = AttributeList & ":SELECT=0" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_BEF=|" & txtRotation.Text & vbCrLf
				AttributeList = AttributeList & ":VARB=B" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
				AttributeList = AttributeList & ":MODAL=YES" & vbCrLf
				AttributeList = AttributeList & ":UNITFLAG=NON_CONVERT" & vbCrLf
				AttributeList = AttributeList & ":CANNOT_BE_SIGNED" & vbCrLf
				AttributeList = AttributeList & ":SELECT=1" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_BEF=|" & txtRotation.Text & "-" & vbCrLf
				AttributeList = AttributeList & ":VARB=B" & vbCrLf
				AttributeList = AttributeList & ":WORD_ADDRESS_AFT=|" & txtRotateTrailing.Text & vbCrLf
				AttributeList = AttributeList & ":MODAL=YES" & vbCrLf
				AttributeList = AttributeList & ":UNITFLAG=NON_CONVERT" & vbCrLf
				AttributeList = AttributeList & ":CANNOT_BE_SIGNED" & vbCrLf
				AttributeList = AttributeList & ":ATTREND" & vbCrLf
				For l = 1 To 50
					b = LineInput(1)
					If b = ":ATTREND" Then Exit For
				Next l
				
			Else
				AttributeList = AttributeList & b & vbCrLf
			End If
			If EOF(1) Then Exit Do
		Loop 
		FileClose(1)
		
		t = WholePathNoLib
		FileOpen(1, t, OpenMode.Output)
		PrintLine(1, AttributeList)
		FileClose(1)
		
		If StartOpC = "No" Then
			AttributeList = ""
			FileOpen(1, t, OpenMode.Input)
			Do While EOF(1) = False
				b = LineInput(1)
				AttributeList = AttributeList & b & vbCrLf
				If b = ":SECTION=CALC_START_OPERATION" Then
					b = LineInput(1)
					AttributeList = AttributeList & b & vbCrLf
					b = LineInput(1)
					AttributeList = AttributeList & b & vbCrLf
					b = LineInput(1)
					AttributeList = AttributeList & b & vbCrLf
					AttributeList = AttributeList & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
				End If
				If EOF(1) Then Exit Do
			Loop 
			FileClose(1)
			
			FileOpen(1, t, OpenMode.Output)
			PrintLine(1, AttributeList)
			FileClose(1)
		End If
		
		' The kin file sits beside the SRC file, with its last three characters replaced by "kin".
		' It holds 19 values in a fixed order, one per line. Only the base-point, limit and
		' simulator lines carry a trailing label after " * ".
		If chk5AxisMultiaxis.Checked Or chk4AxisMultiaxis.Checked Then
			PathCg = Len(Path)
			KinPath = Microsoft.VisualBasic.Left(Path, PathCg - 3)
			KinPath = KinPath & "kin"
			FileOpen(1, KinPath, OpenMode.Output)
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
			PrintLine(1, MachineSimulator & " * Default Machine Simulation Name")
			FileClose(1)
		End If
		
		
Quit: 
		Me.Cursor = Cursors.Default
		Exit Sub
' Reached only while the dialog is being handled. The wait cursor has not been set yet at that
' point, so exiting here leaves the cursor unchanged.
UserBreak: 
		'Do nothing
		Exit Sub
' Shows the error message, then continues with the next statement. A failed open or write
' therefore does not stop the later steps of the save.
UserBreak2: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
	
	Public Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click
		Dim hwnd As Integer
		Dim lpszFile As String
		Dim Command As Integer
		Dim rlRtn As Integer

		'UPGRADE_WARNING: Couldn't resolve default property of object mnuTurnContents.hWnd. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		hwnd = Me.Handle.ToInt32()
		' Help file is expected in the application folder. Command is never assigned, so HtmlHelp
		' receives 0 for it.
		lpszFile = My.Application.Info.DirectoryPath & "\turning.chm"
		rlRtn = HtmlHelp(hwnd, lpszFile, Command, 0)
	End Sub
	
	''' <summary>
	''' Undolist works as a stack filled from index 0. The handler finds the first empty slot,
	''' restores the entry just below it, and clears that entry. For example, with slots 0-2 filled,
	''' slot 2 is restored. Nothing happens when slot 0 is empty or when all 21 slots are filled.
	''' </summary>
	Public Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUndo.Click
		Dim x As Integer
		For x = 0 To 20
			If Undolist(0) = "" Then Exit Sub
			If Undolist(x) = "" Then
				txtWindow.Text = Undolist(x - 1)
				Undolist(x - 1) = ""
				Exit For
			End If
		Next x
	End Sub
	
	''' <summary>
	''' The header code box is replaced with a single :ARCS line: CENTER when optArc(1) is checked,
	''' otherwise RADIAL.
	''' </summary>
	Private Sub optArc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArc.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			If optArc(1).Checked = True Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
			Else
				txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
			End If
		End If
	End Sub
	''' <summary>
	''' Same update when the group receives focus, so the box matches the selection even if no
	''' change event fired.
	''' </summary>
	Private Sub optArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.Enter
		Dim Index As Short = optArc.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If optArc(1).Checked = True Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbCrLf
		End If
	End Sub
	Private Sub optArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArc.GetIndex(eventSender)
		' Return moves focus between the two arc buttons instead of being typed.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				optArc(2).Focus()
			End If
			If Index = 2 Then
				optArc(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Option index 1 to 4 writes AIC=0 to AIC=3, replacing any earlier text in txtMiscCode.
	''' </summary>
	Private Sub optArcCenter_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArcCenter.GetIndex(eventSender)
			If Index = 1 Then
				txtMiscCode.Text = ":C: AIC=0" & vbCrLf
			End If
			If Index = 2 Then
				txtMiscCode.Text = ":C: AIC=1" & vbCrLf
			End If
			If Index = 3 Then
				txtMiscCode.Text = ":C: AIC=2" & vbCrLf
			End If
			If Index = 4 Then
				txtMiscCode.Text = ":C: AIC=3" & vbCrLf
			End If
		End If
	End Sub
End Class
