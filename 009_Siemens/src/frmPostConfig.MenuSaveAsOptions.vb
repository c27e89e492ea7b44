' Menu and option-button handlers for a Siemens lathe post-processor configuration form. Save As
' does the main work: it builds the shared Post string from the form's loaded values and writes it
' to the chosen .SRC file. It then re-reads that file to split operation-loop lines, and copies a
' companion .LIB file next to the new source, adjusting the CALC_POST_PROGRAM_STOP call. Every
' file operation uses file number 1, so each open must be closed before the next one. The option
' handlers write header or misc code snippets into preview text boxes, and their KeyPress handlers
' move focus on Return.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form


	Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
		Dim Clicked As Short
		Dim ProcessId As Integer
		
		Clicked = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "")
		
        ' Yes saves first and Cancel aborts. Any other answer goes on to restart the program
        ' without saving.
        If Clicked = vbYes Then SaveFile()

        If Clicked = vbCancel Then Exit Sub

        Direct = My.Application.Info.DirectoryPath
		' Direct keeps only the drive prefix of the application folder, e.g. "C:\Tools\Post" gives
		' "C:".
		Direct = Microsoft.VisualBasic.Left(Direct, 2)
        ' Starts a fresh post.exe from the application folder. The End below then terminates this
        ' process, so anything not saved above is lost.
        ProcessId = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
		End
	End Sub

	Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
		Dim Clicked As Short
		
		Clicked = MsgBox(Msg34 & " ( " & Me.Text & " )", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "")
		
		If Clicked = vbYes Then SaveFile()
		
		If Clicked = vbCancel Then Exit Sub
		
		' The current caption is kept in OldSource before OpenFile replaces it, so a later Save As
		' can derive the previous .LIB path from it.
		OldSource = Me.Text
		OpenFile()
		
	End Sub

	Public Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click
		Dim Count As Integer
		
		' Undolist holds up to 21 snapshots (slots 0-20), and the first empty slot takes the whole
		' text before the paste. When all slots are full no snapshot is stored, but the paste
		' still happens.
		For Count = 0 To 20
			If Undolist(Count) = "" Then
				
				Undolist(Count) = txtWindow.Text
				Exit For
			End If
		Next Count
        txtWindow.SelectedText = My.Computer.Clipboard.GetText
	End Sub

	Public Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click
        ' Fonts are reapplied only when the dialog returns Cancel.
        If frmPreferences.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            ApplyFonts()
        End If
    End Sub

	Public Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
		' An EXTERNAL_TEMPLATE source always goes through the Save As path, which writes a new
		' .SRC and .LIB pair; any other source is saved in place.
		If Template = "EXTERNAL_TEMPLATE" Then
			SaveFileAs()
		Else
            SaveFile()
		End If
	End Sub

	Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
		Dim Line As String
		Dim LineData As String
		Dim Count As Integer
		Dim CamLib, TempLib, TempLibSave As String
		Dim CurrentTemplate, FinalTemplate As String
		Dim PathLen, NameLen As Short
		Dim ANSW As Short
		Dim SaveDirectoryPath As String
		
' Re-entry point: the dialog reopens here when the name contains "&" or the user declines to
' overwrite.
Loop2: 
		LineData = ""
		SaveDirectoryPath = ""
		'Set the current template to its original status or at all times
		If Template <> "TEMPLATE" Then
			' OldSource falls back to the current Path only when it is empty and the source is not
			' a template. Later it decides which .LIB file is copied.
			If OldSource = "" Then
				OldSource = Path
			End If
		End If
		
		'Set up the file dialog box
		dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
		dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
		dlgSaveAsSave.FilterIndex = 1
		'Show the file dialog box
		On Error GoTo Canceled
        ' Cancel restores the cursor and leaves before anything is written.
        If dlgSaveAsSave.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Me.Cursor = Cursors.Default
			Exit Sub
        End If
        dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")

        ' A name containing "&" is refused with a message and the dialog is shown again.
        If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) Then
            MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
            GoTo Loop2
        Else
            'The new path is set equal to the file name box
            Path = dlgSaveAsSave.FileName
            'If the file already exists then a dialog box appears
            On Error GoTo Already_Exists
            ' This open acts as an existence check. If the file cannot be opened, the error jumps
            ' straight to Already_Exists and the save continues without a prompt. If it opens, the
            ' user must confirm the overwrite, and No reopens the dialog.
            Microsoft.VisualBasic.FileOpen(1, Path, OpenMode.Input)
            If Not EOF(1) Then Line = LineInput(1)
            FileClose(1)
            ANSW = MsgBox(Msg3 & Path & vbNewLine & vbNewLine & Msg33, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton1, Msg13)
            If ANSW <> vbYes Then GoTo Loop2
        End If
Already_Exists: 
        ' On Error GoTo -1 clears the pending error from the existence check, so the Errs handler
        ' set next can trap later errors.
        On Error GoTo -1
        On Error GoTo Errs
        Me.Cursor = Cursors.WaitCursor
        Me.Text = Path

        ' These loaders run before Post is built, which reads Header, Machine, Attach, Setup,
        ' LatheOper and the section arrays.
        LoadMachine()

        LoadHeader()

        LoadMisc()

        LoadLathe()

        LoadSetup()

        LoadAttributes()

        LoadGcode()

        Post = ""
        ' The first two lines are the fixed header and the SYSTEM line chosen by the axis option.
        Post = "*SIEMENST" & vbNewLine
        If opt2Axis.Checked Then
            Post = Post & ":SYSTEM=LATHE" & vbCrLf
        Else
            Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
        End If

        ' Header entries 1-50 are joined in order, and empty entries add nothing.
        For Count = 1 To 50
            Post = Post & Header(Count)
        Next Count

        'Converts the LIB path into subroutine path using the new file name specified
        PathLen = Len(dlgSaveAsSave.FileName)
        'We find the Directory for the new source file
        NameLen = Len(dlgSaveAsSave.FileName) 'get  length of name
        ' The last three characters are replaced by LIB, e.g. "D:\posts\lathe.SRC" (18 characters)
        ' keeps "D:\posts\lathe." and becomes "D:\posts\lathe.LIB".
        FinalTemplate = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, NameLen - 3)
        FinalTemplate = FinalTemplate & "LIB"
        CurrentTemplate = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

        ' PathLen and NameLen both hold the full name length, so this yields an empty string and
        ' TempLib later equals FinalTemplate.
        CamLib = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, PathLen - NameLen)
        Dim LineCount As Integer
        Dim DirInfo As System.IO.FileInfo
        DirInfo = New System.IO.FileInfo(dlgSaveAsSave.FileName)
        SaveDirectoryPath = DirInfo.DirectoryName
        SaveDirectoryPath = SaveDirectoryPath & "\"

        ' With "D:\posts\lathe.SRC", SaveDirectoryPath is "D:\posts\" (9 characters), so the right
        ' 18-9 characters give "lathe.SRC", which becomes "lathe.LIB", a bare file name with no
        ' folder.
        LineCount = Len(SaveDirectoryPath)

        '      NewPostLibary, not a path
        NewPostLibPath = Microsoft.VisualBasic.Right(dlgSaveAsSave.FileName, NameLen - LineCount)
        LineCount = Len(NewPostLibPath)
        NewPostLibPath = Microsoft.VisualBasic.Left(NewPostLibPath, LineCount - 3)
        NewPostLibPath = NewPostLibPath & "LIB"

        '      NewSavePostPath is the complete path to the processor that is being saved;
        '      e.g. C:\PTC\WF3\Common_Files\text\library\popt\s_op_postpro3.src
        NewSavePostPath = dlgSaveAsSave.FileName
        ' Runs once NewPostLibPath and NewSavePostPath are set, before NewGeneralLibPath is
        ' written into the second :LIBRARY= line.
        ConvertLibraryPath()

        Dim CRLF As String

        ' Despite its name, CRLF is a dashed separator comment line followed by a line break.
        CRLF = "*-----------------------------------" & vbNewLine

        ' Two :LIBRARY= lines follow the machine block: the new post's own .LIB name, then the
        ' general library.
        Post = Post & Machine & CRLF & ":LIBRARY=" & NewPostLibPath & vbNewLine & ":LIBRARY=" & NewGeneralLibPath & vbNewLine
        Post = Post & Attach & Setup

        ' All 500 LatheOper entries are appended, and empty ones contribute nothing.
        For Count = 1 To 500
            Post = Post & LatheOper(Count)
        Next Count

        'NC Checklists
        If Product = "ProCAM" Then
            ' Only for ProCAM, ConfigureTools and ConvertIncludePath run before ToolFile is
            ' appended.
            ConfigureTools()
            ConvertIncludePath()
            Post = Post & ToolFile
        End If

        ' Sections 0-45: "None" writes only the section name without code; otherwise the name is
        ' followed by its code. Index 46 is written last, below.
        For Count = 0 To 45
            If SectionNumber(Count) = "None" Then
                Post = Post & NoCodeSectionName(Count)
            Else
                Post = Post & SectionName(Count) & SectionNumber(Count)
            End If

        Next Count
        ' SavedSections is read up to its first empty entry. Each entry gets a "*" line and a
        ' :SECTION= header named from MscSections. A body equal to "None" plus a line break is
        ' left out, so only the header remains.
        For Count = 0 To 200
            If SavedSections(Count) = "" Then
                Exit For
            End If

            Post &= "*" & vbNewLine
            Post = Post & ":SECTION=" & MscSections(Count) & vbNewLine
            If SavedSections(Count) <> "None" & vbNewLine Then
                Post = Post & SavedSections(Count)
            End If
        Next Count
        'Insert OPTIONAL_STOP and PROGRAM_STOP  if PS or OS checked - UL905
        If (chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked) Or (chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked) Then
            ' When either chkOperCW(1) or chkOperCW(2) is checked, fixed PROGRAM_STOP (M:00) and
            ' OPTIONAL_STOP (M:01) sections are appended.
            Post &= "*" & vbNewLine
            Post = Post & ":SECTION=PROGRAM_STOP" & vbNewLine
            Post = Post & ":T:<N><M:00><EOL>" & vbNewLine
            Post = Post & "*" & vbNewLine
            Post = Post & ":SECTION=OPTIONAL_STOP" & vbNewLine
            Post = Post & ":T:<N><M:01><EOL>" & vbNewLine
        End If

        Post = Post & MiscSections & MiscPostParam & McodeGcodeParam

        For Count = 46 To 46
            ' The loop runs once, for index 46. An empty value, a value starting with "None" or
            ' one starting with a line break counts as having no code. Either branch closes the
            ' file with *END COMMENTS.
            If SectionNumber(Count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(Count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(Count), 2) = vbNewLine Then
                Post = Post & NoCodeSectionName(Count) & vbNewLine & "*END COMMENTS"
            Else
                Post = Post & SectionName(Count) & SectionNumber(Count) & vbNewLine & "*END COMMENTS"
            End If
        Next Count

        'The source file is opened
        Microsoft.VisualBasic.FileOpen(1, Path, OpenMode.Output)
        'The input lines prepared to be written are printed
		On Error GoTo Errs
		' PrintLine adds one trailing line break after the whole Post string.
		PrintLine(1, Post)
		FileClose(1)
		Line = ""
		
		'UL1540 - post processors were writing random characters where they shouldn't.  This was the result of the
		' legacy posts not formatting their files correctly.
		
		'UL1078 removes the blank lines between NC Checklists operations
		
		Dim NewPostProcessor As String
		NewPostProcessor = ""
		
		'Open the file again so we can read each line
		FileOpen(1, Path, OpenMode.Input)
        'The input lines are read one by one from the file
		On Error GoTo Errs
		' Second pass over the written file. A line ending in "<EOL>*" is split so that the "*"
		' stands on its own line, e.g. ":T:<N><M:00><EOL>*" becomes ":T:<N><M:00><EOL>" followed
		' by "*".
		Do Until EOF(1)
			Line = LineInput(1)
			PathLen = Len(Line)
			'Checks to see if the line ends with "<EOL>*". If so, it is an operation loop. Write it in the new string
			If Microsoft.VisualBasic.Right(Line, 6) = "<EOL>*" Then
				' Left with length minus one drops only the final "*" and keeps the "<EOL>".
				Line = Microsoft.VisualBasic.Left(Line, PathLen - 1)
				NewPostProcessor = NewPostProcessor & Line & vbNewLine & "*" & vbNewLine
			Else 'Not operation loop. Write to the new string
				NewPostProcessor = NewPostProcessor & Line & vbNewLine
			End If
		Loop 
		FileClose(1)
		
		'Now we have a string with all the lines minus the extra cr lf between UDF's.
		'UL1540 - Open for output will truncate the post processor file
		FileOpen(1, Path, OpenMode.Output)
		On Error GoTo Errs
		' UL1574 - Print the string with all the lines minus the extra CR LF between UDF's
		PrintLine(1, NewPostProcessor)
		' The file now holds the reformatted text, because opening for Output above truncated it
		' first.
		FileClose(1)

		'Set the macro path
		TempLib = CamLib & FinalTemplate
        'Substitute the library path into the subroutine path
        If Template = "TEMPLATE" Then
            'Update the path so the subroutine path can be modified to the library path
            CamLib = CurrentTemplate & txtLibrary.Text
            ' For a template, the master library file named in txtLibrary is copied. Template
            ' becomes NO_TEMPLATE, so later saves take the branch below.
            Template = "NO_TEMPLATE"
            TempLibSave = CamLib
        Else
            'Update the path so the subroutine path can be modified to the library path
            PathLen = Len(OldSource)
            'Save the updated path into a store variable
            CamLib = Microsoft.VisualBasic.Left(OldSource, PathLen - 3)
            ' Otherwise the .LIB sits beside the previous source, e.g. "C:\a\old.SRC" gives
            ' "C:\a\old.LIB".
            CamLib = CamLib & "LIB"
            TempLibSave = CamLib
        End If

        'Do until the path is written from the lib file
        LineData = ""
        ' NoCalcPostStop becomes "No" once CALC_START_OPERATION is seen. It returns to "Yes" if
        ' the CALL line turns up within the next 200 lines.
        Dim NoCalcPostStop As String = "Yes"

        ' The source .LIB is copied into LineData line by line. Any CALL(CALC_POST_PROGRAM_STOP)
        ' line found after the CALC_START_OPERATION header is not copied.
        Microsoft.VisualBasic.FileOpen(1, CamLib, OpenMode.Input)
        Do Until EOF(1)
            Line = LineInput(1)
            If Line = ":SECTION=CALC_START_OPERATION" Then
                NoCalcPostStop = "No"
                LineData = LineData & Line & vbNewLine
                For Count = 1 To 200
                    Line = LineInput(1)
                    If Line = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
                        NoCalcPostStop = "Yes"
                        Exit For
                    Else
                        LineData = LineData & Line & vbNewLine
                    End If
                    ' These EOF checks stop reading before LineInput would run past the end and
                    ' jump to Errs.
                    If EOF(1) Then Exit For
                Next Count
                If EOF(1) Then Exit Do
            Else
                LineData = LineData & Line & vbNewLine
            End If
            If EOF(1) Then Exit Do
        Loop
        FileClose(1)

        'Open lib file and preserve the preexisting data
        CamLib = TempLib
        ' CamLib now points to the new .LIB beside the saved source, and it receives the collected
        ' lines.
        FileOpen(1, CamLib, OpenMode.Output)
        PrintLine(1, LineData)
        FileClose(1)

        'insert code in file to store M01 -  UL905
        If NoCalcPostStop = "No" Then
            ' Second pass: the CALL line is inserted after the header and the three lines that
            ' follow it. The header needs at least three more lines, or LineInput runs past the
            ' end and goes to Errs.
            LineData = ""
            FileOpen(1, CamLib, OpenMode.Input)
            Do Until EOF(1)
                Line = LineInput(1)
                LineData = LineData & Line & vbNewLine
                If Line = ":SECTION=CALC_START_OPERATION" Then
                    Line = LineInput(1)
                    LineData = LineData & Line & vbNewLine
                    Line = LineInput(1)
                    LineData = LineData & Line & vbNewLine
                    Line = LineInput(1)
                    LineData = LineData & Line & vbNewLine
                    LineData = LineData & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbNewLine
                End If
                If EOF(1) Then Exit Do
            Loop
            FileClose(1)

            'Open lib file and preserve the preexisting data
            FileOpen(1, CamLib, OpenMode.Output)
            PrintLine(1, LineData)
            FileClose(1)
        End If

        ' The library box shows NewPostLibPath without its first two characters.
        txtLibrary.Text = Mid(NewPostLibPath, 3)

        Line = ""

        Me.Cursor = Cursors.Default

        Exit Sub

        'ErrHandlers
Canceled: 
        ' Reached only through the dialog's error handler, and it leaves without resetting the
        ' cursor.
        Exit Sub
Errs: 
        ' A failed read or write ends the save after the message, so no file is rewritten with
        ' empty or partial content.
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        ' File number 1 is closed whichever read or write stage failed.
        FileClose(1)
        Me.Cursor = Cursors.Default
        Exit Sub
    End Sub

	Public Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click
        Dim RetVal As Integer
        Dim HelpOwner As Integer = Me.Handle.ToInt32()
        Dim HelpCommand As Integer
        Dim HelpFile As String = My.Application.Info.DirectoryPath & "\turning.chm"

        ' Opens turning.chm from the application folder. HelpCommand keeps its default of 0.
        RetVal = HtmlHelp(HelpOwner, HelpFile, HelpCommand, 0)

    End Sub

	Public Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUndo.Click
		Dim Count As Integer
		
		' Undo restores the newest snapshot: it finds the first empty slot, puts back the slot
		' before it and clears that slot. When all 21 slots are full, nothing is restored.
		For Count = 0 To 20
			' An empty slot 0 means there is nothing to undo, and the check also prevents reading
			' index -1 when Count is 0.
			If Undolist(0) = "" Then
				Exit Sub
			End If
			If Undolist(Count) = "" Then
				txtWindow.Text = Undolist(Count - 1)
				Undolist(Count - 1) = ""
				Exit For
			End If
		Next Count
	End Sub

	Private Sub opt2Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Axis.CheckedChanged
		' Only the option that became checked writes its SYSTEM line into the preview.
		If eventSender.Checked Then
			txtHeaderCode.Text = ":SYSTEM=LATHE"
		End If
	End Sub
	
	Private Sub opt2Axis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Axis.Enter
		
		' Focus entering the option shows its SYSTEM line whether or not it is checked.
		txtHeaderCode.Text = ":SYSTEM=LATHE"
		
	End Sub

	Private Sub opt4Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Axis.CheckedChanged
		If eventSender.Checked Then
			txtHeaderCode.Text = ":SYSTEM=LATHE4AX"
		End If
	End Sub

	Private Sub opt4Axis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Axis.Enter
		
		txtHeaderCode.Text = ":SYSTEM=LATHE4AX"
		
	End Sub

	Private Sub optArc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.CheckedChanged
		If eventSender.Checked Then
            Dim Index As Short = optArc.GetIndex(eventSender)
            txtHeaderCode.Text = ""
            ' Option 1 previews CENTER arcs, and any other checked option previews RADIAL.
            If optArc(1).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbNewLine
            Else
                txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbNewLine
            End If
		End If
	End Sub
	
	Private Sub optArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArc.Enter
        Dim Index As Short = optArc.GetIndex(eventSender)
		txtHeaderCode.Text = ""
        If optArc(1).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=CENTER" & vbNewLine
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":ARCS=RADIAL" & vbNewLine
        End If
	End Sub
	
	Private Sub optArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArc.GetIndex(eventSender)
		
		' Return moves focus to the other option of the pair. KeyChar is written back unchanged,
		' and Handled is set only for a zero character.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optArc(2).Focus()
			If Index = 2 Then optArc(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub optArcCenter_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optArcCenter.GetIndex(eventSender)
			' Option n previews AIC=n-1, e.g. option 3 gives ":C: AIC=2".
			If Index = 1 Then txtMiscCode.Text = ":C: AIC=0" & vbNewLine
			If Index = 2 Then txtMiscCode.Text = ":C: AIC=1" & vbNewLine
			If Index = 3 Then txtMiscCode.Text = ":C: AIC=2" & vbNewLine
			If Index = 4 Then txtMiscCode.Text = ":C: AIC=3" & vbNewLine
		End If
	End Sub
	
	Private Sub optArcCenter_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optArcCenter.Enter
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		If Index = 1 Then txtMiscCode.Text = ":C: AIC=0" & vbNewLine
		If Index = 2 Then txtMiscCode.Text = ":C: AIC=1" & vbNewLine
		If Index = 3 Then txtMiscCode.Text = ":C: AIC=2" & vbNewLine
		If Index = 4 Then txtMiscCode.Text = ":C: AIC=3" & vbNewLine
	End Sub
	
	Private Sub optArcCenter_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optArcCenter.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optArcCenter.GetIndex(eventSender)
		
		' Return cycles focus through the options: 1 to 2 to 3 to 4, then back to 1.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optArcCenter(2).Focus()
			If Index = 2 Then optArcCenter(3).Focus()
			If Index = 3 Then optArcCenter(4).Focus()
			If Index = 4 Then optArcCenter(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub optDiam_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDiam.CheckedChanged
		If eventSender.Checked Then
			' Diameter previews RAD_OR_DIAM=2 and radius previews 1.
			txtMiscCode.Text = ":C: RAD_OR_DIAM=2" & vbNewLine
		End If
	End Sub
	
	Private Sub optDiam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDiam.Enter
		txtMiscCode.Text = ":C: RAD_OR_DIAM=2" & vbNewLine
	End Sub
	
	Private Sub optDiam_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optDiam.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' Return moves focus to the radius option.
		If KeyAscii = System.Windows.Forms.Keys.Return Then optRad.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub optMacroCall_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMacroCall.CheckedChanged
		If eventSender.Checked Then
            Dim Index As Short = optMacroCall.GetIndex(eventSender)
            txtHeaderCode.Text = ""
            ' Option 1 previews SINGLE_MACROS=YES, and any other previews NO.
            If optMacroCall(1).Checked Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=YES" & vbNewLine
            Else
                txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=NO" & vbNewLine
            End If
		End If
	End Sub
	
	Private Sub optMacroCall_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMacroCall.Enter
        Dim Index As Short = optMacroCall.GetIndex(eventSender)
		txtHeaderCode.Text = ""
        If optMacroCall(1).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=YES" & vbNewLine
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":SINGLE_MACROS=NO" & vbNewLine
        End If
	End Sub
	
	Private Sub optMacroCall_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optMacroCall.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optMacroCall.GetIndex(eventSender)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optMacroCall(2).Focus()
			If Index = 2 Then optMacroCall(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub optQuad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.CheckedChanged
		If eventSender.Checked Then
			Dim Index As Short = optQuad.GetIndex(eventSender)
			txtHeaderCode.Text = ""
			' The preview is rebuilt from whichever QUAD options are checked. chkCoord is enabled
			' only while option 5 (COORD) is checked.
			If optQuad(1).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbNewLine
			End If
			If optQuad(2).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbNewLine
			End If
			If optQuad(3).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbNewLine
			End If
			If optQuad(4).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbNewLine
			End If
			If optQuad(5).Checked Then
				txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbNewLine
				chkCoord.Enabled = True
			Else 
				chkCoord.Enabled = False
			End If
		End If
	End Sub
	
	Private Sub optQuad_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optQuad.Enter
        Dim Index As Short = optQuad.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If optQuad(1).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=TRUE" & vbNewLine
		End If
		If optQuad(2).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO181" & vbNewLine
		End If
		If optQuad(3).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=NO360" & vbNewLine
		End If
		If optQuad(4).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=FALSE" & vbNewLine
		End If
		' Entering with option 5 checked enables chkCoord, but this handler never disables it.
		If optQuad(5).Checked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":QUAD=COORD" & vbNewLine
			chkCoord.Enabled = True
		End If
	End Sub
	
	Private Sub optQuad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optQuad.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = optQuad.GetIndex(eventSender)
		
		' Return cycles focus through options 1 to 5, then back to 1.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then optQuad(2).Focus()
			If Index = 2 Then optQuad(3).Focus()
			If Index = 3 Then optQuad(4).Focus()
			If Index = 4 Then optQuad(5).Focus()
			If Index = 5 Then optQuad(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub optRad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRad.CheckedChanged
		If eventSender.Checked Then
			' Radius previews RAD_OR_DIAM=1.
			txtMiscCode.Text = ":C: RAD_OR_DIAM=1" & vbNewLine
		End If
	End Sub
	
	Private Sub optRad_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRad.Enter
		txtMiscCode.Text = ":C: RAD_OR_DIAM=1" & vbNewLine
	End Sub
	
	Private Sub optRad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles optRad.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' Return moves focus to the diameter option.
		If KeyAscii = System.Windows.Forms.Keys.Return Then optDiam.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
