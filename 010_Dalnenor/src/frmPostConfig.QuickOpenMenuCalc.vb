' Loads a post definition by path, keeps a four-entry recent-file list in univ.ini, and fills
' lookup tables used while parsing. QuickFileOpen reads the first line of Path to pick a route:
' the fifteen-character "*     Universal" banner goes to OpenFile, "*FADALM" is parsed here by the
' Insert and Calc routines plus an optional companion file ending in kin, and a header matching a
' MillArray entry is handed to another executable through a postinfo file. UpdateMenu and LoadMenu
' share one univ.ini layout. Every file access uses file number 1, so each routine closes it
' before the next opens it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' The Do...Loop is a block left by Exit Do or by End; only the BadPath = 2 case reaches Loop
    ''' and runs the body again.
    ''' </summary>
    Sub QuickFileOpen()

        Dim i As Integer
        Dim ix As Integer
        Dim tempstring As String

        Do

            ' Dir returns an empty string when nothing matches Path, so a missing file shows Msg1
            ' and ends without opening anything.
            If Dir(Path) = "" Then
                MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
                Exit Do
            End If

            FileOpen(1, Path, OpenMode.Input)
            ' The handler is armed after the open, so from here a failed read, or an error raised
            ' inside the routines called below, jumps to Ouch.
            On Error GoTo Ouch
            ' Only the first line is read before closing, since the header alone picks the route
            ' and unit 1 must be free for the routines below.
            tempstring = LineInput(1)
            FileClose(1)
            ' The banner is matched on its first 15 characters: an asterisk, five spaces and
            ' "Universal".
            If VB.Left(tempstring, 15) = "*     Universal" Then
                MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
                OpenFile()
                Exit Do
            End If

            CheckSource()

            ' BadPath is read right after CheckSource: 3 ends the open, 2 jumps to SkipOut, and
            ' any other value goes on to the header checks.
            If BadPath = 3 Then Exit Do
            If BadPath = 2 Then GoTo SkipOut

            ' The header must equal "*FADALM" exactly, with nothing after it.
            If tempstring = "*FADALM" Then
                Dim mystring As Short
                Dim ignore As Integer
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Me.Text = Path
                mystring = Len(Path)
                ' PostName is the file CalcGcodeMcode reads and the base of the companion name, so
                ' it must be set before the calls below.
                OldSource = Path
                PostName = Path
                InsertHeader()
                InsertDrill()
                InsertMill()
                InsertSections()
                CalcInitCodes()
                CalcResetReg()
                ' CalcGcodeMcode, the last of these, rereads PostName twice to build the G and M
                ' code tables.
                CalcGcodeMcode()

                Dim stringlen As Short
                Dim fadkinpath As String
                Dim newexistence As String

                stringlen = Len(PostName)
                ' The last three characters of PostName are replaced with "kin", so part.xyz looks
                ' for part.kin.
                fadkinpath = VB.Left(PostName, stringlen - 3)
                fadkinpath = fadkinpath & "kin"
                newexistence = Dir(fadkinpath)


                ' Without the companion file, FirstLoad, KinFile and the axis fields keep whatever
                ' values they had.
                If newexistence <> "" Then
                    FirstLoad = 1
                    KinFile = 1
                    FileOpen(1, fadkinpath, OpenMode.Input)


                    ' The first eleven lines are read by position without checks: axis type,
                    ' coordinate type, then three lines each for spindle, first rotary and second
                    ' rotary direction, indexed 1 to 3. A shorter file goes to Ouch.
                    AxisType = LineInput(1)
                    CoordType = LineInput(1)

                    SpindleDir(1) = LineInput(1)
                    SpindleDir(2) = LineInput(1)
                    SpindleDir(3) = LineInput(1)

                    FirstRotaryDir(1) = LineInput(1)
                    FirstRotaryDir(2) = LineInput(1)
                    FirstRotaryDir(3) = LineInput(1)
                    SecondRotaryDir(1) = LineInput(1)
                    SecondRotaryDir(2) = LineInput(1)
                    SecondRotaryDir(3) = LineInput(1)

                    ' A file ending after those eleven lines gets defaults: base point at zero,
                    ' rotary limits of plus or minus 100000 and the TableTable simulator.
                    If EOF(1) = True Then

                        BasePointX = "0.000000"
                        BasePointY = "0.000000"
                        BasePointZ = "0.000000"

                        FirstRotaryMin = "-100000.000000"
                        FirstRotaryMax = "100000.000000"
                        SecondRotaryMin = "-100000.000000"
                        SecondRotaryMax = "100000.000000"

                        MachineSimulator = "TableTable"

                    Else
                        ' Line twelve is either a simulator line, told apart by ending in "Name"
                        ' or "Simulation", or base point X.
                        Dummy = LineInput(1)

                        If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then

                            ' Each value is the text before the first space or asterisk, so "ABC *
                            ' Simulation" gives "ABC"; a line with neither leaves the field
                            ' unchanged.
                            ignore = Len(Dummy)
                            For ix = 1 To ignore
                                If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                    MachineSimulator = VB.Left(Dummy, ix - 1)
                                    Exit For
                                End If
                            Next ix

                            ' If lines follow the simulator line they are not read, and base point
                            ' and rotary limits keep their previous values.
                            If EOF(1) = True Then

                                BasePointX = "0.000000"
                                BasePointY = "0.000000"
                                BasePointZ = "0.000000"

                                FirstRotaryMin = "-100000.000000"
                                FirstRotaryMax = "100000.000000"
                                SecondRotaryMin = "-100000.000000"
                                SecondRotaryMax = "100000.000000"

                            End If

                        Else

                            ' Here lines twelve to fourteen are base point X, Y and Z, each cut at
                            ' its first space or asterisk, so "12.5 *X" gives "12.5".
                            ignore = Len(Dummy)
                            For ix = 1 To ignore
                                If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                    BasePointX = VB.Left(Dummy, ix - 1)
                                    Exit For
                                End If
                            Next ix

                            Dummy = LineInput(1)

                            ignore = Len(Dummy)
                            For ix = 1 To ignore
                                If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                    BasePointY = VB.Left(Dummy, ix - 1)
                                    Exit For
                                End If
                            Next ix

                            Dummy = LineInput(1)

                            ignore = Len(Dummy)
                            For ix = 1 To ignore
                                If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                    BasePointZ = VB.Left(Dummy, ix - 1)
                                    Exit For
                                End If
                            Next ix

                            Dummy = LineInput(1)
                            ignore = Len(Dummy)
                            ' Line fifteen picks the layout again: a simulator line means rotary
                            ' limits default to plus or minus 100000; anything else is the first
                            ' rotary minimum.
                            If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then
                                ignore = Len(Dummy)
                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " _
                                        Or Mid(Dummy, ix, 1) = "*" Then
                                        MachineSimulator = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix

                                FirstRotaryMin = "-100000.000000"
                                FirstRotaryMax = "100000.000000"
                                SecondRotaryMin = "-100000.000000"
                                SecondRotaryMax = "100000.000000"
                            Else


                                ' In the full layout lines fifteen to eighteen are first rotary
                                ' min and max and second rotary min and max, and line nineteen
                                ' names the simulator.
                                ignore = Len(Dummy)
                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                        FirstRotaryMin = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix

                                Dummy = LineInput(1)
                                ignore = Len(Dummy)
                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                        FirstRotaryMax = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix
                                Dummy = LineInput(1)
                                ignore = Len(Dummy)
                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                        SecondRotaryMin = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix
                                Dummy = LineInput(1)
                                ignore = Len(Dummy)
                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                        SecondRotaryMax = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix
                                Dummy = LineInput(1)
                                ignore = Len(Dummy)

                                For ix = 1 To ignore
                                    If Mid(Dummy, ix, 1) = " " Or Mid(Dummy, ix, 1) = "*" Then
                                        MachineSimulator = VB.Left(Dummy, ix - 1)
                                        Exit For
                                    End If
                                Next ix
                            End If
                        End If

                    End If

                    FileClose(1)

                End If

                ' The wait cursor is restored only on this path; Ouch restores it on failure.
                Me.Cursor = System.Windows.Forms.Cursors.Default

                Exit Do
            End If


            ' Other headers are compared with MillArray entries 1 to 31, each prefixed with an
            ' asterisk; the first match wins.
            For i = 1 To 31
                If tempstring = "*" & MillArray(i) Then
                    Dim machid As String
                    Dim MachExe As String
                    ' machid is the first two characters of Path, such as "C:" for a path starting
                    ' with a drive letter.
                    machid = VB.Left(Path, 2)
                    On Error GoTo Ouch


                    ' postinfo in the application folder is rewritten with three lines: the
                    ' literal NO_TEMPLATE, the full path and machid.
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)

                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, machid)

                    FileClose(1)

                    ' Each entry maps to an executable of the same name in the application folder,
                    ' except HHM, which maps to Heidenm.exe.
                    If MillArray(i) <> "HHM" Then
                        MachExe = My.Application.Info.DirectoryPath & "\" & MillArray(i) & ".exe"
                    Else
                        MachExe = My.Application.Info.DirectoryPath & "\Heidenm.exe"
                    End If
                    txtMachCode.Text = MachExe
                    ' Shell starts the program with focus, and the End that follows terminates
                    ' this application at once.
                    Dim shelly As Integer = Shell(System.IO.Path.GetFullPath(MachExe), AppWinStyle.NormalFocus)
                    End
                End If
            Next i

            ' Reaching here means no header matched, and the open ends with no message.
            Exit Do
Ouch:
            ' A failed read closes the file and ends the open, so parsing does not go on past
            ' the line that failed.
            MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
            FileClose(1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Do
' BadPath = 2 lands here, so Loop sends control back to the Dir check with whatever Path then
' holds.
SkipOut:
        Loop

    End Sub
	 
	''' <summary>
	''' Reads univ.ini, puts Path first in the four-entry recent list and writes all eighteen lines
	''' back, settings unchanged. A Path found in a slot before the first "File" slot ends the
	''' method with no write. If "File" is at index n, entries 0 to n-1 move down one and Path goes
	''' first: A, B, File, File with P becomes P, A, B, File. With no free slot everything moves
	''' down and the oldest drops: A, B, C, D becomes P, A, B, C.
	''' </summary>
	Sub UpdateMenu()
		
		Dim fileloc As String
		Dim ix As Integer
		Dim mfilename(3) As String
		Dim myfilename(3) As String
		Dim myini(15) As String
		
		fileloc = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo OuchFile
		FileOpen(1, fileloc, OpenMode.Input)
		' Lines one to fourteen are settings copied through unchanged and lines fifteen to
		' eighteen are recent paths; a shorter file goes to OuchFile.
		myini(0) = LineInput(1)
		myini(1) = LineInput(1)
		myini(2) = LineInput(1)
		myini(3) = LineInput(1)
		myini(4) = LineInput(1)
		myini(5) = LineInput(1)
		myini(6) = LineInput(1)
		myini(7) = LineInput(1)
		myini(8) = LineInput(1)
		myini(9) = LineInput(1)
		myini(10) = LineInput(1)
		myini(11) = LineInput(1)
		myini(12) = LineInput(1)
		myini(13) = LineInput(1)
		mfilename(0) = LineInput(1)
		mfilename(1) = LineInput(1)
		mfilename(2) = LineInput(1)
		mfilename(3) = LineInput(1)
		FileClose(1)
		
		' These are shown before the list is checked, so they show even when Path is already
		' listed and the method exits.
		mnuFileArray(0).Visible = True
		barFile7.Visible = True
		For ix = 0 To 3
			If mfilename(ix) = Path Then Exit Sub
			If mfilename(ix) = "File" Then
				If ix < 1 Then
					mfilename(ix) = Path
					mnuFileArray(ix).Text = Path
					mnuFileArray(ix).Visible = True
					GoTo WriteIni
				ElseIf ix = 1 Then 
					mnuFileArray(0).Text = Path
					mnuFileArray(ix).Text = mfilename(0)
					mfilename(0) = Path
					mfilename(ix) = mnuFileArray(ix).Text
					mnuFileArray(ix).Visible = True
					GoTo WriteIni
				ElseIf ix = 2 Then 
					mnuFileArray(0).Text = Path
					mnuFileArray(1).Text = mfilename(0)
					mnuFileArray(2).Text = mfilename(1)
					mfilename(0) = Path
					mfilename(1) = mnuFileArray(1).Text
					mfilename(2) = mnuFileArray(2).Text
					mnuFileArray(ix).Visible = True
					GoTo WriteIni
				ElseIf ix = 3 Then 
					mnuFileArray(0).Text = Path
					mnuFileArray(1).Text = mfilename(0)
					mnuFileArray(2).Text = mfilename(1)
					mnuFileArray(3).Text = mfilename(2)
					mfilename(0) = Path
					mfilename(1) = mnuFileArray(1).Text
					mfilename(2) = mnuFileArray(2).Text
					mfilename(3) = mnuFileArray(3).Text
					mnuFileArray(ix).Visible = True
					GoTo WriteIni
				End If
			End If
		Next ix
		
		' Add it to the MRU list
		mnuFileArray(0).Text = Path
		' Move everything down one spot
		For ix = 0 To 2
			' The shift reads mfilename, which still holds the old order, so no entry is
			' overwritten before it is copied.
			mnuFileArray(ix + 1).Text = mfilename(ix)
		Next ix
		
		' The menu texts are copied back so the written list matches the menu.
		For ix = 0 To 3
			mfilename(ix) = mnuFileArray(ix).Text
		Next ix

WriteIni:
		On Error GoTo OuchFile
		' Output mode truncates univ.ini, which is why all eighteen lines, settings included, are
		' written again.
		FileOpen(1, fileloc, OpenMode.Output)
		PrintLine(1, myini(0))
		PrintLine(1, myini(1))
		PrintLine(1, myini(2))
		PrintLine(1, myini(3))
		PrintLine(1, myini(4))
		PrintLine(1, myini(5))
		PrintLine(1, myini(6))
		PrintLine(1, myini(7))
		PrintLine(1, myini(8))
		PrintLine(1, myini(9))
		PrintLine(1, myini(10))
		PrintLine(1, myini(11))
		PrintLine(1, myini(12))
		PrintLine(1, myini(13))
		PrintLine(1, mfilename(0))
		PrintLine(1, mfilename(1))
		PrintLine(1, mfilename(2))
		PrintLine(1, mfilename(3))
		FileClose(1)
		Exit Sub
OuchFile: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Skips the fourteen setting lines of univ.ini and shows each recent entry that is neither
	''' "File" nor empty in its menu slot; other slots are left as they are. The line layout must
	''' match UpdateMenu. Dummy is a shared field and keeps the fourteenth line.
	''' </summary>
	Sub LoadMenu()
		
		Dim fileloc As String
		Dim ix As Integer
		Dim mfilename(3) As String

		fileloc = My.Application.Info.DirectoryPath & "\univ.ini"
		On Error GoTo OuchFile
		FileOpen(1, fileloc, OpenMode.Input)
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
		mfilename(0) = LineInput(1)
		mfilename(1) = LineInput(1)
		mfilename(2) = LineInput(1)
		mfilename(3) = LineInput(1)
		FileClose(1)
		
		' Make the recent file list visible
		For ix = 0 To 3
			If mfilename(ix) <> "File" AndAlso mfilename(ix) <> "" Then
				mnuFileArray(ix).Text = mfilename(ix)
				mnuFileArray(ix).Visible = True
				barFile7.Visible = True
			End If
		Next ix

		Exit Sub
OuchFile: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Fills indices 0 to 23 with section marker lines; each assignment is by index, so setting 22
	''' and 23 before 16 to 21 does not change the result.
	''' </summary>
	Sub Ignored_Sections()
		' IgnoredSections is declared without bounds, so it must be sized to hold index 23 before
		' this runs.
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
		IgnoredSections(14) = ":SECTION=END_SUB"
		IgnoredSections(15) = ":SECTION=BOLT_HOLE_PATTERN"
		IgnoredSections(22) = ":SECTION=FASTLINE"
		IgnoredSections(23) = ":SECTION=DEBUG"
		IgnoredSections(16) = ":SECTION=OUTPUT_COOLANT"
		IgnoredSections(17) = ":SECTION=CHANGE_MILL_SPEED"
		IgnoredSections(18) = ":SECTION=OUTPUT_DWELL"
		IgnoredSections(19) = ":SECTION=GUN_DRILLING"
		IgnoredSections(20) = ":SECTION=ERROR"
		IgnoredSections(21) = ":SECTION=CALC_TOOL_INITIALIZE"
	End Sub
	
	''' <summary>
	''' Builds GGcode and MMcode from PostName, each a banner followed by the ":C:" lines of one
	''' section; the file is opened and scanned once per table. No handler is set here, so a failed
	''' open or read passes to the caller's handler, such as Ouch.
	''' </summary>
	Sub CalcGcodeMcode()
		
		'Load the gcode definition section into a string
		GGcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		While EOF(1) <> True
			Section = LineInput(1)
			' The marker must equal the whole line, and only the first occurrence is copied; if
			' none is found GGcode stays empty.
			If Section = ":SECTION=CALC_INIT_GCODES" Then
				GGcode = GGcode & "*-----------------------------------" & vbCrLf
				GGcode = GGcode & Section & vbCrLf
				GGcode = GGcode & "*----------------------------------------------------------------------------*" & vbCrLf
				GGcode = GGcode & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf
				GGcode = GGcode & "*----------------------------------------------------------------------------*" & vbCrLf
				While EOF(1) <> True
					Section = LineInput(1)
					' A line starting with ":S" ends the section and adds a closing "*" line; at
					' end of file no closing line is added. Lines other than ":C:" definitions are
					' dropped.
					If VB.Left(Section, 2) = ":S" Then
						GGcode = GGcode & "*" & vbCrLf
						Exit While
					End If
					If VB.Left(Section, 3) = ":C:" Then GGcode = GGcode & Section & vbCrLf
				End While
				Exit While
			End If
		End While
		FileClose(1)
		
		'Load the mcode definition section into a string
		MMcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		While EOF(1) <> True
			Section = LineInput(1)
			' Same scan as for G codes, except no closing "*" line is added when the next section
			' is reached; a missing section leaves MMcode empty.
			If Section = ":SECTION=CALC_INIT_MCODES" Then
				MMcode = MMcode & "*-----------------------------------" & vbCrLf
				MMcode = MMcode & Section & vbCrLf
				MMcode = MMcode & "*----------------------------------------------------------------------------*" & vbCrLf
				MMcode = MMcode & "*   M Code                M Group               M Modal                      *" & vbCrLf
				MMcode = MMcode & "*----------------------------------------------------------------------------*" & vbCrLf
				While EOF(1) <> True
					Section = LineInput(1)
					If VB.Left(Section, 2) = ":S" Then Exit While
					If VB.Left(Section, 3) = ":C:" Then MMcode = MMcode & Section & vbCrLf
				End While
				Exit While
			End If
		End While
		FileClose(1)
		
	End Sub
End Class
