' Fills the drilling-cycle part of the post configuration form from the post file named by
' PostName. InsertDrill rewinds the file by closing and reopening file number 1 once for each of
' fifteen operation sections. Each pass looks for that section's header line and reads at most ten
' lines after it. A captured line that equals a PostActual entry ticks the matching checkbox; the
' gun drilling and mill setup passes match fixed literal lines instead. Each captured line not
' found in IgnoredOperQuestions(0..13) is appended, CRLF-terminated, to that section's string
' field, and Ignored_Oper_Questions is called before any comparison is made.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Rebuilds every drilling checkbox and section string from scratch on each call, so calling it
	''' twice on the same file gives the same result rather than doubled text.
	''' </summary>
	Public Sub InsertDrill()
		' Counter for the ten-line window after a section header; it only limits how many lines
		' are read, not which box or string they feed.
		Dim count As Integer
		Dim temp As Integer
		' test is 1 while the current line is still a keeper and drops to 0 when it matches an
		' ignored entry; it is reset on every probe step, so a previous line's result never
		' carries over.
		Dim test As Short

		' Runs before the scans because every captured line below is compared against
		' IgnoredOperQuestions(0) through IgnoredOperQuestions(13).
		Ignored_Oper_Questions()

		' The section strings are built by concatenation, so they must start empty; without this a
		' second call would append the same lines again. A section whose header is absent from the
		' file stays empty.
		Drill = ""
		Spot = ""
		Peck = ""
		VarPeck = ""
		FastPeck = ""
		Tap = ""
		RevTap = ""
		Bore = ""
		Ream = ""
		BoreDwell = ""
		ReamDwell = ""
		BackBore = ""
		FineBore = ""
		GunDrill = ""
		MillOperSetup = ""

		' File number 1 is hardcoded and reused by every pass; if that number is already open
		' FileOpen raises, and with no error handler here the exception leaves InsertDrill with
		' the strings already cleared.
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Drilling info ]----
		chkDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		' The boxes are cleared before the scan as well as on the header, so a post without a
		' DRILLING section ends with all five unchecked.
		Do While Not EOF(1)
			Section = LineInput(1)
			' Whole-line equality: a header with trailing spaces or extra text is not recognised
			' and its section is skipped.
			If Section = ":OPERSUB=DRILLING" Then
				' Cleared again on the header because, if an earlier DRILLING section ran ten
				' lines without :OPEREND, the outer loop continues and a later copy of the header
				' starts the ticks over; the Drill string is not cleared and keeps the earlier
				' lines.
				chkDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				' At most ten lines follow a header. Example: a section with twelve entry lines
				' and no :OPEREND among the first ten contributes those ten, and the outer loop
				' then reads lines eleven and twelve as ordinary search lines.
				For count = 1 To 10
					' If the file ends fewer than ten lines after the header with no :OPEREND, the
					' pass ends there as if the section had closed.
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					' Exit Do leaves the outer file loop, not just the For, so the pass stops at
					' the first closed DRILLING section and later DRILLING headers are never read.
					' Neither the header nor the :OPEREND line is appended.
					If Section = ":OPEREND" Then Exit Do
					' PostActual(42) to PostActual(46) map to boxes 1 to 5 in order. The Ifs are
					' independent, so a line equal to two slots ticks both boxes, and a ticked
					' line is still appended below unless it is in the ignored list.
					If Section = PostActual(42) Then chkDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(43) Then chkDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(44) Then chkDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(45) Then chkDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(46) Then chkDrill(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					' Linear probe of the fourteen ignored entries, indexes 0 to 13. Example: a
					' line equal to IgnoredOperQuestions(3) sets test to 0 at temp = 3 and exits;
					' a line matching none runs temp up to 14 and leaves test at 1.
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					' Kept lines each get a trailing CRLF, so kept lines A then B give A, CRLF, B,
					' CRLF, with the final break included.
					If test = 1 Then Drill = Drill & Section & vbCrLf
				Next count
			End If
		Loop

		' LineInput only reads forward, so closing and reopening is how each pass starts again at
		' the top; continuing from where the drilling pass stopped would miss any section that
		' appears earlier in the file.
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Spot drill info ]----
		chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Same scan as the drilling pass, but for SPOT_DRILLING with six boxes instead of
			' five.
			If Section = ":OPERSUB=SPOT_DRILLING" Then
				chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				' Same ten-line window and early exit on :OPEREND as the drilling pass, so only
				' the first closed SPOT_DRILLING section counts.
				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Slots 47 to 52 continue straight on from the drilling slots 42 to 46; the
					' thirteen sections that use PostActual take one unbroken run, 42 to 113, so
					' adding a box to one section shifts every later section's indexes.
					If Section = PostActual(47) Then chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(48) Then chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(49) Then chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(50) Then chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(51) Then chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(52) Then chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					' Spot lines go to Spot after the same fourteen-entry ignore check used by
					' every pass.
					If test = 1 Then Spot = Spot & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Peck drill info ]----
		chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' PECKING is compared as a whole line, so the HIGH_SPEED_PECKING and VARIABLE_PECKING
			' headers do not trigger this pass.
			If Section = ":OPERSUB=PECKING" Then
				chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Peck slots 53 to 57; a line matching no slot is still collected into Peck if
					' it is not ignored.
					If Section = PostActual(53) Then chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(54) Then chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(55) Then chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(56) Then chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(57) Then chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then Peck = Peck & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Tap info ]----
		chkTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' REVERSE_TAPPING is a different whole line and is not picked up here; it has its own
			' pass below.
			If Section = ":OPERSUB=TAPPING" Then
				chkTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Tap slots 58 to 63 feed six boxes.
					If Section = PostActual(58) Then chkTap(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(59) Then chkTap(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(60) Then chkTap(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(61) Then chkTap(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(62) Then chkTap(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(63) Then chkTap(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then Tap = Tap & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Boring info ]----
		chkBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' BORING is matched exactly, so the BORE_DWELL, BACK_BORING and FINE_BORING headers
			' fall to their own passes.
			If Section = ":OPERSUB=BORING" Then
				chkBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Bore slots 64 to 68.
					If Section = PostActual(64) Then chkBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(65) Then chkBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(66) Then chkBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(67) Then chkBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(68) Then chkBore(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then Bore = Bore & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get High Speed Peck Drill info ]----
		chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' The text captured by this pass goes into FastPeck.
			If Section = ":OPERSUB=HIGH_SPEED_PECKING" Then
				chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' High speed peck slots 69 to 73.
					If Section = PostActual(69) Then chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(70) Then chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(71) Then chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(72) Then chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(73) Then chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then FastPeck = FastPeck & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Variable Power Peck info ]----
		chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Variable pecking text goes into VarPeck.
			If Section = ":OPERSUB=VARIABLE_PECKING" Then
				chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Variable peck slots 74 to 78.
					If Section = PostActual(74) Then chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(75) Then chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(76) Then chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(77) Then chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(78) Then chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then VarPeck = VarPeck & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Reverse Tap info ]----
		chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=REVERSE_TAPPING" Then
				chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Reverse tap slots 79 to 84 for six boxes.
					If Section = PostActual(79) Then chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(80) Then chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(81) Then chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(82) Then chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(83) Then chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(84) Then chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then RevTap = RevTap & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Ream info ]----
		chkReam(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' REAMING and REAMING_DWELL are separate headers; this pass only takes the exact
			' REAMING line.
			If Section = ":OPERSUB=REAMING" Then
				chkReam(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(5).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Ream slots 85 to 89.
					If Section = PostActual(85) Then chkReam(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(86) Then chkReam(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(87) Then chkReam(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(88) Then chkReam(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(89) Then chkReam(5).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then Ream = Ream & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Ream Dwell info ]----
		chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Ream dwell uses six boxes, slots 90 to 95, and collects into ReamDwell.
			If Section = ":OPERSUB=REAMING_DWELL" Then
				chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					If Section = PostActual(90) Then chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(91) Then chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(92) Then chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(93) Then chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(94) Then chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(95) Then chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then ReamDwell = ReamDwell & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Boring Dwell info ]----
		chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=BORE_DWELL" Then
				chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Bore dwell slots 96 to 101, collected into BoreDwell.
					If Section = PostActual(96) Then chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(97) Then chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(98) Then chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(99) Then chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(100) Then chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(101) Then chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then BoreDwell = BoreDwell & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Back Boring info ]----
		chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Back boring uses six boxes from slots 102 to 107, with box 4 reachable two ways.
			If Section = ":OPERSUB=BACK_BORING" Then
				chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					If Section = PostActual(102) Then chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(103) Then chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(104) Then chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(105) Then chkBackBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					' Box 4 is also ticked by this literal line, so it ends checked if a line
					' equals either PostActual(105) or this text; the literal line is still
					' appended to BackBore unless it is in the ignored list.
					If Section = ":OPERLIST=shift_amount" Then chkBackBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(106) Then chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(107) Then chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then BackBore = BackBore & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Fine Boring info ]----
		chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Fine boring repeats the back boring layout: slots 108 to 113, with box 4 also set by
			' a literal line.
			If Section = ":OPERSUB=FINE_BORING" Then
				chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					If Section = PostActual(108) Then chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(109) Then chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(110) Then chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(111) Then chkFineBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					' Same extra literal as in back boring, ticking the fine boring box 4
					' alongside PostActual(111).
					If Section = ":OPERLIST=shift_amount" Then chkFineBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(112) Then chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(113) Then chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					If test = 1 Then FineBore = FineBore & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get Gun Drill info ]----
		chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Gun drilling does not use PostActual; its five boxes are separate controls matched
			' against fixed literal lines.
			If Section = ":OPERSUB=GUN_DRILLING" Then
				chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' These literals must equal the whole line, including the :OPERLIST= prefix
					' and the spaces inside.
					If Section = ":OPERLIST=abs inc" Then chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=work coord" Then chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=x tool change" Then chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=y tool change" Then chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					' Gun drill lines that are not in the ignored list, the literal ones above
					' included, go to GunDrill.
					If test = 1 Then GunDrill = GunDrill & Section & vbCrLf
				Next count
			End If
		Loop

		FileClose(1)
		FileClose(1)
		' Reopens for the final pass, which looks for an :OPERID header rather than :OPERSUB.
		FileOpen(1, PostName, OpenMode.Input)

		'----[ Get mill oper setup info ]----
		fraMillOperSetup.Enabled = False
		' The frame starts disabled and its setup box unchecked, so a post with no MILL_OPER_SETUP
		' header leaves the frame disabled and all four boxes unchecked.
		chkMillOperSetup.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillOperAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillOperCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillOperCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' Here finding the header is itself recorded: the frame is enabled and
			' chkMillOperSetup checked, and both stay that way even if :OPEREND follows at once.
			If Section = ":OPERID=MILL_OPER_SETUP" Then
				fraMillOperSetup.Enabled = True
				chkMillOperSetup.CheckState = System.Windows.Forms.CheckState.Checked
				chkMillOperAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillOperCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillOperCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked

				For count = 1 To 10
					If EOF(1) Then Exit Do
					Section = LineInput(1)

					If Section = ":OPEREND" Then Exit Do
					' Same three literals as the gun drill pass, mapped to this section's own
					' boxes.
					If Section = ":OPERLIST=abs inc" Then chkMillOperAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=work coord" Then chkMillOperCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkMillOperCoolant.CheckState = System.Windows.Forms.CheckState.Checked

					'----[ Look for ignored questions ]----
					temp = 0
					Do
						test = 1
						If Section = IgnoredOperQuestions(temp) Then test = 0 : Exit Do
						temp = temp + 1
					Loop While temp <= 13

					' Kept lines go to MillOperSetup, the last of the fifteen strings cleared at
					' the top.
					If test = 1 Then MillOperSetup = MillOperSetup & Section & vbCrLf
				Next count
			End If
		Loop

		' After this close Section still holds the last line read by the final pass, since it is
		' not local to this method.
		FileClose(1)
	End Sub
End Class
