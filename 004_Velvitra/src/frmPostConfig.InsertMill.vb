Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Loads the saved post file named by PostName into the milling part of the form. A block is a
	''' line ":OPERID=&lt;type&gt;" followed by its setting lines. For each block, the matching
	''' option boxes are ticked and every line not on the ignore list is collected into that type's
	''' string. The file is reopened and read from the start once per operation type, so the order
	''' of the blocks in the file does not matter.
	''' </summary>
	Public Sub InsertMill()
		' e steps through the ignore list and g counts the lines read after a block header. Every
		' pass below reuses both, and each For sets its counter again on entry, so no value from
		' one pass leaks into the next.
		Dim e, g As Integer
		' h holds the ignore test for one line: 1 keeps the line and 0 drops it. Only the value
		' left right after the inner For is read, by the If that follows it.
		Dim h As Short
		' Runs before any block is read, because every filter loop below compares lines against
		' IgnoredOperQuestions.
		Ignored_Oper_Questions()
		' Clear all collected strings first, so that loading again does not append to the text of
		' an earlier load.
		Lace = ""
		' Each collected string grows only inside its own block, so after this reset a post file
		' with no pocket block, for example, leaves Pocket empty.
		Pocket = ""
		Profile = ""
		Misc = ""
		UVcut = ""
		Slice = ""
		Rough = ""
		Curve = ""
		Topo = ""
		Freeform = ""
        ' Macro and Pencil are reset here as well, even though their passes come last, so a second
        ' call to InsertMill starts every collected string from nothing.
        Macro = ""
        Lace = ""
        Pencil = ""
		
		' The Try has no Catch, so an error from FileOpen or LineInput, such as PostName naming a
		' file that does not exist, goes on to the caller once Finally has run. Boxes and strings
		' set by passes that had already finished keep what those passes gave them.
		Try
		' File number 1 is reused for every pass. Each pass must close it before the next
		' FileOpen, or that open fails because the number is still in use.
		FileOpen(1, PostName, OpenMode.Input)
		' Untick before scanning, so a file with no lace block leaves all lace options off.
		chkLace(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        ' Lines outside a lace block are read and discarded.
        Do Until EOF(1)
            ' LineInput returns the line without its CR/LF, so each comparison below is against
            ' the bare text. A header with a trailing space or other extra text does not equal the
            ' literal and is read as an ordinary line.
            Section = LineInput(1)
            ' Only this exact header starts work in this pass. Headers of the other operations are
            ' read and passed over here, and each is picked up by its own pass further down.
            If Section = ":OPERID=MILL_LACE" Then
                ' Reset again at the block header. If a second lace block is reached, its ticks
                ' replace the earlier ones, but its lines are still appended to Lace.
                chkLace(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkLace(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkLace(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkLace(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkLace(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                ' At most ten lines are read after the header. If the file ends inside the block
                ' before that count or before :OPEREND, the read stops at the end of the file.
                For g = 1 To 10
                    ' LineInput raises an error when it reads past the end of the file, so this
                    ' test must come before the read. After this Exit For, the outer Do also sees
                    ' EOF and stops.
                    If EOF(1) Then Exit For
                    ' This read overwrites the header held in Section, so from here on Section
                    ' holds a setting line or the end marker.
                    Section = LineInput(1)
                    ' Exit Do leaves the whole file loop, not just this block, so nothing after
                    ' the first :OPEREND of a lace block is scanned for this type. The :OPEREND
                    ' line itself is never added to Lace.
                    If Section = ":OPEREND" Then Exit Do
                    ' Each test compares the whole line. PostActual(114) to (118) map in order to
                    ' chkLace(1) to (5). A line that ticks a box is still collected below unless
                    ' it is also on the ignore list.
                    If Section = PostActual(114) Then chkLace(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(115) Then chkLace(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(116) Then chkLace(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(117) Then chkLace(4).CheckState = System.Windows.Forms.CheckState.Checked
                    ' The tests are separate Ifs, so a line equal to two PostActual entries ticks
                    ' both boxes, and no test stops the others.
                    If Section = PostActual(118) Then chkLace(5).CheckState = System.Windows.Forms.CheckState.Checked
                    ' h ends as 1 only when the line matches none of IgnoredOperQuestions(0) to
                    ' (7). It is set again for each line, so a match on an earlier line has no
                    ' effect here.
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            ' Exit For is what makes a match stick. Without it, the next turn of
                            ' the loop would set h back to 1, and only a match on the last entry
                            ' would drop the line.
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        ' Each kept line gets its own CRLF. Two kept lines "A" and "B" give "A"
                        ' CRLF "B" CRLF, with a trailing line break.
                        Lace = Lace & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        ' The Do is left either at end of file or through Exit Do, and both paths reach this
        ' close, so number 1 is free for the next FileOpen.
        FileClose(1)

        ' Opening again starts reading at the first line, so a pocket block that comes before the
        ' lace block in the file is still found.
        FileOpen(1, PostName, OpenMode.Input)
        ' Same pattern as the lace pass: untick first, so no pocket block means no pocket options.
        chkPocket(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPocket(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPocket(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPocket(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPocket(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            ' Section is not declared in this method, so each read here writes a variable from
            ' outside it. After InsertMill returns, it holds the last line this method read.
            Section = LineInput(1)
            ' PostActual(119) to (123) drive chkPocket(1) to (5). The first :OPEREND ends this
            ' pass.
            If Section = ":OPERID=MILL_POCKET" Then
                chkPocket(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPocket(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPocket(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPocket(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPocket(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                ' Take a pocket block with twelve setting lines: g runs over the first ten and the
                ' For ends. The outer Do then reads lines eleven and twelve and :OPEREND as
                ' ordinary lines, so they are neither ticked nor collected. The scan carries on,
                ' so a later pocket block would still be read.
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' The end marker is matched against the whole line, so ":OPEREND" followed by
                    ' a space is not an end marker and is handled as a setting line.
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(119) Then chkPocket(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(120) Then chkPocket(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(121) Then chkPocket(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(122) Then chkPocket(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(123) Then chkPocket(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    ' Worked example: a pocket block holds P, equal to PostActual(120), then Q,
                    ' equal to IgnoredOperQuestions(2), then :OPEREND. P ticks chkPocket(2),
                    ' matches no ignore entry and is appended. Q leaves h at 0 and is dropped, and
                    ' :OPEREND leaves the Do. Pocket ends as P followed by CRLF.
                    If h = 1 Then
                        Pocket = Pocket & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Profiling has seven option boxes rather than five, and all seven are cleared before the
        ' scan.
        chkProfile(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(6).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkProfile(7).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' PostActual(124) to (130) drive chkProfile(1) to (7).
            If Section = ":OPERID=MILL_PROFILING" Then
                chkProfile(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(6).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkProfile(7).CheckState = System.Windows.Forms.CheckState.Unchecked
                ' The ten-line limit is the same as in the five-box passes, so a profiling block
                ' can hold all seven option lines plus three other lines before any further lines
                ' go unread.
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(124) Then chkProfile(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(125) Then chkProfile(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(126) Then chkProfile(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(127) Then chkProfile(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(128) Then chkProfile(5).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(129) Then chkProfile(6).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(130) Then chkProfile(7).CheckState = System.Windows.Forms.CheckState.Checked
                    ' The profiling pass screens against entries 0 to 7, like every pass except
                    ' pencil.
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        ' Profile receives every kept line of the block, whether or not that line
                        ' ticked one of the seven boxes.
                        Profile = Profile & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMisc(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMisc(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMisc(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' PostActual(131) to (135) drive chkMisc(1) to (5).
            If Section = ":OPERID=MILL_MISC" Then
                chkMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMisc(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMisc(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMisc(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' The PostActual entries run on without gaps from pass to pass: lace 114 to
                    ' 118, pocket 119 to 123, profile 124 to 130, misc 131 to 135, and so on up to
                    ' macro at 166 and 167.
                    If Section = PostActual(131) Then chkMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(132) Then chkMisc(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(133) Then chkMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(134) Then chkMisc(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(135) Then chkMisc(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    ' h is tested against 1, and the loop only ever sets it to 1 or 0, so this is
                    ' the same as asking whether no ignore entry matched.
                    If h = 1 Then
                        Misc = Misc & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkUV(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkUV(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkUV(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkUV(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkUV(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            ' Lines outside a UV block are read here one by one and change nothing. This includes
            ' whole blocks of other operations and their :OPEREND lines.
            Section = LineInput(1)
            ' PostActual(136) to (140) drive chkUV(1) to (5).
            If Section = ":OPERID=MILL_UV_CUT" Then
                chkUV(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkUV(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkUV(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkUV(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkUV(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(136) Then chkUV(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(137) Then chkUV(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(138) Then chkUV(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(139) Then chkUV(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(140) Then chkUV(5).CheckState = System.Windows.Forms.CheckState.Checked
                    ' The ignore list is only compared, never changed, so every pass sees the same
                    ' entries that Ignored_Oper_Questions set up at the start.
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        UVcut = UVcut & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        ' OpenMode.Input opens the file for reading only, so none of these passes changes the post
        ' file.
        FileOpen(1, PostName, OpenMode.Input)
        chkSlice(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSlice(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSlice(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSlice(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSlice(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            ' Lines before the first header are also read and dropped by this loop. The include
            ' lines are looked at only by the later include pass.
            Section = LineInput(1)
            ' PostActual(141) to (145) drive chkSlice(1) to (5).
            If Section = ":OPERID=MILL_SLICE_CUT" Then
                chkSlice(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlice(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlice(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlice(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlice(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' If the file ends right after a slice header, no setting lines are read: the
                    ' EOF test stops the For on its first turn, which leaves all slice boxes
                    ' unticked and Slice unchanged.
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(141) Then chkSlice(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(142) Then chkSlice(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(143) Then chkSlice(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(144) Then chkSlice(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(145) Then chkSlice(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        Slice = Slice & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkRough(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRough(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRough(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRough(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRough(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            ' A header can also sit inside another operation's block. If a rough header appears as
            ' a setting line in a lace block, the lace pass may append it to Lace. This pass reads
            ' line by line, so it still takes that header as the start of a rough block.
            Section = LineInput(1)
            ' PostActual(146) to (150) drive chkRough(1) to (5).
            If Section = ":OPERID=MILL_ROUGH_CUT" Then
                chkRough(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRough(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRough(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRough(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRough(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(146) Then chkRough(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(147) Then chkRough(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(148) Then chkRough(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(149) Then chkRough(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(150) Then chkRough(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        Rough = Rough & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkCurve(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkCurve(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkCurve(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkCurve(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkCurve(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' PostActual(151) to (155) drive chkCurve(1) to (5).
            If Section = ":OPERID=MILL_CURVE_CUT" Then
                chkCurve(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCurve(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCurve(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCurve(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCurve(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Exit For at end of file leaves only the inner loop, while this Exit Do
                    ' leaves the file loop at once. Either way, control reaches the FileClose
                    ' after the Do.
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(151) Then chkCurve(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(152) Then chkCurve(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(153) Then chkCurve(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(154) Then chkCurve(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(155) Then chkCurve(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        ' Curve, like the other collected strings, holds only lines from inside
                        ' its blocks. The header is never added, because the first inner read
                        ' overwrites it before any append.
                        Curve = Curve & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkTopo(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTopo(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTopo(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTopo(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTopo(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' PostActual(156) to (160) drive chkTopo(1) to (5).
            If Section = ":OPERID=MILL_TOPO_CUT" Then
                chkTopo(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTopo(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTopo(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTopo(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTopo(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(156) Then chkTopo(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(157) Then chkTopo(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(158) Then chkTopo(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(159) Then chkTopo(4).CheckState = System.Windows.Forms.CheckState.Checked
                    ' Topo ticks depend only on which lines appear in the block, not on their
                    ' order, since each line is tested against all five entries.
                    If Section = PostActual(160) Then chkTopo(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        Topo = Topo & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkFree(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFree(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFree(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFree(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFree(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' PostActual(161) to (165) drive chkFree(1) to (5).
            If Section = ":OPERID=MILL_FREEFORM_CUT" Then
                chkFree(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFree(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFree(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFree(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFree(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    If Section = PostActual(161) Then chkFree(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(162) Then chkFree(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(163) Then chkFree(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(164) Then chkFree(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(165) Then chkFree(5).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        Freeform = Freeform & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        ' The pencil pass differs from the others only in its ignore range. Its line limit, reset
        ' steps and end-marker handling are the same.
        FileOpen(1, PostName, OpenMode.Input)
        chkPencil(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPencil(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPencil(3).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPencil(4).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPencil(5).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' In this pass, PostActual(161) to (165) drive chkPencil(1) to (5), and lines are
            ' screened against IgnoredOperQuestions(0) to (12).
            If Section = ":OPERID=MILL_PENCIL_CUT" Then
                chkPencil(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPencil(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPencil(3).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPencil(4).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPencil(5).CheckState = System.Windows.Forms.CheckState.Unchecked
                For g = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' A line equal to PostActual(161) ticks chkPencil(1) only when it sits inside
                    ' a pencil block. The same text inside a freeform block ticks chkFree(1) in
                    ' the earlier pass instead.
                    If Section = PostActual(161) Then chkPencil(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(162) Then chkPencil(2).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(163) Then chkPencil(3).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(164) Then chkPencil(4).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(165) Then chkPencil(5).CheckState = System.Windows.Forms.CheckState.Checked
                    ' Entries 8 to 12 are screened only here, so a line equal to
                    ' IgnoredOperQuestions(10), for example, is dropped from Pencil but would be
                    ' kept in the other strings. A line that matches nothing reaches e = 12, so
                    ' the array needs an upper bound of at least 12.
                    For e = 0 To 12
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    If h = 1 Then
                        ' Pencil is filled from pencil blocks only. The wider ignore range above
                        ' is what makes its kept lines differ in screening from those of the other
                        ' types.
                        Pencil = Pencil & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The macro operation has only two option boxes.
        chkMacro(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkMacro(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=MILL_MACRO" Then
                chkMacro(1).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkMacro(2).CheckState = System.Windows.Forms.CheckState.Unchecked
                ' At most two lines are read after the macro header, so any further setting lines
                ' in that block are neither checked nor collected. If the block ends early,
                ' :OPEREND still stops the pass.
                For g = 1 To 2
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Take a macro block made of the header, two setting lines and :OPEREND. It
                    ' ends through the For, not through Exit Do: g runs out after the second
                    ' setting line, and the outer Do reads :OPEREND as an ordinary line. The scan
                    ' goes on, so a later macro block is also read.
                    If Section = ":OPEREND" Then Exit Do
                    ' PostActual(166) and (167) drive chkMacro(1) and (2).
                    If Section = PostActual(166) Then chkMacro(1).CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = PostActual(167) Then chkMacro(2).CheckState = System.Windows.Forms.CheckState.Checked
                    For e = 0 To 7
                        h = 1
                        If Section = IgnoredOperQuestions(e) Then
                            h = 0
                            Exit For
                        End If
                    Next e
                    ' Macro collects at most two lines per macro block, each ending in CRLF.
                    If h = 1 Then
                        Macro = Macro & Section & vbCrLf
                    End If
                Next g
            End If
        Loop 
        FileClose(1)

        ' This pass has no block structure: every line of the file is tested, including lines
        ' inside operation blocks.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            ' Strings.Left returns the whole line when the line is shorter than the length asked
            ' for, so shorter lines simply fail the prefix test.
            Section = LineInput(1)
            ' Only ":INCLUDE=" lines are considered, and their last eight characters pick the tool
            ' file format. Both tests run on every include line, so if several match, the last one
            ' in the file wins. If none match, the current selection is kept.
            If Strings.Left(Section, 9) = ":INCLUDE=" Then
                ' Example: ":INCLUDE=MILL.T32" is 17 characters long. Left gives ":INCLUDE=" and
                ' Right gives "MILL.T32", so index 0 is selected. Only the last eight characters
                ' count, so "XMILL.T32" after the prefix also selects index 0.
                If Strings.Right(Section, 8) = "MILL.T32" Then cboMillTools.SelectedIndex = 0
                ' The two eight-character endings differ, so each include line can select at most
                ' one index.
                If Strings.Right(Section, 8) = "MILL.T99" Then cboMillTools.SelectedIndex = 1
            End If
        Loop 
        FileClose(1)

        ' These boxes are cleared before FileOpen here, so even if that open fails, both boxes are
        ' already off.
        chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        ' The file is reopened once more because the include pass above has already read it to the
        ' end.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Matches by prefix, so any text after the operation name still counts. Both boxes are
            ' cleared before this scan, so without this operation they stay unticked.
            If Strings.Left(Section, 25) = ":OPERID=Post Program Stop" Then
                ' ":OPERID=" is 8 characters and "Post Program Stop" is 17, so the 25-character
                ' prefix covers the whole name. A line such as ":OPERID=Post Program Stop 2"
                ' matches as well.
                chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked
                ' Both chkOperCW boxes are set together from the one line, and nothing in this
                ' method ticks either box on its own.
                chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked
                ' One match is enough, so the rest of the file is not read.
                Exit Do
            End If
        Loop 
		Finally
			' This last scan has no FileClose after its loop, so on a normal run this is where its
			' file is closed. It also closes number 1 when an earlier pass throws while the file
			' is open.
			FileClose(1)
		End Try
	End Sub
End Class
