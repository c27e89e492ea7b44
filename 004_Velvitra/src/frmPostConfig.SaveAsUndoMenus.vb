' Handles the form's Save As, help, undo and axis-option menu events. Save As builds the post text
' from the form's section strings and arrays and writes it to the chosen .SRC file. It then
' reopens that file to split lines ending in "<EOL>*". Next it copies a source library, either a
' master-library template or the .LIB beside the old source, into a .LIB beside the new file,
' rewriting the A and B attribute blocks from the tilt and rotate boxes, and may write a .kin file
' of kinematics values. Every step uses file number 1, so each file is closed before the next
' FileOpen.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control moves through labels: ReTrySaveAs reopens the dialog, NewProgram is reached either
    ''' directly or through the existence-probe error, PROC_ERR leaves quietly, and FileErrorSaveAs
    ''' reports a failed file step.
    ''' </summary>
    Public Sub mnuSaveAs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveAs.Click
        Dim oldpath, A, C, Post2, Sect1, Attr1 As String
        Dim count As Integer
        Dim filelen, oldfilelen, Result As Short
        Dim LibPath, MstrLibPath, ExistingLib, SectionCommand As String
        Dim FlNmLen As Short
        Dim NewLibPath As String
        Dim fl As System.IO.FileInfo
        Dim CWwSubdirFlNm As String

' Every jump back to ReTrySaveAs lands here, so the attribute buffer and kin path start empty on
' each retry.
ReTrySaveAs:
        Attr1 = ""
        CWwSubdirFlNm = ""
        ' OldSource is set only while it is empty, so it keeps the path in use before the first
        ' Save As. The non-template branch later copies the library from OldSource with its last
        ' three characters swapped for LIB.
        If Not Template = "TEMPLATE" Then
            If OldSource = "" Then
                OldSource = Path
            End If
        End If

        dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
        dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
        dlgSaveAsSave.FilterIndex = 1

        ' An error before the file checks leaves through PROC_ERR, which exits with no message.
        On Error GoTo PROC_ERR
        If dlgSaveAsSave.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If
        ' Forward slashes are turned into backslashes so the later path slicing only has to deal
        ' with one separator.
        dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")

        ' InStr returns the ampersand's position, and any non-zero position counts as True. The
        ' name is refused and the dialog reopens.
        If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) Then
            MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
            GoTo ReTrySaveAs
        End If

        Path = dlgSaveAsSave.FileName

        ' Opening the file for input also tests whether it exists. A missing file raises an error
        ' that jumps to NewProgram and skips the overwrite prompt. A readable file falls through
        ' to the prompt.
        On Error GoTo NewProgram
        FileOpen(1, Path, OpenMode.Input)
        A = LineInput(1)
        FileClose(1)

        Result = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Msg13)
        ' Any other answer than Yes reopens the save dialog.
        If Result = MsgBoxResult.Yes Then
            'continue
        Else
            GoTo ReTrySaveAs
        End If
NewProgram:
        ' GoTo -1 clears the error raised by the existence probe. Without it, the new handler set
        ' on the next line would not catch later errors while the first error still counts as
        ' active.
        On Error GoTo -1
        On Error GoTo FileErrorSaveAs
        ' Closes the probe file if it was opened, and returns the file number to a known state
        ' either way.
        FileClose(1)
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        Text = Path
        ' The eight Load calls run before Post is built. The shared strings and arrays appended
        ' below are read only after them.
        LoadMachine()
        LoadHeader()
        LoadMisc()
        LoadMill()
        LoadDrill()
        LoadSetup()
        LoadAttributes()
        LoadGcode()
        Post = ""

        Attr1 = ""

        ' Post is built in a fixed order: format and system lines, 50 header entries, machine
        ' text, library lines, attach and setup text, 500 drill and 500 mill operations, then the
        ' sections.
        Post = "*HHM" & vbCrLf
        If HiedenhainStyle = "*ISO" Then
            Post = Post & "*ISO" & vbCrLf
        Else
            Post = Post & "*CONVERSATIONAL" + vbCrLf
        End If
        Post = Post & ":SYSTEM=MILL" + vbCrLf
        For count = 1 To 50
            Post = Post & Header(count)
        Next

        ' filelen and oldfilelen are equal, so LibPath becomes Left(name, 0), an empty string. For
        ' "C:\Posts\Mill.SRC", ExistingLib becomes "C:\Posts\Mill.LIB".
        filelen = Len(dlgSaveAsSave.FileName)
        oldfilelen = Len(dlgSaveAsSave.FileName)
        ExistingLib = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, oldfilelen - 3)
        ExistingLib = ExistingLib & "LIB"
        MstrLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
        LibPath = Microsoft.VisualBasic.Left(dlgSaveAsSave.FileName, filelen - oldfilelen)

        Dim TmpStrLen As Integer
        Dim TmpString As String
        ' Cutting the directory and its trailing backslash off the full name leaves the bare file
        ' name, and then the extension is swapped. For example, "C:\Posts\Mill.SRC" gives
        ' "Mill.SRC" and then "Mill.LIB".
        fl = New System.IO.FileInfo(dlgSaveAsSave.FileName)
        TmpString = fl.DirectoryName
        TmpString = TmpString & "\"
        TmpStrLen = Len(TmpString)
        NewPostLibPath = Microsoft.VisualBasic.Right(dlgSaveAsSave.FileName, oldfilelen - TmpStrLen)
        TmpStrLen = Len(NewPostLibPath)
        NewPostLibPath = Microsoft.VisualBasic.Left(NewPostLibPath, TmpStrLen - 3)
        NewPostLibPath = NewPostLibPath & "LIB"
        NewSavePostPath = dlgSaveAsSave.FileName
        ' Runs after NewPostLibPath and NewSavePostPath are set. NewProbeLibPath and
        ' NewGeneralLibPath are read right after it.
        ConvertLibraryPath()

        Sect1 = "*-----------------------------------" & vbCrLf
        ' With probing checked, a probe LIBRARY line is written before the post and general
        ' library lines.
        If chkProbe.Checked Then
            Post = Post & Machine & Sect1 & ":LIBRARY=" & NewProbeLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        Else
            Post = Post & Machine & Sect1 & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
        End If
        For count = 1 To 500
            Post = Post & DrillOper(count)
        Next
        For count = 1 To 500
            Post = Post & MillOper(count)
        Next
        If Product = "ProCAM" Then
            ConvertIncludePath()
            Post = Post & ToolFile
        End If

        ' Sections are written in the order 0 to 27, then 110, then 28 to 109. A section whose
        ' code is empty, starts with "None" or starts with a line break is written with its
        ' NoCodeSectionName entry instead of its name and code.
        For count = 0 To 27
            If SectionNumber(count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(count), 2) = vbCrLf Then
                Post = Post & NoCodeSectionName(count)
            Else
                Post = Post & SectionName(count) & SectionNumber(count)
            End If
        Next
        For count = 110 To 110
            If SectionNumber(count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(count), 2) = vbCrLf Then
                Post = Post & NoCodeSectionName(count)
            Else
                Post = Post & SectionName(count) & SectionNumber(count)
            End If
        Next
        For count = 28 To 109
            If SectionNumber(count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(count), 2) = vbCrLf Then
                Post = Post & NoCodeSectionName(count)
            Else
                Post = Post & SectionName(count) & SectionNumber(count)
            End If
        Next

        If Template = "TEMPLATE" Then
            If HiedenhainStyle = "*ISO" Then
                Post = Post & "*" + vbCrLf
                Post = Post & ":SECTION=RAPID_Z_MOVE_UP_DRILL" + vbCrLf
                Post = Post & ":T:<N><G!:00><G:90><Z!><EOL>" + vbCrLf
            End If
        End If

        If chkProbe.Checked = True Then
            ' Probe code sits in SectionNumber 127 to 160, but its names are 15 places lower. For
            ' example, count 127 pairs SectionNumber(127) with SectionName(112).
            For count = 127 To 160
                If SectionNumber(count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(count), 2) = vbCrLf Then
                    Post = Post & NoCodeSectionName(count - 15)
                Else
                    Post = Post & SectionName(count - 15) & SectionNumber(count)
                End If
            Next
        End If

        ' Saved sections stop at the first empty entry. Each one gets a "*" separator and a
        ' :SECTION= header taken from MscSections at the same index.
        For count = 0 To 200
            If SavedSections(count) = "" Then Exit For
            Post = Post & "*" & vbCrLf
            Post = Post & ":SECTION=" & MscSections(count) & vbCrLf
            Post = Post & SavedSections(count)
        Next
        ' An OPTIONAL_STOP section with an M01 line is added when either chkOperCW(1) or
        ' chkOperCW(2) is checked.
        If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
            Post = Post + "*" + vbCrLf
            Post = Post + ":SECTION=OPTIONAL_STOP" + vbCrLf
            Post = Post + ":T:<N><M:01><EOL>" + vbCrLf
        End If
        Post = Post + MiscSections + MiscPostParam + McodeGcodeParam
        ' Section 111 always comes last and is followed by the "*END COMMENTS" marker.
        For count = 111 To 111
            If SectionNumber(count) = "" Or Microsoft.VisualBasic.Left(SectionNumber(count), 4) = "None" Or Microsoft.VisualBasic.Left(SectionNumber(count), 2) = vbCrLf Then
                Post = Post & NoCodeSectionName(count) + vbCrLf & "*END COMMENTS"
            Else
                Post = Post & SectionName(count) & SectionNumber(count) + vbCrLf + "*END COMMENTS"
            End If
        Next

        ' PrintLine writes the whole post as one string and adds a final line break.
        FileOpen(1, Path, OpenMode.Output)
        On Error GoTo FileErrorSaveAs
        PrintLine(1, Post)
        FileClose(1)

        A = ""
        Post2 = ""

        ' Second pass over the written file: a line ending in "<EOL>*" loses its last character
        ' and the star goes on its own line. For example, ":T:<N><M:05><EOL>*" becomes
        ' ":T:<N><M:05><EOL>" followed by "*".
        FileOpen(1, Path, OpenMode.Input)
        On Error GoTo FileErrorSaveAs

        Do Until EOF(1)
            A = LineInput(1)
            filelen = Len(A)
            If Microsoft.VisualBasic.Right(A, 6) = "<EOL>*" Then
                A = Microsoft.VisualBasic.Left(A, filelen - 1)
                Post2 = Post2 & A & vbCrLf & "*" + vbCrLf
            Else
                Post2 = Post2 & A & vbCrLf
            End If
        Loop

        FileClose(1)

        FileOpen(1, Path, OpenMode.Output)
        On Error GoTo FileErrorSaveAs
        PrintLine(1, Post2)
        FileClose(1)

        ' LibPath is empty here, so oldpath becomes the full path of the new .LIB file, which all
        ' the library writes below target.
        oldpath = LibPath & ExistingLib

        ' A template copies from MasterLibraryFiles using the name in txtLibrary. Template is then
        ' reset, so later saves copy from the .LIB beside OldSource.
        If Template = "TEMPLATE" Then
            LibPath = MstrLibPath & txtLibrary.Text
            Template = "NO_TEMPLATE"
            NewLibPath = LibPath
        Else
            filelen = Len(OldSource)
            LibPath = Microsoft.VisualBasic.Left(OldSource, filelen - 3)
            LibPath = LibPath & "LIB"
            NewLibPath = LibPath
        End If

        ' SectionCommand turns "No" when CALC_START_OPERATION is found. It turns back to "Yes"
        ' only if a CALL(CALC_POST_PROGRAM_STOP) line appears within the next 200 lines.
        SectionCommand = "Yes"
        FileOpen(1, LibPath, OpenMode.Input)
        Do While Not EOF(1)
            ' Read in a string from file.
            C = LineInput(1)
            ' Look for ":ATTRNAME=" string
            If C = ":ATTRNAME=A" Then
                Attr1 = Attr1 + C + vbCrLf
                ' Up to ten lines of the A block are read. Any :ATTRCFUNC= line is replaced by the
                ' fixed CALC_ROT_ANGLE_A call. :WORD_ADDRESS_BEF gets "|" plus txtTilt(1). A new
                ' after-address with txtTilt(2) is then written: before :ATTREND, in place of an
                ' existing :WORD_ADDRESS_AFT line, or ahead of whatever line follows.
                For count = 1 To 10
                    C = LineInput(1)
                    If Microsoft.VisualBasic.Left(C, 11) = ":ATTRCFUNC=" Then Attr1 = Attr1 + ":ATTRCFUNC=CALC_ROT_ANGLE_A(A,MACH,INC_ROT_TILT_A,REG_A)" + vbCrLf
                    If Microsoft.VisualBasic.Left(C, 17) = ":WORD_ADDRESS_BEF" Then
                        Attr1 = Attr1 + ":WORD_ADDRESS_BEF=|" & txtTilt(1).Text + vbCrLf
                        C = LineInput(1) 'check for attrend
                        If C = ":ATTREND" Then
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text + vbCrLf
                            Attr1 = Attr1 + C + vbCrLf
                            Exit For
                        ElseIf Microsoft.VisualBasic.Left(C, 17) = ":WORD_ADDRESS_AFT" Then
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text + vbCrLf
                        Else
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtTilt(2).Text + vbCrLf + C + vbCrLf
                        End If
                    ElseIf Microsoft.VisualBasic.Left(C, 11) <> ":ATTRCFUNC=" Then
                        Attr1 = Attr1 + C + vbCrLf
                        If C = ":ATTREND" Then Exit For
                    End If
                Next count
            Else
                ' The section's lines are copied up to the CALL line. When the CALL line is found,
                ' the loop exits and the line below still appends it, so it is kept.
                If C = ":SECTION=CALC_START_OPERATION" Then
                    SectionCommand = "No"
                    Attr1 = Attr1 + C + vbCrLf
                    For count = 1 To 200
                        C = LineInput(1)
                        If C = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
                            SectionCommand = "Yes"
                            Exit For
                        Else
                            Attr1 = Attr1 + C + vbCrLf
                        End If
                        If EOF(1) Then Exit For
                    Next count
                    ' Without the CALL line, the last line read was already appended in the loop.
                    ' Continue Do skips the append below so that line is not added twice.
                    If EOF(1) And SectionCommand = "No" Then Exit Do
                    If SectionCommand = "No" Then Continue Do
                End If
                Attr1 = Attr1 + C + vbCrLf
            End If

            If EOF(1) Then Exit Do
        Loop
        FileClose(1)

        LibPath = oldpath
        ' The library box now shows the full path of the new .LIB file.
        txtLibrary.Text = ExistingLib

        txtLibrary.Refresh() 'forces control to show the library in the box.
        FileOpen(1, LibPath, OpenMode.Output)
        PrintLine(1, Attr1)
        FileClose(1)

        Attr1 = ""
        LibPath = oldpath
        ' Second pass reads the freshly written .LIB file and rewrites the B block the same way,
        ' using CALC_ROT_ANGLE_B and the txtRotate boxes. Here EOF is checked before each read.
        FileOpen(1, LibPath, OpenMode.Input)
        Do While Not EOF(1)
            ' Read in a string from the file.
            C = LineInput(1)

            ' Look for ":ATTRNAME=" string

            If C = ":ATTRNAME=B" Then
                Attr1 = Attr1 + C + vbCrLf
                For count = 1 To 10
                    If EOF(1) Then Exit For
                    C = LineInput(1)
                    'Check for user added attributes between the ":attrname=b" and ":word_address_bef"
                    '-----------------------------------------------------------------------------
                    '-----------------------------------------------------------------------------
                    If Microsoft.VisualBasic.Left(C, 11) = ":ATTRCFUNC=" Then Attr1 = Attr1 + ":ATTRCFUNC=CALC_ROT_ANGLE_B(B,MACH,INC_ROT_TILT_B,REG_B)" + vbCrLf
                    If Microsoft.VisualBasic.Left(C, 17) = ":WORD_ADDRESS_BEF" Then
                        Attr1 = Attr1 + ":WORD_ADDRESS_BEF=|" & txtRotate(1).Text + vbCrLf
                        C = LineInput(1) 'check for attrend
                        If C = ":ATTREND" Then
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text + vbCrLf
                            Attr1 = Attr1 + C + vbCrLf
                            Exit For
                        ElseIf Microsoft.VisualBasic.Left(C, 17) = ":WORD_ADDRESS_AFT" Then
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text + vbCrLf
                        Else
                            Attr1 = Attr1 + ":WORD_ADDRESS_AFT=|" & txtRotate(2).Text + vbCrLf + C + vbCrLf
                        End If
                    ElseIf Microsoft.VisualBasic.Left(C, 11) <> ":ATTRCFUNC=" Then
                        Attr1 = Attr1 + C + vbCrLf
                        If C = ":ATTREND" Then Exit For
                    End If
                Next count
            Else
                Attr1 = Attr1 + C + vbCrLf
            End If

            If EOF(1) Then Exit Do
        Loop
        FileClose(1)

        LibPath = oldpath
        FileOpen(1, LibPath, OpenMode.Output)
        PrintLine(1, Attr1)
        FileClose(1)

        ' Third pass, needed only when no CALL line followed CALC_START_OPERATION. The CALL line
        ' is inserted after the section header and the three lines after it. With the header on
        ' line k, the call becomes line k+4.
        If SectionCommand = "No" Then

            Attr1 = ""

            FileOpen(1, LibPath, OpenMode.Input)
            Do While Not EOF(1)
                ' Read in a string from the file.
                C = LineInput(1)
                Attr1 = Attr1 + C + vbCrLf
                If C = ":SECTION=CALC_START_OPERATION" Then
                    C = LineInput(1)
                    Attr1 = Attr1 + C + vbCrLf
                    C = LineInput(1)
                    Attr1 = Attr1 + C + vbCrLf
                    C = LineInput(1)
                    Attr1 = Attr1 + C + vbCrLf
                    Attr1 = Attr1 + ":C: CALL(CALC_POST_PROGRAM_STOP)" + vbCrLf
                End If
                If EOF(1) Then Exit Do
            Loop
            FileClose(1)

            FileOpen(1, LibPath, OpenMode.Output)
            PrintLine(1, Attr1)
            FileClose(1)
        End If


        ' The .kin file is written only when chkMulti is unchecked and cboMulti's first entry is
        ' selected. Its name swaps the last three characters of Path, so "Mill.SRC" becomes
        ' "Mill.kin".
        If chkMulti.CheckState <> System.Windows.Forms.CheckState.Checked Then 'keeps kin file from getting generated during bulk save as operation
            If cboMulti.SelectedIndex = 0 Then
                FlNmLen = Len(Path)
                CWwSubdirFlNm = Microsoft.VisualBasic.Left(Path, FlNmLen - 3)
                CWwSubdirFlNm = CWwSubdirFlNm + "kin"
                FileOpen(1, CWwSubdirFlNm, OpenMode.Output)
                ' Nineteen lines in a fixed order: axis and coordinate type, three values each for
                ' spindle, first rotary and second rotary direction, base point X, Y and Z, rotary
                ' limits, and the simulator name. Readers of the file depend on this order.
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
        ' Return ends the Sub here so the normal path does not fall into the handler labels below.
        Return


PROC_ERR:
        Exit Sub

' After the message, the open file is closed and the save stops, so no later step runs after a
' failed file operation.
FileErrorSaveAs:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        FileClose(1)
        Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

    End Sub


    ''' <summary>
    ''' Opens turning.chm from the application folder, passing the form's window handle. Null is
    ''' never assigned, so zero is passed.
    ''' </summary>
    Public Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click
        Dim Result As Integer
        Dim Null As Integer
        Dim Arg1 As String
        Dim Handl As Integer
        Handl = Handle.ToInt32()
        Arg1 = My.Application.Info.DirectoryPath & "\turning.chm"
        Result = HtmlHelp(Handl, Arg1, Null, 0)
    End Sub

    ''' <summary>
    ''' Undolist is used as a stack in slots 0 to 20. The entry just before the first empty slot is
    ''' restored and cleared. For example, with slots 0 to 2 filled, txtWindow gets Undolist(2). An
    ''' empty list exits at once, and with all 21 slots filled no empty slot is found and nothing is
    ''' restored.
    ''' </summary>
    Public Sub mnuUndo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUndo.Click
        Dim count As Integer

        For count = 0 To 20
            If Undolist(0) = "" Then Exit Sub
            If Undolist(count) = "" Then
                txtWindow.Text = Undolist(count - 1)
                Undolist(count - 1) = ""
                Exit For
            End If
        Next

    End Sub

    Private Sub opt5Axis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5Axis.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked, so only the newly checked one
        ' goes on.
        If Not eventSender.Checked Then Exit Sub
        Dim Index As Short = opt5Axis.GetIndex(eventSender)

        ' opt5Axis(1) is the non-five-axis choice. It disables cboMulti, enables the X and Y axis
        ' options and hides the rotate and tilt boxes. The other choice reverses all of this.
        If opt5Axis(1).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text + ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            cboMulti.Enabled = False
            optXAxis(1).Enabled = True
            optXAxis(2).Enabled = True
            optXAxis(3).Enabled = True
            optYAxis(1).Enabled = True
            optYAxis(2).Enabled = True
            optYAxis(3).Enabled = True
            lblRotation.Visible = False
            txtRotate(1).Visible = False
            lblTilt.Visible = False
            txtTilt(1).Visible = False
            lblRotateTrailing.Visible = False
            txtRotate(2).Visible = False
            lblTiltTrailing.Visible = False
            txtTilt(2).Visible = False
        Else
            txtHeaderCode.Text = txtHeaderCode.Text + ":5AXIS_MILLING=TRUE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            cboMulti.Enabled = True
            optXAxis(1).Enabled = False
            optXAxis(2).Enabled = False
            optXAxis(3).Enabled = False
            optYAxis(1).Enabled = False
            optYAxis(2).Enabled = False
            optYAxis(3).Enabled = False
            lblRotation.Visible = True
            txtRotate(1).Visible = True
            lblTilt.Visible = True
            txtTilt(1).Visible = True
            lblRotateTrailing.Visible = True
            txtRotate(2).Visible = True
            lblTiltTrailing.Visible = True
            txtTilt(2).Visible = True
        End If

        ' The box is cleared here, so it ends up holding only the three flag lines below.
        ' 5AXIS_MILLING is TRUE only when opt5Axis(1) is unchecked.
        txtHeaderCode.Text = ""

        If opt5Axis(1).Checked Then
            txtHeaderCode.Text = txtHeaderCode.Text + ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_Y_MILLING=FALSE" + vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text + ":5AXIS_MILLING=TRUE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text + ":4AXIS_Y_MILLING=FALSE" + vbCrLf
        End If

    End Sub
End Class
