Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Validates Path, inspects only its first line, then loads, redirects or hands off the file.
    ''' Nothing is loaded when the file is missing, unreadable, or rejected by CheckSource.
    ''' </summary>
    Sub QuickFileOpen()
        On Error GoTo openerr
        Dim VxFirstLine As String
        ' Dir returns an empty string when the file is missing, so the user is warned before any
        ' open is attempted.
        If Dir(Path) = "" Then
            MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
            Exit Sub
        End If
        FileOpen(1, Path, OpenMode.Input)
        ' From here on, a read failure closes file 1 and returns without a message.
        On Error GoTo readerr
        VxFirstLine = LineInput(1)
        FileClose(1)
        ' CheckSource sets BadPath. A value of 3 returns silently, and a value of 2 reuses the
        ' open-error message at openerr.
        CheckSource()
        If BadPath = 3 Then Exit Sub
        If BadPath = 2 Then GoTo openerr
        ' Only the first 15 characters are compared, so any text after "Universal" is accepted.
        ' Such a file is handed to OpenFile after an informational message.
        If VB.Left(VxFirstLine, 15) = "*     Universal" Then
            MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
            OpenFile()
            Exit Sub
        ElseIf VxFirstLine = "*SIEMENST" Then
            ' PostName must be set before the Calc routines run, because each of them reopens the
            ' post through PostName. The Insert steps run before the Calc steps.
            Me.Cursor = Cursors.WaitCursor
            Me.Text = Path
            Dim xpath As Short
            xpath = Len(Path)
            OldSource = Path
            PostName = Path
            InsertHeader()
            InsertLathe()
            InsertSections()
            CalcInitCodes()
            CalcResetReg()
            CalcGcodeMcode()
            Me.Cursor = Cursors.Default
            Exit Sub
        Else

            Dim n As Integer
            ' The first line must be exactly "*" plus one of the 31 mill names, then one of the 2
            ' lathe names. For example, "*HHM" matches the entry "HHM".
            For n = 1 To 31
                If VxFirstLine = "*" & MillArray(n) Then
                    Dim VxConvert As String
                    ' Keeps the drive prefix of the path. For "D:\posts\a.pst" this is "D:", which
                    ' becomes the third line of postinfo.
                    VxConvert = VB.Left(Path, 2)
                    On Error GoTo converterr
                    ' postinfo is rewritten with three lines: the NO_TEMPLATE marker, the full
                    ' path, and the drive prefix. It sits in the application folder for the
                    ' launched program to read.
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, VxConvert)
                    FileClose(1)
                    Dim RunMe As String
                    ' Every mill name maps to an executable of the same name, except HHM, which
                    ' runs Heidenm.exe.
                    If MillArray(n) <> "HHM" Then
                        RunMe = My.Application.Info.DirectoryPath & "\" & MillArray(n) & ".exe"
                    Else
                        RunMe = My.Application.Info.DirectoryPath & "\Heidenm.exe"
                    End If
                    txtMachCode.Text = RunMe
                    Dim A As Short
                    ' Shell starts the converter without waiting. The End statement that follows
                    ' terminates this application at once, so the form never continues after a
                    ' handoff.
                    A = Shell(System.IO.Path.GetFullPath(RunMe), AppWinStyle.NormalFocus)
                    End
                End If
            Next
            For n = 1 To 2
                If VxFirstLine = "*" & LatheArray(n) Then
                    Dim VxConvert As String
                    VxConvert = VB.Left(Path, 2)
                    On Error GoTo converterr
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, VxConvert)
                    FileClose(1)
                    Dim RunMe As String
                    RunMe = My.Application.Info.DirectoryPath & "\" & LatheArray(n) & ".exe"
                    txtMachCode.Text = RunMe
                    Dim A As Short
                    A = Shell(System.IO.Path.GetFullPath(RunMe), AppWinStyle.NormalFocus)
                    End
                End If
            Next
            ' A first line that matches no known header returns here silently, with no message and
            ' no change to the form.
            Exit Sub
        End If
' Reached both from an open failure and from BadPath = 2.
openerr:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        Exit Sub
readerr:
        FileClose(1)
        Exit Sub
' Any failure while writing postinfo or launching the converter ends the routine here without a
' message.
converterr:
    End Sub
    ''' <summary>
    ''' Moves Path to the top of the four-slot recent-file list and rewrites univ.ini. The literal
    ''' "File" marks an empty slot. When Path is already listed, nothing is reordered or written.
    ''' </summary>
    Sub UpdateMenu()

        On Error GoTo menuerr

        Dim n As Integer
        Dim s As String
        Dim a(3) As String
        Dim b(3) As String
        ' Only the first 14 lines of univ.ini are kept here. They are copied back unchanged so
        ' that the settings survive the rewrite.
        Dim c(20) As String
        s = My.Application.Info.DirectoryPath & "\univ.ini"
        FileOpen(1, s, OpenMode.Input)
        c(0) = LineInput(1)
        c(1) = LineInput(1)
        c(2) = LineInput(1)
        c(3) = LineInput(1)
        c(4) = LineInput(1)
        c(5) = LineInput(1)
        c(6) = LineInput(1)
        c(7) = LineInput(1)
        c(8) = LineInput(1)
        c(9) = LineInput(1)
        c(10) = LineInput(1)
        c(11) = LineInput(1)
        c(12) = LineInput(1)
        c(13) = LineInput(1)
        a(0) = LineInput(1)
        a(1) = LineInput(1)
        a(2) = LineInput(1)
        a(3) = LineInput(1)
        FileClose(1)
        ' The first menu entry and its separator are shown before the loop, because Path always
        ' ends up in slot 0.
        mnuFileArray(0).Visible = True
        barFile7.Visible = True
        ' Trace: with slots {P1, File, File, File} and Path = P2, n = 0 passes and n = 1 finds
        ' "File". The menus then show P2, P1 and the slots become {P2, P1, File, File}.
        For n = 0 To 3
            If a(n) = Path Then
                Exit Sub
            ElseIf a(n) = "File" Then
                ' The first empty slot decides how far the existing entries shift down by one.
                ' Slots after it keep "File".
                If n < 1 Then
                    a(n) = Path
                    mnuFileArray(n).Text = Path
                    mnuFileArray(n).Visible = True
                    GoTo isthere
                ElseIf n = 1 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(n).Text = a(0)
                    a(0) = Path
                    a(n) = mnuFileArray(n).Text
                    mnuFileArray(n).Visible = True
                    GoTo isthere
                ElseIf n = 2 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(1).Text = a(0)
                    mnuFileArray(2).Text = a(1)
                    a(0) = Path
                    a(1) = mnuFileArray(1).Text
                    a(2) = mnuFileArray(2).Text
                    mnuFileArray(n).Visible = True
                    GoTo isthere
                ElseIf n = 3 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(1).Text = a(0)
                    mnuFileArray(2).Text = a(1)
                    mnuFileArray(3).Text = a(2)
                    a(0) = Path
                    a(1) = mnuFileArray(1).Text
                    a(2) = mnuFileArray(2).Text
                    a(3) = mnuFileArray(3).Text
                    mnuFileArray(n).Visible = True
                    GoTo isthere
                End If
            End If
        Next
        ' All four slots were full and none equals Path. Path goes first, a(0..2) move down, and
        ' the oldest entry a(3) is dropped.
        mnuFileArray(0).Text = Path
        For n = 0 To 2
            mnuFileArray(n + 1).Text = a(n)
        Next
        For n = 0 To 3
            a(n) = mnuFileArray(n).Text
        Next
isthere:
        On Error GoTo menuerr

        ' The file is rebuilt as exactly 18 lines: the 14 saved settings lines followed by the
        ' four slots.
        FileOpen(1, s, OpenMode.Output)
        PrintLine(1, c(0))
        PrintLine(1, c(1))
        PrintLine(1, c(2))
        PrintLine(1, c(3))
        PrintLine(1, c(4))
        PrintLine(1, c(5))
        PrintLine(1, c(6))
        PrintLine(1, c(7))
        PrintLine(1, c(8))
        PrintLine(1, c(9))
        PrintLine(1, c(10))
        PrintLine(1, c(11))
        PrintLine(1, c(12))
        PrintLine(1, c(13))
        PrintLine(1, a(0))
        PrintLine(1, a(1))
        PrintLine(1, a(2))
        PrintLine(1, a(3))
        FileClose(1)
        Exit Sub


menuerr:
        FileClose(1)
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        Exit Sub
    End Sub
    Sub LoadMenu()
        On Error GoTo menuerr
        Dim n As Integer
        Dim s As String
        Dim a(3) As String
        s = My.Application.Info.DirectoryPath & "\univ.ini"
        FileOpen(1, s, OpenMode.Input)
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
        a(0) = LineInput(1)
        a(1) = LineInput(1)
        a(2) = LineInput(1)
        a(3) = LineInput(1)
        FileClose(1)
        For n = 0 To 3
            ' Slots still holding "File" stay hidden. The separator appears as soon as any real
            ' path is found.
            If a(n) <> "File" Then
                mnuFileArray(n).Text = a(n)
                mnuFileArray(n).Visible = True
                barFile7.Visible = True
            End If
        Next
        Exit Sub
menuerr:
        FileClose(1)
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
    End Sub
    ''' <summary>
    ''' Fills IgnoredSections(0..18) with 19 section header strings.
    ''' </summary>
    Sub Ignored_Sections()
        IgnoredSections(0) = ":SECTION=OUTPUT_OPER_COMMENT"
        IgnoredSections(1) = ":SECTION=SETUP_SHEET_MILL"
        IgnoredSections(2) = ":SECTION=OUTPUT_ESTIMATED_TIME"
        IgnoredSections(3) = ":SECTION=BEFORE_ATTRIBUTES"
        IgnoredSections(4) = ":SECTION=AFTER_ATTRIBUTES"
        IgnoredSections(5) = ":SECTION=program_stop"
        IgnoredSections(6) = ":SECTION=optional_stop"
        IgnoredSections(7) = ":SECTION=CALC_INITIALIZE"
        IgnoredSections(8) = ":SECTION=CALC_INIT_CODES"
        IgnoredSections(9) = ":SECTION=CALC_RESET_REGISTERS"
        IgnoredSections(10) = ":SECTION=CALC_INIT_GCODES"
        IgnoredSections(11) = ":SECTION=CALC_INIT_MCODES"
        IgnoredSections(12) = ":SECTION=RADIUS_MOVE_LATHE"
        IgnoredSections(13) = ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN"
        IgnoredSections(14) = ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN"
        IgnoredSections(15) = ":SECTION=SETUP_SHEET_LATHE"
        IgnoredSections(16) = ":SECTION=SYS_TAPPING_CYCLE"
        IgnoredSections(17) = ":SECTION=CANNED_TAPPING_CYCLE"
        IgnoredSections(18) = ":SECTION=DEBUG"
    End Sub
    ''' <summary>
    ''' Collects the first CALC_INIT_CODES section of PostName into InitCodes, one line each, with a
    ''' newline after every kept line.
    ''' </summary>
    Sub CalcInitCodes()
        Dim n As Integer
        Dim i As Short
        Dim m As Short
        m = 0
        ' The ignore list must be filled before the filter below reads IgnoredClc(1..14).
        Ignored_Calc_Sections()
        InitCodes = ""
        i = 0
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            i = 0
            Section = LineInput(1)
            If Section = ":SECTION=CALC_INIT_CODES" Then
                Do While Not EOF(1)
                    Section = LineInput(1)
                    ' The section ends at a bare "*" or at a line starting ":S", "**" or "* ".
                    ' That ending line is not kept.
                    If Section = "*" Or VB.Left(Section, 2) = ":S" Or VB.Left(Section, 2) = "**" Or VB.Left(Section, 2) = "* " Then Exit Do
                    For n = 1 To 14
                        ' Matching is by substring anywhere in the line. Because "SEQ" is entry 1,
                        ' any line containing SEQ is dropped, including one that mentions
                        ' MAX_SEQUENCE or SEQ_CONFIG.
                        If InStr(1, Section, IgnoredClc(n)) > 0 Then
                            i = 1
                            Exit For
                        End If
                    Next
                    If i = 0 Then InitCodes = InitCodes & Section & vbNewLine
                    i = 0
                Loop
                ' Only the first matching section is read. The outer scan stops here.
                Exit Do
            End If
        Loop
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Fills only indices 1 to 14, which is the range the loop in CalcInitCodes checks.
    ''' </summary>
    Sub Ignored_Calc_Sections()
        IgnoredClc(1) = "SEQ"
        IgnoredClc(2) = "SEQ_INCREMENT"
        IgnoredClc(3) = "MAX_SEQUENCE"
        IgnoredClc(4) = "RAD_OR_DIAM"
        IgnoredClc(5) = "AIC"
        IgnoredClc(6) = "SX="
        IgnoredClc(7) = "SI="
        IgnoredClc(8) = "CURRENT_MODE"
        IgnoredClc(9) = "SEQ_CONFIG"
        IgnoredClc(10) = "NO_SMALL_ARC"
        IgnoredClc(11) = "ARC_ROUNDING_POINT"
        IgnoredClc(12) = "ZGAUGE"
        IgnoredClc(13) = "XGAUGE"
        IgnoredClc(14) = "DOING_MACROS"
    End Sub
    Sub CalcGcodeMcode()
        Dim n As Integer
        Dim m As Short
        ' Ignored entries (the codes the form writes itself) are filtered unless the template is
        ' EXTERNAL_TEMPLATE, which keeps every ":C:" line.
        If SaveTemplate <> "EXTERNAL_TEMPLATE" Then
            IgnoredGcode()
            IgnoredMcode()
            m = 0
            GGcode = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = ":SECTION=CALC_INIT_GCODES" Then
                    Do While Not EOF(1)
                        Section = LineInput(1)
                        ' Only a line starting ":S" ends the section. Lines that are not ":C:"
                        ' lines are skipped without ending it.
                        If VB.Left(Section, 2) = ":S" Then Exit Do
                        If VB.Left(Section, 3) = ":C:" Then
                            ' A ":C:" line is kept only if none of the 26 IgnoredGGcode entries
                            ' occurs in it. Any single match resets m and stops the check.
                            For n = 1 To 26
                                If InStr(1, Section, IgnoredGGcode(n)) = 0 Then
                                    m = 1
                                Else
                                    m = 0
                                    Exit For
                                End If
                            Next
                            If m = 1 Then
                                GGcode = GGcode & Section & vbNewLine
                                m = 0
                            End If
                        End If
                    Loop
                    Exit Do
                End If
            Loop
            FileClose(1)
            m = 0
            MMcode = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = ":SECTION=CALC_INIT_MCODES" Then
                    Do While Not EOF(1)
                        Section = LineInput(1)
                        If VB.Left(Section, 2) = ":S" Then Exit Do
                        If VB.Left(Section, 3) = ":C:" Then
                            ' The same filter as the G-code pass, checked against the 17
                            ' IgnoredMMcode entries.
                            For n = 1 To 17
                                If InStr(1, Section, IgnoredMMcode(n)) = 0 Then
                                    m = 1
                                Else
                                    m = 0
                                    Exit For
                                End If
                            Next
                            If m = 1 Then
                                MMcode = MMcode & Section & vbNewLine
                                m = 0
                            End If
                        End If
                    Loop
                    Exit Do
                End If
            Loop
            FileClose(1)
        Else
            ' External templates skip the filters, so GGcode and MMcode receive every ":C:" line
            ' of their sections.
            m = 0
            GGcode = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = ":SECTION=CALC_INIT_GCODES" Then
                    Do While Not EOF(1)
                        Section = LineInput(1)
                        If VB.Left(Section, 2) = ":S" Then Exit Do
                        If VB.Left(Section, 3) = ":C:" Then
                            GGcode = GGcode & Section & vbNewLine
                        End If
                    Loop
                    Exit Do
                End If
            Loop
            FileClose(1)
            m = 0
            MMcode = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = ":SECTION=CALC_INIT_MCODES" Then
                    Do While Not EOF(1)
                        Section = LineInput(1)
                        If VB.Left(Section, 2) = ":S" Then Exit Do
                        If VB.Left(Section, 3) = ":C:" Then
                            MMcode = MMcode & Section & vbNewLine
                        End If
                    Loop
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the CALC_RESET_REGISTERS section as a complete block in ResetReg: a "*" line, the
    ''' header, then its body.
    ''' </summary>
    Sub CalcResetReg()
        ResetReg = ""
        FileOpen(1, PostName, OpenMode.Input)
        ' Unlike the other scans, this loop never stops early. If the header appears more than
        ' once, ResetReg is reset each time and ends up holding the last occurrence.
        Do While Not EOF(1)
            Section = LineInput(1)
            If Section = ":SECTION=CALC_RESET_REGISTERS" Then
                ResetReg = "*" & vbNewLine
                ResetReg = ResetReg & Section & vbNewLine
                Do While Not EOF(1)
                    Section = LineInput(1)
                    ' Besides the terminators CalcInitCodes uses, a line starting "*-" also ends
                    ' the section. The ending line is not included.
                    If Section = "*" Or VB.Left(Section, 2) = ":S" Or VB.Left(Section, 2) = "**" Or VB.Left(Section, 2) = "* " Or VB.Left(Section, 2) = "*-" Then Exit Do
                    ResetReg = ResetReg & Section & vbNewLine
                Loop
            End If
        Loop
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Fills IgnoredOperQuestions(0..27) with 28 ":OPERLIST=" question headers.
    ''' </summary>
    Sub Ignored_Oper_Questions()
        IgnoredOperQuestions(0) = ":OPERLIST=abs inc"
        IgnoredOperQuestions(1) = ":OPERLIST=coolant"
        IgnoredOperQuestions(2) = ":OPERLIST=machine compensation"
        IgnoredOperQuestions(3) = ":OPERLIST=spindle range"
        IgnoredOperQuestions(4) = ":OPERLIST=direct rpm"
        IgnoredOperQuestions(5) = ":OPERLIST=tool offset"
        IgnoredOperQuestions(6) = ":OPERLIST=tool tip center"
        IgnoredOperQuestions(7) = ":OPERLIST=turret rotation"
        IgnoredOperQuestions(8) = ":OPERLIST=chuck pressure"
        IgnoredOperQuestions(9) = ":OPERLIST=tapping cycle"
        IgnoredOperQuestions(10) = ":OPERLIST=parts catcher"
        IgnoredOperQuestions(11) = ":OPERLIST=machine path type"
        IgnoredOperQuestions(12) = ":OPERLIST=tool sync number"
        IgnoredOperQuestions(13) = ":OPERLIST=end sync number"
        IgnoredOperQuestions(14) = ":OPERLIST=z tool change"
        IgnoredOperQuestions(15) = ":OPERLIST=x tool change"
        IgnoredOperQuestions(16) = ":OPERLIST=z gauge length"
        IgnoredOperQuestions(17) = ":OPERLIST=x gauge length"
        IgnoredOperQuestions(18) = ":OPERLIST=bar x rapid"
        IgnoredOperQuestions(19) = ":OPERLIST=bar x depth"
        IgnoredOperQuestions(20) = ":OPERLIST=bar z rapid"
        IgnoredOperQuestions(21) = ":OPERLIST=bar z depth"
        IgnoredOperQuestions(22) = ":OPERLIST=bar z pullout"
        IgnoredOperQuestions(23) = ":OPERLIST=bar feed"
        IgnoredOperQuestions(24) = ":OPERLIST=bar tool"
        IgnoredOperQuestions(25) = ":OPERLIST=bar dwell"
        IgnoredOperQuestions(26) = ":OPERLIST=bar type"
        IgnoredOperQuestions(27) = ":OPERLIST=tail stock"
    End Sub
    ''' <summary>
    ''' Fills IgnoredAttach(0..1) with the two stop attribute headers.
    ''' </summary>
    Sub Ignored_Attachable()
        IgnoredAttach(0) = ":ATTRLIST=program stop"
        IgnoredAttach(1) = ":ATTRLIST=optional stop"
    End Sub
End Class
