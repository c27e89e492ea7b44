' Opens the template named by Path and routes it by its first line, and keeps a four-slot
' recent-files list in univ.ini in step with the mnuFileArray menu items. QuickFileOpen reads that
' first line and picks a route. A Universal header goes to OpenFile. A *FANUCT header is loaded
' into this form by a fixed chain of Insert and Calc calls. A header naming an entry of MillArray
' or LatheArray writes a postinfo file, launches the matching converter program and ends the
' application. LoadMenu shows the stored list, UpdateMenu puts Path at its top and writes it back,
' and both treat the first fourteen lines of univ.ini as other settings and the literal "File" as
' an empty slot.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The Do loop runs only once and gives the branches a shared Exit Do; every path leaves it on
	''' the first pass or ends the program.
	''' </summary>
	Sub QuickFileOpen()
		'INPUT: Path = Path of currently loaded template
		'OUTPUT: none
		'CALLS: CheckSource, OpenFile
		
		Do 
			' Dir returns an empty string when nothing matches Path, so a missing template only
			' shows the message and nothing is opened.
			If Dir(Path) = "" Then
				MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
			Else
				' Channel 1 is also used by the postinfo writer and the menu routines, so it is
				' closed straight after the first line is read.
				FileOpen(1, Path, OpenMode.Input)
				' From here a failed statement shows the message and Resume Next continues, so
				' CheckString may stay unset and then matches none of the header checks.
				On Error GoTo CannotOpenSource
				Dim CheckString As String
				CheckString = LineInput(1)
				FileClose(1)
				
				' CheckSource reports through BadPath; values 2 and 3 stop the open before any
				' header is tested.
				CheckSource() 'check to see if source is for specific machine
				If BadPath = 3 Then Exit Do
				If BadPath = 2 Then Exit Do
				' Only the first 15 characters are compared, so a Universal header may carry more
				' text after this prefix, while the other headers must match the whole line.
				If VB.Left(CheckString, 15) = "*     Universal" Then
					MsgBox(Msg2, , Msg12)
					OpenFile()
					Exit Do
				End If
				
				' A *FANUCT template is loaded into this form, not converted: Path becomes the
				' title, OldSource and PostName, then the Insert and Calc routines run in this
				' order under a wait cursor.
				If CheckString = "*FANUCT" Then
					Cursor = System.Windows.Forms.Cursors.WaitCursor
					Text = Path
					Dim PathLength As Short
					PathLength = Len(Path) 'GET LENGTH OF PATH
					OldSource = Path
					PostName = Path
					InsertHeader()
					InsertLathe()
					InsertSections()
					CalcInitCodes()
					CalcResetReg()
					CalcGcodeMcode()
					Cursor = System.Windows.Forms.Cursors.Default
					Exit Do
				End If
				
				Dim i As Short
				' MillArray is tested from index 1 to 31 and LatheArray from 1 to 2, so index 0 of
				' each is never used; the first match launches a converter, and the End after it
				' stops both the loop and the application.
				For i = 1 To 31
					If CheckString = "*" & MillArray(i) Then 'translate
						Dim TempTemplate As String
						' Takes the first two characters of Path, e.g. "C:" for C:\posts\a.tpl,
						' which becomes the third postinfo line.
						TempTemplate = VB.Left(Path, 2)
						On Error GoTo CannotWriteInfo
						' postinfo in the application folder gets three lines: NO_TEMPLATE, the
						' template path and that two-character prefix; Output mode replaces any
						' earlier copy.
						FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
						PrintLine(1, "NO_TEMPLATE")
						PrintLine(1, Path)
						PrintLine(1, TempTemplate)
						FileClose(1)
						Dim TranslatorName As String
						' Each mill name maps to a program of the same name in the application
						' folder, except HHM, which maps to Heidenm.exe.
						If MillArray(i) <> "HHM" Then
							TranslatorName = My.Application.Info.DirectoryPath & "\" & MillArray(i) & ".exe"
						Else
							TranslatorName = My.Application.Info.DirectoryPath & "\Heidenm.exe"
						End If
						txtMachCode.Text = TranslatorName
						Dim chckandrun As Integer
						' Shell starts the converter without waiting for it, and the End that
						' follows terminates this application.
						chckandrun = Shell(System.IO.Path.GetFullPath(TranslatorName), AppWinStyle.NormalFocus)
						End
					End If
				Next i
				
				' Same hand-off as the mill loop, with each lathe name mapped straight to a
				' program of that name.
				For i = 1 To 2
					If CheckString = "*" & LatheArray(i) Then 'translate lathe
						Dim TempTemp2 As String
						TempTemp2 = VB.Left(Path, 2)
						On Error GoTo CannotWriteInfo
						FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
						PrintLine(1, "NO_TEMPLATE")
						PrintLine(1, Path)
						PrintLine(1, TempTemp2)
						FileClose(1)
						Dim Translator2Name As String
						Translator2Name = My.Application.Info.DirectoryPath & "\" & LatheArray(i) & ".exe"
						txtMachCode.Text = Translator2Name
						Dim chckandrun2 As Integer
						chckandrun2 = Shell(System.IO.Path.GetFullPath(Translator2Name), AppWinStyle.NormalFocus)
						End
					End If
				Next i
				' A first line that matches no header ends here with no message.
				Exit Do
				
' Reached for read errors; Resume Next returns to the statement after the one that failed.
CannotOpenSource: 
				MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
				Resume Next
' Handles failures while writing postinfo or starting a converter.
CannotWriteInfo: 
				MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
				' The file is closed and the routine is left, so the converter is not started.
				FileClose(1)
				Exit Sub
			End If
			Exit Do
		Loop 
	End Sub
	
	''' <summary>
	''' Records Path in the four-slot list and mirrors the list in mnuFileArray; a new entry always
	''' goes into slot 0.
	''' </summary>
	Sub UpdateMenu()
		'Purpose-Update the most recently used file list for quick re-open.
		Dim i As Short
		Dim FName As String
		' "File" marks an empty slot, so any slot not read from univ.ini counts as empty.
		Dim Filelist() As String = {"File", "File", "File", "File"}
		Dim DummyList(3) As String
		Dim PrevText(20) As String
		
		FName = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo ReadFailed
		FileOpen(1, FName, OpenMode.Input)
		' The first fourteen lines hold other settings; they are kept only to be written back
		' unchanged ahead of the list.
		PrevText(0) = LineInput(1)
		PrevText(1) = LineInput(1)
		PrevText(2) = LineInput(1)
		PrevText(3) = LineInput(1)
		PrevText(4) = LineInput(1)
		PrevText(5) = LineInput(1)
		PrevText(6) = LineInput(1)
		PrevText(7) = LineInput(1)
		PrevText(8) = LineInput(1)
		PrevText(9) = LineInput(1)
		PrevText(10) = LineInput(1)
		PrevText(11) = LineInput(1)
		PrevText(12) = LineInput(1)
		PrevText(13) = LineInput(1)
		' The next four lines are the recent paths, newest first.
		Filelist(0) = LineInput(1)
		Filelist(1) = LineInput(1)
		Filelist(2) = LineInput(1)
		Filelist(3) = LineInput(1)
		FileClose(1)
ReadDone:
		' From here a failing statement shows the message and Resume Next goes on, so one bad menu
		' index does not stop the save.
		On Error GoTo Notthere
		mnuFileArray(0).Visible = True
		barFile7.Visible = True
		' Slots are scanned in order up to the first empty one, so Path is looked for only before
		' it; a match exits with the list and file unchanged.
		For i = 0 To 3
			If Filelist(i) = Path Then Exit Sub
			' At the first empty slot i, entries 0 to i-1 move down one and Path takes slot 0; for
			' example A, B, File, File with Path C becomes C, A, B, File, and slot 2 is made
			' visible.
			If Filelist(i) = "File" Then
				Select Case i
					Case 0
						Filelist(i) = Path
						mnuFileArray(i).Text = Path
						mnuFileArray(i).Visible = True
					Case 1
						' Each old entry is copied into the menu before its Filelist slot is
						' overwritten and is then read back from the menu, so none is lost during
						' the shift.
						mnuFileArray(0).Text = Path
						mnuFileArray(i).Text = Filelist(0)
						Filelist(0) = Path
						Filelist(i) = mnuFileArray(i).Text
						mnuFileArray(i).Visible = True
						
					Case 2
						mnuFileArray(0).Text = Path
						mnuFileArray(1).Text = Filelist(0)
						mnuFileArray(2).Text = Filelist(1)
						Filelist(0) = Path
						Filelist(1) = mnuFileArray(1).Text
						Filelist(2) = mnuFileArray(2).Text
						mnuFileArray(i).Visible = True
						
					Case 3
						mnuFileArray(0).Text = Path
						mnuFileArray(1).Text = Filelist(0)
						mnuFileArray(2).Text = Filelist(1)
						mnuFileArray(3).Text = Filelist(2)
						Filelist(0) = Path
						Filelist(1) = mnuFileArray(1).Text
						Filelist(2) = mnuFileArray(2).Text
						Filelist(3) = mnuFileArray(3).Text
						mnuFileArray(i).Visible = True
						
				End Select
				On Error GoTo Notthere
				' The whole file is rewritten, settings first, so it keeps its eighteen-line
				' layout.
				FileOpen(1, FName, OpenMode.Output)
				PrintLine(1, PrevText(0))
				PrintLine(1, PrevText(1))
				PrintLine(1, PrevText(2))
				PrintLine(1, PrevText(3))
				PrintLine(1, PrevText(4))
				PrintLine(1, PrevText(5))
				PrintLine(1, PrevText(6))
				PrintLine(1, PrevText(7))
				PrintLine(1, PrevText(8))
				PrintLine(1, PrevText(9))
				PrintLine(1, PrevText(10))
				PrintLine(1, PrevText(11))
				PrintLine(1, PrevText(12))
				PrintLine(1, PrevText(13))
				PrintLine(1, Filelist(0))
				PrintLine(1, Filelist(1))
				PrintLine(1, Filelist(2))
				PrintLine(1, Filelist(3))
				FileClose(1)
				Exit Sub
			End If
		Next i
		
		' Reached only when all four slots are filled and none equals Path: the list shifts down
		' and the oldest entry drops off, so A, B, C, D with Path E becomes E, A, B, C.
		mnuFileArray(0).Text = Path
		For i = 0 To 2
			mnuFileArray(i + 1).Text = Filelist(i)
		Next i
		' Filelist is rebuilt from the menu texts, which now hold the shifted order, before it is
		' saved.
		For i = 0 To 3
			Filelist(i) = mnuFileArray(i).Text
		Next i
		
		On Error GoTo Notthere
		FileOpen(1, FName, OpenMode.Output)
		PrintLine(1, PrevText(0))
		PrintLine(1, PrevText(1))
		PrintLine(1, PrevText(2))
		PrintLine(1, PrevText(3))
		PrintLine(1, PrevText(4))
		PrintLine(1, PrevText(5))
		PrintLine(1, PrevText(6))
		PrintLine(1, PrevText(7))
		PrintLine(1, PrevText(8))
		PrintLine(1, PrevText(9))
		PrintLine(1, PrevText(10))
		PrintLine(1, PrevText(11))
		PrintLine(1, PrevText(12))
		PrintLine(1, PrevText(13))
		PrintLine(1, Filelist(0))
		PrintLine(1, Filelist(1))
		PrintLine(1, Filelist(2))
		PrintLine(1, Filelist(3))
		FileClose(1)
		Exit Sub
' A failed read closes channel 1 and resumes at ReadDone with what was read so far, so the menu is
' still updated and the file rewritten from those values.
ReadFailed:
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Resume ReadDone
Notthere: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
	
	''' <summary>
	''' Fills mnuFileArray from univ.ini; it only ever makes items visible, never hides any.
	''' </summary>
	Sub LoadMenu()
		Dim i As Short
		Dim FName As String
		Dim Filelist() As String = {"File", "File", "File", "File"}
		
		FName = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo ReadFailed
		FileOpen(1, FName, OpenMode.Input)
		' The fourteen settings lines are read into Dummy and discarded to reach the list.
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Dummy = LineInput(1)
		Filelist(0) = LineInput(1)
		Filelist(1) = LineInput(1)
		Filelist(2) = LineInput(1)
		Filelist(3) = LineInput(1)
		FileClose(1)
		
ReadDone:
		On Error GoTo Notthere
		' Each slot not holding "File" is shown at the same index, and the separator barFile7
		' appears as soon as one is.
		For i = 0 To 3
			If Filelist(i) <> "File" Then
				mnuFileArray(i).Text = Filelist(i)
				mnuFileArray(i).Visible = True
				barFile7.Visible = True
			End If
		Next i
		
		Exit Sub
' If reading stops early, slots not yet read keep "File" and stay hidden.
ReadFailed:
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Resume ReadDone
Notthere: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
	
	''' <summary>
	''' Fills IgnoredSections with 75 section header strings at indexes 0 to 74, so the array must
	''' reach at least index 74.
	''' </summary>
	Sub Ignored_Sections()
		IgnoredSections(0) = ":SECTION=OUTPUT_OPER_COMMENT"
		IgnoredSections(1) = ":SECTION=SETUP_SHEET_MILL"
		IgnoredSections(2) = ":SECTION=OUTPUT_ESTIMATED_TIME"
		IgnoredSections(3) = ":SECTION=BEFORE_ATTRIBUTES"
		IgnoredSections(4) = ":SECTION=AFTER_ATTRIBUTES"
		IgnoredSections(5) = ":SECTION=program_stop"
		IgnoredSections(6) = ":SECTION=optional_stop"
		IgnoredSections(7) = ":SECTION=CALC_INITIALIZE"
		IgnoredSections(8) = ":SECTION=CALC_INIT_CODES"
		IgnoredSections(9) = ":SECTION=CALC_RESET_REGISTERS"
		IgnoredSections(10) = ":SECTION=CALC_INIT_GCODES"
		IgnoredSections(11) = ":SECTION=CALC_INIT_MCODES"
		IgnoredSections(12) = ":SECTION=RADIUS_MOVE_LATHE"
		IgnoredSections(13) = ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN"
		IgnoredSections(14) = ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN"
		IgnoredSections(15) = ":SECTION=SETUP_SHEET_LATHE"
		IgnoredSections(16) = ":SECTION=SYS_TAPPING_CYCLE"
		IgnoredSections(17) = ":SECTION=CANNED_TAPPING_CYCLE"
		IgnoredSections(18) = ":SECTION=DEBUG"
		IgnoredSections(19) = ":SECTION=OUTPUT_DWELL"
		IgnoredSections(20) = ":SECTION=CHANGE_SPEED"
		IgnoredSections(21) = ":SECTION=SHIFT_OFFSET_PRIMARY"
		IgnoredSections(22) = ":SECTION=SHIFT_OFFSET_SECONDARY"
		IgnoredSections(23) = ":SECTION=RAPID_MOVE_LATHE_X"
		IgnoredSections(24) = ":SECTION=RAPID_MOVE_LATHE_Z"
		IgnoredSections(25) = ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC"
		IgnoredSections(26) = ":SECTION=RAPID_MOVE_LATHE_Z_FROM_TC"
		IgnoredSections(27) = ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X"
		IgnoredSections(28) = ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z"
		IgnoredSections(29) = ":SECTION=TRANSFER_STARTUP"
		IgnoredSections(30) = ":SECTION=OUTPUT_SPINDLE_STATE"
		IgnoredSections(31) = ":SECTION=OUTPUT_CHUCK_OPEN"
		IgnoredSections(32) = ":SECTION=OUTPUT_CHUCK_CLOSE"
		IgnoredSections(33) = ":SECTION=OUTPUT_ARBOR_OPEN"
		IgnoredSections(34) = ":SECTION=OUTPUT_ARBOR_CLOSE"
		IgnoredSections(35) = ":SECTION=OUTPUT_COLLET_OPEN"
		IgnoredSections(36) = ":SECTION=OUTPUT_COLLET_CLOSE"
		IgnoredSections(37) = ":SECTION=OUTPUT_SPINDLE_ORIENTATION"
		IgnoredSections(38) = ":SECTION=OUTPUT_SPINDLE_COMMENT"
		IgnoredSections(39) = ":SECTION=OUTPUT_SPINDLE_COMMAND"
		IgnoredSections(40) = ":SECTION=OUTPUT_FEEDRATE"
		IgnoredSections(41) = ":SECTION=OUTPUT_SPEED"
		IgnoredSections(42) = ":SECTION=OUTPUT_REFERENCE_POINT"
		IgnoredSections(43) = ":SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION"
		IgnoredSections(44) = ":SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION"
		IgnoredSections(45) = ":SECTION=OUTPUT_SPINDLE_SYNC"
		IgnoredSections(46) = ":SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME"
		IgnoredSections(47) = ":SECTION=OUTPUT_FEED_SPINDLE_TO_HOME"
		IgnoredSections(48) = ":SECTION=TRANSFER_END"
		IgnoredSections(49) = ":SECTION=START_OF_TAPE_REAR1"
		IgnoredSections(50) = ":SECTION=START_OF_TAPE_REAR2"
		IgnoredSections(51) = ":SECTION=START_OF_TAPE_FRONT1"
		IgnoredSections(52) = ":SECTION=START_OF_TAPE_FRONT2"
		IgnoredSections(53) = ":SECTION=ADD_REAR_SYNC_CODE"
		IgnoredSections(54) = ":SECTION=ADD_REAR_SYNC_CODE_MULTI"
		IgnoredSections(55) = ":SECTION=ADD_FRONT_SYNC_CODE"
		IgnoredSections(56) = ":SECTION=ADD_FRONT_SYNC_CODE_MULTI"
		IgnoredSections(57) = ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR1"
		IgnoredSections(58) = ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR2"
		IgnoredSections(59) = ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1"
		IgnoredSections(60) = ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2"
		IgnoredSections(61) = ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR1"
		IgnoredSections(62) = ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR2"
		IgnoredSections(63) = ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1"
		IgnoredSections(64) = ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2"
		IgnoredSections(65) = ":SECTION=END_OF_TAPE_REAR1"
		IgnoredSections(66) = ":SECTION=END_OF_TAPE_REAR2"
		IgnoredSections(67) = ":SECTION=END_OF_TAPE_FRONT1"
		IgnoredSections(68) = ":SECTION=END_OF_TAPE_FRONT2"
		IgnoredSections(69) = ":SECTION=END_BOUNDARY"
		IgnoredSections(70) = ":SECTION=QUERY_FILE_NAME_T1A"
		IgnoredSections(71) = ":SECTION=QUERY_FILE_NAME_T2A"
		IgnoredSections(72) = ":SECTION=QUERY_FILE_NAME_T1B"
		IgnoredSections(73) = ":SECTION=QUERY_FILE_NAME_T2B"
		IgnoredSections(74) = ":SECTION=CALC_CONFIGURE_TURRETS"
	End Sub
End Class
