' Reads the post-processor definition file named by PostName to set this form's controls and to
' copy two of the file's calc sections into strings. CalcInitCodes reads the whole file once per
' setting. For each setting it reopens file number 1, sets the default first, and stops at the
' first line that matches. It then copies the CALC_INIT_CODES section into InitCodes, dropping
' lines that contain a keyword from the list Ignored_Calc_Sections fills. CalcResetReg copies the
' CALC_RESET_REGISTERS section into ResetReg, and the other Ignored_ routines fill fixed lists of
' option lines. Every routine reading the file uses file number 1 and the shared Section field, so
' none can run while another has that file open.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PostName must already name a readable file. Each block below resets its controls before
    ''' scanning, so a file without the keyword leaves that default. A line that holds the keyword
    ''' but fails the value test does not stop the scan, so a later line can still match.
    ''' </summary>
    Sub CalcInitCodes()
        chkWorkCoordinate.CheckState = System.Windows.Forms.CheckState.Unchecked
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' CompareMethod.Text finds the keyword anywhere in the line regardless of case. Only
            ' the line's ending decides the value, so a line ending in "YES" checks the box.
            Dim Inst As Integer = InStr(1, Section, "WORK_COORDINATE_SUPPORT", CompareMethod.Text)
            If (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 3) = "YES") Then
                chkWorkCoordinate.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        chkRapidMovesDuring.CheckState = System.Windows.Forms.CheckState.Unchecked
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            Dim Inst As Integer = InStr(1, Section, "RAPID_DURING", CompareMethod.Text)
            If (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 1) = "1") Then
                chkRapidMovesDuring.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        chkCoolantGunDrilling.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' chkGunCoolant is always disabled here and GunDrillingCoolant starts at 1. Only a
        ' SUPPORTING_CL_COOLANT line ending in "0" checks the box and sets the field to 0.
        chkGunCoolant.Enabled = False
        GunDrillingCoolant = 1
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            Dim Inst As Integer = InStr(1, Section, "SUPPORTING_CL_COOLANT", CompareMethod.Text)
            If (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 1) = "0") Then
                chkCoolantGunDrilling.CheckState = System.Windows.Forms.CheckState.Checked
                GunDrillingCoolant = 0
                Exit Do
            End If
        Loop
        FileClose(1)
        chkMaxArcRadius.CheckState = System.Windows.Forms.CheckState.Unchecked
        lblMaxArcRadius.Enabled = False
        txtMaxArcRadius.Enabled = False
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            Dim Inst As Integer = InStr(1, Section, "MAX_ARC_RADIUS", CompareMethod.Text)
            ' Any ending other than "9999" counts as a radius limit and enables the radius
            ' controls.
            If (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 4) <> "9999") Then
                chkMaxArcRadius.CheckState = System.Windows.Forms.CheckState.Checked
                lblMaxArcRadius.Enabled = True
                txtMaxArcRadius.Enabled = True
                Dim le As Integer = Len(Section)
                ' Drops the first 19 characters and keeps the rest as the radius text, so a
                ' 23-character line yields its last 4 characters. A line shorter than 19
                ' characters gives Right a negative length, which raises an ArgumentException.
                txtMaxArcRadius.Text = Microsoft.VisualBasic.Right(Section, le - 19)
                Exit Do
            End If
        Loop
        FileClose(1)
        '4th AXIS LOCK
        txt4thLock.Text = "10"
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            Dim Inst As Integer = InStr(1, Section, ":C: MC(M_LOCK_ON)", CompareMethod.Text)
            If Inst > 0 Then
                Dim le As Integer = Len(Section)
                Dim i As Integer
                ' Looks for the first "=" followed by a space and takes the two characters after
                ' it, so ":C: MC(M_LOCK_ON) = 10" gives "10". A one-digit value gives one
                ' character, and a longer value is cut to two. Exit Do leaves the outer read loop,
                ' so later matching lines are ignored. If the line has no "= ", reading continues
                ' with the next lines.
                For i = 1 To le
                    If Mid(Section, i, 1) = "=" Then
                        If Mid(Section, i + 1, 1) = " " Then
                            txt4thLock.Text = Mid(Section, i + 2, 2)
                            Exit Do
                        End If
                    End If
                Next
            End If
        Loop
        FileClose(1)
        '4th AXIS UNLOCK
        txt4thUnlock.Text = "11"
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Same parsing as the 4th-axis lock block, for the unlock code.
            Dim Inst As Integer = InStr(1, Section, ":C: MC(M_LOCK_OFF)", CompareMethod.Text)
            If Inst > 0 Then
                Dim le As Integer = Len(Section)
                Dim i As Integer
                For i = 1 To le
                    If Mid(Section, i, 1) = "=" Then
                        If Mid(Section, i + 1, 1) = " " Then
                            txt4thUnlock.Text = Mid(Section, i + 2, 2)
                            Exit Do
                        End If
                    End If
                Next
            End If
        Loop
        FileClose(1)
        '5th AXIS LOCK
        txt5thLock.Text = "20"
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Same parsing as the 4th-axis lock block, for the 5th-axis lock code.
            Dim Inst As Integer = InStr(1, Section, ":C: MC(M_LOCK_5ON)", CompareMethod.Text)
            If Inst > 0 Then
                Dim le As Integer = Len(Section)
                Dim i As Integer
                For i = 1 To le
                    If Mid(Section, i, 1) = "=" Then
                        If Mid(Section, i + 1, 1) = " " Then
                            txt5thLock.Text = Mid(Section, i + 2, 2)
                            Exit Do
                        End If
                    End If
                Next
            End If
        Loop
        FileClose(1)
        '5th AXIS UNLOCK
        txt5thUnlock.Text = "21"
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Same parsing as the 4th-axis lock block, for the 5th-axis unlock code.
            Dim Inst As Integer = InStr(1, Section, ":C: MC(M_LOCK_5OFF)", CompareMethod.Text)
            If Inst > 0 Then
                Dim le As Integer = Len(Section)
                Dim i As Integer
                For i = 1 To le
                    If Mid(Section, i, 1) = "=" Then
                        If Mid(Section, i + 1, 1) = " " Then
                            txt5thUnlock.Text = Mid(Section, i + 2, 2)
                            Exit Do
                        End If
                    End If
                Next
            End If
        Loop
        FileClose(1)
        optAsDefined.Checked = True
        optTLPStartZ.Checked = False
        optTLPSafeZ.Checked = False
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            Dim Inst As Integer = InStr(1, Section, "3AXIS_RAPID_PLANE_TYPE", CompareMethod.Text)
            ' AS_DEFINED and TLP_SAFE_Z are 10 characters long and TLP_START_Z is 11. A keyword
            ' line with any other ending keeps the scan going and leaves the defaults set above.
            If (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 10) = "AS_DEFINED") Then
                optAsDefined.Checked = True
                optTLPStartZ.Checked = False
                optTLPSafeZ.Checked = False
                Exit Do
            ElseIf (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 10) = "TLP_SAFE_Z") Then
                optAsDefined.Checked = False
                optTLPStartZ.Checked = False
                optTLPSafeZ.Checked = True
                Exit Do
            ElseIf (Inst > 0) And (Microsoft.VisualBasic.Right(Section, 11) = "TLP_START_Z") Then
                optAsDefined.Checked = False
                optTLPStartZ.Checked = True
                optTLPSafeZ.Checked = False
                Exit Do
            End If
        Loop
        FileClose(1)

        Dim Num2 As Short = 0

        ' IgnoredClc must be filled before the filtering loop below reads it.
        Call Ignored_Calc_Sections()
        InitCodes = ""

        Dim Num4 As Short = 0
        ' Defaults select optMulti(1) and optMulti(4). They stay selected if the section has no
        ' MULTIAXIS_TYPE or ROTATION_DIRECTION line, or if that line has an unrecognised ending.
        optMulti(1).Checked = True
        optMulti(2).Checked = False
        optMulti(3).Checked = False
        optMulti(4).Checked = True
        optMulti(5).Checked = False
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Num4 = 0
            Section = LineInput(1)
            ' The header must equal the whole line, so trailing spaces stop it from matching.
            If Section = ":SECTION=CALC_INIT_CODES" Then
                Do Until EOF(1)
                    Section = LineInput(1)
                    ' The section ends at a line that is "*" alone or starts with ":S", "**" or "*
                    ' ". That terminating line is not copied, and end of file also ends the
                    ' section.
                    If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                        Exit Do
                    Else
                        Dim Num As Integer = 0
                        Do
                            ' Binary compare makes the match case-sensitive, and it is a substring
                            ' match, so the lowest index found anywhere in the line wins. For
                            ' example, "SEQ" at index 2 already matches a SEQ_INCREMENT line
                            ' before index 3 is tried.
                            Dim Inst As Integer = InStr(1, Section, IgnoredClc(Num), CompareMethod.Binary)
                            If Inst > 0 Then
                                ' A last character of "0", "1" or "2" selects optMulti(1), (2) or
                                ' (3). Any other ending leaves the current selection.
                                If (IgnoredClc(Num) = "MULTIAXIS_TYPE") Then
                                    Dim le As Integer = Len(Section)

                                    If Microsoft.VisualBasic.Right(Section, 1) = "0" Then
                                        optMulti(1).Checked = True
                                        optMulti(2).Checked = False
                                        optMulti(3).Checked = False
                                    End If
                                    If Microsoft.VisualBasic.Right(Section, 1) = "1" Then
                                        optMulti(1).Checked = False
                                        optMulti(2).Checked = True
                                        optMulti(3).Checked = False
                                    End If
                                    If Microsoft.VisualBasic.Right(Section, 1) = "2" Then
                                        optMulti(1).Checked = False
                                        optMulti(2).Checked = False
                                        optMulti(3).Checked = True
                                    End If
                                End If
                                ' A last character of "0" or "1" selects optMulti(4) or
                                ' optMulti(5).
                                If (IgnoredClc(Num) = "ROTATION_DIRECTION") Then
                                    If Microsoft.VisualBasic.Right(Section, 1) = "0" Then
                                        optMulti(4).Checked = True
                                        optMulti(5).Checked = False
                                    End If
                                    If Microsoft.VisualBasic.Right(Section, 1) = "1" Then
                                        optMulti(4).Checked = False
                                        optMulti(5).Checked = True
                                    End If
                                End If

                                ' Marks the line as matched so it is left out of InitCodes.
                                Num4 = 1
                                Exit Do
                            End If
                            ' Tries indices 0 through 32, the 33 entries Ignored_Calc_Sections
                            ' sets.
                            Num = Num + 1
                        Loop Until Num > 32
                        If Num4 = 0 Then
                            ' Lines with no listed keyword are kept unchanged, each followed by
                            ' CRLF. For a body of "SEQ = 1" then "XYZ", InitCodes becomes "XYZ"
                            ' plus CRLF.
                            InitCodes = InitCodes + Section + vbCrLf
                        End If
                        Num4 = 0
                    End If
                Loop
                ' Only the first CALC_INIT_CODES section is read. If there is none, InitCodes
                ' stays empty.
                Exit Do
            End If
        Loop
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Sets the keywords CalcInitCodes drops from InitCodes. Their order matters because filtering
    ''' stops at the first entry found in a line.
    ''' </summary>
    Sub Ignored_Calc_Sections()
        ' IgnoredClc must already hold at least 33 elements (indices 0 to 32), or these
        ' assignments throw.
        IgnoredClc(0) = "DEFINING_MACRO"
        IgnoredClc(1) = "OFFSET_RESIDENT"
        IgnoredClc(2) = "SEQ"
        IgnoredClc(3) = "SEQ_INCREMENT"
        IgnoredClc(4) = "MAX_SEQUENCE"
        IgnoredClc(5) = "WORK_COORD_CONFIG"
        IgnoredClc(6) = "END_OF_TAPE_PRELOAD"
        IgnoredClc(7) = "NO_SMALL_ARC"
        IgnoredClc(8) = "ARC_ROUNDING_POINT"
        IgnoredClc(9) = "HOLD_Z_DOWN_FLAG"
        IgnoredClc(10) = "LAST_PRELOAD"
        IgnoredClc(11) = "SEQ_CONFIG"
        IgnoredClc(12) = "AIC"
        IgnoredClc(13) = "COMP_OFFSET"
        IgnoredClc(14) = "FEEDTYPE"
        IgnoredClc(15) = "N=N"
        IgnoredClc(16) = "MULTIAXIS_TYPE"
        IgnoredClc(17) = "ROTATION_DIRECTION"
        IgnoredClc(18) = "F_TYPE"
        IgnoredClc(19) = "USING_REVERSE_FEEDRATE"
        IgnoredClc(20) = "USING_4TH_AXIS"
        IgnoredClc(21) = "USING_5TH_AXIS"
        IgnoredClc(22) = "USING_4TH_AXIS_LOCK"
        IgnoredClc(23) = "USING_5TH_AXIS_LOCK"
        IgnoredClc(24) = "4AXIS_MULTIAXIS_SUPPORT"
        IgnoredClc(25) = "5AXIS_MULTIAXIS_SUPPORT"
        IgnoredClc(26) = "WORK_COORDINATE_SUPPORT"
        IgnoredClc(27) = "WORK_AND_SUB_SUPPORT"
        IgnoredClc(28) = "RAPID_DURING"
        IgnoredClc(29) = "USING_WORLD_COORDINATES"
        IgnoredClc(30) = "SUPPORTING_CL_COOLANT"
        IgnoredClc(31) = "MAX_ARC_RADIUS"
        IgnoredClc(32) = "POLAR_ABOUT_Y_NOT_ALLOWED"

    End Sub
    ''' <summary>
    ''' Builds ResetReg as a "*" line, then the header, then each body line, each ending in CRLF. A
    ''' header followed by "R1" and "*" gives "*", the header, and "R1". ResetReg stays empty when
    ''' the header is absent.
    ''' </summary>
    Sub CalcResetReg()
        ResetReg = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":SECTION=CALC_RESET_REGISTERS" Then
                ResetReg = "*" & vbCrLf
                ResetReg = ResetReg + Section & vbCrLf
                ' The outer loop keeps reading after the section ends, so a later identical header
                ' restarts ResetReg and only the last such section is kept. The terminating line
                ' is consumed here and is never tested as a header.
                Do Until EOF(1)
                    Section = LineInput(1)
                    If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                        Exit Do
                    Else
                        ResetReg = ResetReg + Section & vbCrLf
                    End If
                Loop
            End If
        Loop
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Fills indices 0 to 13, so IgnoredOperQuestions must hold at least 14 elements. Each entry is
    ''' a full ":OPERLIST=" line, and the shift amount question appears with both a space and an
    ''' underscore.
    ''' </summary>
    Sub Ignored_Oper_Questions()
        IgnoredOperQuestions(0) = ":OPERLIST=abs inc"
        IgnoredOperQuestions(1) = ":OPERLIST=work coord"
        IgnoredOperQuestions(2) = ":OPERLIST=coolant"
        IgnoredOperQuestions(3) = ":OPERLIST=dwell"
        IgnoredOperQuestions(4) = ":OPERLIST=shift amount"
        IgnoredOperQuestions(5) = ":OPERLIST=shift_amount"
        IgnoredOperQuestions(6) = ":OPERLIST=rigid tap"
        IgnoredOperQuestions(7) = ":OPERLIST=using work coord"
        IgnoredOperQuestions(8) = ":OPERLIST=rigid tap"
        IgnoredOperQuestions(9) = ":OPERLIST=machine compensation"
        IgnoredOperQuestions(10) = ":OPERLIST=display tool offset"
        IgnoredOperQuestions(11) = ":OPERLIST=x tool change"
        IgnoredOperQuestions(12) = ":OPERLIST=y tool change"
        IgnoredOperQuestions(13) = ":OPERLIST=minimum increment"
    End Sub
    ''' <summary>
    ''' Fills indices 0 and 1 of IgnoredAttach with full ":ATTRLIST=" lines.
    ''' </summary>
    Sub Ignored_Attachable()
        IgnoredAttach(0) = ":ATTRLIST=program stop"
        IgnoredAttach(1) = ":ATTRLIST=optional stop"
    End Sub
    ''' <summary>
    ''' Fills indices 0 to 10, so IgnoredSetup must hold at least 11 elements, each a full
    ''' ":ATTRLIST=" line.
    ''' </summary>
    Sub Ignored_Setup()
        IgnoredSetup(0) = ":ATTRLIST=program number"
        IgnoredSetup(1) = ":ATTRLIST=program id"
        IgnoredSetup(2) = ":ATTRLIST=material"
        IgnoredSetup(3) = ":ATTRLIST=thickness"
        IgnoredSetup(4) = ":ATTRLIST=chord length"
        IgnoredSetup(5) = ":ATTRLIST=part number"
        IgnoredSetup(6) = ":ATTRLIST=job name"
        IgnoredSetup(7) = ":ATTRLIST=company name"
        IgnoredSetup(8) = ":ATTRLIST=programmer"
        IgnoredSetup(9) = ":ATTRLIST=operation description"
        IgnoredSetup(10) = ":ATTRLIST=date"
    End Sub
End Class
