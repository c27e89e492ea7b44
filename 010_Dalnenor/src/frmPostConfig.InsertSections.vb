' Fills the post configuration form from the post file named by PostName. The file is read line by
' line on file number 1 and closed after every lookup, so each pass starts again at the top. Text
' blocks that follow known headers in SectionActual are copied into SectionNumber, mostly at the
' same index, though some headers go to slots 100 to 105; absent or empty blocks become "None".
' Headers beginning with ":SECTION" that are neither in a known range nor in IgnoredSections are
' collected in order into MscSections and SavedSections. Single keyed lines set the sequence
' boxes, check boxes and option buttons, each given a default first, and all results land in
' form-level fields and controls rather than being returned.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Makes one full pass over the post file per lookup, reopening PostName each time, so file
    ''' number 1 must not already be open when this is called, or FileOpen raises an error. Dummy,
    ''' Section and CharCount are form-level scratch fields that each step overwrites.
    ''' </summary>
    Public Sub InsertSections()
        Dim SectionLength As Short
        Dim CommentPointer As Short
        Dim i As Integer
        Dim StepCount As Short
        Dim j As Integer
        Dim x As Integer
        Dim TempString(500) As String
        Dim IgnoreStuff As Short
        Dim CommentCount As Short
        Dim Check As Short

        '************************************************************
        'If Comments exist between the Start of the
        'post to End of Program sections then read them to
        'the holding area TempString() which is an array of Strings
        'with nothing in it to start
        '************************************************************
        CommentCount = 0
        ' Slots 1 to 500 are primed with the sentinel "Done" so the join after "*END COMMENTS" can
        ' stop at the first slot that was not filled; slot 0 is never used.
        For i = 1 To 500
            TempString(i) = "Done"
        Next i

        '************************************************************
        'Now Read in the Sections from the File 
        'and place them in its appropriate location
        '************************************************************
        For i = 0 To 99
            Dummy = ""
            ' Each header gets a fresh scan from the top of the file, so the order of headers in
            ' the file does not matter.
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                ' Only a whole-line match counts, so a header line carrying extra characters, even
                ' trailing spaces, is not found.
                If Section = SectionActual(i) Then
                    ' At most 30 lines after the header are examined. If the header is the file's
                    ' last line, EOF is turned into "*", which ends the block at once, so an empty
                    ' block is stored as "None".
                    For StepCount = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        ' A block ends at the end of the file or at a line that is exactly "*" or
                        ' starts with ":S", "**" or "* ". Each kept line gets vbCrLf appended, so
                        ' stored text ends with a line break. An empty block is stored as "None".
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            SectionNumber(i) = Dummy
                            If Dummy = "" Then
                                SectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            ' Leaving both loops here means only the first matching header in the
                            ' file is used.
                            GoTo NextSection
                        Else
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next StepCount
                End If
            Loop
NextSection:
            FileClose(1)
            ' Reached with Dummy empty when the header never appears, so a missing section is also
            ' stored as "None".
            If Dummy = "" Then SectionNumber(i) = "None"
        Next i
        ' Same reading as above for headers 118 to 121, stored at the same indexes in
        ' SectionNumber.
        For i = 118 To 121
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(i) Then
                    For StepCount = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            SectionNumber(i) = Dummy
                            If Dummy = "" Then
                                SectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            GoTo NextSection2
                        Else
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next StepCount
                End If
            Loop
NextSection2:
            FileClose(1)
            If Dummy = "" Then SectionNumber(i) = "None"
        Next i

        'This is to pick up the End of FILES Section
        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The block under header 116 is stored in SectionNumber(101), not at index 116, so the
            ' header index and the storage slot differ here.
            If Section = SectionActual(116) Then
                For StepCount = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                        SectionNumber(101) = Dummy
                        If Dummy = "" Then
                            SectionNumber(101) = "None"
                            Dummy = "None"
                        End If
                        GoTo NextSection8
                    Else
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    End If
                Next StepCount
            End If
        Loop
NextSection8:
        FileClose(1)
        ' A missing header 116 leaves slot 101 as "None".
        If Dummy = "" Then SectionNumber(101) = "None"


        '************************************************************
        'Now Read the File SaveSections from the Post File.
        'Read From The Post File to the SavedSections Array
        'These are all headers that are not located somewhere else
        'in the program / Post File without resorting to trouble
        '************************************************************
        IgnoreStuff = 0
        ' CommentPointer indexes two parallel arrays: MscSections holds a saved header's name and
        ' SavedSections its body. After the scan it equals the number of sections saved, and that
        ' next slot is left as "".
        CommentPointer = 0
        SavedSections(CommentPointer) = ""
        MscSections(CommentPointer) = ""

        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            ' Check starts at 1 (unknown) for every line and drops to 0 as soon as the line
            ' matches a known header.
            Check = 1
            Section = LineInput(1)
            ' A ":SECTION" header is kept as a miscellaneous section when it is not in the known
            ' ranges 0-99, 122-146, 147-175 or 176-192, and not in IgnoredSections(0) to (23). A
            ' new known range read as a block must be added here too, or it is also saved here.
            If Strings.Left(Section, 8) = ":SECTION" Then
                For j = 0 To 99
                    If Section = SectionActual(j) Then
                        Check = 0
                        Exit For
                    End If
                Next j
                If Check = 1 Then
                    For j = 122 To 146
                        If Section = SectionActual(j) Then
                            Check = 0
                            Exit For
                        End If
                    Next j
                End If
                If Check = 1 Then
                    For j = 147 To 175
                        If Section = SectionActual(j) Then
                            Check = 0
                            Exit For
                        End If
                    Next j
                End If
                If Check = 1 Then
                    For j = 176 To 192
                        If Section = SectionActual(j) Then
                            Check = 0
                            Exit For
                        End If
                    Next j
                End If
                ' IgnoredSections is consulted only for headers that are not already known.
                If Check = 1 Then
                    For x = 0 To 23
                        If Section = IgnoredSections(x) Then
                            IgnoreStuff = 1
                            Exit For
                        End If
                    Next x
                End If


                ' IgnoreStuff is cleared after every ":SECTION" line, so one ignored header never
                ' suppresses the next.
                If Check = 1 And IgnoreStuff = 0 Then
                    SectionLength = Len(Section)
                    ' Taking from position 10 drops ":SECTION" and the character after it, and a
                    ' length equal to the whole line is enough to reach the end. For example,
                    ' ":SECTION FOO" gives the name "FOO".
                    MscSections(CommentPointer) = Mid(Section, 10, SectionLength)

                    'Write the section until the next one shows up
                    Do While Not EOF(1)
                        Section = LineInput(1)
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            Exit Do
                        Else
                            SavedSections(CommentPointer) = SavedSections(CommentPointer) & Section
                            SavedSections(CommentPointer) = SavedSections(CommentPointer) & vbCrLf
                        End If
                    Loop

                    ' Moving to the next slot and blanking it keeps the blank slot just past the
                    ' last saved section.
                    CommentPointer = CommentPointer + 1
                    SavedSections(CommentPointer) = ""
                    MscSections(CommentPointer) = ""
                    IgnoreStuff = 0

                End If

                '2K Opt Fix
                IgnoreStuff = 0

            End If
        Loop

        FileClose(1)

        '************************************************************
        'Now get the Sequence Numbers and set the checkmarks
        '************************************************************
        FileOpen(1, PostName, OpenMode.Input)
        ' "1" is the value used when no line contains key 100. Only the first matching line is
        ' read.
        txtSeq(1).Text = "1"
        Do While Not EOF(1)
            Section = LineInput(1)
            ' InStr returns a position, and under Option Strict Off any nonzero position counts as
            ' True, so the key may appear anywhere in the line. The value, however, is taken from
            ' fixed character 9 onward: a 12-character line gives CharCount 4 and characters 9 to
            ' 12. A matching line shorter than 8 characters gives a negative length, which Mid
            ' rejects with an exception.
            If InStr(Section, SectionActual(100)) Then
                CharCount = Len(Section) - 8
                txtSeq(1).Text = Mid(Section, 9, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Default "1". With no Exit Do in this loop, every matching line is read, so the last one
        ' in the file wins.
        txtSeq(2).Text = "1"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(101)) Then
                CharCount = Len(Section) - 18
                ' The value starts at character 19 of the matching line.
                txtSeq(2).Text = Mid(Section, 19, CharCount)
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' "9999" stays when key 102 is absent; otherwise the first match supplies the text from
        ' character 18 on.
        txtSeq(3).Text = "9999"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(102)) Then
                CharCount = Len(Section) - 17
                txtSeq(3).Text = Mid(Section, 18, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The box starts unchecked. The text from character 23 on checks it only when it is
        ' exactly "YES" or "1"; any other value leaves it unchecked.
        chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(103)) Then
                CharCount = Len(Section) - 22
                Dummy = Mid(Section, 23, CharCount)
                If Dummy = "YES" Then chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
                If Dummy = "1" Then chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Same rule as above for chkMMisc(3), with the value starting at character 25.
        chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(104)) Then
                CharCount = Len(Section) - 24
                Dummy = Mid(Section, 25, CharCount)
                If Dummy = "YES" Then chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
                If Dummy = "1" Then chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop

        FileClose(1)

        'Small Arc Massage
        FileOpen(1, PostName, OpenMode.Input)
        ' Both the box and the rounding tolerance get defaults, in case key 105 or the line after
        ' it is absent.
        chkSmallArc.CheckState = System.Windows.Forms.CheckState.Unchecked
        txtArcRound.Text = ".00005"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(105)) Then
                CharCount = Len(Section) - 17
                Dummy = Mid(Section, 18, CharCount)
                ' "YES" or "1" from character 18 checks the box.
                If Dummy = "YES" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                If Dummy = "1" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
                ' If the key line is the last line, the tolerance keeps its default ".00005".
                If EOF(1) Then Exit Do
                Section = LineInput(1) 'Use the next EOB Line to get the tolerance
                ' The tolerance comes from the line right after the key line, from character 24
                ' onward, whatever that line holds.
                CharCount = Len(Section) - 23
                txtArcRound.Text = Mid(Section, 24, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' "0" stays when key 108 is absent. Otherwise the first match supplies the text from
        ' character 18 on.
        txtMMisc(1).Text = "0"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(108)) Then
                CharCount = Len(Section) - 17
                Dummy = Mid(Section, 18, CharCount)
                txtMMisc(1).Text = Dummy
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' optSeq(1) is the default choice. A value n from "1" to "5", taken from character 16,
        ' selects optSeq(n + 1); for example, "3" selects optSeq(4). Any other value leaves
        ' optSeq(1) selected.
        optSeq(1).Checked = True
        optSeq(2).Checked = False
        optSeq(3).Checked = False
        optSeq(4).Checked = False
        optSeq(5).Checked = False
        optSeq(6).Checked = False
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(109)) Then
                CharCount = Len(Section) - 15
                Dummy = Mid(Section, 16, CharCount)
                ' Each branch sets all six buttons explicitly, so exactly one of them ends up
                ' checked.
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

        FileOpen(1, PostName, OpenMode.Input)
        ' optArcCenter(2) is the default choice.
        optArcCenter(1).Checked = False
        optArcCenter(2).Checked = True
        optArcCenter(3).Checked = False
        optArcCenter(4).Checked = False
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(110)) Then
                CharCount = Len(Section)
                ' Only the last character of the matching line is used: "0" selects button 1, "2"
                ' selects button 3 and "3" selects button 4. Any other character, "1" included,
                ' keeps button 2.
                Dummy = Strings.Right(Section, 1)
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

        'Increase string data to support long posts
        FileOpen(1, PostName, OpenMode.Input)
        ' "0" stays when key 111 is absent.
        txtMMisc(2).Text = "0"
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(111)) Then
                CharCount = Len(Section)
                ' The first 3 characters are dropped, then leading spaces, then 12 more
                ' characters. For example, "abc   ABCDEFGHIJKL42" becomes "   ABCDEFGHIJKL42",
                ' then "ABCDEFGHIJKL42", then "42".
                Dummy = Strings.Right(Section, CharCount - 3)
                Dummy = LTrim(Dummy)
                CharCount = Len(Dummy)
                Dummy = Strings.Right(Dummy, CharCount - 12)
                txtMMisc(2).Text = Dummy
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(112)) Then
                CharCount = Len(Section) - 19
                Dummy = Mid(Section, 20, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Inches per minute is the default. From character 14 on, "2" selects inches per
        ' revolution and "1" keeps per minute.
        optIpm.Checked = True
        optIpr.Checked = False
        Do While Not EOF(1)
            Section = LineInput(1)
            If InStr(Section, SectionActual(113)) Then
                CharCount = Len(Section) - 13
                Dummy = Mid(Section, 14, CharCount)
                If Dummy = "1" Then
                    optIpm.Checked = True
                    optIpr.Checked = False
                End If
                If Dummy = "2" Then
                    optIpm.Checked = False
                    optIpr.Checked = True
                End If
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Debug is on only when some line exactly equals header 114; the line carries no value.
        chkDebug.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do While Not EOF(1)
            Section = LineInput(1)
            If Section = SectionActual(114) Then
                chkDebug.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop

        FileClose(1)

        '************************************************************
        ' Get the Beginning Of the Program Stuff That Comes
        ' After the Comments
        '************************************************************
        IgnoreStuff = 0
        ' IgnoreStuff here records whether header 115 was found at all, and Dummy starts empty for
        ' the block under it.
        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The block under header 115 is stored in SectionNumber(100).
            If Section = SectionActual(115) Then
                For StepCount = 1 To 30
                    ' The first pass through this loop always sets IgnoreStuff to 1, whichever
                    ' branch it takes, so any match of header 115, even an empty one, blocks the
                    ' default below.
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                        SectionNumber(100) = Dummy
                        If Dummy = "" Then
                            SectionNumber(100) = "None"
                            Dummy = "None"
                            IgnoreStuff = 1
                        End If
                        GoTo NextSection3
                    Else
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                        IgnoreStuff = 1
                    End If
                Next StepCount
            End If
        Loop
NextSection3:
        FileClose(1)
        ' Only when header 115 is missing entirely is slot 100 given a single default line, with a
        ' trailing line break like other stored blocks.
        If IgnoreStuff = 0 Then
            Dummy = ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
            SectionNumber(100) = Dummy
        End If

        '**************************************
        ' Now Let's Get the File Save Sections *
        '**************************************
        FileOpen(1, PostName, OpenMode.Input)
        ' Slot 102 is "None" unless a complete comment block is found.
        SectionNumber(102) = "None"
        Dummy = ""
        Do While Not EOF(1)
            Section = LineInput(1)
            ' Only the first 15 characters are compared, so this header line may carry extra text
            ' after the key.
            If Strings.Left(Section, 15) = SectionActual(117) Then
                For StepCount = 1 To 500
                    ' Running out of lines before "*END COMMENTS" leaves slot 102 as "None" and
                    ' returns from the sub. The blocks read below, slots 103 to 105 and headers
                    ' 122 to 192, are then not loaded in this call.
                    If EOF(1) Then
                        SectionNumber(102) = "None"
                        FileClose(1)
                        Exit Sub
                    Else
                        Section = LineInput(1)
                        ' The marker ends the block and is not kept, and any line,
                        ' terminator-style or not, is collected up to it.
                        If Strings.Left(Section, 13) = "*END COMMENTS" Then
                            ' Collected lines are joined with vbCrLf between them but not after
                            ' the last one, so unlike other stored blocks this text has no
                            ' trailing line break. For example, lines "A" and "B" give "A" &
                            ' vbCrLf & "B", stopping at TempString(3) = "Done".
                            For x = 1 To 500
                                If TempString(x) = "Done" Then Exit For
                                If TempString(x + 1) = "Done" Then
                                    Dummy = Dummy & TempString(x)
                                Else
                                    Dummy = Dummy & TempString(x) & vbCrLf
                                End If
                            Next x
                            SectionNumber(102) = Dummy
                            GoTo NextSection4
                        Else
                            ' Line n after the header goes into slot n, matching the 1-based
                            ' sentinel slots filled at the start.
                            TempString(StepCount) = Section
                        End If
                    End If
                Next StepCount
            End If
        Loop
NextSection4:
        FileClose(1)

        '**************************************
        'Now to Read the Beginning Program Sections
        '**************************************
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The block under header 118 is stored in SectionNumber(103); the loop over 118 to 121
            ' above already stored this header's block in slot 118.
            If Section = SectionActual(118) Then
                For StepCount = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                        SectionNumber(103) = Dummy
                        If Dummy = "" Then
                            SectionNumber(103) = "None"
                            Dummy = "None"
                            IgnoreStuff = 1
                        End If
                        GoTo NextSection5
                    Else
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                        IgnoreStuff = 1
                    End If
                Next StepCount
            End If
        Loop
NextSection5:
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The block under header 119 is stored in SectionNumber(104).
            If Section = SectionActual(119) Then
                For StepCount = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                        SectionNumber(104) = Dummy
                        If Dummy = "" Then
                            SectionNumber(104) = "None"
                            Dummy = "None"
                            IgnoreStuff = 1
                        End If
                        GoTo NextSection6
                    Else
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                        IgnoreStuff = 1
                    End If
                Next StepCount
            End If
        Loop
NextSection6:
        FileClose(1)

        '************************************************************
        'Now to Read the End Of Program Section
        '************************************************************
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' The block under header 121 is stored in SectionNumber(105); header 120 is read only
            ' by the earlier 118 to 121 loop.
            If Section = SectionActual(121) Then
                For StepCount = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                        SectionNumber(105) = Dummy
                        If Dummy = "" Then
                            SectionNumber(105) = "None"
                            Dummy = "None"
                            IgnoreStuff = 1
                        End If
                        GoTo NextSection7
                    Else
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                        IgnoreStuff = 1
                    End If
                Next StepCount
            End If
        Loop
NextSection7:
        FileClose(1)

        '************************************************************
        'Now to Read the Tool Changes Sections
        '************************************************************
        For i = 122 To 146
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(i) Then
                    For StepCount = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            SectionNumber(i) = Dummy
                            If Dummy = "" Then
                                SectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            GoTo NextSection9
                        Else
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next StepCount
                End If
            Loop
NextSection9:
            FileClose(1)
            If Dummy = "" Then SectionNumber(i) = "None"
        Next i

        '************************************************************
        'Now to Read the Tool Call and Diameter Sections
        '************************************************************
        For i = 147 To 175
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(i) Then
                    For StepCount = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            SectionNumber(i) = Dummy
                            If Dummy = "" Then
                                SectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            GoTo NextSection10
                        Else
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next StepCount
                End If
            Loop
NextSection10:
            FileClose(1)
            If Dummy = "" Then SectionNumber(i) = "None"
        Next i

        '************************************************************
        'Now to Read the GCode Modes Sections
        '************************************************************
        For i = 176 To 192
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = SectionActual(i) Then
                    For StepCount = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Strings.Left(Section, 2) = ":S" Or Strings.Left(Section, 2) = "**" Or Strings.Left(Section, 2) = "* " Then
                            SectionNumber(i) = Dummy
                            If Dummy = "" Then
                                SectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            GoTo NextSection11
                        Else
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next StepCount
                End If
            Loop
NextSection11:
            FileClose(1)
            ' As in the other loops, a header that never appears leaves its slot as "None".
            If Dummy = "" Then SectionNumber(i) = "None"
        Next i

    End Sub
End Class
