Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	Sub SaveFileAs()
		Dim Index As Integer
		Dim Holdback As String
		Dim LibText As String
		Dim LibPath As String
		Dim PathLength As Short
		Dim KinPath As String
		Dim WasPresent As String
		Dim PostLongPath As String
		Dim PostPath As String
		Dim SaveLibPath As String
		Dim PostLibPath As String
		Dim Divider As String
		Dim Size As Short
		Dim Length As Short
		Dim Answer As Short
		Dim Save As String
		Dim ProbeLibPath As String
		Do 
			LibText = ""
			ProbeLibPath = ""
			' Remembers the post that was open before this save, and only once. The library is
			' later read from OldSource's .LIB even though Path is replaced by the new name.
			If Template <> "TEMPLATE" Then
				If OldSource = "" Then
					OldSource = Path
				End If
			End If

			dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
			dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
			dlgSaveAsSave.FilterIndex = 1
			' The dialog runs under CancelSaveAs, so an error while it is shown leaves the routine
			' without saving.
			On Error GoTo CancelSaveAs
			If dlgSaveAsSave.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
				Cursor = System.Windows.Forms.Cursors.Default
				Exit Sub
			End If
			dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
			' Names containing "&" are refused, and the loop asks again.
			If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) Then
				MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
			Else
				Path = dlgSaveAsSave.FileName
				' Existing-file test: if the chosen file cannot be opened for reading, the error
				' jumps to Resume1 and the save goes ahead. If it opens, the user is asked to
				' overwrite; Yes leaves the loop and No shows the dialog again.
				On Error GoTo Resume1
				FileOpen(1, Path, OpenMode.Input)
				Holdback = LineInput(1)
				FileClose(1)
				Answer = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, Msg13)
				If Answer = MsgBoxResult.Yes Then Exit Do
			End If
		Loop 
Resume1:
		' Control arrives here from an error jump with no Resume, so the pending error is cleared
		' first. Without that, Error_Handler could not trap later errors.
		On Error GoTo -1
		On Error GoTo Error_Handler
		' Closes the probe file in case the open succeeded and a later step failed.
		FileClose(1)
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.Text = Path
		' All Load routines run before any joining, so the strings appended below are only read
		' after they have run.
		LoadMachine()
		LoadHeader()
		LoadMisc()
		LoadMill()
		LoadDrill()
		LoadSetup()
		LoadAttributes()
		LoadGcode()
		Post = ""
		LibText = ""
		' Post starts with fixed tags; ISO or conversational depends on HiedenhainStyle.
		Post = "*HHM" & vbCrLf
		If HiedenhainStyle = "*ISO" Then
			Post = Post & "*ISO" & vbCrLf
		Else
			Post = Post & "*CONVERSATIONAL" & vbCrLf
		End If
		Post = Post & ":SYSTEM=MILL" & vbCrLf
		For Index = 1 To 50
			Post = Post & Header(Index)
		Next Index
		' Size and Length both hold the full name's length, so LibPath below is empty and
		' PostLongPath later equals PostLibPath: the chosen path with "SRC" replaced by "LIB".
		Size = Len(dlgSaveAsSave.FileName)
        Length = Len(dlgSaveAsSave.FileName)
        PostLibPath = VB.Left(dlgSaveAsSave.FileName, Length - 3)
        PostLibPath = PostLibPath & "LIB"
		SaveLibPath = My.Application.Info.DirectoryPath
		SaveLibPath = SaveLibPath & "\MasterLibraryFiles\"

        LibPath = VB.Left(dlgSaveAsSave.FileName, Size - Length)

		Dim PostFile As New FileInfo(dlgSaveAsSave.FileName)
      ProbeLibPath = PostFile.DirectoryName
      ProbeLibPath = ProbeLibPath & "\"

    Dim Total As Integer = Len(ProbeLibPath)

    ' Cuts the folder off and swaps the extension. For "C:\Posts\Mill.SRC" (17 chars),
    ' ProbeLibPath is "C:\Posts\" (9), Right gives "Mill.SRC", and the result is "Mill.LIB".
    NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, Length - Total)
    Total = Len(NewPostLibPath)
    NewPostLibPath = VB.Left(NewPostLibPath, Total - 3)
    NewPostLibPath = NewPostLibPath + "LIB"

		' NewPostLibPath and NewSavePostPath are set before ConvertLibraryPath. NewProbeLibPath
		' and NewGeneralLibPath are read right after it.
		NewSavePostPath = dlgSaveAsSave.FileName
		ConvertLibraryPath()

		Divider = "*-----------------------------------" & vbCrLf
        ' The probe library line is emitted only when chkProbe is checked, and always ahead of the
        ' post and general libraries.
        If chkProbe.Checked = True Then
            Post = Post & Machine & Divider & ":LIBRARY=" & NewProbeLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        Else
            Post = Post & Machine & Divider & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        End If

        For Index = 1 To 500
            Post = Post & DrillOper(Index)
        Next Index

        For Index = 1 To 500
            Post = Post & MillOper(Index)
        Next Index

		If Product = "ProCAM" Then
			ConvertIncludePath()
            Post = Post & ToolFile
		End If


		' A section counts as empty when its text is empty, starts with "None", or starts with a
		' line break; it then gets NoCodeSectionName instead of name plus code. Sections go out in
		' the order 0–27, 110, 28–109.
		For Index = 0 To 27
			If SectionNumber(Index) = "" Or VB.Left(SectionNumber(Index), 4) = "None" Or VB.Left(SectionNumber(Index), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(Index)
			Else
				Post = Post & SectionName(Index) & SectionNumber(Index)
			End If

		Next Index


		For Index = 110 To 110
			If SectionNumber(Index) = "" Or VB.Left(SectionNumber(Index), 4) = "None" Or VB.Left(SectionNumber(Index), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(Index)
			Else
				Post = Post & SectionName(Index) & SectionNumber(Index)
			End If
		Next Index

		For Index = 28 To 109
			If SectionNumber(Index) = "" Or VB.Left(SectionNumber(Index), 4) = "None" Or VB.Left(SectionNumber(Index), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(Index)
			Else
				Post = Post & SectionName(Index) & SectionNumber(Index)
			End If
		Next Index

		' Template saves in ISO style get a fixed RAPID_Z_MOVE_UP_DRILL section.
		If Template = "TEMPLATE" Then
			If HiedenhainStyle = "*ISO" Then
				Post = Post & "*" & vbCrLf
				Post = Post & ":SECTION=RAPID_Z_MOVE_UP_DRILL" & vbCrLf
				Post = Post & ":T:<N><G!:00><G:90><Z!><EOL>" & vbCrLf
			End If
		End If
        If chkProbe.Checked = True Then
            ' Probe code lives at 127–160 but takes its names from 15 slots lower, so code 127
            ' pairs with name 112.
            For Index = 127 To 160
                If SectionNumber(Index) = "" Or VB.Left(SectionNumber(Index), 4) = "None" Or VB.Left(SectionNumber(Index), 2) = vbCrLf Then
                    Post = Post & NoCodeSectionName(Index - 15)
                Else
                    Post = Post & SectionName(Index - 15) & SectionNumber(Index)
                End If
            Next Index
        End If

		' User-added sections are written until the first empty SavedSections entry, with at most
		' 201 entries.
		For Index = 0 To 200
			If SavedSections(Index) = "" Then Exit For
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=" & MscSections(Index) & vbCrLf
			Post = Post & SavedSections(Index)
		Next Index

		' An OPTIONAL_STOP section is added when either chkOperCW(1) or chkOperCW(2) is checked.
		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			Post = Post & "*" & vbCrLf
			Post = Post & ":SECTION=OPTIONAL_STOP" & vbCrLf
			Post = Post & ":T:<N><M:01><EOL>" & vbCrLf
		End If

		Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
		' Section 111 always comes last and is closed by "*END COMMENTS".
		For Index = 111 To 111
			If SectionNumber(Index) = "" Or VB.Left(SectionNumber(Index), 4) = "None" Or VB.Left(SectionNumber(Index), 2) = vbCrLf Then
				Post = Post & NoCodeSectionName(Index) & vbCrLf & "*END COMMENTS"
			Else
				Post = Post & SectionName(Index) & SectionNumber(Index) & vbCrLf & "*END COMMENTS"
			End If
		Next Index

		FileOpen(1, Path, OpenMode.Output)
		' Error_Handler shows a message and stops the save, so the later library and kinematics
		' steps do not run after a failed write.
		On Error GoTo Error_Handler
		PrintLine(1, Post)

		FileClose(1)
		Holdback = ""
		Save = ""
		' Second pass over the written file. A line ending in "<EOL>*" loses its last character
		' and is followed by a separate "*" line, so ":T:<N><M:01><EOL>*" becomes two lines.
		FileOpen(1, Path, OpenMode.Input)
		On Error GoTo Error_Handler
		Do Until EOF(1)
			Holdback = LineInput(1)
			Size = Len(Holdback)
			If VB.Right(Holdback, 6) = "<EOL>*" Then
				Holdback = VB.Left(Holdback, Size - 1)
				Save = Save & Holdback & vbCrLf & "*" & vbCrLf
			Else
				Save = Save & Holdback & vbCrLf
			End If
		Loop 
		FileClose(1)
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo Error_Handler
		PrintLine(1, Save)
		FileClose(1)
		PostLongPath = LibPath & PostLibPath
        ' A template save reads the master library named in txtLibrary and clears the TEMPLATE
        ' mode, so later saves take the library from OldSource.
        If Template = "TEMPLATE" Then
            LibPath = SaveLibPath & txtLibrary.Text
            Template = "NO_TEMPLATE"
            PostPath = LibPath
        Else
            Size = Len(OldSource)
            LibPath = VB.Left(OldSource, Size - 3)
            LibPath = LibPath & "LIB"
            PostPath = LibPath
        End If

		' WasPresent only turns "No" when a CALC_START_OPERATION section lacks the program-stop
		' call. If no such section exists, the insertion pass never runs.
		WasPresent = "Yes"
		FileOpen(1, LibPath, OpenMode.Input)
		Do Until EOF(1)
			Holdback = LineInput(1)
			' Within an A attribute block of up to 10 lines, the ATTRCFUNC line is replaced by the
			' fixed CALC_ROT_ANGLE_A call. WORD_ADDRESS_BEF is set from txtTilt(1), and a
			' WORD_ADDRESS_AFT from txtTilt(2) is always written right after it.
			If Holdback = ":ATTRNAME=A" Then
				LibText = LibText & Holdback & vbCrLf
				For Index = 1 To 10
					Holdback = LineInput(1)
					If VB.Left(Holdback, 11) = ":ATTRCFUNC=" Then
						LibText = LibText & ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" & vbCrLf
					End If
					If VB.Left(Holdback, 17) = ":WORD_ADDRESS_BEF" Then
                LibText = LibText & ":WORD_ADDRESS_BEF=|" & txtTilt(1).Text & vbCrLf
                Holdback = LineInput(1)
                If Holdback = ":ATTREND" Then
                    LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbCrLf
                    LibText = LibText & Holdback & vbCrLf
                    Exit For
                Else
                    If VB.Left(Holdback, 17) = ":WORD_ADDRESS_AFT" Then
                        LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbCrLf
                    Else
                        ' The line after BEF was neither ATTREND nor an AFT line, so the new AFT
                        ' line goes first and that line is kept.
                        LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text & vbCrLf & Holdback & vbCrLf
                    End If
                End If
                Else
                    If VB.Left(Holdback, 11) <> ":ATTRCFUNC=" Then LibText = LibText & Holdback & vbCrLf
                    If Holdback = ":ATTREND" Then Exit For
                End If
            Next Index
			Else
                ' Copies the section until the program-stop call. When the call is found, the
                ' outer step below appends it. When it is missing, the loop either exits at end of
                ' file or continues without appending the last line twice.
                If Holdback = ":SECTION=CALC_START_OPERATION" Then
                    WasPresent = "No"
                    LibText = LibText & Holdback & vbCrLf
                    For Index = 1 To 200
                        Holdback = LineInput(1)
                        If Holdback = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
                            WasPresent = "Yes"
                            Exit For
                        Else
                            LibText = LibText & Holdback & vbCrLf
                            If EOF(1) Then Exit For
                        End If
                    Next Index

                    If EOF(1) And WasPresent = "No" Then Exit Do
                    If WasPresent = "No" Then Continue Do

                End If
                LibText = LibText & Holdback & vbCrLf
            End If
            If EOF(1) Then Exit Do
        Loop 
        FileClose(1)

		' The first pass writes to the new library path, and txtLibrary then shows that path. The
		' second pass reads its input from this output.
		LibPath = PostLongPath
		txtLibrary.Text = PostLibPath
		txtLibrary.Refresh()
		FileOpen(1, LibPath, OpenMode.Output)
		PrintLine(1, LibText)
		FileClose(1)


		'This is for the last ATTRIBUTE
		LibText = ""
		LibPath = PostLongPath


		FileOpen(1, LibPath, OpenMode.Input)
		Do Until EOF(1)
			Holdback = LineInput(1)
			' Same rewrite as for A, for the B attribute, using CALC_ROT_ANGLE_B and the txtRotate
			' boxes. EOF is checked before each read here.
			If Holdback = ":ATTRNAME=B" Then
				LibText = LibText & Holdback & vbCrLf
				For Index = 1 To 10
					If EOF(1) Then Exit For
					Holdback = LineInput(1)
					If VB.Left(Holdback, 11) = ":ATTRCFUNC=" Then
						LibText = LibText & ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" & vbCrLf
					End If
					If VB.Left(Holdback, 17) = ":WORD_ADDRESS_BEF" Then
                LibText = LibText & ":WORD_ADDRESS_BEF=|" & txtRotate(1).Text & vbCrLf 'End of Word Address Before
                Holdback = LineInput(1)
                If Holdback = ":ATTREND" Then
                    LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbCrLf
                    LibText = LibText & Holdback & vbCrLf
                    Exit For
                Else
                    If VB.Left(Holdback, 17) = ":WORD_ADDRESS_AFT" Then
                        LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbCrLf
                    Else
                        LibText = LibText & ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text & vbCrLf & Holdback & vbCrLf 'End of Word Address After
                    End If
                End If
                Else
                    If VB.Left(Holdback, 11) <> ":ATTRCFUNC=" Then LibText = LibText & Holdback & vbCrLf
                    If Holdback = ":ATTREND" Then Exit For
                End If
            Next Index
			Else
                LibText = LibText & Holdback & vbCrLf
            End If
            If EOF(1) Then Exit Do
        Loop 
        FileClose(1)

		LibPath = PostLongPath
		FileOpen(1, LibPath, OpenMode.Output)
		PrintLine(1, LibText)
		FileClose(1)

		' Third pass, only when the call was missing. The call is inserted after the three lines
		' that follow the CALC_START_OPERATION header.
		If WasPresent = "No" Then
			LibText = ""
			FileOpen(1, LibPath, OpenMode.Input)
			Do Until EOF(1)

				Holdback = LineInput(1)
				LibText = LibText & Holdback & vbCrLf
				If Holdback = ":SECTION=CALC_START_OPERATION" Then
					Holdback = LineInput(1)
					LibText = LibText & Holdback & vbCrLf
					Holdback = LineInput(1)
					LibText = LibText & Holdback & vbCrLf
					Holdback = LineInput(1)
					LibText = LibText & Holdback & vbCrLf
					LibText = LibText & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
				End If
				If EOF(1) Then Exit Do
			Loop 
			FileClose(1)
			FileOpen(1, LibPath, OpenMode.Output)
			PrintLine(1, LibText)
			FileClose(1)
		End If

		' A .kin file with the same base name is written only when chkMulti is unchecked and the
		' first cboMulti entry is selected. Its 19 lines are positional, so their order must stay
		' as it is.
		If chkMulti.CheckState <> System.Windows.Forms.CheckState.Checked Then
			If cboMulti.SelectedIndex = 0 Then

                PathLength = Len(Path)
                KinPath = VB.Left(Path, PathLength - 3)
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
        End If
        Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
CancelSaveAs:
        Exit Sub
' Shows the error, closes file 1 and restores the cursor; no later step runs after a failure.
Error_Handler:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        FileClose(1)
        Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
    End Sub

    Sub CutFile()
        ' Nothing happens when no text is selected, so no undo entry is made.
        If txtWindow.SelectedText = "" Then Exit Sub
        Dim F As Integer
        F = 0
        ' The text from before the edit goes into the first empty Undolist slot among 0–20. If all
        ' 21 slots are full, no undo entry is stored.
        Do
            If Undolist(F) = "" Then
                Undolist(F) = txtWindow.Text
                Exit Do
            Else
                F = F + 1
            End If
        Loop Until F > 20
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtWindow.SelectedText)
        txtWindow.SelectedText = ""
        ' The edited window text is stored back as the code of the section being edited.
        SectionNumber(SectionCount) = txtWindow.Text
    End Sub

    Sub PasteFile()
        Dim F As Integer
        F = 0
        Do
            If Undolist(F) = "" Then
                Undolist(F) = txtWindow.Text
                Exit Do
            Else
                F = F + 1
            End If
        Loop Until F > 20
        'When pasting the text, make sure that is replaces the selected text.
        txtWindow.SelectedText = My.Computer.Clipboard.GetText()
        SectionNumber(SectionCount) = txtWindow.Text
    End Sub
End Class
