' Saves the lathe post-processor configuration form as a source file with a matching .LIB library
' beside it, and also handles the help menu, undo and switching to 2-axis mode. Save As first
' picks a path, runs the Load routines, and builds one large Post string: the header, then
' :LIBRARY lines, then operations, then sections in a fixed order. It writes that string, reads it
' back to split lines ending in "<EOL>*", and then builds the new library from the previous one,
' adding missing sections. The handlers share form-level state such as Post, PATH, OldSource,
' TEMPLATE and the section arrays. File number 1 is reused for every open, so each file is closed
' before the next is opened.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Save As handler; it writes the source file first and the library second, because the
	''' library's location comes from the chosen name and its content comes from the old source's
	''' library.
	''' </summary>
	Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
        Dim String2 As String
        Dim String1 As String
        Dim w As Integer, J As Short
        Dim Response As Short
        Dim linex As String, CmpString2 As String
        Dim Q, e As Short
        Dim LocalLibraryPath As String
        Dim MasterLibraryPath As String
        Dim line As String
        '
        Dim OldLibraryPath As String
        '
        Dim CmpString4 As String
        Dim CmpCalcRegPSeqStringOldLibCheck As String
' Jump target for reopening the dialog after an "&" name is rejected or an overwrite is declined.
ErrHandler3:
        linex = ""
        CmpString2 = ""
        ' OldSource keeps the path from before this save, and only if none is set yet, so the old
        ' .LIB can be found later; it is skipped while a template is loaded, because the master
        ' library is used instead.
        If TEMPLATE <> "TEMPLATE" Then If OldSource = "" Then OldSource = PATH
        dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
        dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
        dlgSaveAsSave.FilterIndex = 1
        ' Any failure while the dialog is shown leads to ErrHandler, which just leaves the Sub.
        On Error GoTo ErrHandler
        If dlgSaveAsSave.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Me.Cursor = Cursors.Default : Exit Sub 'if user presses cancel on box
        dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
        ' A name containing "&" shows the message and goes back to the dialog without saving.
        If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) Then MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1) : GoTo ErrHandler3
        PATH = dlgSaveAsSave.FileName
        'test open PATH
        On Error GoTo ErrHandler2
        ' The trial open doubles as an existence check: if the file is missing, FileOpen raises an
        ' error that jumps to ErrHandler2, so the overwrite prompt below appears only for an
        ' existing file.
        FileOpen(1, PATH, OpenMode.Input)
        If Not EOF(1) Then linex = LineInput(1)
        FileClose(1)
        ' If an existing file is present with this name, give user chance to cancel
        Response = MsgBox(Msg3 & PATH & vbNewLine & vbNewLine & Msg33, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Msg13)
        ' Answering No brings the dialog back so another name can be chosen.
        If Response = MsgBoxResult.No Then GoTo ErrHandler3
ErrHandler2:
        ' Clears the error state left by a failed trial open, so that later errors reach
        ' ERRRORLOAD instead of being raised while still inside a handler.
        On Error GoTo -1
        On Error GoTo ERRRORLOAD
        Me.Cursor = Cursors.WaitCursor
        Me.Text = PATH
        '
        '---Load Each File into the appropriate work variables before then can be saved---
        LoadMachine()
        LoadHeader()
        LoadMisc()
        LoadLathe()
        LoadSetup()
        LoadAttributes()
        LoadGcode()
        'Copy second file into third file or complete post processor the file without specific operations
        Post = ""
        ' The header is "*FANUCT" plus one :SYSTEM line; the 4, 6 and 8 axis options all emit
        ' LATHE4AX, and if no axis option is checked, no :SYSTEM line is written.
        Post = "*FANUCT" & vbCrLf
        If opt2Axis.Checked = True Then Post = Post & ":SYSTEM=LATHE" & vbCrLf
        If opt4Axis.Checked = True Then Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
        If opt6Axis.Checked = True Then Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
        If opt8Axis.Checked = True Then Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
        ' Header slots 1 to 50 are appended in order, and slot 0 is not used.
        For J = 1 To 50
            Post = Post & Header(J)
        Next
        Q = Len(dlgSaveAsSave.FileName)
        e = Len(dlgSaveAsSave.FileName)
        ' Cuts the last three characters and appends "LIB", so "C:\Posts\MILL1.SRC" becomes
        ' "C:\Posts\MILL1.LIB"; this assumes a three-letter extension.
        LocalLibraryPath = VB.Left(dlgSaveAsSave.FileName, e - 3)
        LocalLibraryPath = LocalLibraryPath & "LIB"
        MasterLibraryPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
        Dim filepath As String
        filepath = VB.Left(dlgSaveAsSave.FileName, Q - e)
        Dim FileNameOnly As String
        Dim Z As Integer
        Dim fi As New System.IO.FileInfo(dlgSaveAsSave.FileName)
        FileNameOnly = fi.DirectoryName
        FileNameOnly = FileNameOnly & "\"
        Z = Len(FileNameOnly)
        NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, Q - Z)
        'Change Extension
        Z = Len(NewPostLibPath)
        NewPostLibPath = VB.Left(NewPostLibPath, Z - 3)
        NewPostLibPath = NewPostLibPath & "LIB"
        NewSavePostPath = dlgSaveAsSave.FileName
        ' Runs after NewPostLibPath and NewSavePostPath are set and before the :LIBRARY lines that
        ' use NewGeneralLibPath and NewMultiTurretLibPath are built.
        ConvertLibraryPath()
        line = "*-----------------------------------" & vbCrLf
        ' Library order matters: 2-axis lists the post library and then the general one, while
        ' multi-axis modes put the multi-turret library first.
        If opt2Axis.Checked = True Then Post = Post & Machine & line & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        If opt4Axis.Checked = True Then Post = Post & Machine & line & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        If opt6Axis.Checked = True Then Post = Post & Machine & line & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        If opt8Axis.Checked = True Then Post = Post & Machine & line & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        ' Operation text from LatheOper slots 1 to 500 follows the machine, attach and setup
        ' blocks.
        For J = 1 To 500
            Post = Post & LatheOper(J)
        Next
        'Tool conversion file(For ProCAM only)
        If Product = "ProCAM" Then ConfigureTools() : ConvertIncludePath() : Post = Post & ToolFile
        'The machine sections will always print
        For J = 0 To 13
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        ' From this loop on, names at index J pair with codes at J - 3, so SectionName(86) takes
        ' SectionNumber(83).
        For J = 86 To 101
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 108 To 109
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 14 To 18
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
                If J = 17 Then
                    ' When section 17 or 18 has code, each checked sequence option among optSeq 4
                    ' to 6 adds a line that saves the P sequence number.
                    If optSeq(4).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                    If optSeq(5).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                    If optSeq(6).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                End If
                If J = 18 Then
                    If optSeq(4).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                    If optSeq(5).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                    If optSeq(6).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                End If
            End If
            ' After section 18, whether it has code or not, each checked sequence option adds an
            ' END_BOUNDARY section that saves the Q sequence.
            If J = 18 Then
                If optSeq(4).Checked = True Then Post = Post & "*" & vbCrLf : Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf : Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
                If optSeq(5).Checked = True Then Post = Post & "*" & vbCrLf : Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf : Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
                If optSeq(6).Checked = True Then Post = Post & "*" & vbCrLf : Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf : Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
            End If
        Next
        For J = 60 To 65
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 19 To 29
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        For J = 56 To 58
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 37 To 40
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        For J = 110 To 114
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 30 To 32
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        For J = 55 To 55
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 33 To 34
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        For J = 35 To 36
            If SectionNumber(J) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J)
            End If
        Next
        For J = 102 To 105
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 66 To 85
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        For J = 106 To 107
            If SectionNumber(J - 3) = "None" Then
                Post = Post & NoCodeSectionName(J)
            Else
                Post = Post & SectionName(J) & SectionNumber(J - 3)
            End If
        Next
        ' Up to 201 saved sections are appended, each named by the MscSections entry at the same
        ' index; the first empty SavedSections entry ends the list.
        For J = 0 To 200
            If SavedSections(J) = "" Then Exit For
			Post = Post & "*" & vbCrLf
            Post = Post & ":SECTION=" & MscSections(J) & vbCrLf
            Post = Post & SavedSections(J)
        Next J
        ' Checking either chkOperCW(1) or chkOperCW(2) adds both the PROGRAM_STOP (M00) and
        ' OPTIONAL_STOP (M01) sections.
        If (chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked) Or (chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked) Then 'if opt stop recalled
            Post = Post & "*" & vbCrLf
            Post = Post & ":SECTION=PROGRAM_STOP" & vbCrLf
            Post = Post & ":T:<N><M:00><EOL>" & vbCrLf
            Post = Post & "*" & vbCrLf
            Post = Post & ":SECTION=OPTIONAL_STOP" & vbCrLf
            Post = Post & ":T:<N><M:01><EOL>" & vbCrLf
        End If
        ' New code to save comments at end of file
        Post = Post & MiscSections & MiscPostParam & McodeGcodeParam
        For J = 46 To 46
            ' The comments section (46) counts as empty when its code is "", starts with "None" or
            ' starts with a line break; either way the file ends with "*END COMMENTS".
            If SectionNumber(J) = "" Or VB.Left(SectionNumber(J), 4) = "None" Or VB.Left(SectionNumber(J), 2) = vbCrLf Then
                Post = Post & NoCodeSectionName(J) & vbCrLf & "*END COMMENTS"
            Else
                Post = Post & SectionName(J) & SectionNumber(J) & vbCrLf & "*END COMMENTS"
            End If
        Next
        ' The whole Post string is written in one PrintLine, which replaces any existing file.
        FileOpen(1, PATH, OpenMode.Output)
        On Error GoTo ERRRORLOAD
        PrintLine(1, Post)
        FileClose(1)
        linex = ""
        String1 = ""
        FileOpen(1, PATH, OpenMode.Input)
        On Error GoTo ERRRORLOAD
        ' Second pass over the saved file: a line ending in "<EOL>*" is split so the "*" stands on
        ' its own line; for example, "...<M:01><EOL>*" becomes "...<M:01><EOL>" followed by "*".
        Do While Not EOF(1)
            linex = LineInput(1)
            J = Len(linex)
            If VB.Right(linex, 6) = "<EOL>*" Then
                linex = VB.Left(linex, J - 1)
                String1 = String1 & linex & vbCrLf & "*" & vbCrLf
            Else
                String1 = String1 & linex & vbCrLf
            End If
        Loop
        FileClose(1)
        FileOpen(1, PATH, OpenMode.Output)
        On Error GoTo ERRRORLOAD
        ' The saved file is rewritten with the split lines.
        PrintLine(1, String1)
        FileClose(1)
        ' String1 now holds the target .LIB path, and filepath is reused for the library being
        ' copied.
        String1 = filepath & LocalLibraryPath
        ' A template copies its library from MasterLibraryFiles by the name in txtLibrary; after
        ' that TEMPLATE is reset, so later saves copy from OldSource with its extension swapped,
        ' such as "C:\Posts\OLD.SRC" to "C:\Posts\OLD.LIB".
        If TEMPLATE = "TEMPLATE" Then
            filepath = MasterLibraryPath & txtLibrary.Text
            TEMPLATE = "NO_TEMPLATE"
            OldLibraryPath = filepath
        Else
            J = Len(OldSource)
            filepath = VB.Left(OldSource, J - 3)
            filepath = filepath & "LIB"
            OldLibraryPath = filepath
        End If
        '**************************************************
        'read old library file and check for calc_reg_p_seq, if not found then add code
        w = 0
        FileOpen(1, filepath, OpenMode.Input)
        CmpCalcRegPSeqStringOldLibCheck = ":SECTION=CALC_REG_P_SEQ(NVAL)"
        Do While Not EOF(1)
            linex = LineInput(1)
            If linex = CmpCalcRegPSeqStringOldLibCheck Then
                w = 1
                Exit Do
            End If
            If EOF(1) Then Exit Do
        Loop
        FileClose(1)
        'old .lib file does not have calc_reg_p_seq, add it in
        String2 = ""
        ' CmpString4 starts as "Yes", so a library with no CALC_START_OPERATION section is not
        ' patched; each such section sets it to "No" until the program-stop call is found within
        ' the next 200 lines.
        CmpString4 = "Yes"
        FileOpen(1, filepath, OpenMode.Input) 'open .lib file
        Do While Not EOF(1)
            linex = LineInput(1)
            If linex = ":SECTION=CALC_START_OPERATION" Then
                CmpString4 = "No"
                String2 = String2 & linex & vbCrLf
                ' The lines inside the section are copied to String2 as they are read, so the copy
                ' stays complete whether or not the call is found.
                For J = 1 To 200
                    linex = LineInput(1)
                    If linex = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then ' is there an optional stop
                        CmpString4 = "Yes"
                        String2 = String2 & linex & vbCrLf
                        Exit For
                    End If
                    String2 = String2 & linex & vbCrLf
                    If EOF(1) Then Exit For
                Next
                If EOF(1) Then Exit Do
            Else
                String2 = String2 & linex & vbCrLf
            End If
            If EOF(1) Then Exit Do
        Loop
        FileClose(1)
        filepath = String1
        ' The new library gets the copied text, and then, when a sequence option is on and the
        ' register was missing, the P and Q sequence register sections.
        FileOpen(1, filepath, OpenMode.Output) 'open new file (this will occur before old file is finished being imported)
        PrintLine(1, String2)
        If optSeq(4).Checked = True Or optSeq(5).Checked = True Or optSeq(6).Checked = True Then
            If w = 0 Then
                PrintLine(1, "*-----------------------------------")
                PrintLine(1, "*")
                PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
                PrintLine(1, "*")
                PrintLine(1, "*   P Sequence register")
                PrintLine(1, "*")
                PrintLine(1, ":C: SETON()")
                ' Both registers compute P_SEQ + 1; only the Q section advances P_SEQ.
                PrintLine(1, ":C: NVAL=(P_SEQ+1)")
                PrintLine(1, ":C: SAVE_P=NVAL")
                'set Q sequence
                PrintLine(1, "*-----------------------------------")
                PrintLine(1, "*")
                PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
                PrintLine(1, "*")
                PrintLine(1, "*   Q Sequence register")
                PrintLine(1, "*")
                PrintLine(1, ":C: SETON()")
                PrintLine(1, ":C: NVAL=(P_SEQ+1)")
                PrintLine(1, ":C: SAVE_Q=NVAL")
                PrintLine(1, ":C: P_SEQ=NVAL")
            End If
        End If
        FileClose(1) 'close new file
        '************************************************
        If CmpString4 = "No" Then
            String2 = ""
            FileOpen(1, filepath, OpenMode.Input) 'open .lib file
            Do While Not EOF(1)
                linex = LineInput(1)
                String2 = String2 & linex & vbCrLf
                If linex = ":SECTION=CALC_START_OPERATION" Then
                    linex = LineInput(1)
                    String2 = String2 & linex & vbCrLf
                    linex = LineInput(1)
                    String2 = String2 & linex & vbCrLf
                    linex = LineInput(1)
                    String2 = String2 & linex & vbCrLf
                    String2 = String2 & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
                End If
                If EOF(1) Then Exit Do
            Loop
            FileClose(1)
            ' The patched text replaces the whole new library, so the register sections are
            ' written again under the same conditions as before.
            FileOpen(1, filepath, OpenMode.Output) 'open new file (this will occur before old file is finished being imported)
            PrintLine(1, String2)
            If optSeq(4).Checked = True Or optSeq(5).Checked = True Or optSeq(6).Checked = True Then
                If w = 0 Then
                    PrintLine(1, "*-----------------------------------")
                    PrintLine(1, "*")
                    PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
                    PrintLine(1, "*")
                    PrintLine(1, "*   P Sequence register")
                    PrintLine(1, "*")
                    PrintLine(1, ":C: SETON()")
                    PrintLine(1, ":C: NVAL=(P_SEQ+1)")
                    PrintLine(1, ":C: SAVE_P=NVAL")
                    'set Q sequence
                    PrintLine(1, "*-----------------------------------")
                    PrintLine(1, "*")
                    PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
                    PrintLine(1, "*")
                    PrintLine(1, "*   Q Sequence register")
                    PrintLine(1, "*")
                    PrintLine(1, ":C: SETON()")
                    PrintLine(1, ":C: NVAL=(P_SEQ+1)")
                    PrintLine(1, ":C: SAVE_Q=NVAL")
                    PrintLine(1, ":C: P_SEQ=NVAL")
                End If
            End If
            FileClose(1) 'close new file
        End If
        '*******************************************************************************************
        'display library path & name
        txtLibrary.Text = LocalLibraryPath
        'Display General Library Path & Name
        txtGeneralLibrary.Text = "LATHE.LIB"
		If opt2Axis.Checked = False Then
			lblMultiTurretLib.Visible = True
			txtMultiTurretLib.Visible = True
            txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
		Else
			lblMultiTurretLib.Visible = False
			txtMultiTurretLib.Visible = False
			txtMultiTurretLib.Text = ""
		End If
		linex = ""
		Me.Cursor = Cursors.Default
		Exit Sub
ErrHandler:
        ' Reached only from a failed dialog, so nothing has been written and the cursor is left as
        ' it is.
        Exit Sub
ERRRORLOAD:
		' The save ends after the message, so no file is rewritten with empty or partial content.
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' Closing file number 1 here keeps the next FileOpen on number 1 from failing because the
		' number is still in use.
		FileClose(1)
		Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens turning.chm from the application folder through HtmlHelp with HH_HELP_FINDER and this
    ''' form's window handle; HelpContext is never assigned, so 0 is passed.
    ''' </summary>
    Public Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click
        Dim Hwnd As Integer
        Dim FileName As String
        Dim HelpContext As Integer
        Dim Result As Integer
        Hwnd = Me.Handle.ToInt32
        FileName = My.Application.Info.DirectoryPath & "\turning.chm" 'VB App .Path gets directory path from which the current project started
        Result = HtmlHelp(Hwnd, FileName, HelpContext, HH_HELP_FINDER)

    End Sub

    ''' <summary>
    ''' Undolist is filled from slot 0 upward: the loop finds the first empty slot, puts the entry
    ''' before it into c.Text and clears that entry, so with slots 0 to 2 filled, slot 2 is
    ''' restored.
    ''' </summary>
    Public Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUndo.Click
        Dim idx As Short
        For idx = 0 To 20
            'If this is the first thing on the undo list the return
            If Undolist(0) = "" Then Exit Sub
            'If the next undo list item is empty, then return the previous list item to the text box and also delete it form the undo list
            If Undolist(idx) = "" Then
                c.Text = Undolist(idx - 1)
                Undolist(idx - 1) = ""
                Exit For
            End If
        Next idx

    End Sub

    ''' <summary>
    ''' Acts only when 2-axis becomes checked; unchecking it changes nothing here.
    ''' </summary>
    Private Sub opt2Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Axis.CheckedChanged
        If eventSender.Checked = True Then
            txtHeaderCode.Text = ":SYSTEM=LATHE"
            txtMultiTurretLib.Text = ""
            txtMultiTurretLib.Visible = False
            lblMultiTurretLib.Visible = False
            fraRear2Setup.Enabled = False
            fraFront1Setup.Enabled = False
            fraFront2Setup.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            fraFront2SubSpindle.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            cmdCode(36).Enabled = False
            ' The per-turret, sorting and front-sign options are cleared as well as disabled, so
            ' no multi-turret setting carries over into a 2-axis save.
            chkFilePerTurret.Checked = False
            chkFilePerTurret.Enabled = False
            chkSeqPerTurret.Checked = False
            chkSeqPerTurret.Enabled = False
            cmdCode(13).Enabled = True
            cmdCode(14).Enabled = True
            chkSignXFront.Enabled = False
            chkSignIFront.Enabled = False
            chkSignXFront.Checked = False
            chkSignIFront.Checked = False
            chkSortByTurret.Checked = False
            chkSortByTurret.Enabled = False
            chkAllowFirstFeedSyncCannedCycle.Checked = False
            chkAllowFirstFeedSyncCannedCycle.Enabled = False
            ' Whether the rear sub-spindle controls are usable follows chkDualSpindle at the
            ' moment 2-axis is selected.
            If chkDualSpindle.Checked = True Then
                fraRear1SubSpindle.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
            Else
                fraRear1SubSpindle.Enabled = False
                cmdRear1SubZPreset.Enabled = False
                cmdRear1SubXPreset.Enabled = False
            End If
        End If
    End Sub
End Class
