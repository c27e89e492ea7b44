Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills the form's captions, menu texts, dialog titles and message strings from the .lng file
    ''' chosen by Preferences. The ":0001:" block is read strictly by position; ":0527:", ":0606:"
    ''' and ":0612:" are each found by a fresh scan. Any error ends the load quietly, and the form
    ''' keeps whatever was set before it.
    ''' </summary>
    Public Sub Load_Language()
        ' File number 1 is used by every open in this method. Releasing it first keeps FileOpen
        ' from failing on a number that is still open.
        FileClose(1)
        ' Short caps the usable line length at 32767 characters. A longer line overflows when Len
        ' is assigned here, and that error goes to the handler.
        Dim Lngstring As Short
        ' x holds the full path of the language file and is reused unchanged by all four FileOpen
        ' calls, so the three later sections are always read from the same file as the ":0001:"
        ' block.
        Dim x As String
        ' tempstring always holds the most recent line returned by LineInput. Each caption is cut
        ' from it right after the read, so an extra LineInput slipped in before an assignment
        ' would replace the text meant for that control.
        Dim tempstring As String
        ' searchstring is compared with the first six characters of each line, so a marker must
        ' start in the first column and be exactly six characters long. A leading space or tab
        ' shifts the marker, and that line never matches.
        Dim searchstring As String
        x = ""
        ' The ":0001:" marker opens the long positional block. The three later sections are found
        ' by literal markers written directly in their own If tests.
        searchstring = ":0001:" 'first section
        ' Only these twelve values select a file. Any other Preferences value sets no path, the
        ' open below fails, and every caption keeps its current text.
        Select Case Preferences
            ' Each path joins the program's own folder with a fixed file name. The language files
            ' are therefore looked up next to the executable, whatever the current working
            ' directory is.
            Case "English"
                x = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
            Case "German"
                x = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
            Case "French"
                x = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
            Case "Italian"
                x = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
            Case "Spanish"
                x = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
            Case "Finnish"
                x = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
            Case "Swedish"
                x = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
            Case "Norwegian"
                x = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
            Case "Chinese"
                x = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
            Case "Japanese"
                x = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
            Case "Korean"
                x = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
            Case "Turkish"
                ' Adding a language needs a new Case here and a file laid out line for line like
                ' the existing ones, because every block below is read by position and not by key.
                x = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
        End Select
        ' From here on, every error goes to no_language_file: a missing file, a LineInput past the
        ' end of the file, a line shorter than 14 characters, or a control index that does not
        ' exist. Captions already set keep their new text, all later ones keep what they had, and
        ' no message is shown.
        On Error GoTo no_language_file
        ' Every caption below is bound by position, not by key. Each LineInput advances one line,
        ' so the Nth line after the ":0001:" header always feeds the Nth assignment. Adding,
        ' removing or reordering a line in any .lng file, or a LineInput here, moves every later
        ' caption onto the wrong control.
        FileOpen(1, x, OpenMode.Input) 'Open Config File to find language
        ' Scans for the first line whose first six characters equal searchstring. A later line
        ' with the same marker is never reached.
        Do While Not EOF(1)
            ' LineInput returns the line without its terminator, so Len below counts only the text
            ' itself. A trailing space stays in the text, counts toward the length and becomes
            ' part of the caption.
            tempstring = LineInput(1)
            ' Left returns the whole string when it is shorter than six characters. Blank or short
            ' lines are therefore skipped by the scan instead of raising an error.
            If Microsoft.VisualBasic.Left(tempstring, 6) = searchstring Then
                ' In this block neither the marker line nor the line read next becomes a caption.
                ' The first tab caption comes from the second line after the marker.
                Lngstring = Len(tempstring)
                'this is the header, not used here
                tempstring = LineInput(1)
                'Actually get the stuff that I need
                Lngstring = Len(tempstring)
                ' Right(s, Len(s) - 14) drops the first 14 characters of the line and keeps the
                ' rest. For a 20-character line Lngstring is 20, and Right returns the last 6
                ' characters, 15 to 20. A line of exactly 14 characters gives an empty caption. A
                ' shorter line asks for a negative length, which Right rejects with an error that
                ' jumps to no_language_file and stops the rest of the load.
                SSTab1.TabPages.Item(0).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Every caption follows the same three steps: read one line, take its length, keep
                ' everything from character 15 on. The first 14 characters are never inspected, so
                ' their content does not matter as long as they are exactly 14 wide. A
                ' 30-character line gives a 16-character caption.
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' TabPages is indexed from zero, so the ten tab lines map to pages 0 to 9 in file
                ' order, and this second caption line feeds index 1.
                SSTab1.TabPages.Item(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                SSTab1.TabPages.Item(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Tab pages 0 to 9 must all exist. A control with fewer pages raises an
                ' out-of-range error into the handler, and no caption after it is set.
                SSTab1.TabPages.Item(9).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Counting the marker line as position 0, fraFeedRate takes position 12: one
                ' discarded line at position 1, then ten tab captions at positions 2 to 11.
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraFeedRate.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' The Me. prefix changes nothing here. optIpr, and fraFeedRate above without the
                ' prefix, both resolve to members of this form in the same way.
                Me.optIpr.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' optIpr and optIpm take positions 13 and 14, directly after the feed-rate frame,
                ' so these three lines must stay together in that order.
                Me.optIpm.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' cmdCode is indexed by number. This method captions its indices 4, 114, 113, 75,
                ' 74, 110, 111, 112, 8, 116 to 121, 7, 6 and 106, each from a line of its own or
                ' one shared with a setup frame. Any other index keeps the text it already has.
                cmdCode(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' One line captions all four UnSelect buttons. Giving them separate texts needs
                ' new lines at this position in every language file.
                cmdUnSelect(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The four assignments run from index 4 down to 1 with the same text. If
                ' cmdUnSelect(3) did not exist, index 4 would already hold the new text, the error
                ' would stop the load there, and indices 2 and 1 and every later caption would
                ' keep their old text.
                cmdUnSelect(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdUnSelect(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdUnSelect(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' One line captions all four Select buttons, as above.
                cmdSelect(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdSelect(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdSelect(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' cmdSelect is filled from index 4 down to 1, like cmdUnSelect. The UnSelect line
                ' comes before the Select line in the file, at positions 16 and 17.
                cmdSelect(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                'first tab definintions next
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Setup groups 1 to 5 each take three consecutive lines in the order frame, check
                ' box, label. Here they are fraSetup(2), chkProName and lblSetup(2), and groups 5,
                ' 1, 3 and 4 follow the same pattern further down.
                fraSetup(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Me.chkProName.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' cmdCode(114) comes right after the group-2 label, just as cmdCode(113) comes
                ' right after the group-5 label.
                cmdCode(114).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' fraMulti sits at position 22 after the marker. The two discarded lines below are
                ' therefore positions 23 and 24, and the shared axis caption is position 25.
                fraMulti.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The first two lines read here are placeholders that are read and thrown away.
                ' They must stay in every language file to keep the later lines aligned.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                ' LngString and Lngstring name the same variable, because Visual Basic identifiers
                ' are not case-sensitive. The mixed spelling from here on changes nothing.
                LngString = Len(tempstring)
                ' One line captions index 2 of the three axis groups and index 1 of optMacroCall.
                Me.opt5Axis(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optXAxis(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optYAxis(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optMacroCall(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' opt5Axis, optXAxis and optYAxis all take index 1 from this line and index 2 from
                ' the line before, so each of these groups is captioned from the higher index
                ' down.
                Me.opt5Axis(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optXAxis(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optYAxis(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' optMacroCall takes its captions in the opposite index order to the axis groups:
                ' index 1 from the line before, index 2 from this one.
                Me.optMacroCall(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' This line is discarded; the next one captions optXAxis(3) and optYAxis(3).
                tempstring = LineInput(1)
                tempstring = LineInput(1)

                LngString = Len(tempstring)

                ' opt5Axis gets no index-3 caption anywhere in this method. Only optXAxis and
                ' optYAxis take one, both from this line.
                Me.optXAxis(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.optYAxis(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Placeholder line, read only to keep alignment.
                tempstring = LineInput(1)

                ' This is position 30 after the marker. The read just above, position 29, is
                ' discarded, and fraSetup(5) opens the fifth frame, check box and label group.
                tempstring = LineInput(1)
                LngString = Len(tempstring)

                fraSetup(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)

                ' One caption is shared by all eight header check boxes.
                Me.chkCoord.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The order of these eight assignments matters only on failure. If chkPartName did
                ' not exist, chkCoord and chkPartNumber would already hold the new text, and the
                ' five boxes after it would not get it.
                Me.chkPartNumber.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPartName.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCustomerName.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkProgrammer.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkOperationNumber.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDate.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevision.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSetup(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdCode(113).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraSurface and fraMillFree(1) take positions 34 and 35. The first of the five
                ' column lines is therefore position 36 and the last is position 40.
                fraSurface.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMillFree(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Each of the five lines from here captions one column across all the operation
                ' check-box arrays. The arrays are filled from the highest index down, and the
                ' indices are not aligned between arrays: chkProfile runs 7 down to 3, while
                ' chkFineBore and others skip 4. The file order, not the index, decides which text
                ' goes where.
                Me.chkMisc(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Within this column line the assignments run in a fixed sequence across
                ' twenty-four arrays. A missing index in one array stops the load there, so the
                ' arrays after it on this line and every later line keep their old text.
                Me.chkLace(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' chkProfile's other indices come from separate lines: 1 and 2 right after the
                ' fra2Axis captions, and 8 near the end of the block. Its eight captions are
                ' therefore spread over three places in the file.
                Me.chkProfile(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPocket(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkBore(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' chkBoreDwell, chkBackBore, chkReamDwell and chkSpotDrill, like chkFineBore, take
                ' index 6 here and skip index 4 in the column lines. chkBoreDwell, chkReamDwell
                ' and chkSpotDrill get index 4 from the shared line after fraOperSpotDrill.
                ' chkBackBore gets it from the line after fraOperBackBore(1).
                Me.chkBoreDwell(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBackBore(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkReam(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' chkTap and chkRevTap take indices 5 down to 1 from the column lines. Their index
                ' 6 comes from one shared line inside the tapping group.
                Me.chkTap(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevTap(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkSpotDrill(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDrill(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSpeedPeck(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPeckDrill(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' chkVarPeck takes indices 5 down to 1 here and index 6 from its own line near the
                ' end of the block, right after cmdCode(6).
                Me.chkVarPeck(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSlice(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkUV(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRough(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTopo(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCurve(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFree(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' chkMisc, chkLace, chkPocket, chkBore, chkReam, chkDrill, chkSpeedPeck,
                ' chkPeckDrill, chkSlice, chkUV, chkRough, chkTopo, chkCurve, chkFree and
                ' chkPencil receive only indices 1 to 5 in this method, all from these five column
                ' lines.
                Me.chkPencil(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The second column line lowers every index by one. chkProfile stays two above the
                ' common index at 6, and chkFineBore, chkBoreDwell, chkBackBore, chkReamDwell and
                ' chkSpotDrill stay one above it at 5.
                Me.chkMisc(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkLace(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkProfile(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPocket(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkBore(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBoreDwell(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBackBore(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkReam(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTap(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevTap(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkSpotDrill(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDrill(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSpeedPeck(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPeckDrill(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkVarPeck(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSlice(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkUV(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRough(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTopo(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCurve(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFree(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPencil(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' In this third column line those five arrays jump from 5 to 3, passing over index
                ' 4, while the others step down to 3 as usual. chkProfile is at 5.
                Me.chkMisc(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkLace(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkProfile(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPocket(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkBore(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBoreDwell(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBackBore(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkReam(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTap(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevTap(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkSpotDrill(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDrill(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSpeedPeck(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPeckDrill(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkVarPeck(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSlice(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkUV(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRough(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTopo(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCurve(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFree(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPencil(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Only this column line also sets chkMacro(2).
                Me.chkMacro(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkMisc(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkLace(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkProfile(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPocket(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkBore(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBoreDwell(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBackBore(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkReam(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTap(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevTap(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkSpotDrill(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDrill(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSpeedPeck(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPeckDrill(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkVarPeck(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSlice(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkUV(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRough(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTopo(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCurve(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFree(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPencil(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' This fifth column line sets index 1 of every array except chkProfile, whose
                ' column indices end at 3.
                Me.chkMisc(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkLace(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkProfile(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPocket(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkBore(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBoreDwell(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBackBore(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkReam(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTap(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRevTap(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkSpotDrill(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkDrill(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSpeedPeck(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPeckDrill(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkVarPeck(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkSlice(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                Me.chkUV(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkRough(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTopo(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkCurve(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFree(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkPencil(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraMillCurve, fraMillTopo, fraMillRough, fraMillUV and fraMillSlice each take
                ' one line and only index 1. This method sets no other index of those arrays, just
                ' as fraMillFree gets only index 1 above.
                fraMillCurve(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMillTopo(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMillRough(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMillUV(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMillSlice(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The drilling group runs from fraPecking through the three pecking frames,
                ' fradrilling, fraOperDrill and fraOperSpotDrill, and ends with the line shared by
                ' the four index-4 check boxes.
                fraPecking.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                FraOperVarPeck.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperPeckDrill.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperSpeedPeck.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fradrilling.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperDrill.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperSpotDrill.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' These four arrays receive here the index that the column lines above leave out.
                ' chkFineBore takes 7 here and gets its 4 further down.
                Me.chkSpotDrill(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkReamDwell(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkBoreDwell(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The tapping, reaming and boring groups each open with their group frame before
                ' the operation frames, the same layout as the drilling group above. Tapping and
                ' boring each also have one shared check-box line.
                fraTapping.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperRevTap(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkRevTap(6) and chkTap(6) share one caption.
                Me.chkRevTap(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkTap(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperTap.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraReaming.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperReam(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperReamDwell(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraboring.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperBackBore(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkFineBore(4) shares its text with chkBackBore(4).
                Me.chkBackBore(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkFineBore(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperBoreDwell(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraOperFineBore(1) and fraOperBoring(1) close the boring group. The next line
                ' starts setup group 1.
                fraOperFineBore(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraOperBoring(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Groups 1, 3 and 4 follow here in the frame, check box, label order, so these
                ' nine lines must stay together in that sequence.
                fraSetup(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkSetupProNum.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSetup(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraSetup(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkSetupMat.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSetup(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraSetup(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkSetupThick.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSetup(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraOptStop and fraProStop each take a frame line and a label line. The
                ' optional-stop group also has cmdMachineCancel and a discarded line between its
                ' frame and its label.
                fraOptStop.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdMachineCancel.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The first of these two lines is discarded.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblOptionalStop.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraProStop.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblProgramStop.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' cmdCode(75) is read before cmdCode(74), so the file lists these two buttons from
                ' the higher index down.
                cmdCode(75).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdCode(74).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                frmModal.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' optModal is read from index 2 down to 1, right after the line that captions
                ' frmModal.
                Me.optModal(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optModal(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                'Setup Tab part 2
                'middle of 5 axis

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' cmdCode 110, 111 and 112 are read in ascending order, unlike the descending
                ' pairs elsewhere in this block.
                cmdCode(110).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdCode(111).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdCode(112).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Two placeholder lines are discarded before the caption for cmdCode(8).
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' cmdCode(8) sits three lines after cmdCode(112), because the two reads before it
                ' are discarded.
                cmdCode(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' One placeholder line is discarded before the cmdCodeClear caption.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                cmdCodeClear.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMainSections.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' optSection is read in the order 6, 1, 2, 3, 4, 5, 7, 8. Index 6 is the first
                ' option line after fraMainSections.
                Me.optSection(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The optSection(2) caption is reused for three frames as well.
                fraMisc.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                fra2Axis(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                fraPostMisc.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSection(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraMachName and four machine labels take five consecutive lines, ending with
                ' lblMachineName.
                fraMachName.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblTraverse.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblMillHome.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblControllerNAme.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblMachineName.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The number-format area reads fraFormat, fraMetric and fraInteger, then two
                ' shared check-box lines, then fraGlobal with three labels, then fraNumber with
                ' chkNumFormat(3) and chkSpaces.
                fraFormat.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMetric.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraInteger.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkIntFormat and chkNumFormat share indices 2 and 1, taken from the higher index
                ' down. chkNumFormat(3) has its own line after fraNumber, and chkIntFormat gets no
                ' index 3 here.
                Me.chkIntFormat(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkNumFormat(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkIntFormat(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                Me.chkNumFormat(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraGlobal.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' lblIntLeft, lblRightDec and lblLeftDec are read in that order, so the
                ' right-decimal label comes before the left-decimal one in the file.
                lblIntLeft.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblRightDec.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblLeftDec.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraNumber.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkNumFormat(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkSpaces.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' Placeholder line, discarded.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblMaxLine.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraArcs.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' fraArcOutput shares the fraArcs caption.
                fraArcOutput.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraArcQuadrants.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The quadrant options are read from index 5 down to 1, so the file lines must
                ' follow that order.
                Me.optQuad(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optQuad(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optQuad(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optQuad(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optQuad(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraArcCenter and fraArcCenters are separate frames captioned from different
                ' lines. optArc follows the first with index 2 before index 1, and optArcCenter
                ' follows the second.
                fraArcCenter.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optArc(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optArc(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The macro group reads fraMacros, then fraMacroRotate with its three check boxes,
                ' then fraMacroCall, then the fra2Axis frames, all in file order.
                fraMacros.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMacroRotate.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkMacroRotate is read from index 3 down to 1.
                Me.chkMacroRotate(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkMacroRotate(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkMacroRotate(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The fra2Axis lines come directly after fraMacroCall's caption line. optMacroCall
                ' itself took its captions from the axis lines near the top of the block.
                fraMacroCall.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fra2Axis is read in the order 0, 1, 3, 2; index 4 is set from the optSection(2)
                ' line and index 5 further below.
                fra2Axis(0).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fra2Axis(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fra2Axis(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fra2Axis(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkProfile(1) and chkProfile(2) come right after fra2Axis(2), each from its own
                ' line and in ascending order, unlike the descending column lines.
                Me.chkProfile(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkProfile(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' The first of these two lines is discarded.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fra2Axis(5) completes indices 0 to 5 of fra2Axis in this method, with index 4
                ' taken from the optSection(2) line.
                fra2Axis(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkMacro(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' lblLibrary closes the macro group. The discarded line after it comes just before
                ' fraArcCenters.
                lblLibrary.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' The first of these two lines is discarded.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraArcCenters.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' optArcCenter is read in the order 1, 4, 3, 2.
                Me.optArcCenter(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optArcCenter(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optArcCenter(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optArcCenter(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraArc(1), chkSmallArc and lblArcRound(1) take three consecutive lines. This
                ' method sets only index 1 of fraArc and of lblArcRound.
                fraArc(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkSmallArc.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.lblArcRound(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMiscSeq.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                fraMiscSeqOut.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' The sequence options are read from index 6 down to 1.
                Me.optSeq(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSeq(5).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSeq(4).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSeq(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSeq(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.optSeq(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' lblMaxSeq, lblSeqInc and lblStartSeq(0) close the sequence group. Apart from the
                ' tab pages and fra2Axis(0), lblStartSeq is the only array addressed at index 0 in
                ' this method.
                lblMaxSeq.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSeqInc.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblStartSeq(0).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' chkMMisc is read in the order 3, 1, 2.
                Me.chkMMisc(3).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkMMisc(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                Me.chkMMisc(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' lblToolPreload and lblCompNumber are the last control captions before the dialog
                ' titles.
                lblToolPreload.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblCompNumber.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' The dialog titles come from the file in the same positional way as the captions.
                dlgHelpOpen.Title = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' The titles are read in the order dlgHelpOpen, dlgSaveAsSave, dlgDeleteOpen,
                ' dlgOpenOpen, dlgSaveSave. Reordering these lines in the file would swap titles
                ' between the dialogs.
                dlgSaveAsSave.Title = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                dlgDeleteOpen.Title = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                dlgOpenOpen.Title = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                dlgSaveSave.Title = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Nine code labels follow, one line each, from lblMill3DCode to lblMachineCode.
                lblMill3DCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblDrillCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblBoreCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetupCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblAttachCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblMillOperCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblMiscCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblHeaderCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblMachineCode.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' The menu captions run mnuFile, mnuDummy, the file commands up to mnuPreferences,
                ' one discarded line and mnuExit, then mnuEdit with four items and mnuHelp with
                ' three. mnuNew is not in this run; it is read near the end of the block.
                mnuFile.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuDummy.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuOpen.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuSave.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuSaveAs.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuDelete.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuCompile.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuPreferences.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' This line is read and measured but assigned nowhere, so it only keeps the
                ' following lines aligned.
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuExit.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuEdit.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuUndo.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuCut.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuCopy.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuPaste.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuHelp.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuContents.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                mnuTurnContents.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' mnuAbout ends the menu run. The next six lines caption the setup frames from
                ' group 6 on.
                mnuAbout.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Each of these six lines captions a setup frame and its matching cmdCode button,
                ' from fraSetup(6) with cmdCode(116) up to fraSetup(11) with cmdCode(121).
                fraSetup(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(116).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraSetup(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(117).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraSetup(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(118).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraSetup(9).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(119).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraSetup(10).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(120).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                fraSetup(11).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                cmdCode(121).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Unlike groups 1 to 5, the labels of groups 6 to 11 come after all six frame
                ' lines, one per line in ascending order, and no check box is captioned for these
                ' groups. Group 12 comes from the ":0612:" section.
                lblSetup(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(9).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(10).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblSetup(11).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                chkDebug.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' lblRotation and lblTilt each take their own line. The third line is shared by
                ' both trailing labels.
                lblRotation.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                lblTilt.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Both trailing labels share one caption.
                lblTiltTrailing.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                lblRotateTrailing.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' Placeholder line, discarded.
                tempstring = LineInput(1)

                ' The message block starts two lines after the trailing-label line, because the
                ' line in between is dropped.
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Message texts go into Msg variables rather than controls. The numbering follows
                ' the file, not a sequence: Msg1 to Msg3, Msg11 to Msg13, Msg33, Msg14, then Msg34
                ' and Msg35 further on.
                Msg1 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg2 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg3 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg11 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg12 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg13 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                Msg33 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                Lngstring = Len(tempstring)
                ' Msg14 is the last message read before the long run of discarded lines.
                Msg14 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' Thirty-one lines are discarded here, and the thirty-second, read last, captions
                ' lblShiftPlaces. The number of reads must match the file exactly, or every later
                ' caption shifts.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblShiftPlaces.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' The first of these two lines is discarded; the second sets Msg34.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Msg34 sits two lines after lblShiftPlaces, and mnuNew follows it directly.
                Msg34 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' mnuNew is captioned here, far from the other File menu entries, so its line must
                ' stay after the Msg34 line in every language file.
                mnuNew.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)

                ' cmdCode(7) is read before cmdCode(6), each from its own line.
                cmdCode(7).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)

                cmdCode(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)

                Me.chkVarPeck(6).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)

                ' chkProfile(8) is the last chkProfile caption. Together with the column lines and
                ' the two lines after fra2Axis(2), it gives chkProfile indices 1 to 8.
                Me.chkProfile(8).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                tempstring = LineInput(1)
                LngString = Len(tempstring)
                lblSectionList.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Msg35 is the last message read. Three discarded lines follow before
                ' cmdCode(106).
                Msg35 = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)

                ' Three lines are discarded, and the fourth captions cmdCode(106).
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)

                cmdCode(106).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Four lines are discarded, and the fifth captions fraPencilCut.
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' fraPencilCut and the two chkOperCW boxes take the last two lines this block
                ' reads.
                fraPencilCut.Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                tempstring = LineInput(1)
                LngString = Len(tempstring)
                ' Both chkOperCW boxes share the last caption of the section.
                chkOperCW(1).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                chkOperCW(2).Text = Microsoft.VisualBasic.Right(tempstring, Lngstring - 14)
                ' Lines after the chkOperCW caption are never read by this block. The file is
                ' closed here, and the later sections reopen it from the top.
                FileClose(1)
                ' Leaving the loop here is required. The file is already closed, and testing
                ' EOF(1) again would raise an error and skip the remaining sections.
                Exit Do
            End If
        Loop

        searchstring = ":0443:" 'prefrences window
        ' The same handler stays in force for the three later scans. A failure in any of them also
        ' ends the method quietly at no_language_file, and any section not yet scanned is never
        ' read.
        On Error GoTo no_language_file
        ' File 1 is only closed inside the ":0001:" branch. If that marker is missing, the loop
        ' above ends at end of file with file 1 still open. This FileOpen then fails on the number
        ' in use, so the ":0527:", ":0606:" and ":0612:" sections are skipped through the handler.
        FileOpen(1, x, OpenMode.Input)
        ' If no line starts with ":0527:", the loop reads to the end of the file and
        ' mnuAllCommands keeps its current text. A missing section raises no error.
        Do While Not EOF(1)
            tempstring = LineInput(1)
            ' Unlike the ":0001:" block, in these later sections the marker line itself carries
            ' the first caption, from character 15 on.
            If Microsoft.VisualBasic.Left(tempstring, 6) = ":0527:" Then
                ' Mid(s, 15) gives the same text as Right(s, Len(s) - 14) for lines of 14
                ' characters or more. For a shorter line it returns an empty string instead of
                ' raising an error, so these sections accept short lines where the first block
                ' does not.
                mnuAllCommands.Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                ' Exit Do stops at the first ":0527:" line, so a later line with the same marker
                ' is never read.
                Exit Do
            End If
        Loop
        ' This close runs whether or not the marker was found, so the next reopen always has file
        ' number 1 free.
        FileClose(1)

        ' Each section reopens the file and scans from the top, because input mode reads forward
        ' only. These sections may therefore sit anywhere in the file and in any order relative to
        ' each other; only the line order inside each section is fixed.
        FileOpen(1, x, OpenMode.Input)
        ' As with ":0527:", a missing ":0606:" marker leaves the editor menus as they were and
        ' ends this scan without error.
        Do While Not EOF(1)
            tempstring = LineInput(1)
            If Microsoft.VisualBasic.Left(tempstring, 6) = ":0606:" Then 'mps and edm editor
                ' The ":0606:" section holds six consecutive lines: two mnuMPSEditor entries,
                ' three mnuEDMEditor entries, then mnuECEditor. Reading past the end of the file
                ' here goes to the handler.
                mnuMPSEditor(1).Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                ' The five lines after the marker carry no marker of their own. They are taken
                ' purely by position, from character 15 on.
                tempstring = LineInput(1)
                mnuMPSEditor(2).Text = Microsoft.VisualBasic.Mid(tempstring, 15)

                tempstring = LineInput(1)
                mnuEDMEditor(1).Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                tempstring = LineInput(1)
                mnuEDMEditor(2).Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                tempstring = LineInput(1)
                mnuEDMEditor(3).Text = Microsoft.VisualBasic.Mid(tempstring, 15)

                tempstring = LineInput(1)
                ' mnuECEditor takes the sixth and last line of the section. Any lines after it are
                ' ignored by this scan.
                mnuECEditor.Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                Exit Do
            End If
        Loop
        ' Closing here frees file number 1 for the ":0612:" reopen below.
        FileClose(1)

        FileOpen(1, x, OpenMode.Input)
        Do While Not EOF(1)
            tempstring = LineInput(1)
            ' A missing ":0612:" marker leaves fraSetup(12) and lblSetup(12) as they were.
            If Microsoft.VisualBasic.Left(tempstring, 6) = ":0612:" Then
                ' The ":0612:" section holds two lines: the frame and the label for setup index
                ' 12.
                fraSetup(12).Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                ' If the ":0612:" marker is the last line of the file, this read fails.
                ' fraSetup(12) already has its new text, lblSetup(12) keeps its old one, and the
                ' handler closes the file.
                tempstring = LineInput(1)
                lblSetup(12).Text = Microsoft.VisualBasic.Mid(tempstring, 15)
                Exit Do
            End If
        Loop
        FileClose(1)
        ' Keeps the normal path from running into the handler.
        Exit Sub

' The handler also catches failures in the later sections. For example, a ":0606:" section that
' ends the file after its marker and two more lines sets both mnuMPSEditor entries and
' mnuEDMEditor(1), then fails on the next read. mnuEDMEditor(2), mnuEDMEditor(3) and mnuECEditor
' keep their text, and ":0612:" is never scanned.
no_language_file:
        ' Closes the file left open where the failure happened, so file number 1 is free for the
        ' next open. The error is not raised to the caller.
        FileClose(1)

    End Sub
End Class
