' Loads a post source file into this form and builds the code tables that go with it. OpenSource
' asks for a .SRC file when PostName is empty and reads the file's first two lines. The first line
' is a machine tag. "*HHM" fills the form through a fixed chain of Calc and Insert calls and then
' reads an optional .kin file of the same name into the kinematic fields. A tag that matches a
' MillArray entry hands the file to another executable and ends this program. LoadModal and
' LoadNonModal fill CModal and NonModal with 125 matching tag strings, index for index. Both read
' HiedenhainStyle, which OpenSource sets from the file's second line, so they reflect that file
' only when they run after it.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    
    ''' <summary>
    ''' Reads PostName (empty means prompt), Template, and BadPath as set by CheckSource. Writes
    ''' Path, PostName, HiedenhainStyle and, for *HHM files with a .kin file, the axis, rotary, base
    ''' point and simulator fields.
    ''' </summary>
    Sub OpenSource()
        Dim Line As String
        Dim n As Integer
        Dim m As Integer


        'Opens a file and starts the reading process
        If PostName = "" Then
' Re-entry point. A BadPath of 2 or a Universal header jumps here, past the PostName test, so the
' dialog is shown again whatever PostName holds.
OpenUsing:

            dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
            ' Set InitDir to the application's directory.
            dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath

            ' Set FilterIndex property to first filter in list.
            dlgOpenOpen.FilterIndex = 1

            'Set the open file functionality
            On Error GoTo OpenUsingError
            ' Clearing FileName first means a cancelled dialog leaves it empty. PostName then
            ' becomes empty, the open below fails, and with the handler set above the Sub ends
            ' without a message.
            dlgOpenOpen.FileName = ""
            dlgOpenOpen.ShowDialog()
            ' Forward slashes become backslashes so the stored path matches the "\" joins and the
            ' two-character drive prefix taken later.
            dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
            'Set the Module Path varibale to the selected file path
            Path = dlgOpenOpen.FileName
            PostName = Path

        End If
        ' When PostName was already set, no handler is active yet in this call. After the dialog,
        ' a failure here goes to OpenUsingError and exits quietly.
        FileOpen(1, PostName, OpenMode.Input)
        ' From here on, an error shows Msg1 and Resume Next continues after the failing statement,
        ' so a short file leaves the affected variable at its earlier value instead of aborting.
        On Error GoTo FileOpenError
        ' The first line is the machine tag tested below. The second is kept in HiedenhainStyle,
        ' which LoadModal and LoadNonModal compare with "*ISO".
        Line = LineInput(1)
        HiedenhainStyle = LineInput(1)
        FileClose(1)
        ' External templates skip CheckSource. Otherwise its BadPath result decides: 3 stops, 2
        ' asks for another file, and any other value continues.
        If Template <> "EXTERNAL_TEMPLATE" Then
            Path = PostName
            CheckSource()

            If BadPath = 3 Then
                'Something in the code is not correct - no more processing is neccessary
                Exit Sub
            ElseIf BadPath = 2 Then
                GoTo OpenUsing
            End If
        End If
        ' A first line starting with "*     Universal" (asterisk, five spaces) is rejected with a
        ' message, and the user picks again.
        If Strings.Left(Line, 15) = "*     Universal" Then
            MsgBox(Msg2, , Msg12)
            GoTo OpenUsing
        End If
        If Line = "*HHM" Then 'This is the only mill right now
            Cursor = Cursors.WaitCursor 'Changes cursor to wait
            Me.Text = PostName

            ' Each *HHM load runs these Calc and Insert calls in this fixed sequence before the
            ' kinematic file is looked for.
            Call CalcEnableButtons()
            Call InsertHeader()
            Call InsertDrill()
            Call InsertMill()
            Call InsertSections() 'Places data into the grid prepared above
            Call CalcInitCodes()
            Call CalcResetReg()
            Call CalcGcodeMcode()
            Dim sLen As Short
            Dim Kin As String
            Dim KinTxt As String
            sLen = Len(PostName)
            ' Keeps all but the last three characters, so only the extension letters change:
            ' C:\Posts\mill.SRC gives C:\Posts\mill. and then C:\Posts\mill.kin.
            Kin = Strings.Left(PostName, sLen - 3)
            Kin = Kin & "kin"
            KinTxt = Dir(Kin, vbNormal) 'Checks to see if this file exists
            If KinTxt <> "" Then
                'Open the kinematic file if it exists
                FirstLoad = 1
                ' These three values are set as soon as the file is found, before any line is
                ' read, so they hold even if a later read fails.
                cboMulti.SelectedIndex = 0
                KinFile = 1
                FileOpen(1, Kin, OpenMode.Input)
                ' The first eleven lines are fixed: axis type, coordinate type, then three lines
                ' each for spindle, first rotary and second rotary direction.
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
                ' A file of exactly eleven lines gets a zero base point, rotary limits of -100000
                ' to 100000 and the TableTable simulator.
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
                    ' Line twelve is either a simulator name (ending in Name or Simulation) or the
                    ' X base point, and that choice decides which longer layout is read.
                    Dummy = LineInput(1)
                    If (Strings.Right(Dummy, 4) = "Name") Or (Strings.Right(Dummy, 10) = "Simulation") Then
                        ' If it is the simulation file then get the simulation file name
                        For n = 1 To Len(Dummy)
                            If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                MachineSimulator = Strings.Left(Dummy, n - 1)
                                Exit For
                            End If
                        Next n
                        ' After a name on line twelve, the defaults are applied only when the file
                        ' ends there. Otherwise the base point and limits keep their earlier
                        ' values.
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
                        ' A non-name line twelve starts the 16- or 20-line layout, with base point
                        ' X, Y and Z on lines twelve to fourteen.
                        For n = 1 To Len(Dummy)
                            If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                BasePointX = Strings.Left(Dummy, n - 1)
                                Exit For
                            End If
                        Next n
                        Dummy = LineInput(1)
                        For n = 1 To Len(Dummy)
                            If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                BasePointY = Strings.Left(Dummy, n - 1)
                                Exit For
                            End If
                        Next n
                        Dummy = LineInput(1)
                        For n = 1 To Len(Dummy)
                            If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                BasePointZ = Strings.Left(Dummy, n - 1)
                                Exit For
                            End If
                        Next n
                        Dummy = LineInput(1)
                        m = Len(Dummy)
                        ' A name on line fifteen means no rotary limits are stored, so they take
                        ' the -100000 to 100000 defaults and the file is 15 lines.
                        If (Strings.Right(Dummy, 4) = "Name") Or (Strings.Right(Dummy, 10) = "Simulation") Then
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    MachineSimulator = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                            FirstRotaryMin = "-100000.000000"
                            FirstRotaryMax = "100000.000000"
                            SecondRotaryMin = "-100000.000000"
                            SecondRotaryMax = "100000.000000"
                        Else
                            ' Otherwise lines fifteen to eighteen are first rotary min and max,
                            ' then second rotary min and max, and line nineteen is the simulator
                            ' name.
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    FirstRotaryMin = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                            Dummy = LineInput(1)
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    FirstRotaryMax = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                            Dummy = LineInput(1)
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    SecondRotaryMin = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                            Dummy = LineInput(1)
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    SecondRotaryMax = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                            Dummy = LineInput(1)
                            m = Len(Dummy)
                            For n = 1 To m
                                If Mid(Dummy, n, 1) = " " Or Mid(Dummy, n, 1) = "*" Then
                                    MachineSimulator = Strings.Left(Dummy, n - 1)
                                    Exit For
                                End If
                            Next n
                        End If
                    End If
                End If
                ' Every file in this Sub uses channel 1, so it has to be closed before the next
                ' open.
                FileClose(1)
            End If
            Cursor = Cursors.Default
        Else
            ' Any other tag is compared with "*" plus each of MillArray(1) to MillArray(31). With
            ' no match the loop falls through and the Sub ends with nothing loaded.
            For n = 1 To 31 '31 is the number of machines,so this code can be easily used for future new machines
                If Line = ("*" & MillArray(n)) Then
                    Dim HPath As String
                    ' The first two characters of Path: for C:\Posts\a.SRC this is "C:".
                    HPath = Strings.Left(Path, 2)

                    'Save the template file in which the program should call
                    On Error GoTo FileOpenError
                    ' postinfo in the application directory is overwritten with three lines:
                    ' NO_TEMPLATE, the source path and the drive prefix.
                    FileOpen(1, My.Application.Info.DirectoryPath & "\" & "postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, HPath)
                    FileClose(1)
                    Dim ExecuteCommand As String
                    ' The executable is named after the matched entry, so an entry XYZ gives the
                    ' application directory plus \XYZ.exe. The same path is shown in txtMachCode.
                    ExecuteCommand = My.Application.Info.DirectoryPath & "\" & MillArray(n) & ".exe"
                    
                    txtMachCode.Text = ExecuteCommand
                    
                    Dim RetVal As Integer
                    ' Shell starts the program with focus and returns at once. End then terminates
                    ' this application, so nothing after it runs.
                    RetVal = Shell(System.IO.Path.GetFullPath(ExecuteCommand), AppWinStyle.NormalFocus)
                    End
                End If
            Next n
        End If
' Dialog errors land here, and every branch that completes normally also passes this label and
' leaves the Sub.
OpenUsingError:
        Exit Sub
FileOpenError:
        MsgBox(Msg1, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Msg11)
        ' Control returns to the statement after the failing one. During the kin read, each later
        ' LineInput that also fails shows the message again.
        Resume Next

    End Sub
    ''' <summary>
    ''' Fills CModal(1) to CModal(125) in the same positions that LoadNonModal uses for NonModal.
    ''' Most entries are tag strings, and some are literal text such as " L", " P" or " STOP".
    ''' </summary>
    Sub LoadModal()
        CModal(1) = ":T:"
        CModal(2) = "<N>"
        ' Entry 3 ends in a CR LF pair, so the end-of-line entry carries a real line break.
        CModal(3) = "<EOL>" & vbCrLf
        CModal(4) = "%<""%4LT"":" & "program_number>"
        ' Entries 4 to 7 and 42 to 46 build program and label text around quoted format tags, such
        ' as "%4LT" with program_number.
        CModal(5) = "N9999 " & "%<""%4LT"":" & "program_number>"
        CModal(6) = " L<""%3T"":" & "CURRENT_MACRO_NUMBER>"
        CModal(7) = " L0"
        CModal(8) = "<attributes>"
        CModal(9) = "<G:00>"
        CModal(10) = "<G:01>"
        CModal(11) = "<G:ARC_DIR>"
        CModal(12) = "<G:04>"
        CModal(13) = "<G:17>"
        CModal(14) = "<G:18>"
        CModal(15) = "<G:19>"
        CModal(16) = "<G:ENGMET>"
        CModal(17) = "<G:70>"
        CModal(18) = "<G:71>"
        CModal(19) = "<G:79>"
        CModal(20) = "<G:30>"
        CModal(21) = "<G:40>"
        CModal(22) = "<G:41>"
        CModal(23) = "<G:42>"
        CModal(24) = "<G:COMP>"
        CModal(25) = "<G:31>"
        CModal(26) = "<NL>"
        CModal(27) = "<G:{ MM}>"
        CModal(28) = "<G:{ RL}>"
        CModal(29) = "<G:{ DWELL  }>"
        CModal(30) = "<G:{ RR}>"
        CModal(31) = "<G:COMP>"
        CModal(32) = "<G:{ INCH}>"
        CModal(33) = "<G:ARC_DIR>"
        CModal(34) = "<G:ENGMET>"
        CModal(35) = " X<#:x_max>"
        CModal(36) = "<G:{ DATUM SET}>"
        CModal(37) = "<G:80>"
        CModal(38) = "<G:{ CYCL DEF 1.0 PECKING}>"
        CModal(39) = "<G:{ CYCL DEF 2.0 TAPPING}>"
        CModal(40) = "<G:83>"
        CModal(41) = "<G:84>"
        CModal(42) = " BEGIN PGM <""%4LT"":" & "program_number>"
        CModal(43) = " END PGM <""%4LT"":" & "program_number>"
        CModal(44) = " LBL<""%3T"":" & "CURRENT_MACRO_NUMBER>"
        CModal(45) = " LBL 0"
        CModal(46) = " CALL LBL " & "<""%3T"":CURRENT_MACRO_NUMBER>"
        CModal(47) = "<G:90>"
        CModal(48) = "<G:ABSINC>"
        CModal(49) = "<G:91>"
        CModal(50) = "<G:54>"
        CModal(51) = "<G:98>"
        CModal(52) = "<F:RAPID_FEEDRATE>"
        CModal(53) = "<G:99>"
        CModal(54) = "<G:{ RO}>"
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
        ' Entry 74 is left as an open prefix with no closing bracket. It is "<G:" when the loaded
        ' file's second line was "*ISO", otherwise "<G:{".
        If HiedenhainStyle = "*ISO" Then
            CModal(74) = "<G:"
        Else
            CModal(74) = "<G:{"
        End If
        ' Entry 75 is also an open prefix, "<M:", but it does not depend on HiedenhainStyle.
        CModal(75) = "<M:"
        CModal(76) = "<A>"
        CModal(77) = "<B>"
        CModal(78) = ""
        CModal(79) = " X<#:x_min>"
        CModal(80) = "<F>"
        CModal(81) = " Y<#:y_min>"
        CModal(82) = "<I>"
        CModal(83) = "<J>"
        CModal(84) = "%"
        CModal(85) = " L"
        CModal(86) = " P"
        CModal(87) = "<S>"
        CModal(88) = "<T>"
        CModal(89) = "<X>"
        CModal(90) = "<Y>"
        CModal(91) = "<Z>"
        CModal(92) = " R"
        CModal(93) = "<N>"
        CModal(94) = "<SUB_PECK>"
        CModal(95) = " STOP"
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
        CModal(107) = " Y<#:y_max>"
        CModal(108) = " Z<#:z_min>"
        CModal(109) = " Z<#:z_max>"
        ' Entries 110 to 112 use the "#3.3N" format tag for the three rotation angles. They are
        ' identical in both tables.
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
        CModal(122) = "<FX>"
        CModal(123) = "<FY>"
        CModal(124) = "<FZ>"
        CModal(125) = "<S_REVISION>"
    End Sub
    ''' <summary>
    ''' Mirrors LoadModal entry for entry. Where a tag has a letter code, "!" follows the letter, so
    ''' &lt;G:00&gt; becomes &lt;G!:00&gt; and &lt;F&gt; becomes &lt;F!&gt;. Entries without one,
    ''' such as program number, label, tool comment and part-info tags, are the same in both tables.
    ''' </summary>
    Sub LoadNonModal()
        NonModal(1) = ":T:"
        NonModal(2) = "<N>"
        NonModal(3) = "<EOL>" & vbCrLf
        NonModal(4) = "%<""%4LT"":" & "program_number>"
        NonModal(5) = "N9999 " & "%<""%4LT"":" & "program_number>"
        NonModal(6) = " L<""%3T"":" & "CURRENT_MACRO_NUMBER>"
        NonModal(7) = " L0"
        NonModal(8) = "<attributes>"
        NonModal(9) = "<G!:00>"
        NonModal(10) = "<G!:01>"
        NonModal(11) = "<G!:ARC_DIR>"
        NonModal(12) = "<G!:04>"
        NonModal(13) = "<G!:17>"
        NonModal(14) = "<G!:18>"
        NonModal(15) = "<G!:19>"
        NonModal(16) = "<G!:ENGMET>"
        NonModal(17) = "<G!:70>"
        NonModal(18) = "<G!:71>"
        NonModal(19) = "<G!:79>"
        NonModal(20) = "<G!:30>"
        NonModal(21) = "<G!:40>"
        NonModal(22) = "<G!:41>"
        NonModal(23) = "<G!:42>"
        NonModal(24) = "<G!:COMP>"
        NonModal(25) = "<G!:31>"
        NonModal(26) = "<NL>"
        NonModal(27) = "<G!:{ MM}>"
        NonModal(28) = "<G!:{ RL}>"
        NonModal(29) = "<G!:{ DWELL  }>"
        NonModal(30) = "<G!:{ RR}>"
        NonModal(31) = "<G!:COMP>"
        NonModal(32) = "<G!:{ INCH}>"
        NonModal(33) = "<G!:ARC_DIR>"
        NonModal(34) = "<G!:ENGMET>"
        NonModal(35) = " X<#:x_max>"
        NonModal(36) = "<G!:{ DATUM SET}>"
        NonModal(37) = "<G!:80>"
        NonModal(38) = "<G!:{ CYCL DEF 1.0 PECKING}>"
        NonModal(39) = "<G!:{ CYCL DEF 2.0 TAPPING}>"
        NonModal(40) = "<G!:83>"
        NonModal(41) = "<G!:84>"
        NonModal(42) = " BEGIN PGM <""%4LT"":" & "program_number>"
        NonModal(43) = " END PGM <""%4LT"":" & "program_number>"
        NonModal(44) = " LBL<""%3T"":" & "CURRENT_MACRO_NUMBER>"
        NonModal(45) = " LBL 0"
        NonModal(46) = " CALL LBL " & "<""%3T"":CURRENT_MACRO_NUMBER>"
        NonModal(47) = "<G!:90>"
        NonModal(48) = "<G!:ABSINC>"
        NonModal(49) = "<G!:91>"
        NonModal(50) = "<G!:54>"
        NonModal(51) = "<G!:98>"
        NonModal(52) = "<F!:RAPID_FEEDRATE>"
        NonModal(53) = "<G!:99>"
        NonModal(54) = "<G!:{ RO}>"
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
        ' Same "*ISO" test as in LoadModal. Both tables get matching prefixes only if
        ' HiedenhainStyle is unchanged between the two calls.
        If HiedenhainStyle = "*ISO" Then
            NonModal(74) = "<G!:"
        Else
            NonModal(74) = "<G!:{"
        End If
        NonModal(75) = "<M!:"
        NonModal(76) = "<A!>"
        NonModal(77) = "<B!>"
        NonModal(78) = ""
        NonModal(79) = " X<#:x_min>"
        NonModal(80) = "<F!>"
        NonModal(81) = " Y<#:y_min>"
        NonModal(82) = "<I!>"
        NonModal(83) = "<J!>"
        NonModal(84) = "%"
        NonModal(85) = " L"
        NonModal(86) = " P"
        NonModal(87) = "<S!>"
        NonModal(88) = "<T!>"
        NonModal(89) = "<X!>"
        NonModal(90) = "<Y!>"
        NonModal(91) = "<Z!>"
        NonModal(92) = " R"
        NonModal(93) = "<N>"
        NonModal(94) = "<SUB_PECK!>"
        NonModal(95) = " STOP"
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
        NonModal(107) = " Y<#:y_max>"
        NonModal(108) = " Z<#:z_min>"
        NonModal(109) = " Z<#:z_max>"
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
        NonModal(122) = "<FX!>"
        NonModal(123) = "<FY!>"
        NonModal(124) = "<FZ!>"
        ' Unlike the other S_ entries from 116 to 121, the revision tag carries the "!" marker in
        ' this table.
        NonModal(125) = "<S_REVISION!>"
    End Sub
End Class
