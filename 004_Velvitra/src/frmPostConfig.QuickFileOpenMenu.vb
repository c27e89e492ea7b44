' QuickFileOpen reads the first line of the file at Path and branches on it. A "*HHM" file is
' loaded through the Insert/Calc/Load routines. A matching sibling ".kin" file is then parsed into
' the axis, direction, base point, rotary limit and simulator fields. A mill-style code writes a
' postinfo file, launches the matching program and ends this one. UpdateMenu and LoadMenu share
' the univ.ini layout: fourteen settings lines, then four recent-file paths, where "File" marks an
' empty slot. Every file access uses file number 1, and each file is closed before the next is
' opened.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Public Sub QuickFileOpen()
		
		Dim MachCode As String
		
' CheckSource can send control back here with BadPath = 2, so the existence check and header read
' run again on the current Path.
ReTest: 
		' Dir returns "" when nothing matches Path, so a missing file shows the message and stops
		' before any open.
		If Dir(Path) = "" Then
			MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
			Exit Sub
		End If
		
		FileOpen(1, Path, OpenMode.Input)
		' ErrorCheck resumes at the next statement, so a file with fewer than two lines shows the
		' message and goes on with whatever MachCode and HiedenhainStyle already held.
		On Error GoTo ErrorCheck
		'Trap out machine code
		MachCode = LineInput(1)
		'added 6/8/2009 to skip a line to trap a flag on line # 0
		HiedenhainStyle = LineInput(1)
		' The file is closed here because the branches below reopen file number 1 for the .kin and
		' postinfo files.
		FileClose(1)
		
		On Error GoTo 0
		
		' The match is on the first 15 characters only, and such a file is handed to OpenFile
		' after the message.
		If VB.Left(MachCode, 15) = "*     Universal" Then
			'Trying to open a standard post form the Universal Machine Config Option
			MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
			OpenFile()
			Exit Sub
		End If
		
		CheckSource()
		' BadPath is the value CheckSource leaves: 3 abandons the open, 2 repeats it from ReTest,
		' and anything else proceeds.
		If BadPath = 3 Then Exit Sub
		If BadPath = 2 Then GoTo ReTest
		
		'*HHM = Velvitra HHM style code  *DRL = Drill, etc....
		If MachCode = "*HHM" Then
			
			Dim lenPath As Short
			
			' Only a first line of exactly "*HHM" reaches here, and the cursor is restored on both
			' the normal exit and the KinError exit.
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			Dim i, Cnt As Integer
			Me.Text = Path
			lenPath = Len(Path)
			OldSource = Path
			PostName = Path
			CalcEnableButtons()
			InsertHeader()
			InsertDrill()
			InsertMill()
			InsertSections()
			CalcInitCodes()
			CalcResetReg()
			CalcGcodeMcode()
			LoadModal()
			LoadNonModal()
			
			'Now check for the presence of a kinematics file
			
			Dim lenPost As Short
			Dim s1 As String
			Dim STest As String
			
			lenPost = Len(PostName)
			' The last three characters are assumed to be the extension, e.g. "C:\posts\mill.hhm"
			' (17 chars) keeps 14, giving "C:\posts\mill.kin".
			s1 = VB.Left(PostName, lenPost - 3)
			s1 = s1 & "kin"
			STest = Dir(s1)
			If STest <> "" Then 'Kin file does exisit
				FirstLoad = 1
				Me.cboMulti.SelectedIndex = 0
				KinFile = 1
				
				' The fixed lines of the previous post are cleared, so a truncated file leaves none
				' of them behind.
				AxisType = "" : CoordType = "" : SpindleDir(1) = "" : SpindleDir(2) = "" : SpindleDir(3) = ""
				FirstRotaryDir(1) = "" : FirstRotaryDir(2) = "" : FirstRotaryDir(3) = ""
				SecondRotaryDir(1) = "" : SecondRotaryDir(2) = "" : SecondRotaryDir(3) = ""
				' Reading past the end of the .kin raises an error into KinError, which closes the
				' file and exits, so a file shorter than eleven lines leaves the later fields
				' empty.
				On Error GoTo KinError
				FileOpen(1, s1, OpenMode.Input)
				AxisType = LineInput(1) 'Single Rotating Head   Pivoting Head
				CoordType = LineInput(1) 'Centerline     Intersection
				SpindleDir(1) = LineInput(1)
				SpindleDir(2) = LineInput(1)
				SpindleDir(3) = LineInput(1)
				FirstRotaryDir(1) = LineInput(1)
				FirstRotaryDir(2) = LineInput(1)
				FirstRotaryDir(3) = LineInput(1)
				SecondRotaryDir(1) = LineInput(1)
				SecondRotaryDir(2) = LineInput(1)
				SecondRotaryDir(3) = LineInput(1)
				' After the eleven fixed lines, EOF means no optional lines, so base point,
				' ±100000 rotary limits and the "TableTable" simulator are defaulted.
				If EOF(1) Then
					BasePointX = "0.000000"
					BasePointY = "0.000000"
					BasePointZ = "0.000000"
					FirstRotaryMin = "-100000.000000"
					FirstRotaryMax = "100000.000000"
					SecondRotaryMin = "-100000.000000"
					SecondRotaryMax = "100000.000000"
					MachineSimulator = "TableTable"
					On Error GoTo 0
				Else
					' The twelfth line is either a simulator line (ending "Name" or "Simulation")
					' or the base point X line.
					Dummy = LineInput(1) ' Might be Name
					If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then
						Cnt = Len(Dummy)
						' Each value is the text before the first space or "*", e.g. "TableHead
						' *Name" gives "TableHead"; a line with neither character leaves the field
						' unchanged.
						For i = 1 To Cnt
							If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
								MachineSimulator = VB.Left(Dummy, i - 1)
								Exit For
							End If
						Next 
						' Defaults are applied only when the name line is also the last line; if
						' more lines follow, nothing else is read and base point and limits keep
						' their earlier values.
						If EOF(1) Then
							BasePointX = "0.000000"
							BasePointY = "0.000000"
							BasePointZ = "0.000000"
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
							On Error GoTo 0
						End If
					Else
						' Without a name line, three lines give base point X, Y and Z, each cut at
						' the first space or "*".
						Cnt = Len(Dummy)
						For i = 1 To Cnt
							If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
								BasePointX = VB.Left(Dummy, i - 1)
								Exit For
							End If
						Next 
						Dummy = LineInput(1)
						Cnt = Len(Dummy)
						For i = 1 To Cnt
							If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
								BasePointY = VB.Left(Dummy, i - 1)
								Exit For
							End If
						Next 
						Dummy = LineInput(1)
						Cnt = Len(Dummy)
						For i = 1 To Cnt
							If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
								BasePointZ = VB.Left(Dummy, i - 1)
								Exit For
							End If
						Next 
						
						Dummy = LineInput(1)
						Cnt = Len(Dummy)
						
						' The line after Z is tested again: a name line sets the simulator and
						' defaults the limits, otherwise four limit lines (first min, first max,
						' second min, second max) and a simulator line follow.
						If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									MachineSimulator = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
							
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
							On Error GoTo 0
						Else
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									FirstRotaryMin = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
							Dummy = LineInput(1)
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									FirstRotaryMax = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
							
							Dummy = LineInput(1)
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									SecondRotaryMin = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
							Dummy = LineInput(1)
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									SecondRotaryMax = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
							
							Dummy = LineInput(1)
							Cnt = Len(Dummy)
							For i = 1 To Cnt
								If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
									MachineSimulator = VB.Left(Dummy, i - 1)
									Exit For
								End If
							Next 
						End If
						
					End If
				End If
				
				' The trap is cleared before closing so a failure at close is not routed into
				' KinError.
				On Error GoTo 0
				FileClose(1)
			End If
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
			
		Else 'must be mill style post open godamit!
			Dim iMachine As Integer
			
			' MillArray entries 1 to 31 are compared with "*" prepended, and an unmatched first
			' line falls through to the plain exit with nothing loaded.
			For iMachine = 1 To 31
				If MachCode = "*" & MillArray(iMachine) Then 'ex. "*MillBasic"
					Dim newpath, apath As String
					Dim ret As Integer
					' newpath is the first two characters of Path, e.g. "C:" from
					' "C:\posts\a.pst".
					newpath = VB.Left(Path, 2)
					On Error GoTo ErrorCheck
					
					' The postinfo file in the program folder gets three lines: NO_TEMPLATE, the
					' full path and the two-character prefix.
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
					PrintLine(1, "NO_TEMPLATE")
					PrintLine(1, Path)
					PrintLine(1, newpath)
					FileClose(1)
					apath = My.Application.Info.DirectoryPath & "\" & MillArray(iMachine) & ".exe"
					Me.txtMachCode.Text = apath
					' Shell does not wait for the launched program, and End then terminates this
					' one.
					ret = Shell(System.IO.Path.GetFullPath(apath), AppWinStyle.NormalFocus, False)
					End
				End If
			Next 
		End If
		Exit Sub
		
ErrorCheck: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' Resume Next continues after the failing statement, so in the mill branch a failed
		' postinfo write still goes on to launch the program.
		Resume Next
		
KinError: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
		
	End Sub
	
	Public Sub UpdateMenu()
		
		Dim MenuFile(3) As String
		Dim MenuPath(3) As String
		Dim Info(15) As String
		Dim InfoPath As String
		Dim i As Integer
		
		' univ.ini must hold at least eighteen lines, the fourteen settings lines first and the
		' four menu paths last.
		InfoPath = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo ErrorCheck
		
		FileOpen(1, InfoPath, OpenMode.Input)
		Info(0) = LineInput(1)
		Info(1) = LineInput(1)
		Info(2) = LineInput(1)
		Info(3) = LineInput(1)
		Info(4) = LineInput(1)
		Info(5) = LineInput(1)
		Info(6) = LineInput(1)
		Info(7) = LineInput(1)
		Info(8) = LineInput(1)
		Info(9) = LineInput(1)
		Info(10) = LineInput(1)
		Info(11) = LineInput(1)
		Info(12) = LineInput(1)
		Info(13) = LineInput(1)
		MenuPath(0) = LineInput(1)
		MenuPath(1) = LineInput(1)
		MenuPath(2) = LineInput(1)
		MenuPath(3) = LineInput(1)
		FileClose(1)
		
		Me.mnuFileArray(0).Visible = True 'Always need to see 0 !
		Me.barFile7.Visible = True
		
		' Path already listed ends the method without writing. At the first "File" slot i, Path
		' goes to slot 0 and entries 0 to i-1 shift down one. E.g. A,B,File,File with P becomes
		' P,A,B,File, and item 2 is shown.
		For i = 0 To 3
			If MenuPath(i) = Path Then
				'Already in the Menu
				Exit Sub
			ElseIf MenuPath(i) = "File" Then 'found a place to place the new path
				If i < 1 Then
					MenuPath(i) = Path 'Living dangerously Mr Bond!
					Me.mnuFileArray(i).Text = Path
					Me.mnuFileArray(i).Visible = True
					GoTo SkipAllThis
				ElseIf i = 1 Then
					Me.mnuFileArray(0).Text = Path
					Me.mnuFileArray(i).Text = MenuPath(0)
					MenuPath(0) = Path
					MenuPath(i) = Me.mnuFileArray(i).Text
					On Error GoTo 0
					Me.mnuFileArray(i).Visible = True
					GoTo SkipAllThis
				ElseIf i = 2 Then
					Me.mnuFileArray(0).Text = Path
					Me.mnuFileArray(1).Text = MenuPath(0)
					Me.mnuFileArray(2).Text = MenuPath(1)
					MenuPath(0) = Path
					MenuPath(1) = Me.mnuFileArray(1).Text
					MenuPath(2) = Me.mnuFileArray(2).Text
					Me.mnuFileArray(i).Visible = True
					GoTo SkipAllThis
				ElseIf i = 3 Then
					Me.mnuFileArray(0).Text = Path
					Me.mnuFileArray(1).Text = MenuPath(0)
					Me.mnuFileArray(2).Text = MenuPath(1)
					Me.mnuFileArray(3).Text = MenuPath(2)
					MenuPath(0) = Path
					MenuPath(1) = Me.mnuFileArray(1).Text
					MenuPath(2) = Me.mnuFileArray(2).Text
					MenuPath(3) = Me.mnuFileArray(3).Text
					Me.mnuFileArray(i).Visible = True
					GoTo SkipAllThis
				End If
			End If
		Next i
		'Made it all the way.. all patha are full.. just whip out the 4th
		Me.mnuFileArray(0).Text = Path
		' All four slots full and Path absent: the oldest is dropped, so A,B,C,D becomes P,A,B,C.
		For i = 0 To 2
			Me.mnuFileArray(i + 1).Text = MenuPath(i)
		Next 
		' MenuPath is rebuilt from the menu texts so the saved file matches what is displayed.
		For i = 0 To 3
			MenuPath(i) = Me.mnuFileArray(i).Text
		Next 
SkipAllThis: 
		On Error GoTo ErrorCheck
		' The fourteen settings lines are written back unchanged, followed by the four paths in
		' display order.
		FileOpen(1, InfoPath, OpenMode.Output)
		PrintLine(1, Info(0))
		PrintLine(1, Info(1))
		PrintLine(1, Info(2))
		PrintLine(1, Info(3))
		PrintLine(1, Info(4))
		PrintLine(1, Info(5))
		PrintLine(1, Info(6))
		PrintLine(1, Info(7))
		PrintLine(1, Info(8))
		PrintLine(1, Info(9))
		PrintLine(1, Info(10))
		PrintLine(1, Info(11))
		PrintLine(1, Info(12))
		PrintLine(1, Info(13))
		PrintLine(1, MenuPath(0))
		PrintLine(1, MenuPath(1))
		PrintLine(1, MenuPath(2))
		PrintLine(1, MenuPath(3))
		FileClose(1)
		Exit Sub
		
' A failure while reading or writing shows the message, closes file number 1 and leaves the
' method.
ErrorCheck: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		
	End Sub
	
	''' <summary>
	''' The first fourteen lines are skipped, and only non-"File" paths update and show their menu
	''' items; any shown path also shows the separator barFile7.
	''' </summary>
	Sub LoadMenu()
		
		Dim MenuPath(3) As String
		Dim InfoPath As String
		Dim i As Integer
		
		InfoPath = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo ErrorCheck
		' 11 1 2 1 -14.0555648803711 GD1Column File 1 1 0 0 3
		FileOpen(1, InfoPath, OpenMode.Input)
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
		'(a)JOB LOCATION     (b)W1      W2   W3     Pointers
		Dummy = LineInput(1)
		MenuPath(0) = LineInput(1)
		MenuPath(1) = LineInput(1)
		MenuPath(2) = LineInput(1)
		MenuPath(3) = LineInput(1)
		FileClose(1)
		
		For i = 0 To 3
			If MenuPath(i) <> "File" Then
				Me.mnuFileArray(i).Text = MenuPath(i)
				Me.mnuFileArray(i).Visible = True
				Me.barFile7.Visible = True
			End If
		Next 
		
		Exit Sub
		
ErrorCheck: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		
	End Sub
	
	''' <summary>
	''' Indices 0 to 24 are filled with exact section header strings, whose case differs between
	''' entries such as program_stop and OUTPUT_TOOL.
	''' </summary>
	Sub Ignored_Sections()
		
		IgnoredSections(0) = ":SECTION=OUTPUT_OPER_COMMENT"
		IgnoredSections(1) = ":SECTION=SETUP_SHEET_MILL"
		IgnoredSections(2) = ":SECTION=OUTPUT_ESTIMATED_TIME"
		IgnoredSections(3) = ":SECTION=BEFORE_ATTRIBUTES"
		IgnoredSections(4) = ":SECTION=AFTER_ATTRIBUTES"
		IgnoredSections(5) = ":SECTION=program_stop"
		IgnoredSections(6) = ":SECTION=optional_stop"
		IgnoredSections(7) = ":SECTION=CALC_POST_INITIALIZE"
		IgnoredSections(8) = ":SECTION=CALC_INITIALIZE"
		IgnoredSections(9) = ":SECTION=CALC_INIT_CODES"
		IgnoredSections(10) = ":SECTION=CALC_RESET_REGISTERS"
		IgnoredSections(11) = ":SECTION=CALC_RESET_FIVE_AXIS_REGISTERS"
		IgnoredSections(12) = ":SECTION=CALC_INIT_GCODES"
		IgnoredSections(13) = ":SECTION=CALC_INIT_MCODES"
		IgnoredSections(14) = ":SECTION=OUTPUT_TOOL"
		IgnoredSections(15) = ":SECTION=RAPID_MOVE_MILL_X"
		IgnoredSections(16) = ":SECTION=RAPID_MOVE_MILL_Y"
		IgnoredSections(17) = ":SECTION=LINE_LEADIN_MOVE_MILL_X"
		IgnoredSections(18) = ":SECTION=LINE_LEADIN_MOVE_MILL_Y"
		IgnoredSections(19) = ":SECTION=LINE_MOVE_MILL_X"
		IgnoredSections(20) = ":SECTION=LINE_MOVE_MILL_Y"
		IgnoredSections(21) = ":SECTION=LINE_LEADOUT_MOVE_MILL_X"
		IgnoredSections(22) = ":SECTION=LINE_LEADOUT_MOVE_MILL_Y"
		IgnoredSections(23) = ":SECTION=FASTLINE"
		IgnoredSections(24) = ":SECTION=DEBUG"
		
	End Sub
	
End Class
