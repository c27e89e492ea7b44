' Loads the milling sections of a post file into this form. For each of thirteen operation kinds
' it reopens the file named by PostName on file number 1 and scans for that kind's ":OPERID="
' header. It then ticks the matching checkboxes and gathers the rest of the block into one string
' per kind, leaving out lines found in an ignore list. The first eleven kinds match lines against
' MillPostActual, each owning a block of ten indices (pocket 1–6, lace 11–16, profile 21–28, up to
' pencil 101–106). The last two kinds compare against literal ":OPERLIST=" lines instead. The
' passes run strictly one after another, each closing the file before the next opens it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Needs PostName to name a readable file and file number 1 to be free, because FileOpen raises
	''' an error if the file is missing or the number is already open. Nothing here catches such an
	''' error, so a failure stops the method partway through, with only the earlier passes applied
	''' to the form.
	''' </summary>
	Sub InsertMill()
		' x walks the checkbox slots and then the ignore list, and y counts the lines read inside
		' one operation block. Both are Integer, because in VB.NET one As clause covers every name
		' listed before it.
		Dim x, y As Integer
		' Keep flag for the current line: 1 means it is appended to the collected string, and 0
		' means it matched an entry in the ignore list.
		Dim chk As Short
		
		' Called before any pass reads the file, and so before the first comparison against
		' IgnoredMillOperQuestions.
		Call Ignored_Mill_Oper_Questions()
		
		' Every collected string is cleared first because the passes below only append. Without
		' this, a file lacking a given block would leave text from an earlier load in that string.
		Lace = ""
		Pocket = ""
		MillProfile = ""
		MillMisc = ""
		Multiaxis = ""
		Slice = ""
		MillRough = ""
		Curve = ""
		Topo = ""
		Freeform = ""
		Lace = ""
		Pencil = ""
		MillSpindleOp = ""
		MillOperSetup = ""
		
		' First pass, for pocket. The file is reopened for each kind so every scan starts at the
		' first line, which lets the blocks appear in any order in the file.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Unticked before the scan so that a file with no pocket block shows all pocket boxes
		' clear, rather than whatever an earlier load left.
		chkPocketAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocketWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocketSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocketCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocketXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPocketYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		' Lines outside a pocket block are read and discarded. The header must match exactly, so a
		' header line with trailing spaces is not recognised and the whole block is passed over.
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_POCKET" Then
				' The boxes are reset again at each header. If the first block runs past the line
				' limit and a second pocket header follows, the boxes restart from clear, while
				' Pocket keeps the lines added from the first block.
				chkPocketAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocketWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocketSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocketCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocketXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPocketYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				' At most 20 lines are read after the header. If no :OPEREND appears within them,
				' the For ends and the outer Do goes back to hunting for a header, so the rest of
				' that block is skipped unread.
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					' Stops before LineInput would read past the end of a block cut short by end
					' of file. The outer Do then ends too, since EOF stays true.
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' The end marker jumps out of both loops to the close below, so only the first
					' complete pocket block is used. The marker line itself is never added to
					' Pocket.
					If Section = ":OPEREND" Then GoTo 1234
					' Each of the six tests can fire only for its own x, so the loop amounts to
					' comparing the line against MillPostActual(1) to (6), one entry per box. The
					' + 0 gives pocket the first block of ten indices.
					For x = 1 To 6
						If x = 1 Then If Section = MillPostActual(x + 0) Then chkPocketAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 0) Then chkPocketWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 0) Then chkPocketSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 0) Then chkPocketCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 0) Then chkPocketXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 0) Then chkPocketYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					' A linear search of ignore entries 0 to 12. chk is set back to 1 on each step
					' and Exit For leaves it at 0 only on a match, so after the loop chk is 0
					' exactly when the line is ignored.
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' A line that ticked a box is still collected here unless it is also in the
					' ignore list. Each kept line is followed by CRLF, so two kept lines A and B
					' give A CRLF B CRLF.
					If chk = 1 Then Pocket = Pocket & Section & vbCrLf
				Next y
			End If
		Loop 
1234: 
		' Both the :OPEREND jump and the normal end of the scan arrive here. Closing and reopening
		' moves the read position back to the first line for the next pass.
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		
		' Lace pass: the same scheme as pocket, with its own six boxes and the MILL_LACE header.
		chkLaceAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLaceWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLaceSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLaceCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLaceXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkLaceYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_LACE" Then
				chkLaceAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLaceWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLaceSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLaceCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLaceXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLaceYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				' The 20-line limit here is the same as in the pocket pass, so a longer lace block
				' loses its later lines in the same way.
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Label 1245 sits just before this pass's FileClose, which is why the jump
					' both ends the scan and closes the file.
					If Section = ":OPEREND" Then GoTo 1245
					For x = 1 To 6 '#Of Categories
						' Lace uses the second block of ten in MillPostActual. For x = 3 the index
						' is 3 + 10 = 13, which ticks chkLaceSubCoord.
						If x = 1 Then If Section = MillPostActual(x + 10) Then chkLaceAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 10) Then chkLaceWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 10) Then chkLaceSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 10) Then chkLaceCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 10) Then chkLaceXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 10) Then chkLaceYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					' Same 13-entry ignore list as every milling pass, so a line ignored for
					' pocket is also ignored for lace.
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' Lines are added in file order, giving the lace block minus its header, end
					' marker and ignored lines.
					If chk = 1 Then Lace = Lace & Section & vbCrLf
				Next y
			End If
		Loop 
1245: 
		FileClose(1)
		' Profile pass. Its block differs from the others by having eight boxes instead of six.
		FileOpen(1, PostName, OpenMode.Input)
		
		' The two extra profile boxes, machine compensation and tool display, come first in slot
		' order, which moves the remaining six along by two.
		chkMillProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileToolDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillProfileYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_PROFILING" Then
				chkMillProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileToolDisplay.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillProfileYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				' Profile also stops after 20 lines, even though its list of boxes is longer.
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1256
					' Profile reads indices 21 to 28. For example, x = 1 reads MillPostActual(21)
					' for machine compensation and x = 8 reads 28 for Y tool position. Entries 29
					' and 30 are not read here, so the misc block starting at 31 does not overlap.
					For x = 1 To 8 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 20) Then chkMillProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 20) Then chkMillProfileToolDisplay.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 20) Then chkMillProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 20) Then chkMillProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 20) Then chkMillProfileSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 20) Then chkMillProfileCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 7 Then If Section = MillPostActual(x + 20) Then chkMillProfileXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 8 Then If Section = MillPostActual(x + 20) Then chkMillProfileYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' MillProfile gathers every non-ignored line of the profile block, including
					' lines that matched one of the eight boxes.
					If chk = 1 Then MillProfile = MillProfile & Section & vbCrLf
				Next y
			End If
		Loop 
1256: 
		FileClose(1)
		' Misc pass, matched on the MILL_MISC header.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMillMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillMiscSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillMiscCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillMiscXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillMiscYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_MISC" Then
				chkMillMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillMiscSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillMiscCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillMiscXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillMiscYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1267
					' Misc uses indices 31 to 36. For example, x = 4 reads MillPostActual(34) for
					' the coolant box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 30) Then chkMillMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 30) Then chkMillMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 30) Then chkMillMiscSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 30) Then chkMillMiscCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 30) Then chkMillMiscXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 30) Then chkMillMiscYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' MillMisc stays empty if the file has no MILL_MISC header or the block has no
					' lines left after filtering.
					If chk = 1 Then MillMisc = MillMisc & Section & vbCrLf
				Next y
			End If
		Loop 
1267: 
		FileClose(1)
		' Slice pass. The header is MILL_SLICE_CUT, while the controls and string use the shorter
		' name Slice.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkSliceAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSliceWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSliceSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSliceCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSliceXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSliceYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_SLICE_CUT" Then
				chkSliceAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSliceWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSliceSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSliceCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSliceXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSliceYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1278
					' Slice uses indices 41 to 46. For example, x = 6 reads MillPostActual(46) for
					' the Y tool position box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 40) Then chkSliceAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 40) Then chkSliceWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 40) Then chkSliceSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 40) Then chkSliceCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 40) Then chkSliceXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 40) Then chkSliceYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' The Slice string is built the same way as the strings in the earlier passes.
					If chk = 1 Then Slice = Slice & Section & vbCrLf
				Next y
			End If
		Loop 
1278: 
		FileClose(1)
		' Multiaxis pass. Its boxes and string are filled from the MILL_UV_CUT block, so a search
		' of the file for "multiaxis" will not find the header that drives them.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMultiaxisAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMultiaxisWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMultiaxisSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMultiaxisCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMultiaxisXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMultiaxisYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_UV_CUT" Then
				chkMultiaxisAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMultiaxisWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMultiaxisSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMultiaxisCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMultiaxisXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMultiaxisYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1289
					' Multiaxis uses indices 51 to 56. For example, x = 2 reads MillPostActual(52)
					' for the work coordinate box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 50) Then chkMultiaxisAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 50) Then chkMultiaxisWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 50) Then chkMultiaxisSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 50) Then chkMultiaxisCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 50) Then chkMultiaxisXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 50) Then chkMultiaxisYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' The Multiaxis string holds the body of the MILL_UV_CUT block.
					If chk = 1 Then Multiaxis = Multiaxis & Section & vbCrLf
				Next y
			End If
		Loop 
1289: 
		FileClose(1)
		' Curve pass, matched on MILL_CURVE_CUT.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkCurveAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurveWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurveSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurveCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurveXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCurveYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_CURVE_CUT" Then
				chkCurveAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurveWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurveSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurveCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurveXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurveYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Label 1290 breaks the step of eleven between the earlier labels. Labels are
					' only jump targets, and each GoTo must name the label just before its own
					' pass's FileClose. A copied block therefore needs a new, unique label.
					If Section = ":OPEREND" Then GoTo 1290
					' Curve uses indices 61 to 66. For example, x = 1 reads MillPostActual(61) for
					' the absolute/incremental box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 60) Then chkCurveAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 60) Then chkCurveWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 60) Then chkCurveSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 60) Then chkCurveCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 60) Then chkCurveXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 60) Then chkCurveYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' The Curve string is collected the same way as in the other passes.
					If chk = 1 Then Curve = Curve & Section & vbCrLf
				Next y
			End If
		Loop 
1290: 
		FileClose(1)
		' Freeform pass. The header is MILL_FREEFORM_CUT, the boxes use the prefix chkFree, and
		' the string is Freeform.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkFreeAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFreeWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFreeSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFreeCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFreeXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFreeYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_FREEFORM_CUT" Then
				chkFreeAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFreeWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFreeSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFreeCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFreeXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFreeYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1301
					' Freeform uses indices 71 to 76. For example, x = 5 reads MillPostActual(75)
					' for the X tool position box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 70) Then chkFreeAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 70) Then chkFreeWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 70) Then chkFreeSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 70) Then chkFreeCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 70) Then chkFreeXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 70) Then chkFreeYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' Freeform collects the freeform block body.
					If chk = 1 Then Freeform = Freeform & Section & vbCrLf
				Next y
			End If
		Loop 
1301: 
		FileClose(1)
		' Rough pass, matched on MILL_ROUGH_CUT.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMillRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillRoughSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillRoughCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillRoughXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillRoughYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_ROUGH_CUT" Then
				chkMillRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillRoughSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillRoughCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillRoughXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillRoughYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1312
					' Rough uses indices 81 to 86. For example, x = 3 reads MillPostActual(83) for
					' the sub coordinate box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 80) Then chkMillRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 80) Then chkMillRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 80) Then chkMillRoughSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 80) Then chkMillRoughCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 80) Then chkMillRoughXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 80) Then chkMillRoughYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' MillRough collects the body of the rough block.
					If chk = 1 Then MillRough = MillRough & Section & vbCrLf
				Next y
			End If
		Loop 
1312: 
		FileClose(1)
		' Topo pass, matched on MILL_TOPO_CUT.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkTopoAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopoWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopoSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopoCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopoXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTopoYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_TOPO_CUT" Then
				chkTopoAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopoWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopoSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopoCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopoXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopoYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1323
					' Topo uses indices 91 to 96. For example, x = 4 reads MillPostActual(94) for
					' the coolant box.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 90) Then chkTopoAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 90) Then chkTopoWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 90) Then chkTopoSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 90) Then chkTopoCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 90) Then chkTopoXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 90) Then chkTopoYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' The Topo string collects the topo block body.
					If chk = 1 Then Topo = Topo & Section & vbCrLf
				Next y
			End If
		Loop 
1323: 
		FileClose(1)
		' Pencil pass, the last one driven by MillPostActual.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkPencilAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencilWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencilSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencilCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencilXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPencilYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_PENCIL_CUT" Then
				chkPencilAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencilWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencilSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencilCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencilXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencilYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
				For y = 1 To 20 'sets range for number of Factors in Feature - 1
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1334
					' Pencil uses indices 101 to 106, the highest read here. MillPostActual must
					' therefore reach at least index 106, or this pass raises an
					' index-out-of-range error.
					For x = 1 To 6 '#Of Categories
						If x = 1 Then If Section = MillPostActual(x + 100) Then chkPencilAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 2 Then If Section = MillPostActual(x + 100) Then chkPencilWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 3 Then If Section = MillPostActual(x + 100) Then chkPencilSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 4 Then If Section = MillPostActual(x + 100) Then chkPencilCoolant.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 5 Then If Section = MillPostActual(x + 100) Then chkPencilXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
						If x = 6 Then If Section = MillPostActual(x + 100) Then chkPencilYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
					Next x
					For x = 0 To 12
						chk = 1
						If Section = IgnoredMillOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' The Pencil string collects the pencil block body.
					If chk = 1 Then Pencil = Pencil & Section & vbCrLf
				Next y
			End If
		Loop 
1334: 
		FileClose(1)
		' Spindle pass. It has four boxes matched against literal ":OPERLIST=" lines rather than
		' MillPostActual.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMillSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_SPINDLE_OP" Then
				chkMillSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Unchecked
				' The sub-spindle frame is only ever enabled in this method, never disabled. After
				' a file without this block, the frame keeps whatever state it had before.
				fraSubSpindleOperations.Enabled = True
				' Reads up to 10 lines, half the limit of the milling passes. Lines beyond that
				' are not checked or collected.
				For y = 1 To 10 ':Range for Number of Values in Feature - 1 should be larger in most cases.
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1345
					' These four tests are independent Ifs, so a line that ticks a box still goes
					' through the ignore check below.
					If Section = ":OPERLIST=work coord" Then chkMillSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=sub work coord" Then chkMillSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkMillSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=spindle code" Then chkMillSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Checked
					' This pass and the setup pass use IgnoredOperQuestions, with 29 entries
					' numbered 0 to 28, not the 13-entry mill list. An ignored line must be added
					' to the right list for the pass that should drop it.
					For x = 0 To 28 'Possible List of Section entries for Turret Operation Options.
						chk = 1
						If Section = IgnoredOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' MillSpindleOp collects the spindle block minus its header, end marker and
					' ignored lines.
					If chk = 1 Then MillSpindleOp = MillSpindleOp & Section & vbCrLf
				Next y
			End If
		Loop 
1345: 
		FileClose(1)
		' Setup pass. Like the spindle pass, it uses literal ":OPERLIST=" matches and a 10-line
		' limit.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMillSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMillSetupCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		' chkTurnMillOperSetup starts unchecked and disabled, and becomes checked and enabled only
		' when the setup header is found. Its state after loading therefore shows whether the file
		' holds that block.
		chkTurnMillOperSetup.Checked = False
		chkTurnMillOperSetup.Enabled = False
		
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=MILL_OPER_SETUP" Then
				chkTurnMillOperSetup.Checked = True
				chkTurnMillOperSetup.Enabled = True
				
				chkMillSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMillSetupCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				' The setup frame, like the spindle frame, is only enabled here and is left as it
				' was when the header is absent.
				fraMillTurnSetupOperations.Enabled = True
				For y = 1 To 10 ':Range for Number of Values in Feature - 1 should be larger in most cases.
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo 1356
					' Unlike the spindle pass, setup looks for the abs inc line and has no spindle
					' code box.
					If Section = ":OPERLIST=abs inc" Then chkMillSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=work coord" Then chkMillSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=sub work coord" Then chkMillSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkMillSetupCoolant.CheckState = System.Windows.Forms.CheckState.Checked
					For x = 0 To 28 'Possible List of Section entries for Turret Operation Options.
						chk = 1
						If Section = IgnoredOperQuestions(x) Then chk = 0 : Exit For
					Next x
					' MillOperSetup collects the setup block body.
					If chk = 1 Then MillOperSetup = MillOperSetup & Section & vbCrLf
				Next y
			End If
		Loop 
1356: 
		' The final close leaves file number 1 free for other code. From here, all thirteen
		' strings and checkbox sets reflect the file.
		FileClose(1)
		
	End Sub
End Class
