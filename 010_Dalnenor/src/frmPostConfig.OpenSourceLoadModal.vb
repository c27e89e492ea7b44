' Opens a post source file, sorts it by its first line, and fills the two token tables. OpenSource
' gets the file name from PostName or a .SRC open dialog. It reads only the first line, turns away
' "Universal" posts and, unless an external template is loading, runs CheckSource, whose BadPath
' result can end the load or restart the prompt. A "*FADALM" file is loaded into this form by the
' Insert and Calc routines, plus an optional companion .kin file. A first line naming a MillArray
' entry hands the file to a separate executable through a postinfo file and ends this program.
' LoadModal and LoadNonModal fill CModal and NonModal, which hold matching items at the same
' index, and every file access here uses file number 1.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Loads the source named by PostName, or asks for one when PostName is empty, and dispatches
	''' on its first line; the GetName label lets later checks send control back to the dialog.
	''' </summary>
	Sub OpenSource()
		
		If PostName = "" Then
GetName: 
			dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
			dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
			dlgOpenOpen.FilterIndex = 1
			' From here until ErrorHand is armed, any runtime error jumps to ErrorHandler, which
			' leaves the sub without a message.
			On Error GoTo ErrorHandler
			dlgOpenOpen.FileName = ""
			dlgOpenOpen.ShowDialog()
			' Forward slashes become backslashes before the name is stored in Path and PostName,
			' which later feed the .kin name and the drive prefix written to postinfo.
			dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
			Path = dlgOpenOpen.FileName
			PostName = Path

		End If
		
		' The open runs before ErrorHand is armed, so a failure here is handled by ErrorHandler on
		' the dialog path, or by no handler when PostName was set by the caller.
		FileOpen(1, PostName, OpenMode.Input)
		On Error GoTo ErrorHand
		Dim FirstLine As String
		' Only the first line is needed to classify the file; closing at once frees file number 1
		' for the .kin or postinfo file.
		FirstLine = LineInput(1)
		FileClose(1)
		
		'Check to see if Universal post
		If Strings.Left(FirstLine, 15) = "*     Universal" Then
			MsgBox(Msg2, MsgBoxStyle.OKOnly, Msg12)
			' Jumping to GetName skips the PostName test, so the dialog appears again even when
			' the caller supplied the name, and the new choice replaces it.
			GoTo GetName
		End If
		'only check source if were not loading an external template
		If Not Template = "EXTERNAL_TEMPLATE" Then
			'Show source file
			Path = PostName
			
			CheckSource()
			' Only BadPath values 3 (stop) and 2 (choose again) are acted on; any other value lets
			' the load continue.
			If BadPath = 3 Then Exit Sub
			If BadPath = 2 Then GoTo GetName
		End If
		
		Dim j As Integer
		Dim I As Integer
		' A "*FADALM" first line marks a template this form fills itself. Any other first line is
		' matched against MillArray below.
		If FirstLine = "*FADALM" Then
			' The wait cursor is reset at the end of this branch; ErrorHand resumes rather than
			' exits, so the reset is still reached after a read error.
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

			Me.Text = PostName
			InsertHeader()
			InsertDrill() 'drill section
			InsertMill() 'milling section
			InsertSections() 'Optional sections section
			CalcInitCodes() 'Default codes
			CalcResetReg() 'Default registers
			CalcGcodeMcode() 'Look for custom modal & none modal gcodes
			
			'Open KIN file
			Dim Length As Short
			Dim KinPath As String
			Length = Len(PostName)
			' The last three characters are swapped for "kin", e.g. "C:\posts\MILL.SRC" becomes
			' "C:\posts\MILL.kin"; this assumes a three-letter extension.
			KinPath = Strings.Left(PostName, Length - 3)
			KinPath = KinPath & "kin"
			Dim Check As String
			' Dir returns an empty string when no file matches, so without a .kin file the kin
			' flags and fields keep their earlier values.
			Check = Dir(KinPath, FileAttribute.Normal)
			If Check <> "" Then
				FirstLoad = 1 ' prevent data verify from running
				KinFile = 1 'set flag so program knows to check rotary axis settings
				FileOpen(1, KinPath, OpenMode.Input)
				' The first eleven lines have a fixed order: axis type, coordinate type, then
				' three spindle, three first-rotary and three second-rotary direction values.
				AxisType = LineInput(1)
				CoordType = LineInput(1)
				'<SpindleDir>
				SpindleDir(1) = LineInput(1) 'X
				SpindleDir(2) = LineInput(1) 'Y
				SpindleDir(3) = LineInput(1) 'Z
				FirstRotaryDir(1) = LineInput(1)
				FirstRotaryDir(2) = LineInput(1)
				FirstRotaryDir(3) = LineInput(1)
				SecondRotaryDir(1) = LineInput(1)
				SecondRotaryDir(2) = LineInput(1)
				SecondRotaryDir(3) = LineInput(1)
				
				' Four layouts are accepted: 11 lines (all defaults, simulator "TableTable"), 12
				' lines (adds a simulator line), 15 lines (base point X, Y, Z and simulator) and
				' 19 lines (base point, four rotary limits, simulator).
				If EOF(1) Then
					BasePointX = "0.000000"
					BasePointY = "0.000000"
					BasePointZ = "0.000000"
					FirstRotaryMin = "-100000.000000"
					FirstRotaryMax = "100000.000000"
					SecondRotaryMin = "-100000.000000"
					SecondRotaryMax = "100000.000000"
					MachineSimulator = "TableTable"
				Else
					Dummy = LineInput(1)
					' A line ending in "Name" or "Simulation" is taken as the simulator line. Its
					' value is the text before the first space or "*": for "TableTable *
					' Simulation" the scan stops at j = 11 and keeps the first 10 characters.
					If Strings.Right(Dummy, 4) = "Name" Or Strings.Right(Dummy, 10) = "Simulation" Then
						I = Len(Dummy)
						For j = 1 To I
							If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
								MachineSimulator = Strings.Left(Dummy, j - 1)
								Exit For
							End If
						Next
						' Defaults for base point and limits apply only when the file ends right
						' after the simulator line; if more lines follow they are not read, and
						' those fields keep their earlier values.
						If EOF(1) Then
							BasePointX = "0.000000"
							BasePointY = "0.000000"
							BasePointZ = "0.000000"
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
						End If
					Else

						' Any other line is the X base point. The same scan is used for every
						' value: if the line has no space or "*", the loop ends without assigning,
						' and the field keeps its earlier value.
						I = Len(Dummy)

						For j = 1 To I
							If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
								BasePointX = Strings.Left(Dummy, j - 1)
								Exit For
							End If
						Next
						Dummy = LineInput(1)
						I = Len(Dummy)
						For j = 1 To I
							If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
								BasePointY = Strings.Left(Dummy, j - 1)
								Exit For
							End If
						Next
						Dummy = LineInput(1)
						I = Len(Dummy)
						For j = 1 To I
							If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
								BasePointZ = Strings.Left(Dummy, j - 1)
								Exit For
							End If
						Next
						Dummy = LineInput(1)
						I = Len(Dummy)
						' The line after the Z base point tells the layouts apart: a simulator
						' line here means the 15-line form with default limits, otherwise four
						' limit lines come before the simulator line.
						If Strings.Right(Dummy, 4) = "Name" Or Strings.Right(Dummy, 10) = "Simulation" Then
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									MachineSimulator = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
						Else
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									FirstRotaryMin = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
							Dummy = LineInput(1)
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									FirstRotaryMax = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
							Dummy = LineInput(1)
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									SecondRotaryMin = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
							Dummy = LineInput(1)
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									SecondRotaryMax = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
							Dummy = LineInput(1)
							I = Len(Dummy)
							For j = 1 To I
								If Mid(Dummy, j, 1) = " " Or Mid(Dummy, j, 1) = "*" Then
									MachineSimulator = Strings.Left(Dummy, j - 1)
									Exit For
								End If
							Next
						End If
					End If
				End If
				
				' Closing here keeps file number 1 free for the next FileOpen in this program.
				FileClose(1)
			End If
			
			Me.Cursor = System.Windows.Forms.Cursors.Default
			
		Else
			
			' MillArray is searched from index 1 to 31 and the first match wins; with no match,
			' control falls through to ErrorHandler and the sub ends with nothing loaded.
			For j = 1 To 31
				If FirstLine = ("*" & MillArray(j)) Then
					' The short path is just the first two characters of Path, e.g.
					' "C:\posts\X.SRC" gives "C:".
					Dim ShortPathName As String
					'get the short version of the path
					
					ShortPathName = Strings.Left(Path, 2)
					On Error GoTo ErrorHand
					'Open file for output
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
					'Print to file
					PrintLine(1, "NO_TEMPLATE")
					'print to file
					PrintLine(1, Path)
					'spool short path
					PrintLine(1, ShortPathName)
					'Close file
					FileClose(1)
					Dim Machine As String
					' "HHM" launches Heidenm.exe; every other entry launches an executable of its
					' own name from the application folder.
					If MillArray(j) = "HHM" Then
						Machine = My.Application.Info.DirectoryPath & "\" & "Heidenm.exe"
					Else
						Machine = My.Application.Info.DirectoryPath & "\" & MillArray(j) & ".exe"
					End If
					
					txtMachCode.Text = Machine
					' Shell style 1 is normal window with focus, and Shell returns without
					' waiting. End then stops this program at once, so postinfo must already be
					' written and closed.
					I = Shell(System.IO.Path.GetFullPath(Machine), 1)
					'unload calling program only if source correctly loaded
					End
				End If
			Next j
			
		End If
' Normal completion also falls through to this label, so it serves as both the common exit and the
' dialog-phase error target.
ErrorHandler: 
		Exit Sub
ErrorHand: 
		'Display error message if the file can not be found
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' After showing Msg1, execution continues with the statement after the one that failed, so
		' the load goes on with whatever values were already read.
		Resume Next
	End Sub
	
	''' <summary>
	''' Fills CModal with 124 output tokens at fixed indices; code elsewhere that uses CModal(n)
	''' depends on these positions, so entries must not be reordered.
	''' </summary>
	Sub LoadModal()
		CModal(1) = ":T:"
		CModal(2) = "<N>"
		CModal(3) = "<EOL>" & vbCrLf
		CModal(4) = "<O>"
		CModal(5) = ""
		CModal(6) = "L<""%2LT"":(program_number+CURRENT_MACRO_NUMBER)>01"
		CModal(7) = "L<""%2LT"":(program_number+CURRENT_MACRO_NUMBER)>00"
		CModal(8) = "<attributes>"
		CModal(9) = "<G:00>"
		CModal(10) = "<G:01>"
		CModal(11) = "<G:ARC_DIR>"
		CModal(12) = "<G:04>"
		CModal(13) = "<G:17>"
		CModal(14) = "<G:18>"
		CModal(15) = "<G:19>"
		CModal(16) = "<G:ENGMET>"
		CModal(17) = "<G:20>"
		CModal(18) = "<G:21>"
		CModal(19) = "<G:28>"
		CModal(20) = "<G:30>"
		CModal(21) = "<G:40>"
		CModal(22) = "<G:41>"
		CModal(23) = "<G:42>"
		CModal(24) = "<G:COMP>"
		CModal(25) = "<G:43>"
		CModal(26) = "<G:49>"
		CModal(27) = "<E>"
		CModal(28) = "<R9>"
		CModal(29) = "<ER1>"
		CModal(30) = "<ER9>"
		CModal(31) = "<POINT_ONE>"
		CModal(32) = "<POINT_TWO>"
		CModal(33) = "<G:work_coord>"
		CModal(34) = "<G:73>"
		CModal(35) = "<G:74>"
		CModal(36) = "<G:76>"
		CModal(37) = "<G:80>"
		CModal(38) = "<G:81>"
		CModal(39) = "<G:82>"
		CModal(40) = "<G:83>"
		CModal(41) = "<G:84>"
		CModal(42) = "<G:85>"
		CModal(43) = "<G:86>"
		CModal(44) = "<G:87>"
		CModal(45) = "<G:88>"
		CModal(46) = "<G:89>"
		CModal(47) = "<G:90>"
		CModal(48) = "<G:ABSINC>"
		CModal(49) = "<G:91>"
		CModal(50) = "<G:92>"
		CModal(51) = "<G:98>"
		CModal(52) = "<G:PLANE>"
		CModal(53) = "<G:99>"
		CModal(54) = "<G:52>"
		CModal(55) = "<M:00>"
		CModal(56) = "<M:01>"
		CModal(57) = "<M:02>"
		CModal(58) = "<M:03>"
		CModal(59) = "<M:04>"
		CModal(60) = "<M:05>"
		CModal(61) = "<M:06>"
		CModal(62) = "<M:07>"
		CModal(63) = "<M:08>"
		CModal(64) = "<M:09>"
		CModal(65) = "<M:13>"
		CModal(66) = "<M:14>"
		CModal(67) = "<M:19>"
		CModal(68) = "<M:30>"
		CModal(69) = "<M:98>"
		CModal(70) = "<M:99>"
		CModal(71) = "<M:SPINDLE_DIR>"
		CModal(72) = "<M:COOLANT_TYPE>"
		CModal(73) = "<M:SPINDLE_COOLANT>"
		CModal(74) = "<G:"
		CModal(75) = "<M:"
		CModal(76) = "<A>"
		CModal(77) = "<B>"
		CModal(78) = "<C>"
		CModal(79) = "<COMP_NUMBER>"
		CModal(80) = "<F>"
		CModal(81) = " H<%:TOOL>"
		CModal(82) = "<I>"
		CModal(83) = "<J>"
		CModal(84) = "%"
		CModal(85) = " L<%:((NUM_HITS-1)-SKIP_1ST_HIT)>"
		CModal(86) = " P<%:dwell>"
		CModal(87) = "<S>"
		CModal(88) = "<T>"
		CModal(89) = "<X>"
		CModal(90) = "<Y>"
		CModal(91) = "<Z>"
		CModal(92) = "<R>"
		CModal(93) = "<FX>"
		CModal(94) = "<SUB_PECK>"
		CModal(95) = " Q<#:shift>"
		CModal(96) = "<Z_CLEAR>"
		CModal(97) = "<Z:OPR_Z_RAPID_PLANE>"
		CModal(98) = "<Z:OPR_Z_CLEARANCE>"
		CModal(99) = "<Z_DEPTH>"
		CModal(100) = "<X_OFFSET>"
		CModal(101) = "<Y_OFFSET>"
		CModal(102) = "<Z_OFFSET>"
		CModal(103) = "<T:FIRST_TOOL>"
		CModal(104) = "<T:NEXT_TOOL>"
		CModal(105) = "<T:LAST_TOOL>"
		CModal(106) = "<TOOL_COMMENT>"
		CModal(107) = " X0"
		CModal(108) = " Y0"
		CModal(109) = " Z0"
		CModal(110) = " A<""#3.3N"":ROTATE_ANGLE_X>"
		CModal(111) = " B<""#3.3N"":ROTATE_ANGLE_Y>"
		CModal(112) = " C<""#3.3N"":ROTATE_ANGLE_Z>"
		CModal(113) = ""
		CModal(114) = "<PROGRAM_NAME>"
		CModal(115) = "<BLANK>"
		CModal(116) = "<S_PART_NUMBER>"
		CModal(117) = "<S_PART_NAME>"
		CModal(118) = "<S_CUSTOMER_NAME>"
		CModal(119) = "<S_PROGRAMMER>"
		CModal(120) = "<S_OPERATION_NUMBER>"
		CModal(121) = "<S_DATE>"
		CModal(122) = "<FY>"
		CModal(123) = "<FZ>"
		CModal(124) = "<S_REVISION>"
	End Sub

	''' <summary>
	''' Fills NonModal with the same 124 items at the same indices as CModal. Most entries add "!"
	''' after the code letter ("&lt;G:00&gt;" becomes "&lt;G!:00&gt;"), while entries such as 1 to 8
	''' and 107 to 121 are identical in both tables; an edit to one table belongs at the same index
	''' in the other.
	''' </summary>
	Sub LoadNonModal()
		NonModal(1) = ":T:"
		NonModal(2) = "<N>"
		NonModal(3) = "<EOL>" & vbCrLf
		NonModal(4) = "<O>"
		NonModal(5) = ""
		NonModal(6) = "L<""%2LT"":(program_number+CURRENT_MACRO_NUMBER)>01"
		NonModal(7) = "L<""%2LT"":(program_number+CURRENT_MACRO_NUMBER)>00"
		NonModal(8) = "<attributes>"
		NonModal(9) = "<G!:00>"
		NonModal(10) = "<G!:01>"
		NonModal(11) = "<G!:ARC_DIR>"
		NonModal(12) = "<G!:04>"
		NonModal(13) = "<G!:17>"
		NonModal(14) = "<G!:18>"
		NonModal(15) = "<G!:19>"
		NonModal(16) = "<G!:ENGMET>"
		NonModal(17) = "<G!:20>"
		NonModal(18) = "<G!:21>"
		NonModal(19) = "<G!:28>"
		NonModal(20) = "<G!:30>"
		NonModal(21) = "<G!:40>"
		NonModal(22) = "<G!:41>"
		NonModal(23) = "<G!:42>"
		NonModal(24) = "<G!:COMP>"
		NonModal(25) = "<G!:43>"
		NonModal(26) = "<G!:49>"
		NonModal(27) = "<E!>"
		NonModal(28) = "<R9!>"
		NonModal(29) = "<ER1!>"
		NonModal(30) = "<ER9!>"
		NonModal(31) = "<POINT_ONE!>"
		NonModal(32) = "<POINT_TWO!>"
		NonModal(33) = "<G!:work_coord>"
		NonModal(34) = "<G!:73>"
		NonModal(35) = "<G!:74>"
		NonModal(36) = "<G!:76>"
		NonModal(37) = "<G!:80>"
		NonModal(38) = "<G!:81>"
		NonModal(39) = "<G!:82>"
		NonModal(40) = "<G!:83>"
		NonModal(41) = "<G!:84>"
		NonModal(42) = "<G!:85>"
		NonModal(43) = "<G!:86>"
		NonModal(44) = "<G!:87>"
		NonModal(45) = "<G!:88>"
		NonModal(46) = "<G!:89>"
		NonModal(47) = "<G!:90>"
		NonModal(48) = "<G!:ABSINC>"
		NonModal(49) = "<G!:91>"
		NonModal(50) = "<G!:92>"
		NonModal(51) = "<G!:98>"
		NonModal(52) = "<G!:PLANE>"
		NonModal(53) = "<G!:99>"
		NonModal(54) = "<G!:52>"
		NonModal(55) = "<M!:00>"
		NonModal(56) = "<M!:01>"
		NonModal(57) = "<M!:02>"
		NonModal(58) = "<M!:03>"
		NonModal(59) = "<M!:04>"
		NonModal(60) = "<M!:05>"
		NonModal(61) = "<M!:06>"
		NonModal(62) = "<M!:07>"
		NonModal(63) = "<M!:08>"
		NonModal(64) = "<M!:09>"
		NonModal(65) = "<M!:13>"
		NonModal(66) = "<M!:14>"
		NonModal(67) = "<M!:19>"
		NonModal(68) = "<M!:30>"
		NonModal(69) = "<M!:98>"
		NonModal(70) = "<M!:99>"
		NonModal(71) = "<M!:SPINDLE_DIR>"
		NonModal(72) = "<M!:COOLANT_TYPE>"
		NonModal(73) = "<M!:SPINDLE_COOLANT>"
		NonModal(74) = "<G!:"
		NonModal(75) = "<M!:"
		NonModal(76) = "<A!>"
		NonModal(77) = "<B!>"
		NonModal(78) = "<C!>"
		NonModal(79) = "<COMP_NUMBER>"
		NonModal(80) = "<F!>"
		NonModal(81) = " H<%:TOOL>"
		NonModal(82) = "<I!>"
		NonModal(83) = "<J!>"
		NonModal(84) = "%"
		NonModal(85) = " L<%:((NUM_HITS-1)-SKIP_1ST_HIT)>"
		NonModal(86) = " P<%:dwell>"
		NonModal(87) = "<S!>"
		NonModal(88) = "<T!>"
		NonModal(89) = "<X!>"
		NonModal(90) = "<Y!>"
		NonModal(91) = "<Z!>"
		NonModal(92) = "<R!>"
		NonModal(93) = "<FX!>"
		NonModal(94) = "<SUB_PECK!>"
		NonModal(95) = " Q<#:shift>"
		NonModal(96) = "<Z_CLEAR!>"
		NonModal(97) = "<Z!:OPR_Z_RAPID_PLANE>"
		NonModal(98) = "<Z!:OPR_Z_CLEARANCE>"
		NonModal(99) = "<Z_DEPTH!>"
		NonModal(100) = "<X_OFFSET!>"
		NonModal(101) = "<Y_OFFSET!>"
		NonModal(102) = "<Z_OFFSET!>"
		NonModal(103) = "<T!:FIRST_TOOL>"
		NonModal(104) = "<T!:NEXT_TOOL>"
		NonModal(105) = "<T!:LAST_TOOL>"
		NonModal(106) = "<TOOL_COMMENT>"
		NonModal(107) = " X0"
		NonModal(108) = " Y0"
		NonModal(109) = " Z0"
		NonModal(110) = " A<""#3.3N"":ROTATE_ANGLE_X>"
		NonModal(111) = " B<""#3.3N"":ROTATE_ANGLE_Y>"
		NonModal(112) = " C<""#3.3N"":ROTATE_ANGLE_Z>"
		NonModal(113) = ""
		NonModal(114) = "<PROGRAM_NAME>"
		NonModal(115) = "<BLANK>"
		NonModal(116) = "<S_PART_NUMBER>"
		NonModal(117) = "<S_PART_NAME>"
		NonModal(118) = "<S_CUSTOMER_NAME>"
		NonModal(119) = "<S_PROGRAMMER>"
		NonModal(120) = "<S_OPERATION_NUMBER>"
		NonModal(121) = "<S_DATE>"
		NonModal(122) = "<FY!>"
		NonModal(123) = "<FZ!>"
		NonModal(124) = "<S_REVISION!>"
	End Sub
End Class
