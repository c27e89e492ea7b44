' Loads the post-processor file named by PostName into this form: section bodies go into
' SectionNumber, SavedSections and MscSections, and single settings go into the form's text boxes,
' option buttons and check boxes. Each step opens the file on file number 1, scans it from the top
' for a header or key, and closes it again. Because of that, no step depends on where in the file
' its key sits. Most controls are first set to a default and change only when their key is found
' with a recognised value. Section, Dummy and CharCount are scratch values shared by the steps,
' and Dummy is cleared before each step that appends to it.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' If the file cannot be opened, FileOpen raises an exception and the method stops, keeping
    ''' whatever the earlier steps had already set.
    ''' </summary>
    Public Sub InsertSections()
        Dim J, M, N As Integer
        Dim D, C, B, A As Short
        ' K holds the initial comment lines for the last step, indexed from 1; the array has slots
        ' 0 to 500, and slot 0 is never used.
        Dim K(500) As String
        Dim Opt As Short

        Dim Todelete As Short

        Todelete = 0
        ' Every slot is pre-filled with "Done", which the comment join at the end treats as its
        ' end-of-list marker, so the join stops at the first slot that was not overwritten.
        For J = 1 To 500
            K(J) = "Done"
        Next J

        ' Standard sections 3 to 43 land in SectionNumber(0) to SectionNumber(40); for example, J
        ' = 3 fills SectionNumber(0). A header must match the whole line exactly.
        For J = 3 To 43
            Dummy = ""
            ' The file is reopened for each section and closed at NextSection1, since FileOpen on
            ' a file number that is still open raises an error; each scan therefore starts at the
            ' top of the file.
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(J) Then
                    For M = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        ' A body ends at a line that is "*" or starts with ":S", "**" or "* ", or
                        ' at the end of the file, which reads as "*"; at most 30 body lines are
                        ' read per section.
                        If Section = "*" Or
                           Microsoft.VisualBasic.Left(Section, 2) = ":S" Or
                           Microsoft.VisualBasic.Left(Section, 2) = "**" Or
                           Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            SectionNumber(J - 3) = Dummy
                            ' An empty body, meaning a header followed at once by a terminator, is
                            ' stored as "None" rather than as an empty string.
                            If Dummy = "" Then
                                SectionNumber(J - 3) = "None"
                                Dummy = "None"
                            End If
                            ' Leaving through GoTo skips the rest of the file, so only the first
                            ' matching header is used.
                            GoTo NextSection1
                        Else
                            ' Every body line gets a trailing CRLF, so a two-line body "A", "B" is
                            ' stored as "A" CRLF "B" CRLF.
                            Section += vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next
                End If
            Loop
NextSection1:
            FileClose(1)
            ' A header that never appears leaves Dummy empty and also yields "None".
            If Dummy = "" Then SectionNumber(J - 3) = "None"
        Next J

        ' These sections follow the same reading rules and land in SectionNumber(42) to
        ' SectionNumber(45), which leaves SectionNumber(41) for the step that reads
        ' SectionActual(54).
        For J = 55 To 58
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)

            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(J) Then
                    For M = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or
                           Microsoft.VisualBasic.Left(Section, 2) = ":S" Or
                           Microsoft.VisualBasic.Left(Section, 2) = "**" Or
                           Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            SectionNumber(J - 13) = Dummy
                            If Dummy = "" Then
                                SectionNumber(J - 13) = "None"
                                Dummy = "None"
                            End If
                            GoTo NextSection2
                        Else
                            Section += vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next
                End If
            Loop
NextSection2:
            FileClose(1)
            If Dummy = "" Then SectionNumber(J - 13) = "None"
        Next J

        Todelete = 0
        ' C counts the miscellaneous sections stored so far, and it is also the index of the next
        ' free slot in SavedSections and MscSections.
        C = 0

        SavedSections(0) = ""
        MscSections(0) = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            ' D stays 1 while the header is not one of the standard sections 3 to 43.
            D = 1
            Section = LineInput(1)
            ' Only lines that start with ":SECTION" are examined here; every other line is
            ' skipped.
            If Microsoft.VisualBasic.Left(Section, 8) = ":SECTION" Then
                For J = 3 To 43
                    If Section = SectionActual(J) Then 'Check to see that it is not Standard
                        D = 0
                        Exit For
                    End If
                Next J
                ' The ignored list is checked only for non-standard headers; a match in
                ' IgnoredSections(0) to IgnoredSections(18) sets Todelete, so that section is not
                ' stored.
                If D = 1 Then
                    For M = 0 To 18
                        If Section = IgnoredSections(M) Then 'Check to see that it is not Ignored
                            Todelete = 1
                            Exit For
                        End If
                    Next M
                End If
                If (D = 1 And Todelete = 0) Then
                    'Store the whole Section
                    A = 0
                    B = Len(Section)
                    ' ":SECTION=" is 9 characters, so the name starts at character 10;
                    ' ":SECTION=TOOL_CHANGE" stores "TOOL_CHANGE". Passing the full length B still
                    ' works, because Mid returns only the characters that remain.
                    MscSections(C) = Mid(Section, 10, B)
                    ' A counts the lines read, and the terminator counts too, so A = 1 at the
                    ' terminator means the body was empty.
                    Do While Not EOF(1)
                        ' PROGRAM_STOP and OPTIONAL_STOP keep only their name: the two lines after
                        ' the header are read and discarded, and SavedSections(C) stays empty.
                        If Section = ":SECTION=PROGRAM_STOP" Then
                            Section = LineInput(1)
                            Section = LineInput(1)
                            Exit Do
                        End If
                        If Section = ":SECTION=OPTIONAL_STOP" Then
                            Section = LineInput(1)
                            Section = LineInput(1)
                            Exit Do
                        End If
                        Section = LineInput(1)
                        A = A + 1
                        If (Section = "*" Or
                            Microsoft.VisualBasic.Left(Section, 2) = ":S" Or
                            Microsoft.VisualBasic.Left(Section, 2) = "**" Or
                            Microsoft.VisualBasic.Left(Section, 2) = "* ") Then
                            ' An empty body is stored as "None" followed by CRLF, unlike the
                            ' standard sections, which store "None" without one.
                            If A = 1 Then
                                SavedSections(C) = SavedSections(C) & "None"
                                SavedSections(C) = SavedSections(C) & vbCrLf
                            End If
                            Exit Do
                        Else
                            SavedSections(C) = SavedSections(C) & Section
                            SavedSections(C) = SavedSections(C) & vbCrLf
                        End If
                    Loop
                    C = C + 1
                    ' The slot after the last stored section is cleared. After the loop,
                    ' SavedSections(C) and MscSections(C) are therefore empty, and C equals the
                    ' number of sections stored.
                    SavedSections(C) = ""
                    MscSections(C) = ""
                    Todelete = 0
                End If
                ' Todelete is cleared after every header, so an ignored section does not block the
                ' one that follows it.
                Todelete = 0
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Each single setting below starts from a default and is read from a fixed character
        ' position on a line containing its key. InStr returns 0 when the key is absent, which If
        ' treats as False.
        txtSeq(1).Text = "1"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(44)) Then
                ' The value is everything from character 9 on, and Len - 8 is exactly that count;
                ' a 12-character line gives a 4-character value.
                CharCount = CShort(Len(Section) - 8)
                txtSeq(1).Text = Mid(Section, 9, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtSeq(2).Text = "1"
        Do While Not EOF(1)
            Section = LineInput(1)
            ' This search has no Exit Do, so when several lines contain the key, the last one sets
            ' txtSeq(2).
            If InStr(Section, SectionActual(45)) Then
                CharCount = CShort(Len(Section) - 18)
                txtSeq(2).Text = Mid(Section, 19, CharCount)
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtSeq(3).Text = "9999"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(46)) Then
                CharCount = CShort(Len(Section) - 17)
                txtSeq(3).Text = Mid(Section, 18, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        optRad.Checked = False
        ' Diameter is the default, and any value other than "1" or "2" leaves it in place.
        optDiam.Checked = True
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(47)) Then
                CharCount = CShort(Len(Section) - 16)
                Dummy = Mid(Section, 17, CharCount)
                If Dummy = "1" Then optRad.Checked = True : optDiam.Checked = False
                If Dummy = "2" Then optRad.Checked = False : optDiam.Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        optArcCenter(1).Checked = False
        optArcCenter(2).Checked = True
        optArcCenter(3).Checked = False
        optArcCenter(4).Checked = False
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(48)) Then
                CharCount = CShort(Len(Section))
                ' Only the last character of the line is used: "0" selects button 1, "2" selects
                ' button 3, "3" selects button 4, and anything else, including "1", keeps button
                ' 2.
                Dummy = Microsoft.VisualBasic.Right(Section, 1)
                If Dummy = "0" Then optArcCenter(1).Checked = True : optArcCenter(2).Checked = False : optArcCenter(3).Checked = False : optArcCenter(4).Checked = False
                If Dummy = "2" Then optArcCenter(1).Checked = False : optArcCenter(2).Checked = False : optArcCenter(3).Checked = True : optArcCenter(4).Checked = False
                If Dummy = "3" Then optArcCenter(1).Checked = False : optArcCenter(2).Checked = False : optArcCenter(3).Checked = False : optArcCenter(4).Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkSignX.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' The turret sign sections, written ahead of CALC_INIT_CODES, hold the front turret's inverted sign.
        Do Until EOF(1) OrElse LineInput(1) = ":SECTION=CALC_INIT_CODES" : Loop
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(49)) Then
                CharCount = CShort(Len(Section) - 7)
                Dummy = Mid(Section, 8, CharCount)
                ' Only the exact text "(-1)" from character 8 on checks the box; any other value
                ' leaves it unchecked.
                If Dummy = "(-1)" Then chkSignX.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkSignI.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' The first loop consumes lines up to and including the CALC_INIT_CODES header, so the key
        ' search starts just after it. Without that header, EOF is reached and the box stays
        ' unchecked.
        Do Until EOF(1) OrElse LineInput(1) = ":SECTION=CALC_INIT_CODES" : Loop
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(50)) Then
                CharCount = CShort(Len(Section) - 7)
                Dummy = Mid(Section, 8, CharCount)
                If Dummy = "(-1)" Then chkSignI.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtMode.Text = "1"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(51)) Then
                CharCount = CShort(Len(Section) - 17)
                txtMode.Text = Mid(Section, 18, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        optSeq(1).Checked = True
        optSeq(2).Checked = False
        optSeq(3).Checked = False
        optSeq(4).Checked = False
        optSeq(5).Checked = False
        optSeq(6).Checked = False
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(52)) Then
                CharCount = CShort(Len(Section) - 15)
                Dummy = Mid(Section, 16, CharCount)
                ' A value n from 1 to 5 selects optSeq(n + 1); for example, "3" checks optSeq(4).
                ' Any other value keeps optSeq(1).
                If Dummy = "1" Then optSeq(1).Checked = False : optSeq(2).Checked = True : optSeq(3).Checked = False : optSeq(4).Checked = False : optSeq(5).Checked = False : optSeq(6).Checked = False
                If Dummy = "2" Then optSeq(1).Checked = False : optSeq(2).Checked = False : optSeq(3).Checked = True : optSeq(4).Checked = False : optSeq(5).Checked = False : optSeq(6).Checked = False
                If Dummy = "3" Then optSeq(1).Checked = False : optSeq(2).Checked = False : optSeq(3).Checked = False : optSeq(4).Checked = True : optSeq(5).Checked = False : optSeq(6).Checked = False
                If Dummy = "4" Then optSeq(1).Checked = False : optSeq(2).Checked = False : optSeq(3).Checked = False : optSeq(4).Checked = False : optSeq(5).Checked = True : optSeq(6).Checked = False
                If Dummy = "5" Then optSeq(1).Checked = False : optSeq(2).Checked = False : optSeq(3).Checked = False : optSeq(4).Checked = False : optSeq(5).Checked = False : optSeq(6).Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkSmallArc.CheckState = System.Windows.Forms.CheckState.Unchecked
        txtArcRound.Text = ".00005"
        Do While Not EOF(1)
            Section = LineInput(1)
            ' This key is a literal rather than an entry of SectionActual. The flag is read from
            ' character 18 of this line, and the rounding value from character 24 of the line
            ' straight after it, which is read without checking for any key.
            If InStr(Section, "NO_SMALL_ARC=") Then
                CharCount = CShort(Len(Section) - 17)
                Dummy = Mid(Section, 18, CharCount)
                If Dummy = "YES" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                If Dummy = "1" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                ' If the flag line is the last line in the file, the rounding text keeps its
                ' default of ".00005".
                If EOF(1) Then Exit Do
                Section = LineInput(1)
                CharCount = CShort(Len(Section) - 23)
                txtArcRound.Text = Mid(Section, 24, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)
        'Get Gauge length values
        'Z values
        FileOpen(1, PostName, OpenMode.Input)
        optZGauge(1).Checked = False
        optZGauge(2).Checked = False
        optZGauge(3).Checked = True
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The value from character 12 maps "(-1)", "(1)" and "(0)" to buttons 1, 2 and 3;
            ' button 3 is the default, and the X gauge below uses the same mapping.
            If InStr(Section, "ZGAUGE=") Then
                CharCount = CShort(Len(Section) - 11)
                Dummy = Mid(Section, 12, CharCount)
                If Dummy = "(-1)" Then optZGauge(1).Checked = True : optZGauge(2).Checked = False : optZGauge(3).Checked = False
                If Dummy = "(1)" Then optZGauge(1).Checked = False : optZGauge(2).Checked = True : optZGauge(3).Checked = False
                If Dummy = "(0)" Then optZGauge(1).Checked = False : optZGauge(2).Checked = False : optZGauge(3).Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)
        'X values

        FileOpen(1, PostName, OpenMode.Input)
        optXGauge(1).Checked = False
        optXGauge(2).Checked = False
        optXGauge(3).Checked = True
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, "XGAUGE=") Then
                CharCount = CShort(Len(Section) - 11)
                Dummy = Mid(Section, 12, CharCount)
                If Dummy = "(-1)" Then optXGauge(1).Checked = True : optXGauge(2).Checked = False : optXGauge(3).Checked = False
                If Dummy = "(1)" Then optXGauge(1).Checked = False : optXGauge(2).Checked = True : optXGauge(3).Checked = False
                If Dummy = "(0)" Then optXGauge(1).Checked = False : optXGauge(2).Checked = False : optXGauge(3).Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkDebug.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do While Not EOF(1)
            Section = LineInput(1)
            ' Debug is on only when a whole line equals SectionActual(53); a line that merely
            ' contains it does not count.
            If Section = SectionActual(53) Then
                chkDebug.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        ' Opt becomes 1 once the SectionActual(54) header is found, with or without body lines,
        ' and it decides whether the default text is used.
        Opt = 0
        Dummy = ""

        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            If Section = SectionActual(54) Then
                For M = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or
                       Microsoft.VisualBasic.Left(Section, 2) = ":S" Or
                       Microsoft.VisualBasic.Left(Section, 2) = "**" Or
                       Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                        SectionNumber(41) = Dummy
                        If Dummy = "" Then
                            SectionNumber(41) = "None"
                            Dummy = "None"
                            Opt = 1
                        End If
                        GoTo NextSection
                    Else
                        Section += vbCrLf
                        Dummy = Dummy & Section
                        Opt = 1
                    End If
                Next M
            End If
        Loop
NextSection:
        FileClose(1)
        ' When the header is absent, SectionNumber(41) gets a one-line default template ending in
        ' CRLF instead of "None".
        If Opt = 0 Then
            Dummy = ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
            SectionNumber(41) = Dummy
        End If

        txtTailIn.Text = ""
        txtTailOut.Text = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' Characters 26 and 27 of the M_PARTS_IN line give txtTailIn, and the same characters
            ' of the line after it give txtTailOut. With no Exit Do, the last such pair in the
            ' file wins.
            If Mid(Section, 1, 18) = ":C: MC(M_PARTS_IN)" Then
                txtTailIn.Text = Mid(Section, 26, 2)
                ' At the end of the file the outgoing line is empty, so Mid returns "" and the
                ' default below applies.
                If EOF(1) Then Section = "" Else Section = LineInput(1)
                txtTailOut.Text = Mid(Section, 26, 2)
            End If
        Loop
        FileClose(1)
        ' The numeric defaults are converted to text implicitly, which is allowed because Option
        ' Strict is Off.
        If txtTailIn.Text = "" Then txtTailIn.Text = 26
        If txtTailOut.Text = "" Then txtTailOut.Text = 25
        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            If Mid(Section, 1, 21) = ":C: GC(G_STAN_THREAD)" Then
                Dummy = Mid(Section, 26, 2)
            End If
            ' These tests run for every line after a thread line has been found, so the last
            ' G_STAN_THREAD line decides. A code other than 92, 78 or 21 leaves the three buttons
            ' as they were.
            If Dummy = "92" Then optA.Checked = True : optB.Checked = False : optC.Checked = False
            If Dummy = "78" Then optA.Checked = False : optB.Checked = True : optC.Checked = False
            If Dummy = "21" Then optA.Checked = False : optB.Checked = False : optC.Checked = True
        Loop
        FileClose(1)
        ' optA is forced on only when no thread line exists at all.
        If Dummy = "" Then optA.Checked = True : optB.Checked = False : optC.Checked = False

        'Get Initial Comments
        FileOpen(1, PostName, OpenMode.Input)
        ' SectionNumber(46) gets the initial comments: the lines between a line whose first 15
        ' characters equal SectionActual(59) and a line starting "*END COMMENTS".
        SectionNumber(46) = "None"
        Dummy = ""

        Do While Not EOF(1)
            Section = LineInput(1)
            If Microsoft.VisualBasic.Left(Section, 15) = SectionActual(59) Then
                For M = 1 To 500
                    ' Reaching the end of the file before the end marker stores "None" and leaves
                    ' the method directly, so this branch closes the file itself.
                    If EOF(1) Then
                        SectionNumber(46) = "None"
                        FileClose(1)
                        Exit Sub
                    Else
                        Section = LineInput(1)
                        If Microsoft.VisualBasic.Left(Section, 13) = "*END COMMENTS" Then
                            ' Lines are joined until the first "Done" slot, with CRLF between
                            ' lines but not after the last one; K(1) = "A", K(2) = "B", K(3) =
                            ' "Done" gives "A" CRLF "B". A header followed at once by the end
                            ' marker gives an empty string rather than "None".
                            For N = 1 To 500
                                If K(N) = "Done" Then Exit For
                                If K(N + 1) <> "Done" Then
                                    Dummy = Dummy & K(N) & vbCrLf
                                Else
                                    Dummy = Dummy & K(N)
                                End If
                            Next N
                            SectionNumber(46) = Dummy
                            GoTo close1
                        Else
                            ' Comment line M goes into K(M), overwriting the "Done" marker in that
                            ' slot.
                            K(M) = Section
                        End If
                    End If
                Next M
            End If
        Loop
close1:
        FileClose(1)

    End Sub
End Class
