' Writes the form's post configuration to a source file, updates the matching library file, and
' may also write a kinematics file. SaveFile takes one of two paths. It saves in place when Path
' is known and the configuration is not a template. Otherwise it shows a save dialog, derives a
' .LIB name beside the chosen file, and copies the template or old library into it. Both paths run
' the Load routines, join the shared section strings into Post in a fixed order, and write it.
' They then re-read it once to split lines ending in <EOL>*. Next they rewrite the library in up
' to three read-modify-write passes on file number 1, and finish with the .kin file.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every file step uses file number 1 and closes it before the next open, so the steps must
	''' stay in this order. The method reads and changes the shared Path, Template, Post and
	''' txtLibrary.Text, and it reads OldSource.
	''' </summary>
	Public Sub SaveFile()
		Dim ParamIndex As Integer
		Dim Temp As String
		Dim NewString As String
		Dim LibPath As String
		Dim length As Short
		Dim TempMachSim As String
		Dim TiltCircleVarName_A As String
		Dim OldLibPath As String
		Dim FileLibPath As String
		Dim GeneralLibPath As String
		Dim Temp2 As String
		Dim Temp3 As String
		Dim path1 As Short
		Dim path2 As Short
		Dim PostString As String
		Dim DirPath As String

		'loop forever until a valid filename is used
		Do
			' Each trip round the loop starts clean. The loop only repeats when the chosen name
			' contains an ampersand. It is left by Exit Sub in the in-place branch or on cancel.
			NewString = ""
			DirPath = ""

			' A known Path with a non-template configuration is saved with no dialog. An empty
			' Path or a template always goes to the save dialog below.
			If Path <> "" And Template <> "TEMPLATE" Then

				Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
				Me.Text = Path

				' Called in this order before any of the shared strings are read. The save-as path
				' repeats the same sequence.
				LoadMachine()
				LoadHeader()
				LoadMisc()
				LoadMill()
				LoadDrill()
				LoadSetup()
				LoadAttributes()
				LoadGcode()

				Post = ""
				NewString = ""

				' The first line marks the file. The second picks the dialect from
				' HiedenhainStyle: anything other than "*ISO" is written as conversational.
				Post = "*HHM" & vbNewLine

				If HiedenhainStyle = "*ISO" Then

					Post = Post & "*ISO" & vbNewLine

				Else

					Post = Post & "*CONVERSATIONAL" & vbNewLine

				End If

				Post = Post & ":SYSTEM=MILL" & vbNewLine

				'--------------------------------------------------------------------------------
				'Header
				'==============================================================================
				For ParamIndex = 1 To 50
					'add header strings to post
					Post = Post & Header(ParamIndex)
				Next ParamIndex

				''''''''''''''''''''''''''''''''''''''''''      SEPARATE LIBRARY FILE SECTION

				'determine path pointing at template's library
				path1 = Len(Path)
				' Left(Path, len(Path) - len(txtLibrary.Text)) cuts off as many trailing
				' characters as the library name has, and txtLibrary.Text is appended later.
				' Example: C:\P\ABC.SRC (12) with ABC.LIB (7) gives C:\P\ and then C:\P\ABC.LIB. A
				' library name longer than Path gives a negative length, which Strings.Left
				' rejects with an exception.
				path2 = Len(txtLibrary.Text)

				Temp2 = txtLibrary.Text

				GeneralLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

				LibPath = Strings.Left(Path, path1 - path2)

				' Both values are set before ConvertLibraryPath, and the MODULE1 library paths are
				' read right after it.
				Velvitra.NewPostLibPath = Temp2
				Velvitra.NewSavePostPath = Velvitra.Path

				ConvertLibraryPath()
				Temp3 = "*-----------------------------------" & vbNewLine

				' With probing on, the probe library line comes first, ahead of the post and
				' general libraries. The dashed separator sits between the machine block and the
				' LIBRARY lines.
				If chkProbe.Checked = True Then

					Post = Post & MODULE1.Machine & Temp3 & ":LIBRARY=" & MODULE1.NewProbeLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewPostLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewGeneralLibPath & vbNewLine & MODULE1.Attach & MODULE1.Setup
				Else
					Post = Post & MODULE1.Machine & Temp3 & ":LIBRARY=" & MODULE1.NewPostLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewGeneralLibPath & vbNewLine & MODULE1.Attach & MODULE1.Setup
				End If

				'--------------------------------------------------------------------------------
				'SECTION DrillOper
				'==============================================================================
				'add drill parameters to post
				For ParamIndex = 1 To 500
					' Entries 1 to 500 are appended in index order. Empty or unset entries add
					' nothing to the string.
					Post = Post & DrillOper(ParamIndex)
				Next ParamIndex

				For ParamIndex = 1 To 500
					' Mill operations always follow all drill operations.
					Post = Post & MODULE1.MillOper(ParamIndex)
				Next ParamIndex

				'this section converts tool file to include file for MDI program execution for ProCAM OEM only
				If Velvitra.Product = "ProCAM" Then
					' Only the ProCAM product appends the tool file, after ConvertIncludePath has
					' run.
					ConvertIncludePath()
					Post = Post & MODULE1.ToolFile
				End If

				For ParamIndex = 0 To 27
					' A section counts as having no code when its text is empty, starts with None,
					' or starts with a line break. In that case its no-code header is written in
					' place of header plus body.
					If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
						Post = Post & NoCodeSectionName(ParamIndex)
					Else

						Post = Post & SectionName(ParamIndex) & SectionNumber(ParamIndex)
					End If
				Next ParamIndex

				' Section 110 is written out of numeric order, so it lands directly after section
				' 27.
				For ParamIndex = 110 To 110
					If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
						Post = Post & NoCodeSectionName(ParamIndex)
					Else
						Post = Post & SectionName(ParamIndex) _
						& SectionNumber(ParamIndex)
					End If
				Next ParamIndex

				' The rest of the ordinary sections follow. Section 111 is held back for the end
				' of the file.
				For ParamIndex = 28 To 109
					If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
						Post = Post & NoCodeSectionName(ParamIndex)
					Else
						Post = Post & SectionName(ParamIndex) _
						& SectionNumber(ParamIndex)
					End If
				Next ParamIndex

				If Template = "TEMPLATE" Then
					If HiedenhainStyle = "*ISO" Then
						Post = Post & "*" & vbNewLine
						Post = Post & ":SECTION=RAPID_Z_MOVE_UP_DRILL" & vbNewLine
						Post = Post & ":T:<N><G!:00><G:90><Z!><EOL>" & vbNewLine
					End If
				End If

				If chkProbe.Checked = True Then
					' Probe bodies are stored at 127 to 160, but their names sit 15 lower. So body
					' 127 pairs with name 112, and body 160 with name 145.
					For ParamIndex = 127 To 160
						If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
							Post = Post & NoCodeSectionName(ParamIndex - 15)
						Else
							Post = Post & SectionName(ParamIndex - 15) _
							& _
					SectionNumber(ParamIndex)
						End If
					Next ParamIndex
				End If

				' Misc sections come in pairs: MscSections gives the name and SavedSections the
				' body. The first empty body ends the list, so at most 201 are written and nothing
				' after a gap is.
				For ParamIndex = 0 To 200
					'add misc paramters
					If SavedSections(ParamIndex) = "" Then Exit For
					Post = Post & "*" & vbNewLine
					Post = Post & ":SECTION=" & MscSections(ParamIndex) & vbNewLine
					Post = Post & SavedSections(ParamIndex)
				Next

				' Ticking either operation checkbox adds an OPTIONAL_STOP section that emits M01.
				If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
					Post = Post & "*" & vbNewLine
					Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
					Post = Post & ":T:<N><M:01><EOL>" & vbNewLine

				End If

				Post = Post & MODULE1.MiscSections & MODULE1.MiscPostParam & MODULE1.McodeGcodeParam

				' Section 111 always closes the file, followed by the *END COMMENTS marker.
				For ParamIndex = 111 To 111
					'adds last section to post
					If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
						Post = Post & NoCodeSectionName(ParamIndex) _
						& vbNewLine & "*END COMMENTS"
					Else
						Post = Post & SectionName(ParamIndex) _
						& SectionNumber(ParamIndex) & vbNewLine & "*END COMMENTS"
					End If
				Next ParamIndex

				' No error handler is set in this branch before this open, so a failure opening
				' Path is raised to the caller. The handler set next covers everything after it.
				' PrintLine writes Post whole and adds one final line break.
				FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

				On Error GoTo ERR_Handler
				PrintLine(1, Post)
				FileClose(1)
				'----
				Temp = ""
				PostString = ""
				' The file just written is read back line by line and rebuilt in PostString.
				FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

				On Error GoTo ERR_Handler

				'force a hard return on lines that end with "<EOL>*", in case program was not
				'run thru HUG (for programs that are added by a VAR ( or MEM command)'

				Do While Not EOF(1)
					Temp = LineInput(1)
					length = Len(Temp)
					' A line ending in <EOL>* loses its final * and gets a * line of its own.
					' Example: ":T:<N><M:01><EOL>*" (18 characters) is cut to its first 17, then
					' "*" follows on the next line. Every other line is copied unchanged.
					If Strings.Right(Temp, 6) = "<EOL>*" Then
						Temp = Strings.Left(Temp, length - 1)
						PostString = PostString & Temp & vbNewLine & "*" & vbNewLine
					Else
						PostString = PostString & Temp & vbNewLine
					End If
				Loop

				FileClose(1)

				' Output mode truncates the file, so the rebuilt text replaces the first version
				' completely.
				FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
				PrintLine(1, PostString)
				FileClose(1)

				LibPath = LibPath & txtLibrary.Text
				' The flag starts at Yes. It turns No only when a CALC_START_OPERATION section is
				' found without the stop call, and it decides whether the third pass runs.
				TiltCircleVarName_A = "Yes"

				'check for probe in library and "A" named CIRCLE variable
				FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

				Do While Not EOF(1)
					Temp = LineInput(1)
					' In an A attribute block, up to 10 following lines are rewritten. Any
					' ATTRCFUNC line becomes the fixed A rotation call, and WORD_ADDRESS_BEF takes
					' its value from txtTilt(1). The line after BEF decides the AFT line from
					' txtTilt(2): before ATTREND it is inserted, an old AFT line is replaced, and
					' any other line is kept after it.
					If Temp = ":ATTRNAME=A" Then
						NewString = NewString & Temp & vbNewLine
						For ParamIndex = 1 To 10

							' LineInput past end of file raises an error, so an A block cut off
							' before ATTREND ends the save through ERR_Handler.
							Temp = LineInput(1)

							If Strings.Left(Temp, 11) = ":ATTRCFUNC=" Then NewString = NewString & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbNewLine

							If Strings.Left(Temp, 17) = ":WORD_ADDRESS_BEF" Then
								NewString = NewString & ":WORD_ADDRESS_BEF=|" & txtTilt(1).Text & vbNewLine
								Temp = LineInput(1)
								If Temp = ":ATTREND" Then
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine
									NewString = NewString & Temp & vbNewLine
									Exit For
								ElseIf Strings.Left(Temp, 17) = ":WORD_ADDRESS_AFT" Then
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine
								Else
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine & Temp & vbNewLine
								End If
							Else
								' ATTRCFUNC was already replaced above, so skipping it here keeps
								' exactly one copy. ATTREND closes the block. After 10 lines
								' without it, the rest of the file is copied as ordinary lines.
								If Strings.Left(Temp, 11) <> ":ATTRCFUNC=" Then NewString = NewString & Temp & vbNewLine
								If Temp = ":ATTREND" Then Exit For
							End If
						Next ParamIndex

					Else
						' The flag drops to No, and up to 200 following lines are copied while
						' looking for the stop call. When the call is found the flag returns to
						' Yes, and the call line is appended by the shared append below.
						If Temp = ":SECTION=CALC_START_OPERATION" Then
							TiltCircleVarName_A = "No"
							NewString = NewString & Temp & vbNewLine

							For ParamIndex = 1 To 200
								Temp = LineInput(1)
								If Temp = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
									TiltCircleVarName_A = "Yes"
									Exit For
								Else
									NewString = NewString & Temp & vbNewLine
								End If
								If EOF(1) Then Exit For
							Next ParamIndex

							' Without the call, the last line read has already been copied. The
							' outer loop therefore either ends at end of file or continues without
							' appending it again.
							If EOF(1) And TiltCircleVarName_A = "No" Then Exit Do
							If TiltCircleVarName_A = "No" Then Continue Do
						End If
						NewString = NewString & Temp & vbNewLine
					End If
					' Checked after appending, so the last line read is kept before the loop ends.
					If EOF(1) Then Exit Do
				Loop

				FileClose(1)
				' The read must finish and the file must close first, because opening for output
				' truncates the library before NewString is written.
				FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
				PrintLine(1, NewString)
				FileClose(1)
				NewString = ""
				FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

				Do While Not EOF(1)
					Temp = LineInput(1)
					If Temp = ":ATTRNAME=B" Then
						NewString = NewString & Temp & vbNewLine
						For ParamIndex = 1 To 10

							' Unlike the A pass, this loop checks end of file before each of its
							' reads. The read that follows a BEF line is still unchecked.
							If EOF(1) Then Exit For
							Temp = LineInput(1)

							' The same rewrite as the A pass, using the B rotation call and the
							' txtRotate(1) and txtRotate(2) prefixes.
							If Strings.Left(Temp, 11) = ":ATTRCFUNC=" Then NewString = NewString & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbNewLine
							If Strings.Left(Temp, 17) = ":WORD_ADDRESS_BEF" Then
								NewString = NewString & ":WORD_ADDRESS_BEF=|" & txtRotate(1).Text & vbNewLine
								Temp = LineInput(1)
								If Temp = ":ATTREND" Then
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine
									NewString = NewString & Temp & vbNewLine
									Exit For
								ElseIf Strings.Left(Temp, 17) = ":WORD_ADDRESS_AFT" Then
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine
								Else
									NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine & Temp & vbNewLine
								End If
							Else
								If Strings.Left(Temp, 11) <> ":ATTRCFUNC=" Then NewString = NewString & Temp & vbNewLine
								If Temp = ":ATTREND" Then Exit For
							End If
						Next ParamIndex
					Else
						NewString = NewString & Temp & vbNewLine
					End If
					If EOF(1) Then Exit Do
				Loop

				FileClose(1)
				FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
				PrintLine(1, NewString)
				FileClose(1)

				' Runs only when some CALC_START_OPERATION section lacked the stop call. Each
				' header met gets the call inserted after itself and the next three lines, e.g.
				' header, L1, L2, L3, CALL, then the rest unchanged.
				If TiltCircleVarName_A = "No" Then

					NewString = ""
					FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

					Do While Not EOF(1)
						Temp = LineInput(1)

						NewString = NewString & Temp & vbNewLine
						If Temp = ":SECTION=CALC_START_OPERATION" Then

							Temp = LineInput(1)
							NewString = NewString & Temp & vbNewLine
							Temp = LineInput(1)
							NewString = NewString & Temp & vbNewLine
							Temp = LineInput(1)
							NewString = NewString & Temp & vbNewLine
							NewString = NewString & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbNewLine

						End If
						If EOF(1) Then Exit Do

					Loop
					FileClose(1)
					FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
					PrintLine(1, NewString)
					FileClose(1)
				End If

				' A kinematics file is written only when chkMulti is unchecked and the first
				' cboMulti entry is selected. Its name swaps the last three characters of Path:
				' C:\P\ABC.SRC gives C:\P\ABC.kin.
				If chkMulti.CheckState <> System.Windows.Forms.CheckState.Checked Then
					If cboMulti.SelectedIndex = 0 Then


						length = Len(Path)

						TempMachSim = Strings.Left(Path, length - 3)

						TempMachSim = TempMachSim & "kin"

						'open kinematics file for writing
						FileOpen(1, TempMachSim, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

						' Nineteen lines in fixed order. First come axis and coordinate type. Then
						' three values each for the spindle, first rotary and second rotary
						' directions. Last come the base point, rotary limits and simulator name,
						' and these last eight carry trailing descriptive text.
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

						'close kinematic file
						FileClose(1)


					End If
				End If

				' Leaving here keeps the dialog code below for the cases the in-place test
				' excluded.
				Me.Cursor = System.Windows.Forms.Cursors.Default
				Exit Sub
			End If

			' The dialog offers only .SRC files and opens in the application's own directory.
			dlgSaveSave.Filter = "Source Files (*.SRC)|*.SRC"

			dlgSaveSave.InitialDirectory = My.Application.Info.DirectoryPath

			'Show filter index and initial directory
			dlgSaveSave.FilterIndex = 1

			'Trap error if dialog is cancelled
			On Error GoTo EndSave

			'Launch Save dialog box
			If dlgSaveSave.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
				' Cancel leaves without writing anything.
				Me.Cursor = System.Windows.Forms.Cursors.Default
				Exit Sub
			End If
			' Forward slashes become backslashes. A name containing & is refused with Msg14, and
			' the loop shows the dialog again.
			dlgSaveSave.FileName = Replace(dlgSaveSave.FileName, "/", "\")
			If InStr(1, dlgSaveSave.FileName, "&", CompareMethod.Text) <> 0 Then
				MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
			Else
				Exit Do
			End If

		Loop

		' The chosen name becomes the shared Path for this save and for later in-place saves.
		Path = dlgSaveSave.FileName
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.Text = Path

		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadMill()
		LoadDrill()
		LoadSetup()
		LoadAttributes()
		LoadGcode()

		Post = ""
		NewString = ""

		Post = "*HHM" & vbNewLine

		If HiedenhainStyle = "*ISO" Then

			Post = Post & "*ISO" & vbNewLine

		Else

			Post = Post & "*CONVERSATIONAL" & vbNewLine

		End If

		Post = Post & ":SYSTEM=MILL" & vbNewLine

		'--------------------------------------------------------------------------------
		'Header
		'==============================================================================
		For ParamIndex = 1 To 50
			'add header strings to post
			Post = Post & Header(ParamIndex)
		Next ParamIndex

		''''''''''''''''''''''''''''''''''''''''''      SEPARATE LIBRARY FILE SECTION

		'determine path pointing at template's library
		path1 = Len(dlgSaveSave.FileName)
		' Both lengths are the full name length, so LibPath is Left(name, 0), an empty string.
		' Temp2 swaps the last three characters for LIB: C:\P\NEW.SRC gives C:\P\NEW.LIB.
		path2 = Len(dlgSaveSave.FileName)

		Temp2 = Strings.Left(dlgSaveSave.FileName, path2 - 3)
		Temp2 = Temp2 & "LIB"

		GeneralLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
		LibPath = Strings.Left(dlgSaveSave.FileName, path1 - path2)
		Dim p As Integer

		' The library line in the source gets only the bare file name. The directory and its
		' trailing backslash are cut off and the extension is swapped, so C:\P\NEW.SRC gives
		' NEW.LIB.
		Dim pathRef As New System.IO.FileInfo(dlgSaveSave.FileName)

		DirPath = pathRef.DirectoryName

		DirPath = DirPath & "\"

		p = Len(DirPath)

		Velvitra.NewPostLibPath = Strings.Right(dlgSaveSave.FileName, path2 - p)

		'LIB inserted because program was saved as a C++ program, which becomes an SRC
		'and the save begins searching for SCX which are only SRC
		p = Len(Velvitra.NewPostLibPath)
		Velvitra.NewPostLibPath = Strings.Left(Velvitra.NewPostLibPath, p - 3)

		Velvitra.NewPostLibPath = Velvitra.NewPostLibPath & "LIB"
		Velvitra.NewSavePostPath = Velvitra.Path

		ConvertLibraryPath()
		Temp3 = "*-----------------------------------" & vbNewLine

		If chkProbe.Checked = True Then

			Post = Post & MODULE1.Machine & Temp3 & ":LIBRARY=" & MODULE1.NewProbeLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewPostLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewGeneralLibPath & vbNewLine & MODULE1.Attach & MODULE1.Setup
		Else
			Post = Post & MODULE1.Machine & Temp3 & ":LIBRARY=" & MODULE1.NewPostLibPath & vbNewLine & ":LIBRARY=" & MODULE1.NewGeneralLibPath & vbNewLine & MODULE1.Attach & MODULE1.Setup
		End If

		'--------------------------------------------------------------------------------
		'SECTION DrillOper
		'==============================================================================
		'add drill parameters to post
		For ParamIndex = 1 To 500
			Post = Post & DrillOper(ParamIndex)
		Next ParamIndex

		For ParamIndex = 1 To 500
			Post = Post & MODULE1.MillOper(ParamIndex)
		Next ParamIndex

		'this section converts tool file to include file for MDI program execution for ProCAM OEM only
		If Velvitra.Product = "ProCAM" Then
			ConvertIncludePath()
			Post = Post & MODULE1.ToolFile
		End If

		For ParamIndex = 0 To 27
			If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
				Post = Post & NoCodeSectionName(ParamIndex)
			Else

				Post = Post & SectionName(ParamIndex) & SectionNumber(ParamIndex)
			End If
		Next ParamIndex

		For ParamIndex = 110 To 110
			If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
				Post = Post & NoCodeSectionName(ParamIndex)
			Else
				Post = Post & SectionName(ParamIndex) _
				& SectionNumber(ParamIndex)
			End If
		Next ParamIndex

		For ParamIndex = 28 To 109
			If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
				Post = Post & NoCodeSectionName(ParamIndex)
			Else
				Post = Post & SectionName(ParamIndex) _
				& SectionNumber(ParamIndex)
			End If
		Next ParamIndex

		' Only a template saved in ISO style gets an extra RAPID_Z_MOVE_UP_DRILL section, placed
		' before the probe sections.
		If Template = "TEMPLATE" Then
			If HiedenhainStyle = "*ISO" Then
				Post = Post & "*" & vbNewLine
				Post = Post & ":SECTION=RAPID_Z_MOVE_UP_DRILL" & vbNewLine
				Post = Post & ":T:<N><G!:00><G:90><Z!><EOL>" & vbNewLine
			End If
		End If

		If chkProbe.Checked = True Then
			For ParamIndex = 127 To 160
				If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
					Post = Post & NoCodeSectionName(ParamIndex - 15)
				Else
					Post = Post & SectionName(ParamIndex - 15) _
					& _
			SectionNumber(ParamIndex)
				End If
			Next ParamIndex
		End If

		For ParamIndex = 0 To 200
			'add misc paramters
			If SavedSections(ParamIndex) = "" Then Exit For
			Post = Post & "*" & vbNewLine
			Post = Post & ":SECTION=" & MscSections(ParamIndex) & vbNewLine
			Post = Post & SavedSections(ParamIndex)
		Next

		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			Post = Post & "*" & vbNewLine
			Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
			Post = Post & ":T:<N><M:01><EOL>" & vbNewLine

		End If

		Post = Post & MODULE1.MiscSections & MODULE1.MiscPostParam & MODULE1.McodeGcodeParam

		For ParamIndex = 111 To 111
			'adds last section to post
			If SectionNumber(ParamIndex) = "" Or Strings.Left(SectionNumber(ParamIndex), 4) = "None" Or Strings.Left(SectionNumber(ParamIndex), 2) = vbNewLine Then
				Post = Post & NoCodeSectionName(ParamIndex) _
				& vbNewLine & "*END COMMENTS"
			Else
				Post = Post & SectionName(ParamIndex) _
				& SectionNumber(ParamIndex) & vbNewLine & "*END COMMENTS"
			End If
		Next ParamIndex

		' EndSave, set before the dialog, is still the active handler here, so a failure opening
		' the file goes there. From the next statement on, errors go to ERR_Handler.
		FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

		On Error GoTo ERR_Handler
		PrintLine(1, Post)
		FileClose(1)
		'----
		Temp = ""
		PostString = ""
		FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

		On Error GoTo ERR_Handler

		'force a hard return on lines that end with "<EOL>*", in case program was not
		'run thru HUG (for programs that are added by a VAR ( or MEM command)'

		Do While Not EOF(1)
			Temp = LineInput(1)
			length = Len(Temp)
			If Strings.Right(Temp, 6) = "<EOL>*" Then
				Temp = Strings.Left(Temp, length - 1)
				PostString = PostString & Temp & vbNewLine & "*" & vbNewLine
			Else
				PostString = PostString & Temp & vbNewLine
			End If
		Loop

		FileClose(1)

		FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
		On Error GoTo ERR_Handler
		PrintLine(1, PostString)
		FileClose(1)

		' OldLibPath equals Temp2, the new library's full path, because LibPath is empty here. All
		' three library passes write to it, while LibPath next names the library to copy from.
		OldLibPath = LibPath & Temp2

		'The following lines are to overcome a problem with the library file
		'which is a problem with the save as function not producing an upper case LIB file name
		'in the *OLDSOURCE path and prevents the save procedure from re-saving this file.
		'OLDSOURCE didn't become updated because HUG saved program as a .CPP file before
		'saving as a .SRC, and the "OLDSOURCE" line was not updated to .SRC extension
		If Template = "TEMPLATE" Then

			' A template copies the master library named in txtLibrary and is then marked
			' NO_TEMPLATE, so the next SaveFile call saves in place. Otherwise the source is
			' OldSource with its last three characters swapped for LIB.
			LibPath = GeneralLibPath & txtLibrary.Text
			Template = "NO_TEMPLATE"
			FileLibPath = LibPath

		Else
			path1 = Len(OldSource)

			LibPath = Strings.Left(OldSource, path1 - 3)
			LibPath = LibPath & "LIB"
			FileLibPath = LibPath
		End If


		TiltCircleVarName_A = "Yes"

		'check for probe in library and "A" named CIRCLE variable
		FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

		' The same A pass and stop-call check as the in-place branch, but the result is written to
		' the new library rather than the file it was read from.
		Do While Not EOF(1)
			Temp = LineInput(1)
			If Temp = ":ATTRNAME=A" Then
				NewString = NewString & Temp & vbNewLine
				For ParamIndex = 1 To 10

					Temp = LineInput(1)

					If Strings.Left(Temp, 11) = ":ATTRCFUNC=" Then NewString = NewString & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbNewLine

					If Strings.Left(Temp, 17) = ":WORD_ADDRESS_BEF" Then
						NewString = NewString & ":WORD_ADDRESS_BEF=|" & txtTilt(1).Text & vbNewLine
						Temp = LineInput(1)
						If Temp = ":ATTREND" Then
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine
							NewString = NewString & Temp & vbNewLine
							Exit For
						ElseIf Strings.Left(Temp, 17) = ":WORD_ADDRESS_AFT" Then
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine
						Else
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbNewLine & Temp & vbNewLine
						End If
					Else
						If Strings.Left(Temp, 11) <> ":ATTRCFUNC=" Then NewString = NewString & Temp & vbNewLine
						If Temp = ":ATTREND" Then Exit For
					End If
				Next ParamIndex
			Else
				If Temp = ":SECTION=CALC_START_OPERATION" Then
					TiltCircleVarName_A = "No"

					NewString = NewString & Temp & vbNewLine

					For ParamIndex = 1 To 200
						Temp = LineInput(1)
						If Temp = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
							TiltCircleVarName_A = "Yes"
							Exit For
						Else
							NewString = NewString & Temp & vbNewLine
						End If
						If EOF(1) Then Exit For
					Next ParamIndex

					If EOF(1) And TiltCircleVarName_A = "No" Then Exit Do
					If TiltCircleVarName_A = "No" Then Continue Do
				End If
				NewString = NewString & Temp & vbNewLine
			End If
			If EOF(1) Then Exit Do
		Loop

		FileClose(1)


		' txtLibrary now holds the new library's full path, which has the same length as Path. On
		' the next in-place save the prefix arithmetic therefore gives an empty prefix and this
		' same path.
		LibPath = OldLibPath
		txtLibrary.Text = Temp2

		txtLibrary.Refresh()
		FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
		PrintLine(1, NewString)
		FileClose(1)
		NewString = ""
		LibPath = OldLibPath

		' The B pass and the stop-call pass now work only on the copied library.
		FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

		Do While Not EOF(1)
			Temp = LineInput(1)
			If Temp = ":ATTRNAME=B" Then
				NewString = NewString & Temp & vbNewLine
				For ParamIndex = 1 To 10

					If EOF(1) Then Exit For
					Temp = LineInput(1)

					If Strings.Left(Temp, 11) = ":ATTRCFUNC=" Then NewString = NewString & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbNewLine
					If Strings.Left(Temp, 17) = ":WORD_ADDRESS_BEF" Then
						NewString = NewString & ":WORD_ADDRESS_BEF=|" & txtRotate(1).Text & vbNewLine
						Temp = LineInput(1)
						If Temp = ":ATTREND" Then
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine
							NewString = NewString & Temp & vbNewLine
							Exit For
						ElseIf Strings.Left(Temp, 17) = ":WORD_ADDRESS_AFT" Then
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine
						Else
							NewString = NewString & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbNewLine & Temp & vbNewLine
						End If
					Else
						If Strings.Left(Temp, 11) <> ":ATTRCFUNC=" Then NewString = NewString & Temp & vbNewLine
						If Temp = ":ATTREND" Then Exit For
					End If
				Next ParamIndex
			Else
				NewString = NewString & Temp & vbNewLine
			End If
			If EOF(1) Then Exit Do
		Loop


		FileClose(1)
		LibPath = OldLibPath
		FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
		PrintLine(1, NewString)
		FileClose(1)

		If TiltCircleVarName_A = "No" Then

			NewString = ""
			FileOpen(1, LibPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

			Do While Not EOF(1)
				Temp = LineInput(1)

				NewString = NewString & Temp & vbNewLine
				If Temp = ":SECTION=CALC_START_OPERATION" Then

					Temp = LineInput(1)
					NewString = NewString & Temp & vbNewLine
					Temp = LineInput(1)
					NewString = NewString & Temp & vbNewLine
					Temp = LineInput(1)
					NewString = NewString & Temp & vbNewLine
					NewString = NewString & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbNewLine

				End If
				If EOF(1) Then Exit Do

			Loop
			FileClose(1)
			FileOpen(1, LibPath, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
			PrintLine(1, NewString)
			FileClose(1)
		End If

		' Same kinematics rule and naming as the in-place branch, based on the newly chosen Path.
		If chkMulti.CheckState <> System.Windows.Forms.CheckState.Checked Then
			If cboMulti.SelectedIndex = 0 Then


				length = Len(Path)

				TempMachSim = Strings.Left(Path, length - 3)

				TempMachSim = TempMachSim & "kin"

				'open kinematics file for writing

				FileOpen(1, TempMachSim, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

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

				'close kinematic file
				FileClose(1)


			End If
		End If

		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub

' Reached from errors raised while EndSave is the active handler, from the dialog call up to
' opening the output file. No file is closed here.
EndSave:
		Me.Cursor = System.Windows.Forms.Cursors.Default
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Exit Sub


' Target of any failure after the first source file is opened in either branch, including the
' library passes and the .kin write.
ERR_Handler:

		' After the message, the open file is closed and the save stops, so no remaining save
		' steps run after a failed file operation.
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Exit Sub
	End Sub


End Class
