Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Loads the milling operation settings from the post file named by PostName into one text
	''' field per operation and into the checkbox arrays on the form. Each operation gets its own
	''' pass: file number 1 is opened, scanned from the top for that operation's ":OPERID=" header,
	''' then closed before the next pass opens it again, so the passes must run in sequence. Under a
	''' header that is found, up to 10 lines are read. A line equal to one of the listed PostActual
	''' entries checks the matching box, and a line not found in IgnoredOperQuestions is appended to
	''' the operation's string. A final pass looks for a program stop operation and checks two
	''' chkOperCW boxes.
	''' </summary>
	Sub InsertMill()
		' Ignored_Oper_Questions is called before any pass, because every pass below compares
		' lines against IgnoredOperQuestions.
		Ignored_Oper_Questions()
		
		' Each operation string starts empty, so an operation whose header is missing leaves its
		' field as "" rather than text from an earlier call.
		Lace = ""
		Pocket = ""
		Profile = ""
		Misc = ""
		UVcut = ""
		Slice = ""
		Rough = ""
		Curve = ""
		Topo = ""
		Freeform = ""
		Macro = ""
		Lace = ""
		Pencil = ""
		Probe = ""
		
		' File number 1 must be free here. Each pass closes it at its exit label before the next
		' FileOpen reuses the number.
		FileOpen(1, PostName, OpenMode.Input)
		' The boxes are cleared before the scan, so a file without this header leaves them all
		' unchecked.
		chkLace(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLace(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		' i counts the lines read under a header and j indexes IgnoredOperQuestions, and every
		' pass reuses both. SectionFinished is a 1/0 flag for the current line.
		Dim i, j As Integer
		Dim SectionFinished As Short
		' Reads line by line until the header. When the header never appears, the loop runs to end
		' of file and falls through to the exit label with Lace still empty.
		Do While Not EOF(1) 'Loop until end of file.
			' Section holds the current line for every pass and is overwritten by each LineInput,
			' so after this method it holds the last line read.
			Section = LineInput(1)
			' The header must match the whole line exactly, including case and any trailing
			' spaces.
			If Section = ":OPERID=MILL_LACE" Then
				' The boxes are cleared again for each header found. If the 10 lines run out
				' without ":OPEREND", scanning resumes. A later copy of the header then clears the
				' boxes again, and its lines are appended after the earlier ones because Lace is
				' not reset.
				chkLace(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLace(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLace(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLace(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLace(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				' At most 10 lines after the header are examined. LineInput raises an error when
				' no line remains, so the header needs ":OPEREND", or at least 10 more lines,
				' before end of file.
				For i = 1 To 10
					Section = LineInput(1)
					' GoTo leaves the For and the Do at once, so the ":OPEREND" line itself is
					' neither matched nor appended, and nothing after it is read in this pass.
					If Section = ":OPEREND" Then GoTo ExitMillLace
					' PostActual(114) to (118) map in order to chkLace(1) to (5). A line that
					' matches an entry can still be appended below, because matching only sets the
					' box.
					If Section = PostActual(114) Then chkLace(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(115) Then chkLace(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(116) Then chkLace(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(117) Then chkLace(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(118) Then chkLace(5).CheckState = System.Windows.Forms.CheckState.Checked
					' SectionFinished is reset to 1 for every j and set to 0 with Exit For at the
					' first match, so after the loop it is 1 only when none of
					' IgnoredOperQuestions(0) to (13) equals the line. For example, a line equal
					' to entry 3 stops at j = 3 with 0, while a line that matches nothing runs to
					' j = 13 and ends with 1.
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					' Each kept line gets vbCrLf added, so a non-empty Lace always ends with a
					' line break. Two kept lines "A" and "B" give "A" & vbCrLf & "B" & vbCrLf.
					If SectionFinished = 1 Then Lace = Lace & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillLace: 
		' This line is reached both by the GoTo and by the normal end of file, so the file is
		' closed on either path.
		FileClose(1)
		
		' The pocket pass repeats the lace steps. It maps PostActual(119) to (123) onto
		' chkPocket(1) to (5) and collects its text into Pocket.
		FileOpen(1, PostName, OpenMode.Input)
		chkPocket(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocket(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocket(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocket(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocket(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_POCKET" Then
				chkPocket(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocket(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocket(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocket(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocket(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillPocket
					If Section = PostActual(119) Then chkPocket(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(120) Then chkPocket(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(121) Then chkPocket(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(122) Then chkPocket(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(123) Then chkPocket(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Pocket = Pocket & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillPocket: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Profile has seven boxes rather than five, matched in order to PostActual(124) to (130).
		' The same 10-line limit applies, so lines past the tenth are not read.
		chkProfile(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfile(7).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_PROFILING" Then
				chkProfile(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfile(7).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillProfile
					If Section = PostActual(124) Then chkProfile(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(125) Then chkProfile(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(126) Then chkProfile(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(127) Then chkProfile(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(128) Then chkProfile(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(129) Then chkProfile(6).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(130) Then chkProfile(7).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Profile = Profile & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillProfile: 
		FileClose(1)
		FileClose(1)
		
		' Probing uses single controls rather than an array. The option and frame are disabled
		' first and enabled only when the probing header is found.
		FileOpen(1, PostName, OpenMode.Input)
		chkProbe.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProbeWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		optProbing.Enabled = False
		fraProbe.Enabled = False
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_PROBING" Then
				' Finding the header alone checks chkProbe and enables the probe controls, even
				' when no line under it matches anything.
				chkProbe.CheckState = System.Windows.Forms.CheckState.Checked
				optProbing.Enabled = True
				fraProbe.Enabled = True
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillProbe
					' PostActual(162) and (167) both check the same chkProbeWorkCoord box, so
					' either line in the block turns it on. Entry 162 is also matched in the
					' freeform and pencil passes.
					If Section = PostActual(162) Then chkProbeWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(167) Then chkProbeWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					' The text collected under the probing header goes into Probe with the same
					' ignore filter and line breaks as the other operations.
					If SectionFinished = 1 Then Probe = Probe & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillProbe: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The misc pass maps PostActual(131) to (135) onto chkMisc(1) to (5) and collects its text
		' into Misc.
		chkMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMisc(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMisc(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMisc(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_MISC" Then
				chkMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMisc(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMisc(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMisc(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillMisc
					If Section = PostActual(131) Then chkMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(132) Then chkMisc(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(133) Then chkMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(134) Then chkMisc(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(135) Then chkMisc(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Misc = Misc & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillMisc: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The UV cut pass maps PostActual(136) to (140) onto chkUV(1) to (5) and collects its text
		' into UVcut.
		chkUV(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkUV(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkUV(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkUV(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkUV(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_UV_CUT" Then
				chkUV(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkUV(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkUV(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkUV(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkUV(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillUV
					If Section = PostActual(136) Then chkUV(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(137) Then chkUV(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(138) Then chkUV(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(139) Then chkUV(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(140) Then chkUV(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then UVcut = UVcut & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillUV: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The slice pass maps PostActual(141) to (145) onto chkSlice(1) to (5) and collects its
		' text into Slice.
		chkSlice(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSlice(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSlice(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSlice(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSlice(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_SLICE_CUT" Then
				chkSlice(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSlice(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSlice(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSlice(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSlice(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillSlice
					If Section = PostActual(141) Then chkSlice(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(142) Then chkSlice(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(143) Then chkSlice(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(144) Then chkSlice(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(145) Then chkSlice(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Slice = Slice & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillSlice: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The rough pass maps PostActual(146) to (150) onto chkRough(1) to (5) and collects its
		' text into Rough.
		chkRough(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRough(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRough(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRough(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRough(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_ROUGH_CUT" Then
				chkRough(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRough(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRough(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRough(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRough(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillRough
					If Section = PostActual(146) Then chkRough(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(147) Then chkRough(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(148) Then chkRough(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(149) Then chkRough(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(150) Then chkRough(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Rough = Rough & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillRough: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The curve pass maps PostActual(151) to (155) onto chkCurve(1) to (5) and collects its
		' text into Curve.
		chkCurve(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurve(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurve(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurve(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurve(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_CURVE_CUT" Then
				chkCurve(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurve(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurve(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurve(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurve(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillCurve
					If Section = PostActual(151) Then chkCurve(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(152) Then chkCurve(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(153) Then chkCurve(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(154) Then chkCurve(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(155) Then chkCurve(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Curve = Curve & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillCurve: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The topo pass maps PostActual(156) to (160) onto chkTopo(1) to (5) and collects its text
		' into Topo.
		chkTopo(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopo(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopo(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopo(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopo(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_TOPO_CUT" Then
				chkTopo(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopo(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopo(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopo(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopo(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillTopo
					If Section = PostActual(156) Then chkTopo(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(157) Then chkTopo(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(158) Then chkTopo(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(159) Then chkTopo(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(160) Then chkTopo(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Topo = Topo & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillTopo: 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The freeform pass maps PostActual(161) to (165) onto chkFree(1) to (5) and collects its
		' text into Freeform.
		chkFree(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFree(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFree(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFree(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFree(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_FREEFORM_CUT" Then
				chkFree(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFree(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFree(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFree(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFree(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillFreeForm
					If Section = PostActual(161) Then chkFree(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(162) Then chkFree(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(163) Then chkFree(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(164) Then chkFree(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(165) Then chkFree(5).CheckState = System.Windows.Forms.CheckState.Checked
					For j = 0 To 13
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					If SectionFinished = 1 Then Freeform = Freeform & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillFreeForm: 
		FileClose(1)
		
		' The pencil pass matches the same PostActual(161) to (165) as the freeform pass. A line
		' holding one of those entries checks a box in whichever of the two arrays has it under
		' its header.
		FileOpen(1, PostName, OpenMode.Input)
		chkPencil(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencil(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencil(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencil(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencil(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			If Section = ":OPERID=MILL_PENCIL_CUT" Then
				chkPencil(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencil(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencil(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencil(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencil(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For i = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo ExitMillPencil
					If Section = PostActual(161) Then chkPencil(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(162) Then chkPencil(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(163) Then chkPencil(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(164) Then chkPencil(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(165) Then chkPencil(5).CheckState = System.Windows.Forms.CheckState.Checked
					' Only IgnoredOperQuestions(0) to (12) are tested here. A line equal to entry
					' 13 is therefore still appended to Pencil, while the other passes drop it.
					For j = 0 To 12
						SectionFinished = 1
						If Section = IgnoredOperQuestions(j) Then
							SectionFinished = 0
							Exit For
						End If
					Next 
					' As in the other passes, each kept line ends with vbCrLf, so Pencil is either
					' empty or ends with a line break.
					If SectionFinished = 1 Then Pencil = Pencil & Section & vbCrLf
				Next 
			End If
		Loop 
ExitMillPencil: 
		FileClose(1)
		
		' This pass does not clear chkOperCW first. When the marker is absent, both boxes keep
		' whatever state they had before the call.
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1) 'Loop until end of file.
			Section = LineInput(1)
			' Only the first 25 characters are compared, so any text may follow "Post Program
			' Stop" on the header line. A line shorter than 25 characters never matches.
			If Strings.Left(Section, 25) = ":OPERID=Post Program Stop" Then
				' One marker line checks both chkOperCW(1) and chkOperCW(2). No line after it is
				' read.
				chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked
				chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		' The first match ends the scan through Exit Do. On both that path and the end-of-file
		' path, the file is closed here.
		FileClose(1)
	End Sub
End Class
