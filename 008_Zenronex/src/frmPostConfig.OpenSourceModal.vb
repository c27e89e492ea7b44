' Picks a source file, reads its first line and routes the file on that line, and fills two
' parallel token tables. OpenSource shows a file dialog only while PostName is empty, can hand the
' path to CheckSource, and then either loads a "*FANUCT" file into this form through a fixed run
' of Insert and Calc calls, or writes a postinfo file and starts a separate executable for a
' recognised mill or lathe marker. LoadModal and LoadNonModal fill CModal and NonModal at the same
' indexes, with NonModal mostly adding "!" after the token name. PostName, Path, Template and
' BadPath are shared with the rest of the class.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the file to open from PostName, and only asks the user for one when PostName is empty;
    ''' the jumps back to Top let CheckSource or a rejected first line send the user to the dialog
    ''' again.
    ''' </summary>
    Sub OpenSource()
        Dim InputLine As String
        Dim I As Integer
        Dim J As String
        Dim K As String
        Dim X As Integer
        If PostName = "" Then
' Top is the target of every retry, so each retry shows the dialog again and replaces both Path
' and PostName with the new choice.
Top:
            dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
            dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
            ' From here until the next On Error, any runtime error goes to Exception, which leaves
            ' the sub with no message; for example, a cancelled dialog leaves FileName empty,
            ' FileOpen then fails on the empty name, and nothing further happens.
            On Error GoTo Exception
            dlgOpenOpen.FileName = ""
            dlgOpenOpen.ShowDialog()
            ' Forward slashes become backslashes, so later code that builds or splits the path
            ' sees one separator style.
            dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
            Path = dlgOpenOpen.FileName
            PostName = Path
        End If
        ' Only the first line of the file is read; every routing decision below rests on that
        ' single line.
        FileOpen(1, PostName, OpenMode.Input)
        ' From here on, errors show Msg1 and Resume Next carries on at the following statement, so
        ' a failure reading the line or writing postinfo does not stop the routine.
        On Error GoTo Exception4
        InputLine = LineInput(1)
        FileClose(1)
        ' CheckSource runs only for non-external templates and reports through BadPath: 3 abandons
        ' the open, 2 returns to the dialog, and any other value lets routing go on.
        If Template <> "EXTERNAL_TEMPLATE" Then
            Path = PostName
            CheckSource()
            If BadPath = 3 Then
                Exit Sub
            ElseIf BadPath = 2 Then
                GoTo Top
            End If
        End If
        ' A first line whose first 15 characters match this marker is refused with a message, and
        ' the user is sent back to the dialog to pick a different file.
        If Microsoft.VisualBasic.Left(InputLine, 15) = "*     Universal" Then
            MsgBox(Msg2, , Msg12)
            GoTo Top
        End If
        ' The exact line "*FANUCT" loads the file into this form; the wait cursor covers the whole
        ' Insert and Calc run and is reset only after CalcGcodeMcode returns.
        If InputLine = "*FANUCT" Then
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Me.Text = PostName
            ' The three Insert steps come before the three Calc steps, in the same order on every
            ' load.
            InsertHeader()
            InsertLathe()
            InsertSections()
            CalcInitCodes()
            CalcResetReg()
            CalcGcodeMcode()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Else
            'Macro Load Segment
            For I = 1 To 31
                ' The first line must equal "*" followed by the table entry exactly, so a trailing
                ' space or a case difference matches nothing, and the code simply falls through to
                ' the lathe loop and then exits.
                If InputLine = "*" & MillArray(I) Then
                    ' The first two characters of the path are kept, for example "C:" from
                    ' "C:\Jobs\part.SRC", and become the third line of postinfo.
                    J = Microsoft.VisualBasic.Left(Path, 2)
                    On Error GoTo Exception4
                    ' postinfo is rewritten from scratch in the application folder with three
                    ' lines: the fixed word NO_TEMPLATE, the full source path, and the
                    ' two-character prefix taken above.
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, J)
                    FileClose(1)
                    ' Each mill entry maps to an executable of the same name in the application
                    ' folder, apart from "HHM", which runs Heidenm.exe instead.
                    If MillArray(I) <> "HHM" Then K = My.Application.Info.DirectoryPath & "\" & MillArray(I) & ".exe" Else K = My.Application.Info.DirectoryPath & "\Heidenm.exe"
                    txtMachCode.Text = K
                    ' Shell style 1 starts the program as a normal window with focus; End then
                    ' stops this application at once, so nothing after the first match runs.
                    X = Shell(System.IO.Path.GetFullPath(K), 1)
                    End
                End If
            Next I
            For I = 1 To 2
                ' The lathe entries are checked only after none of the 31 mill entries matched,
                ' and they follow the same postinfo, Shell and End steps with no special names.
                If InputLine = "*" & LatheArray(I) Then
                    J = Microsoft.VisualBasic.Left(Path, 2)
                    On Error GoTo Exception4
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, J)
                    FileClose(1)
                    K = My.Application.Info.DirectoryPath & "\" & LatheArray(I) & ".exe"
                    txtMachCode.Text = K
                    X = Shell(System.IO.Path.GetFullPath(K), 1)
                    End
                End If
            Next
        End If
' A first line that matches no marker reaches this label as well and leaves quietly, so an
' unrecognised file produces no message.
Exception:
        Exit Sub
Exception4:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        ' Resume Next continues after the statement that failed; for example, if postinfo cannot
        ' be opened, the PrintLine calls that follow raise further errors, and each of them shows
        ' the message again.
        Resume Next
    End Sub
    ''' <summary>
    ''' Writes fixed token strings into CModal by index; the indexes line up with NonModal, so the
    ''' same position in each table describes the same item.
    ''' </summary>
    Sub LoadModal()
        '   MODAL TEMPLATE ENTRY
        CModal(1) = ":T:"
        CModal(2) = "<N>"
        CModal(3) = "<EOL>" & vbCrLf
        CModal(4) = "O<""%4LT"":program_number>"
        CModal(5) = ":<""%4LT"":program_number>"
        CModal(6) = "<P_SEQ>"
        CModal(7) = "<Q_SEQ>"
        CModal(8) = "<TLP_OPER_NAME>"
        CModal(9) = "<G:00>"
        CModal(10) = "<G:01>"
        CModal(11) = "<G:ARC_DIR>"
        CModal(12) = "<G:04>"
        CModal(13) = "<Z:z_preset>"
        CModal(14) = "<X:x_preset>"
        CModal(15) = "<Z:w_preset>"
        CModal(16) = "<G:ENGMET>"
        CModal(17) = "<G:20>"
        CModal(18) = "<G:21>"
        CModal(19) = "<G:28>"
        CModal(20) = "<G:30>"
        CModal(21) = "<G:40>"
        CModal(22) = "<G:41>"
        CModal(23) = "<G:42>"
        CModal(24) = "<G:COMP>"
        CModal(25) = "<X:u_preset>"
        CModal(26) = " S<""%4T"":maximum_rpm>"
        CModal(27) = "<G:32>"
        CModal(28) = "<G:70>"
        CModal(29) = "<G:71>"
        CModal(30) = "<G:72>"
        CModal(31) = "<G:74>"
        CModal(32) = "<G:76>"
        CModal(33) = "<X_FINISH>"
        CModal(34) = "<G:96>"
        CModal(35) = "<G:97>"
        CModal(36) = "<M:starting_sync_number>"
        CModal(37) = "<Z_FINISH>"
        CModal(38) = "<CUT_AMOUNT>"
        CModal(39) = "<TAPER>"
        CModal(40) = "<THREAD_HEIGHT>"
        CModal(41) = "<THREAD_FIRST_CUT>"
        CModal(42) = "<INFEED_ANGLE>"
        CModal(43) = "<X:bar_x_rapid>"
        CModal(44) = "<X:bar_x_depth>"
        CModal(45) = "<Z:bar_z_rapid>"
        ' Index 46 is skipped here and also in LoadNonModal, so that element keeps whatever value
        ' it held before the call.
        CModal(47) = "<G:90>"
        CModal(48) = "<G:ABSINC>"
        CModal(49) = "<G:91>"
        CModal(50) = "<G:SPEED_TYPE>"
        CModal(51) = "<G:98>"
        CModal(52) = "<G:FEED_TYPE>"
        CModal(53) = "<G:99>"
        CModal(54) = "<G:50>"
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
        ' Entries 74 and 75 are open prefixes with no closing ">", unlike the full tokens around
        ' them.
        CModal(74) = "<G:"
        CModal(75) = "<M:"
        CModal(76) = "<Z:bar_z_depth>"
        CModal(77) = "<PARTS_OUT>"
        CModal(78) = "<Z:bar_z_pullout>"
        ' Several values appear twice at different indexes, such as "<G:70>" at 28 and 79 and
        ' "<G:21>" at 18 and 124, so an index cannot be found back from its text alone.
        CModal(79) = "<G:70>"
        CModal(80) = "<F>"
        CModal(81) = "<G:71>"
        CModal(82) = "<I>"
        CModal(83) = "<K>"
        CModal(84) = "%"
        CModal(85) = "<F:bar_feed>"
        CModal(86) = " P<%:dwell>"
        CModal(87) = "<S>"
        CModal(88) = "<T><""%2LT"":TOOL>"
        CModal(89) = "<X>"
        CModal(90) = "<PARTS_IN>"
        CModal(91) = "<Z>"
        CModal(92) = "<R>"
        CModal(93) = "<G:33>"
        CModal(94) = "<SUB_PECK>"
        CModal(95) = "<G:72>"
        CModal(96) = "<G:73>"
        CModal(97) = "<G:ENGMET>"
        CModal(98) = "<G:74>"
        CModal(99) = "<G:76>"
        CModal(100) = "<G:78>"
        CModal(101) = "<G:92>"
        CModal(102) = "<G:94>"
        CModal(103) = "<T:FIRST_TOOL>"
        CModal(104) = "<T:NEXT_TOOL>"
        CModal(105) = "<T:LAST_TOOL>"
        CModal(106) = "<TOOL_COMMENT>"
        CModal(107) = " X0"
        CModal(108) = " W0"
        CModal(109) = " Z0"
        CModal(110) = " U0"
        CModal(111) = "<G:95>"
        CModal(112) = "<G:92>"
        ' Entry 113 is set to an empty string, so that index produces no text.
        CModal(113) = ""
        CModal(114) = "<PROGRAM_NAME>"
        CModal(115) = "<BLANK>"
        CModal(116) = "<S_PART_NUMBER>"
        CModal(117) = "<S_PART_NAME>"
        CModal(118) = "<S_CUSTOMER_NAME>"
        CModal(119) = "<S_PROGRAMMER>"
        CModal(120) = "<S_OPERATION_NUMBER>"
        CModal(121) = "<S_DATE>"
        CModal(122) = "<G:FEED_TYPE>"
        CModal(123) = "<G:78>"
        CModal(124) = "<G:21>"
        CModal(125) = "<S_REVISION>"
        CModal(126) = "<Z:sub_z_preset>"
        CModal(127) = "<X:sub_x_preset>"
        CModal(128) = "<Z:rear2_z_preset>"
        CModal(129) = "<X:rear2_x_preset>"
        CModal(130) = "<Z:rear2_sub_z_preset>"
        CModal(131) = "<X:rear2_sub_x_preset>"
        CModal(132) = "<Z:sub_w_preset>"
        CModal(133) = "<X:sub_u_preset>"
        CModal(134) = "<Z:front2_w_preset>"
        CModal(135) = "<X:front2_u_preset>"
        CModal(136) = "<Z:front2_sub_w_preset>"
        CModal(137) = "<X:front2_sub_u_preset>"
    End Sub
    ''' <summary>
    ''' Builds the counterpart of CModal: most tokens get "!" after their leading name, for example
    ''' "&lt;G:00&gt;" becomes "&lt;G!:00&gt;" and "&lt;TAPER&gt;" becomes "&lt;TAPER!&gt;".
    ''' </summary>
    Sub LoadNonModal()
        NonModal(1) = ":T:"
        NonModal(2) = "<N>"
        NonModal(3) = "<EOL>" & vbCrLf
        NonModal(4) = "O<""%4LT"":program_number>"
        NonModal(5) = ":<""%4LT"":program_number>"
        NonModal(6) = "<P_SEQ>"
        NonModal(7) = "<Q_SEQ>"
        NonModal(8) = "<TLP_OPER_NAME!>"
        NonModal(9) = "<G!:00>"
        NonModal(10) = "<G!:01>"
        NonModal(11) = "<G!:ARC_DIR>"
        NonModal(12) = "<G!:04>"
        NonModal(13) = "<Z!:z_preset>"
        NonModal(14) = "<X!:x_preset>"
        NonModal(15) = "<Z!:w_preset>"
        NonModal(16) = "<G!:ENGMET>"
        NonModal(17) = "<G!:20>"
        NonModal(18) = "<G!:21>"
        NonModal(19) = "<G!:28>"
        NonModal(20) = "<G!:30>"
        NonModal(21) = "<G!:40>"
        NonModal(22) = "<G!:41>"
        NonModal(23) = "<G!:42>"
        NonModal(24) = "<G!:COMP>"
        NonModal(25) = "<X!:u_preset>"
        ' Some entries are the same in both tables, such as 1 to 7, 26, 84, 86, 106 to 110 and 113
        ' to 121, and 125 changes only here.
        NonModal(26) = " S<""%4T"":maximum_rpm>"
        NonModal(27) = "<G!:32>"
        NonModal(28) = "<G!:70>"
        NonModal(29) = "<G!:71>"
        NonModal(30) = "<G!:72>"
        NonModal(31) = "<G!:74>"
        NonModal(32) = "<G!:76>"
        NonModal(33) = "<X_FINISH!>"
        NonModal(34) = "<G!:96>"
        NonModal(35) = "<G!:97>"
        NonModal(36) = "<M!:starting_sync_number>"
        NonModal(37) = "<Z_FINISH!>"
        NonModal(38) = "<CUT_AMOUNT!>"
        NonModal(39) = "<TAPER!>"
        NonModal(40) = "<THREAD_HEIGHT!>"
        NonModal(41) = "<THREAD_FIRST_CUT!>"
        NonModal(42) = "<INFEED_ANGLE!>"
        NonModal(43) = "<X!:bar_x_rapid>"
        NonModal(44) = "<X!:bar_x_depth>"
        NonModal(45) = "<Z!:bar_z_rapid>"
        NonModal(47) = "<G!:90>"
        NonModal(48) = "<G!:ABSINC>"
        NonModal(49) = "<G!:91>"
        NonModal(50) = "<G!:SPEED_TYPE>"
        NonModal(51) = "<G!:98>"
        NonModal(52) = "<G!:FEED_TYPE>"
        NonModal(53) = "<G!:99>"
        NonModal(54) = "<G!:50>"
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
        NonModal(76) = "<Z!:bar_z_depth>"
        NonModal(77) = "<PARTS_OUT!>"
        NonModal(78) = "<Z!:bar_z_pullout>"
        NonModal(79) = "<G!:70>"
        NonModal(80) = "<F!>"
        NonModal(81) = "<G!:71>"
        NonModal(82) = "<I!>"
        NonModal(83) = "<K!>"
        NonModal(84) = "%"
        NonModal(85) = "<F!:bar_feed>"
        NonModal(86) = " P<%:dwell>"
        NonModal(87) = "<S!>"
        NonModal(88) = "<T!><""%2LT"":TOOL>"
        NonModal(89) = "<X!>"
        NonModal(90) = "<PARTS_IN!>"
        NonModal(91) = "<Z!>"
        NonModal(92) = "<R!>"
        NonModal(93) = "<G!:33>"
        NonModal(94) = "<SUB_PECK!>"
        NonModal(95) = "<G!:72>"
        NonModal(96) = "<G!:73>"
        NonModal(97) = "<G!:ENGMET>"
        NonModal(98) = "<G!:74>"
        NonModal(99) = "<G!:76>"
        NonModal(100) = "<G!:78>"
        NonModal(101) = "<G!:92>"
        NonModal(102) = "<G!:94>"
        NonModal(103) = "<T!:FIRST_TOOL>"
        NonModal(104) = "<T!:NEXT_TOOL>"
        NonModal(105) = "<T!:LAST_TOOL>"
        NonModal(106) = "<TOOL_COMMENT>"
        NonModal(107) = " X0"
        NonModal(108) = " W0"
        NonModal(109) = " Z0"
        NonModal(110) = " U0"
        NonModal(111) = "<G!:95>"
        NonModal(112) = "<G!:92>"
        ' Index 113 is empty in both tables, so it stays blank whichever table is used.
        NonModal(113) = ""
        NonModal(114) = "<PROGRAM_NAME>"
        NonModal(115) = "<BLANK>"
        NonModal(116) = "<S_PART_NUMBER>"
        NonModal(117) = "<S_PART_NAME>"
        NonModal(118) = "<S_CUSTOMER_NAME>"
        NonModal(119) = "<S_PROGRAMMER>"
        NonModal(120) = "<S_OPERATION_NUMBER>"
        NonModal(121) = "<S_DATE>"
        NonModal(122) = "<G!:FEED_TYPE>"
        NonModal(123) = "<G!:78>"
        NonModal(124) = "<G!:21>"
        NonModal(125) = "<S_REVISION!>"
        NonModal(126) = "<Z!:sub_z_preset>"
        NonModal(127) = "<X!:sub_x_preset>"
        NonModal(128) = "<Z!:rear2_z_preset>"
        NonModal(129) = "<X!:rear2_x_preset>"
        NonModal(130) = "<Z!:rear2_sub_z_preset>"
        NonModal(131) = "<X!:rear2_sub_x_preset>"
        NonModal(132) = "<Z!:sub_w_preset>"
        NonModal(133) = "<X!:sub_u_preset>"
        NonModal(134) = "<Z!:front2_w_preset>"
        NonModal(135) = "<X!:front2_u_preset>"
        NonModal(136) = "<Z!:front2_sub_w_preset>"
        NonModal(137) = "<X!:front2_sub_u_preset>"

    End Sub
End Class
