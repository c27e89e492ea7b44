' Loads a lathe post file named by PostName into the form. It fills the turning section arrays
' with the body text of each matching section, collects every unrecognised section as a saved
' section, and sets the sequence, radius/diameter, arc, sign, debug, tail and thread controls from
' keyword lines. Each pass opens file number 1, reads from the top and closes it before the next
' pass opens it again, so the passes do not depend on each other's read position. Module-level
' Section and Dummy serve as scratch strings throughout. The header lists in the *SectionActual,
' AllSectionActual and IgnoredSections arrays must be filled before the call.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads PostName many times from the start; each pass closes file 1 before the next one opens
    ''' it, including the early Exit Sub path.
    ''' </summary>
    Public Sub InsertLatheSections()

        Dim b As Integer
        Dim i As Integer
        Dim lastSection As Short
        Dim SectionSaveNumber As Short
        Dim BeginB As Short
        Dim FirstOne As Short
        ' Holds the lines between *START COMMENTS and *END COMMENTS in slots 1 to 500; slot 0 is
        ' not used, and a slot still reading "Done" marks the end of the stored lines.
        Dim temp(500) As String


        '(*) Get the Section Numbers for the Turning Sections

        lastSection = 0

        ' Dummy variable temp will be used in 2 ways:
        ' First to hold the Default Comment Section contents until the Saved Sections text can be merged into it.
        ' Second, after the Saved Sections text is merged into the Comment Section, the result will be
        '            passed to the general Section Numbers

        '(*) Set up Temp array
        'Initialize temp array
        For i = 1 To 500
            ' Filling every slot with the "Done" sentinel lets the join at the end stop at the
            ' first slot the comment block did not overwrite; e.g. three comment lines fill slots
            ' 1 to 3 and slot 4 still reads "Done".
            temp(i) = "Done"
        Next i

        ' First of seven scans with the same shape, one per turning section family: for each
        ' header string in TurnStartProgramSectionActual(1..16) the file is rescanned, and the
        ' body under the first line equal to it becomes TurnStartProgramSectionNumber(i), each
        ' body line ending in vbCrLf.
        For i = 1 To 16
            Dummy = ""
            ' Opening inside the index loop resets the read position to the top, so each header is
            ' searched over the whole file.
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                ' Only an exact, whole-line match counts, so leading or trailing spaces make the
                ' header miss.
                If Section = TurnStartProgramSectionActual(i) Then
                    ' At most 30 body lines are read per header, and the terminator line itself is
                    ' consumed and not stored.
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        ' A body ends at a line that is "*" or starts with ":S", "**" or "* ", or
                        ' at the end of the file, which reads as "*". The ":S" case means the next
                        ' ":SECTION" header also ends it.
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnStartProgramSectionNumber(i) = Dummy
                            ' A header followed directly by a terminator, such as "*", stores
                            ' "None" rather than an empty string.
                            If Dummy = "" Then
                                TurnStartProgramSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            ' Exit Do stops at the first matching header, so a later duplicate of
                            ' the same header is ignored.
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            ' Dummy is still empty here only when no line matched the header, so an absent section
            ' also becomes "None".
            If Dummy = "" Then TurnStartProgramSectionNumber(i) = "None"
        Next i

        ' Same scan for the 14 tool change headers, writing TurnToolChangeSectionNumber.
        For i = 1 To 14
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnToolChangeSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnToolChangeSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnToolChangeSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnToolChangeSectionNumber(i) = "None"

        Next i


        ' Same scan for the 11 rapid move headers, writing TurnRapidMoveSectionNumber.
        For i = 1 To 11
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnRapidMoveSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnRapidMoveSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnRapidMoveSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnRapidMoveSectionNumber(i) = "None"

        Next i

        ' Same scan for the 10 feed move headers, writing TurnFeedMoveSectionNumber.
        For i = 1 To 10
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnFeedMoveSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnFeedMoveSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnFeedMoveSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnFeedMoveSectionNumber(i) = "None"

        Next i

        ' Same scan for the 11 canned cycle headers, writing TurnCannedCycleSectionNumber, with
        ' one line filtered for the first two entries.
        For i = 1 To 11
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnCannedCycleSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnCannedCycleSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnCannedCycleSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        ' For canned cycle entries 1 and 2, a body line exactly equal to this
                        ' template line is left out while other lines are kept; for every other
                        ' entry all body lines are kept. The skipped line still counts toward the
                        ' 30-line limit.
                        If (i = 1 Or i = 2) And Section <> ":T:N<""%1LT"":SAVE_P><EOL>" Then
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        ElseIf i <> 1 And i <> 2 Then
                            Section = Section & vbCrLf
                            Dummy = Dummy & Section
                        End If
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnCannedCycleSectionNumber(i) = "None"

        Next i

        ' Same scan for the 7 system cycle headers, writing TurnSystemCycleSectionNumber.
        For i = 1 To 7
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnSystemCycleSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnSystemCycleSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnSystemCycleSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnSystemCycleSectionNumber(i) = "None"

        Next i

        ' Same scan for the 14 miscellaneous headers, writing TurnMiscSectionNumber.
        For i = 1 To 14
            Dummy = ""
            FileOpen(1, PostName, OpenMode.Input)
            Do While Not EOF(1)
                Section = LineInput(1)
                If Section = TurnMiscSectionActual(i) Then
                    For b = 1 To 30
                        If EOF(1) Then Section = "*" Else Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            TurnMiscSectionNumber(i) = Dummy
                            If Dummy = "" Then
                                TurnMiscSectionNumber(i) = "None"
                                Dummy = "None"
                            End If
                            Exit Do
                        End If
                        Section = Section & vbCrLf
                        Dummy = Dummy & Section
                    Next b
                End If
            Loop
            FileClose(1)

            If Dummy = "" Then TurnMiscSectionNumber(i) = "None"

        Next i

        'SAVED SECTIONS

        ' Because this is totally different than the "Activated Sections" concept,
        ' Special code is needed to handle the MscSections and SavedSections() section numbers

        Dim J As Short
        Dim K As Short

        J = 0
        i = 0
        ' Slot 0 is cleared because entries are built by appending; each new slot is cleared the
        ' same way once the previous one is finished.
        SavedSections(i) = ""

        MscSections(i) = ""

        FileOpen(1, PostName, OpenMode.Input)

        ' A single pass over the whole file keeps every ":SECTION" block whose header is in
        ' neither AllSectionActual nor IgnoredSections, storing its name in MscSections(i) and its
        ' body in SavedSections(i).
        Do While Not EOF(1)

            ' K starts at 1 (unknown) for each line and drops to 0 when the header is one of the
            ' 437 known sections.
            K = 1
            Section = LineInput(1)


            If Microsoft.VisualBasic.Left(Section, 8) = ":SECTION" Then

                For SectionSaveNumber = 1 To 437
                    If Section = AllSectionActual(SectionSaveNumber) Then
                        K = 0
                        Exit For
                    End If
                Next SectionSaveNumber

                ' The ignored list is checked only for unknown headers; J stays 1 for the rest of
                ' this header and is reset below.
                If K = 1 Then

                    For BeginB = 1 To 27
                        If Section = IgnoredSections(BeginB) Then
                            J = 1
                            Exit For
                        End If
                    Next BeginB

                End If

                If K = 1 And J = 0 Then

                    FirstOne = Len(Section)

                    ' Skips the first nine characters, ":SECTION" and the character after it, so
                    ' ":SECTION=ABC" stores "ABC"; a length equal to the whole line is enough
                    ' because Mid stops at the end.
                    MscSections(i) = Mid(Section, 10, FirstOne)

                    ' This event can detect the section header of the next Saved Section from within the current Saved Section
                    ' This is not good
                    ' So it searches for the next ":S:", "**", "*:S", "* comment, or "*" line

                    Do While Not EOF(1)
                        ' Unlike the turning scans there is no 30-line limit: the body runs until
                        ' a terminator or end of file, and the terminator line is consumed here
                        ' rather than by the outer loop.
                        Section = LineInput(1)
                        If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                            Exit Do
                        End If
                        ' Each stored line is followed by vbCrLf, including the last one.
                        SavedSections(i) = SavedSections(i) & Section

                        SavedSections(i) = SavedSections(i) & vbCrLf

                    Loop

                    ' After the loop, i equals the number of saved sections and slot i holds empty
                    ' strings; e.g. two saved sections fill slots 0 and 1 and leave slot 2 empty.
                    i = i + 1

                    SavedSections(i) = ""

                    MscSections(i) = ""

                    J = 0

                End If

                ' Also resets J after an ignored header, which skips the block above.
                J = 0

            End If

        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)

        ' Each keyword pass below sets its control to a default first, so a missing keyword leaves
        ' that default.
        txtSeqStart.Text = "1"

        Do While Not EOF(1)
            Section = LineInput(1)

            ' InStr returns a position, nonzero when the keyword is found, which Option Strict Off
            ' lets If treat as True.
            If InStr(Section, "SEQ=") Then
                ' The value runs from the ninth character to the end, which assumes four
                ' characters before the four-character keyword; e.g. a 12-character line gives
                ' CharCount 4, and Mid returns characters 9 to 12.
                CharCount = Len(Section) - 8
                txtSeqStart.Text = Mid(Section, 9, CharCount)
                ' The first matching line wins.
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtSeqIncrement.Text = "1"

        Do While Not EOF(1)
            Section = LineInput(1)

            ' There is no Exit Do here, so the last matching line in the file sets the increment,
            ' while the neighbouring passes take the first.
            If InStr(Section, "SEQ_INCREMENT=") Then
                ' The value starts at character 19: four leading characters plus the 14-character
                ' keyword.
                CharCount = Len(Section) - 18
                txtSeqIncrement.Text = Mid(Section, 19, CharCount)
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtSeqMax.Text = "9999"

        Do While Not EOF(1)
            Section = LineInput(1)

            If InStr(Section, "MAX_SEQUENCE=") Then
                ' The value starts at character 18: four leading characters plus the 13-character
                ' keyword.
                CharCount = Len(Section) - 17
                txtSeqMax.Text = Mid(Section, 18, CharCount)
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboTurning.SelectedItem = "Diameter"

        Do While Not EOF(1)
            Section = LineInput(1)

            ' The value starts at character 22, after four leading characters and the 17-character
            ' keyword; "1" selects Radius, "2" selects Diameter, and anything else leaves the
            ' Diameter default.
            If InStr(Section, "RAD_OR_DIAM(LAX)=") Then
                CharCount = Len(Section) - 21
                Dummy = Mid(Section, 22, CharCount)
                If Dummy = "1" Then cboTurning.SelectedItem = "Radius"
                If Dummy = "2" Then cboTurning.SelectedItem = "Diameter"
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboMillOD.SelectedItem = "Diameter"

        Do While Not EOF(1)
            Section = LineInput(1)

            ' The three milling axis passes use 18-character keywords, so their values start at
            ' character 23, with the same 1 and 2 mapping and Diameter default.
            If InStr(Section, "RAD_OR_DIAM(MOAX)=") Then
                CharCount = Len(Section) - 22
                Dummy = Mid(Section, 23, CharCount)
                If Dummy = "1" Then cboMillOD.SelectedItem = "Radius"
                If Dummy = "2" Then cboMillOD.SelectedItem = "Diameter"
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboMillFace.SelectedItem = "Diameter"

        Do While Not EOF(1)
            Section = LineInput(1)

            If InStr(Section, "RAD_OR_DIAM(MFAX)=") Then
                CharCount = Len(Section) - 22
                Dummy = Mid(Section, 23, CharCount)
                If Dummy = "1" Then cboMillFace.SelectedItem = "Radius"
                If Dummy = "2" Then cboMillFace.SelectedItem = "Diameter"
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboBaxis.SelectedItem = "Diameter"

        Do While Not EOF(1)
            Section = LineInput(1)

            If InStr(Section, "RAD_OR_DIAM(MBAX)=") Then
                CharCount = Len(Section) - 22
                Dummy = Mid(Section, 23, CharCount)
                If Dummy = "1" Then cboBaxis.SelectedItem = "Radius"
                If Dummy = "2" Then cboBaxis.SelectedItem = "Diameter"
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboMultiaxis.SelectedItem = "Diameter"

        Do While Not EOF(1)
            Section = LineInput(1)

            If InStr(Section, "RAD_OR_DIAM(M5AX)=") Then
                CharCount = Len(Section) - 22
                Dummy = Mid(Section, 23, CharCount)
                If Dummy = "1" Then cboMultiaxis.SelectedItem = "Radius"
                If Dummy = "2" Then cboMultiaxis.SelectedItem = "Diameter"
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)

        ' Incremental start-to-center is the default when no line contains "AIC".
        optArcAbsoluteCenter.Checked = False
        optArcIncStartCenter.Checked = True
        optArcAbsIncStartCenter.Checked = False
        optArcIncCenterStart.Checked = False

        Do While Not EOF(1)
            Section = LineInput(1)

            ' Any line containing "AIC" matches, and only its last character is read: "0", "2" and
            ' "3" pick the other three options, while any other character keeps the default.
            If InStr(Section, "AIC") Then
                CharCount = Len(Section)
                Dummy = Microsoft.VisualBasic.Right(Section, 1)

                If Dummy = "0" Then
                    optArcAbsoluteCenter.Checked = True
                    optArcIncStartCenter.Checked = False
                    optArcIncStartCenter.Checked = False
                    optArcIncCenterStart.Checked = False
                End If

                If Dummy = "2" Then
                    optArcAbsoluteCenter.Checked = False
                    optArcIncStartCenter.Checked = False
                    optArcAbsIncStartCenter.Checked = True
                    optArcIncCenterStart.Checked = False
                End If

                If Dummy = "3" Then
                    optArcAbsoluteCenter.Checked = False
                    optArcIncStartCenter.Checked = False
                    optArcIncStartCenter.Checked = False
                    optArcIncCenterStart.Checked = True
                End If

                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkSignX.CheckState = System.Windows.Forms.CheckState.Unchecked

        Do While Not EOF(1)
            Section = LineInput(1)

            ' The value starts at character 8, after four leading characters and "SX="; only the
            ' exact text "(-1)" checks the box, e.g. "(1)" leaves it unchecked.
            If InStr(Section, "SX=") Then
                CharCount = Len(Section) - 7
                Dummy = Mid(Section, 8, CharCount)
                If Dummy = "(-1)" Then
                    chkSignX.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)

        optSeqFloating.Checked = True
        optSeq4Places.Checked = False
        optSeq3Places.Checked = False
        optSeqNoSeq.Checked = False
        optSeqToolSeq.Checked = False
        optSeqOperationSeq.Checked = False

        Do While Not EOF(1)
            Section = LineInput(1)

            ' The value starts at character 16, after four leading characters and the 11-character
            ' keyword; "1" to "5" each select one option, and any other value keeps floating.
            If InStr(Section, "SEQ_CONFIG=") Then
                CharCount = Len(Section) - 15
                Dummy = Mid(Section, 16, CharCount)

                If Dummy = "1" Then
                    optSeqFloating.Checked = False
                    optSeq4Places.Checked = True
                    optSeq3Places.Checked = False
                    optSeqNoSeq.Checked = False
                    optSeqToolSeq.Checked = False
                    optSeqOperationSeq.Checked = False
                End If

                If Dummy = "2" Then
                    optSeqFloating.Checked = False
                    optSeq4Places.Checked = False
                    optSeq3Places.Checked = True
                    optSeqNoSeq.Checked = False
                    optSeqToolSeq.Checked = False
                    optSeqOperationSeq.Checked = False
                End If

                If Dummy = "3" Then
                    optSeqFloating.Checked = False
                    optSeq4Places.Checked = False
                    optSeq3Places.Checked = False
                    optSeqNoSeq.Checked = True
                    optSeqToolSeq.Checked = False
                    optSeqOperationSeq.Checked = False
                End If

                If Dummy = "4" Then
                    optSeqFloating.Checked = False
                    optSeq4Places.Checked = False
                    optSeq3Places.Checked = False
                    optSeqNoSeq.Checked = False
                    optSeqToolSeq.Checked = True
                    optSeqOperationSeq.Checked = False
                End If

                If Dummy = "5" Then
                    optSeqFloating.Checked = False
                    optSeq4Places.Checked = False
                    optSeq3Places.Checked = False
                    optSeqNoSeq.Checked = False
                    optSeqToolSeq.Checked = False
                    optSeqOperationSeq.Checked = True
                End If

                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtMaxArcRadius.Text = "9999"

        Do While Not EOF(1)
            Section = LineInput(1)

            If InStr(Section, "MAX_ARC_RADIUS=") Then
                CharCount = Len(Section)
                ' Right with CharCount - 19 keeps everything after the first 19 characters, the
                ' same as Mid from character 20: four leading characters plus the 15-character
                ' keyword.
                Dummy = Microsoft.VisualBasic.Right(Section, (CharCount - 19))
                txtMaxArcRadius.Text = Dummy
                Exit Do
            End If
        Loop

        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkDebug.CheckState = System.Windows.Forms.CheckState.Unchecked

        Do While Not EOF(1)
            Section = LineInput(1)

            ' Only an exact header line counts, so the box shows whether a DEBUG section exists,
            ' not what it contains.
            If Section = ":SECTION=DEBUG" Then
                ' FOUND IT!
                chkDebug.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop

        FileClose(1)

        ' FirstOne now flags whether an operation comment header was found: it becomes 1 for any
        ' body line and also for an empty body.
        FirstOne = 0
        Dummy = ""

        FileOpen(1, PostName, OpenMode.Input)

        Do While Not EOF(1)
            Section = LineInput(1)

            ' Same body rules as the turning scans, with the result stored in SectionNumber(41).
            If Section = ":SECTION=OUTPUT_OPER_COMMENT" Then
                For b = 1 To 30
                    If EOF(1) Then Section = "*" Else Section = LineInput(1)
                    If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
                        SectionNumber(41) = Dummy
                        If Dummy = "" Then
                            SectionNumber(41) = "None"
                            Dummy = "None"
                            FirstOne = 1
                        End If
                        Exit Do
                    End If
                    Section = Section & vbCrLf
                    Dummy = Dummy & Section
                    FirstOne = 1
                Next b
            End If
        Loop

        FileClose(1)

        ' With no header in the file, a single default template line is stored instead of "None".
        If FirstOne = 0 Then
            Dummy = ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
            SectionNumber(41) = Dummy
        End If

        txtTailIn.Text = ""
        txtTailOut.Text = ""

        FileOpen(1, PostName, OpenMode.Input)

        Do While Not EOF(1)
            Section = LineInput(1)
            ' Characters 26 and 27 of the matching line give the in code, and the same columns of
            ' the very next line give the out code, so the two lines must be adjacent. With no
            ' match, or a line shorter than 26 characters, the boxes stay empty and get the
            ' defaults below. There is no Exit Do, so the last match wins.
            If Mid(Section, 1, 18) = ":C: MC(M_PARTS_IN)" Then
                txtTailIn.Text = Mid(Section, 26, 2)
                ' At end of file an empty string makes the out box empty, so its default applies.
                If EOF(1) Then Section = "" Else Section = LineInput(1)
                txtTailOut.Text = Mid(Section, 26, 2)
            End If

        Loop

        FileClose(1)


        ' Under Option Strict Off the integers 26 and 25 are converted to text for the Text
        ' property.
        If txtTailIn.Text = "" Then txtTailIn.Text = 26
        If txtTailOut.Text = "" Then txtTailOut.Text = 25

        Dummy = ""
        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
            Section = LineInput(1)
            ' Dummy changes only on a matching line but is tested on every line, so the last
            ' matching line in the file decides; "92", "78" and "21" select optA, optB and optC,
            ' and any other code leaves the options as they were.
            If Mid(Section, 1, 21) = ":C: GC(G_STAN_THREAD)" Then Dummy = Mid(Section, 26, 2)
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

        ' No matching line leaves Dummy empty, and optA is selected.
        If Dummy = "" Then
            optA.Checked = True
            optB.Checked = False
            optC.Checked = False
        End If


        FileOpen(1, PostName, OpenMode.Input)
        ' SectionNumber(46) stays "None" unless a *START COMMENTS line is followed later by an
        ' *END COMMENTS line.
        SectionNumber(46) = "None"
        Dummy = ""
        Do While Not EOF(1)
            Section = LineInput(1)
            If Microsoft.VisualBasic.Left(Section, 15) = "*START COMMENTS" Then
                For b = 1 To 500
                    ' Reaching end of file inside the block keeps "None"; the file is closed
                    ' before Exit Sub because the close at the end of the method is skipped.
                    If EOF(1) Then
                        SectionNumber(46) = "None"
                        FileClose(1)
                        Exit Sub
                    End If
                    Section = LineInput(1)
                    If Microsoft.VisualBasic.Left(Section, 13) = "*END COMMENTS" Then
                        ' Finished the Comment lines
                        ' Now substitute the saved text lines into the Comment lines
                        For i = 1 To 500
                            ' Joins slots from 1 up to the first "Done" with vbCrLf between lines
                            ' and none after the last; e.g. slots "A", "B", then "Done" give "A" &
                            ' vbCrLf & "B".
                            If temp(i) = "Done" Then Exit For
                            If temp(i + 1) = "Done" Then
                                Dummy = Dummy & temp(i)
                            Else
                                Dummy = Dummy & temp(i) & vbCrLf
                            End If
                        Next i

                        ' retrieve Temp variable holding the contents to the general Section Numbers

                        SectionNumber(46) = Dummy

                        Exit Do
                    End If
                    ' temp(b) holds the bth line after the start marker; neither marker line is
                    ' stored.
                    temp(b) = Section
                Next b
            End If
        Loop

        FileClose(1)


    End Sub
End Class
