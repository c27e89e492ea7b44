' Loads the post-processor configuration file named by PostName into this form. Known section
' headers listed in SectionActual have the text under them copied into fixed SectionNumber slots,
' while any other :SECTION block not listed in IgnoredSections is gathered into MscSections
' (names) and SavedSections (bodies). Text boxes, option buttons and check boxes are then set from
' keyed lines, most of them given a default first that a matching line overrides. Every pass opens
' the file on file number 1, reads it from the top and closes it, so no pass depends on where
' another left off. The scratch variables Dummy, Section and CharCount are shared by all passes
' and reset where a pass needs a clean start.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Public Sub InsertSections()
        Dim c, d, e As Integer
        Dim Index As Short
        Dim SystemType As Short
        Dim Number As Short
        Dim CodeBytes As Short
        Dim Zap As Short
        ' Holds the lines of the comments block read at the end, one per slot from index 1; slot 0
        ' is never used.
        Dim FileSave(500) As String
        Dim Search As Short
        SystemType = 0
        c = 1
        ' Marks every slot 1 to 500 with "Done" so the final join can tell where the stored
        ' comment lines stop: the first slot still holding "Done" ends the text.
        Do 
            FileSave(c) = "Done"
            c = c + 1
        Loop Until c > 500
        'search file and add section info here
        For c = 3 To 43
            Dummy = ""
            ' Each header gets its own pass, with the file reopened because Input mode only reads
            ' forward and reopening starts again at the first line. Headers 3 to 43 land in
            ' SectionNumber slots 0 to 40.
            FileOpen(1, PostName, OpenMode.Input)
            Do Until EOF(1)
                Section = LineInput(1)
                ' The whole line must equal the header exactly, including case and any trailing
                ' spaces.
                If Section = SectionActual(c) Then
                    For d = 1 To 30
                        ' Reaching the end of the file is treated as a "*" line, so a body that
                        ' runs to the last line is still stored.
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        ' A body ends at a lone "*", the end of the file or a line starting ":S", "**" or "* ". Exit
                        ' Do then stops the file scan, so the first matching header wins. After 30
                        ' lines with no end marker, the scan goes on, and a later copy of the
                        ' header adds more text.
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            SectionNumber(c - 3) = Dummy
                            ' A header followed straight by an end marker is stored as "None", the
                            ' same text used when the header is missing altogether.
                            If (Dummy = "") Then
                                SectionNumber(c - 3) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        Else
                            ' For headers 20 and 21 the body is kept as usual except for the one
                            ' :SAVE_P line shown below, which is dropped wherever it appears.
                            If c <> 20 And c <> 21 Then 'multiline questions follow
                                Section += vbCrLf
                                Dummy = (Dummy + Section)
                            Else
                                ' The doubled quotes stand for one quote character inside the
                                ' literal.
                                If Section <> ":T:N<""%1LT"":SAVE_P><EOL>" Then
                                    Section += vbCrLf
                                    Dummy = (Dummy + Section)
                                End If
                            End If
                        End If
                    Next d
                End If
            Loop
            FileClose(1)
            'Is it possible to load sections from file without questions?
            If (Dummy = "") Then SectionNumber(c - 3) = "None"
        Next c
        ' Headers 60 to 114 fill SectionNumber slots 57 to 111, with no lines filtered out.
        For c = 60 To 114
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do Until EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(c) Then
                    For d = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            SectionNumber(c - 3) = Dummy
                            If (Dummy = "") Then
                                SectionNumber(c - 3) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        Else
                            Section += vbCrLf
                            Dummy = (Dummy + Section)
                        End If
                    Next d
                End If
            Loop
            FileClose(1)
            'Is it possible to load sections from file without questions?
            If (Dummy = "") Then SectionNumber(c - 3) = "None"
        Next c
        ' Headers 55 to 58 fill slots 52 to 55. Of the slots these three loops leave open, 41 and
        ' 46 are filled further down from headers 54 and 59.
        For c = 55 To 58
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do Until EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(c) Then
                    For d = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            SectionNumber(c - 3) = Dummy
                            If (Dummy = "") Then
                                SectionNumber(c - 3) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        Else
                            Section += vbCrLf
                            Dummy = (Dummy + Section)
                        End If
                    Next d
                End If
            Loop
            FileClose(1)
            'Is it possible to load sections from file without questions?
            If (Dummy = "") Then SectionNumber(c - 3) = "None"
        Next c
        ' Index counts the custom sections collected so far, and Zap flags a header found in the
        ' ignore list.
        Zap = 0
        Index = 0
        SavedSections(Index) = ""
        MscSections(Index) = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            ' Number starts at 1 for each line and drops to 0 once the header matches one of the
            ' known headers 3 to 109.
            Number = 1
            Section = LineInput(1)
            ' Only lines whose first eight characters are ":SECTION" are candidates for a custom
            ' section.
            If Microsoft.VisualBasic.Left(Section, 8) = ":SECTION" Then
                'section name searched here
                For c = 3 To 109
                    If Section = SectionActual(c) Then
                        Number = 0
                        Exit For
                    End If
                Next c
                If Number = 1 Then
                    ' The ignore list, entries 0 to 74, is checked only for headers that were not
                    ' recognised as known.
                    For d = 0 To 74
                        If Section = IgnoredSections(d) Then
                            Zap = 1
                            Exit For
                        End If
                    Next d
                End If
                If Number = 1 And Zap = 0 Then
                    CodeBytes = Len(Section)
                    ' Mid from column 10 drops the nine-character ":SECTION=" prefix, so
                    ' ":SECTION=MY_BLOCK" (17 characters) gives "MY_BLOCK"; asking for the full
                    ' length just returns the rest of the line.
                    MscSections(Index) = Mid(Section, 10, CodeBytes)
                    'Here we place the code into the comment box
                    Do Until EOF(1)
                        ' On the first pass Section still holds the header, so these two stop
                        ' headers skip the next two lines and are saved with an empty body.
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
                        ' Every body line is stored with a line break after it, so a saved body
                        ' ends in a trailing CRLF.
                        Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            Exit Do
                        End If
                        SavedSections(Index) = (SavedSections(Index) + Section)
                        SavedSections(Index) = (SavedSections(Index) + vbCrLf)
                    Loop
                    ' After each saved section the next slot is blanked, so Index ends up equal to
                    ' the count and one empty entry follows the last section.
                    Index = Index + 1
                    SavedSections(Index) = ""
                    MscSections(Index) = ""
                    Zap = 0
                End If
                ' Zap is cleared after every header so that an ignored header does not block the
                ' ones after it.
                Zap = 0
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' Defaults to "1". InStr finds the key anywhere in the line, but the value is taken from
        ' column 9 on, so the key is expected to fill the first eight characters; a 12-character
        ' line yields its last four. The first matching line wins.
        txtSeq(1).Text = "1"
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(44)) <> 0 Then
                CharCount = Len(Section) - 8
                txtSeq(1).Text = Mid(Section, 9, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        txtSeq(2).Text = "1"
        ' Without an Exit Do, the last matching line in the file wins here; the value starts at
        ' column 19.
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(45)) <> 0 Then
                CharCount = Len(Section) - 18
                txtSeq(2).Text = Mid(Section, 19, CharCount)
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' Defaults to "9999"; the value is read from column 18 of the first matching line.
        txtSeq(3).Text = "9999"
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(46)) <> 0 Then
                CharCount = Len(Section) - 17
                txtSeq(3).Text = Mid(Section, 18, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        'Measurement
        optRad.Checked = False
        ' Diameter is the default. A value of "1" from column 17 switches to radius, "2" keeps
        ' diameter, and any other value leaves the default.
        optDiam.Checked = True
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(47)) <> 0 Then
                CharCount = Len(Section) - 16
                Dummy = Mid(Section, 17, CharCount)
                If Dummy = "1" Then
                    optRad.Checked = True
                    optDiam.Checked = False
                End If
                If Dummy = "2" Then
                    optRad.Checked = False
                    optDiam.Checked = True
                End If
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' Only the last character of the line is checked: "0" selects button 1, "2" button 3 and
        ' "3" button 4. "1" or anything else leaves the default, button 2.
        optArcCenter(1).Checked = False
        optArcCenter(2).Checked = True
        optArcCenter(3).Checked = False
        optArcCenter(4).Checked = False
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(48)) <> 0 Then
                CharCount = Len(Section)
                Dummy = Microsoft.VisualBasic.Right(Section, 1)
                If Dummy = "0" Then
                    optArcCenter(1).Checked = True
                    optArcCenter(2).Checked = False
                    optArcCenter(3).Checked = False
                    optArcCenter(4).Checked = False
                End If
                If Dummy = "2" Then
                    optArcCenter(1).Checked = False
                    optArcCenter(2).Checked = False
                    optArcCenter(3).Checked = True
                    optArcCenter(4).Checked = False
                End If
                If Dummy = "3" Then
                    optArcCenter(1).Checked = False
                    optArcCenter(2).Checked = False
                    optArcCenter(3).Checked = False
                    optArcCenter(4).Checked = True
                End If
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' The value starts at column 8, and only the exact text "(-1)" checks the box; header 50
        ' drives chkSignI the same way below.
        chkSignX.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(49)) <> 0 Then
                CharCount = Len(Section) - 7
                Dummy = (Mid(Section, 8, CharCount))
                If Dummy = "(-1)" Then chkSignX.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkSignI.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(50)) <> 0 Then
                CharCount = Len(Section) - 7
                Dummy = (Mid(Section, 8, CharCount))
                If Dummy = "(-1)" Then chkSignI.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        'Sequence
        optSeq(1).Checked = True
        optSeq(2).Checked = False
        optSeq(3).Checked = False
        optSeq(4).Checked = False
        optSeq(5).Checked = False
        optSeq(6).Checked = False
        ' The value starts at column 16, and a digit n from 1 to 5 selects optSeq(n + 1). Anything
        ' else, or a missing line, leaves optSeq(1) selected.
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(52)) <> 0 Then
                CharCount = Len(Section) - 15
                Dummy = Mid(Section, 16, CharCount)
                If Dummy = "1" Then
                    optSeq(1).Checked = False
                    optSeq(2).Checked = True
                    optSeq(3).Checked = False
                    optSeq(4).Checked = False
                    optSeq(5).Checked = False
                    optSeq(6).Checked = False
                End If
                If Dummy = "2" Then
                    optSeq(1).Checked = False
                    optSeq(2).Checked = False
                    optSeq(3).Checked = True
                    optSeq(4).Checked = False
                    optSeq(5).Checked = False
                    optSeq(6).Checked = False
                End If
                If Dummy = "3" Then
                    optSeq(1).Checked = False
                    optSeq(2).Checked = False
                    optSeq(3).Checked = False
                    optSeq(4).Checked = True
                    optSeq(5).Checked = False
                    optSeq(6).Checked = False
                End If
                If Dummy = "4" Then
                    optSeq(1).Checked = False
                    optSeq(2).Checked = False
                    optSeq(3).Checked = False
                    optSeq(4).Checked = False
                    optSeq(5).Checked = True
                    optSeq(6).Checked = False
                End If
                If Dummy = "5" Then
                    optSeq(1).Checked = False
                    optSeq(2).Checked = False
                    optSeq(3).Checked = False
                    optSeq(4).Checked = False
                    optSeq(5).Checked = False
                    optSeq(6).Checked = True
                End If
                Exit Do
            End If
        Loop
        FileClose(1)
        'Small Arc
        FileOpen(1, PostName, OpenMode.Input)
        ' The key may sit anywhere in the line, but its value is read from column 18, so the
        ' 13-character key is expected to start at column 5. "YES" or "1" checks the box.
        chkSmallArc.CheckState = System.Windows.Forms.CheckState.Unchecked
        txtArcRound.Text = ".00005"
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, "NO_SMALL_ARC=") <> 0 Then
                CharCount = Len(Section) - 17
                Dummy = Mid(Section, 18, CharCount)
                If Dummy = "YES" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                If Dummy = "1" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                ' The rounding value is taken from column 24 of the line right after the key line;
                ' ".00005" stays only when the key is never found.
                Section = LineInput(1)
                CharCount = Len(Section) - 23
                txtArcRound.Text = Mid(Section, 24, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        'Gauge Calibration Line
        FileOpen(1, PostName, OpenMode.Input)
        ' Option 3 (value "(0)") is the default. "(-1)" selects 1 and "(1)" selects 2, with the
        ' value read from column 12 so the key is expected to start at column 5.
        optZGauge(1).Checked = False
        optZGauge(2).Checked = False
        optZGauge(3).Checked = True
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, "ZGAUGE=") <> 0 Then
                CharCount = Len(Section) - 11
                Dummy = Mid(Section, 12, CharCount)
                If Dummy = "(-1)" Then
                    optZGauge(1).Checked = True
                    optZGauge(2).Checked = False
                    optZGauge(3).Checked = False
                End If
                If Dummy = "(1)" Then
                    optZGauge(1).Checked = False
                    optZGauge(2).Checked = True
                    optZGauge(3).Checked = False
                End If
                If Dummy = "(0)" Then
                    optZGauge(1).Checked = False
                    optZGauge(2).Checked = False
                    optZGauge(3).Checked = True
                End If
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' Uses the same value scheme and column as the Z gauge above.
        optXGauge(1).Checked = False
        optXGauge(2).Checked = False
        optXGauge(3).Checked = True
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, "XGAUGE=") <> 0 Then
                CharCount = Len(Section) - 11
                Dummy = Mid(Section, 12, CharCount)
                If Dummy = "(-1)" Then
                    optXGauge(1).Checked = True
                    optXGauge(2).Checked = False
                    optXGauge(3).Checked = False
                End If
                If Dummy = "(1)" Then
                    optXGauge(1).Checked = False
                    optXGauge(2).Checked = True
                    optXGauge(3).Checked = False
                End If
                If Dummy = "(0)" Then
                    optXGauge(1).Checked = False
                    optXGauge(2).Checked = False
                    optXGauge(3).Checked = True
                End If
                Exit Do
            End If
        Loop
        FileClose(1)
        'delete mpf file after loading
        FileOpen(1, PostName, OpenMode.Input)
        ' The box is checked only when some line equals header 53 exactly.
        chkDebug.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = SectionActual(53) Then
                chkDebug.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        'Get option block
        Search = 0
        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = SectionActual(54) Then
                For d = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                        SectionNumber(41) = Dummy
                        If Dummy = "" Then
                            SectionNumber(41) = "None"
                            Dummy = "None"
                            Search = 1
                        End If
                        Exit Do
                    Else
                        Section += vbCrLf
                        Dummy = (Dummy + Section)
                        Search = 1
                    End If
                Next d
            End If
        Loop
        FileClose(1)
        If Search = 0 Then
            Dummy = ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
            SectionNumber(41) = Dummy
        End If
        'Get Offset values
        txtTailIn.Text = ""
        txtTailOut.Text = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Two characters at column 26 are read from the marker line for tail-in and from the
            ' line after it for tail-out. With no Exit Do, the last such pair in the file wins.
            If Mid(Section, 1, 18) = ":C: MC(M_PARTS_IN)" Then
                txtTailIn.Text = Mid(Section, 26, 2)
                Section = LineInput(1)
                txtTailOut.Text = Mid(Section, 26, 2)
            End If
        Loop
        FileClose(1)
        ' A blank value means the marker line was never found, so the fixed defaults 26 and 25 are
        ' used.
        If txtTailIn.Text = "" Then txtTailIn.Text = CStr(26)
        If txtTailOut.Text = "" Then txtTailOut.Text = CStr(25)
        'Thread Style
        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Dummy keeps the last code read, so the option checks below repeat on every later
            ' line. "92" selects A, "78" B and "21" C; any other code changes no option.
            If Mid(Section, 1, 21) = ":C: GC(G_STAN_THREAD)" Then
                Dummy = Mid(Section, 26, 2)
            End If
            If Dummy = "92" Then
                optA.Checked = True
                optB.Checked = False
                optC.Checked = False
            End If
            If Dummy = "78" Then
                optA.Checked = False
                optB.Checked = True
                optC.Checked = False
            End If
            If Dummy = "21" Then
                optA.Checked = False
                optB.Checked = False
                optC.Checked = True
            End If
        Loop
        FileClose(1)
        If Dummy = "" Then
            optA.Checked = True
            optB.Checked = False
            optC.Checked = False
        End If
        'Finish reading comment section
        FileOpen(1, PostName, OpenMode.Input)
        ' "None" stays in place unless a full comments block ending in "*END COMMENTS" is read.
        SectionNumber(46) = "None" 'Load program block
        Dummy = ""
        Do Until EOF(1)
            Section = LineInput(1)
            ' Only the first 15 characters of each line are compared with header 59, so text after
            ' the header on the same line does not prevent a match.
            If Microsoft.VisualBasic.Left(Section, 15) = SectionActual(59) Then
                For d = 1 To 500
                    ' If the file ends before the end marker, the slot is set to "None" and the
                    ' method returns at once. The file is closed here because Exit Sub skips the
                    ' FileClose at the bottom.
                    If EOF(1) Then
                        SectionNumber(46) = "None"
                        FileClose(1)
                        Exit Sub
                    End If
                    Section = LineInput(1)
                    If Microsoft.VisualBasic.Left(Section, 13) = "*END COMMENTS" Then
                        ' The stored lines are joined with a CRLF between them but none after the
                        ' last. For lines "A" and "B": e = 1 gives "A" plus CRLF, e = 2 sees slot
                        ' 3 still "Done" and appends "B", and e = 3 exits. An empty block leaves
                        ' Dummy as "".
                        For e = 1 To 500
                            If FileSave(e) = "Done" Then Exit For
                            If FileSave(e + 1) <> "Done" Then
                                Dummy = Dummy + FileSave(e) + vbCrLf
                            Else
                                Dummy = Dummy + FileSave(e)
                            End If
                        Next e
                        SectionNumber(46) = Dummy
                        Exit Do
                    Else
                        ' Slot d receives the d-th line after the header, so the stored lines run
                        ' from slot 1 onward with no gaps.
                        FileSave(d) = Section
                    End If
                Next d
            End If
        Loop
        FileClose(1)
    End Sub

End Class
