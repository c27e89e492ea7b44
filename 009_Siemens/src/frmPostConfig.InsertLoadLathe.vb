' Round-trips the lathe operation blocks of a post file through this form's checkbox grid.
' InsertLathe rescans the file at PostName once per operation type. It ticks a box for each
' question line that equals an InsOper entry, or PostActual(150) for the tailstock, and gathers
' the block's other lines, minus those in IgnoredOperQuestions, into one text field per type.
' LoadLathe then rebuilds the blocks into fixed slots of LatheOper from the ticked boxes plus that
' gathered text, so the text only carries over when InsertLathe has run first. The remaining
' methods fill fixed lists of ignored setup, G-code and M-code lines.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills slots 0 through 15 of IgnoredSetup with attribute-list lines stored without a line
	''' break, so a line read by LineInput can match one only as a whole line.
	''' </summary>
	Sub Ignored_Setup()
		
		IgnoredSetup(0) = ":ATTRLIST=program number"
		IgnoredSetup(1) = ":ATTRLIST=program id"
		IgnoredSetup(2) = ":ATTRLIST=material"
		IgnoredSetup(3) = ":ATTRLIST=chord length"
		IgnoredSetup(4) = ":ATTRLIST=part number"
		IgnoredSetup(5) = ":ATTRLIST=job name"
		IgnoredSetup(6) = ":ATTRLIST=company name"
		IgnoredSetup(7) = ":ATTRLIST=programmer"
		IgnoredSetup(8) = ":ATTRLIST=operation description"
		IgnoredSetup(9) = ":ATTRLIST=date"
		IgnoredSetup(10) = ":ATTRLIST=z preset"
		IgnoredSetup(11) = ":ATTRLIST=x preset"
		IgnoredSetup(12) = ":ATTRLIST=w preset"
		IgnoredSetup(13) = ":ATTRLIST=u preset"
		IgnoredSetup(14) = ":ATTRLIST=maximum rpm"
		IgnoredSetup(15) = ":ATTRLIST=starting sync number"
		
	End Sub
	''' <summary>
	''' Each operation type gets its own pass over the file, opened on channel 1 and closed before
	''' the next pass, so one pass's reading position never affects another.
	''' </summary>
	Sub InsertLathe()
		Dim A, B As Integer
		Dim Keep As Short
		
		' Runs first so IgnoredOperQuestions is filled before any block is filtered; slots 0
		' through 27 of it are compared below.
		Ignored_Oper_Questions()
		
		' The gathered text is emptied, so a type whose block is missing from the file leaves
		' LoadLathe nothing to append.
		Drill = ""
		Profile = ""
		Rough = ""
		Groove = ""
		Thread = ""
		Misc = ""
		Cutoff = ""
		Bar = ""
		Tail = ""
		
		
		FileOpen(1, PostName, OpenMode.Input)
		' Boxes are cleared before the scan, so a type whose OPERID line never appears ends with
		' every box unticked.
		For A = 1 To 16
			chkDrill(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_DRILLING" Then
				OperType = "Drill"
				' InsOper is read only after this call, with OperType already set for this block.
				Call InsertOper()
				' Cleared again once the header is found, so only lines of this block decide which
				' boxes end up ticked.
				For A = 1 To 16
					chkDrill(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				' At most 20 lines after the header are read; if none is :OPEREND, this loop ends,
				' the outer scan resumes looking for the header in the lines that follow, and the
				' rest of the block is dropped.
				For A = 1 To 20
					Section = LineInput(1)
					' Exit Do leaves the whole scan, so only the first block with this ID in the
					' file is read and any later duplicate is ignored.
					If Section = ":OPEREND" Then Exit Do
					' A line equal to InsOper(B) ticks chkDrill(B); B runs 1 to 16, matching the
					' 16 question slots LoadLathe writes for drilling.
					For B = 1 To 16
						If Section = InsOper(B) Then chkDrill(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					' Keep ends as 0 only when the line equals one of IgnoredOperQuestions(0) to
					' (27); with no match, the last pass leaves it at 1.
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					' Every kept line is appended with vbCrLf, including one that also ticked a
					' box, so the field is a block of lines LoadLathe can paste as is.
					If Keep = 1 Then Drill = Drill & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 16
			chkProfile(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_PROFILING" Then
				OperType = "Profile"
				Call InsertOper()
				For A = 1 To 16
					chkProfile(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 16
						If Section = InsOper(B) Then chkProfile(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Profile = Profile & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		' Roughing uses 17 boxes where the other types use 15 or 16; the count must match the
		' range LoadLathe loops over for the same grid.
		For A = 1 To 17
			chkRough(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_ROUGHING" Then
				OperType = "Rough"
				Call InsertOper()
				For A = 1 To 17
					chkRough(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 17
						If Section = InsOper(B) Then chkRough(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Rough = Rough & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 15
			chkGroove(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_GROOVING" Then
				' Grooving, threading, misc and cutoff all pass the same Standard OperType to
				' InsertOper.
				OperType = "Standard"
				Call InsertOper()
				For A = 1 To 15
					chkGroove(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 15
						If Section = InsOper(B) Then chkGroove(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Groove = Groove & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 15
			chkThread(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_THREADING" Then
				OperType = "Standard"
				Call InsertOper()
				For A = 1 To 15
					chkThread(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 15
						If Section = InsOper(B) Then chkThread(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Thread = Thread & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 15
			chkMisc(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_MISC" Then
				OperType = "Standard"
				Call InsertOper()
				For A = 1 To 15
					chkMisc(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 15
						If Section = InsOper(B) Then chkMisc(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Misc = Misc & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 15
			chkCutoff(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_CUTOFF" Then
				OperType = "Standard"
				Call InsertOper()
				For A = 1 To 15
					chkCutoff(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 15
						If Section = InsOper(B) Then chkCutoff(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Cutoff = Cutoff & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 15
			chkBar(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			' The bar puller header is matched exactly, including its space and capitals.
			If Section = ":OPERID=Bar Puller" Then
				OperType = "Bar"
				Call InsertOper()
				For A = 1 To 15
					chkBar(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 20
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					For B = 1 To 15
						If Section = InsOper(B) Then chkBar(B).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Bar = Bar & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		For A = 1 To 1
			chkTail(A).CheckState = System.Windows.Forms.CheckState.Unchecked
		Next A
		Do While Not EOF(1)
			Section = LineInput(1)
			' Unlike the other types, the tailstock block calls no InsertOper and reads at most 10
			' lines.
			If Section = ":OPERID=Tailstock" Then
				For A = 1 To 1
					chkTail(A).CheckState = System.Windows.Forms.CheckState.Unchecked
				Next A
				For A = 1 To 10
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					' The one-value loop compares each line with PostActual(150) alone, and B -
					' 149 maps a match to chkTail(1).
					For B = 150 To 150
						If Section = PostActual(B) Then chkTail(B - 149).CheckState = System.Windows.Forms.CheckState.Checked
					Next B
					For B = 0 To 27
						Keep = 1
						If Section = IgnoredOperQuestions(B) Then
							Keep = 0
							Exit For
						End If
					Next B
					If Keep = 1 Then Tail = Tail & Section & vbCrLf
				Next A
			End If
		Loop 
		FileClose(1)
		chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' Only the first 25 characters are compared, so any text after the ID still matches.
			' Both stop boxes are cleared before the scan and ticked only when the block is
			' found.
			If Strings.Left(Section, 25) = ":OPERID=Post Program Stop" Then
				chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked
				chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
	End Sub
	
	''' <summary>
	''' Rebuilds LatheOper as a sparse array of lines in which each block owns a 30-slot band:
	''' separator at base+1, OPERID at base+2, ticked questions from base+3, the gathered text in
	''' the slot after the last question and :OPEREND right after it.
	''' </summary>
	Sub LoadLathe()
		Dim A As Integer
		Dim n As Short
		
		' A slot that an earlier call filled from a box now unticked is emptied with the rest.
		System.Array.Clear(LatheOper, 0, LatheOper.Length)

		' Slots that later receive gathered text by concatenation, plus the four stop-block slots,
		' start as empty strings rather than Nothing.
		LatheOper(19) = ""
		LatheOper(49) = ""
		LatheOper(80) = ""
		LatheOper(108) = ""
		LatheOper(138) = ""
		LatheOper(168) = ""
		LatheOper(198) = ""
		LatheOper(228) = ""
		LatheOper(244) = ""
		LatheOper(246) = ""
		LatheOper(247) = ""
		LatheOper(248) = ""
		LatheOper(249) = ""
		
		' n flags whether any bar-puller box is ticked and stays 0 otherwise.
		n = 0
		
		LoadPostActual()
		
		LatheOper(1) = "*-----------------------------------" & vbCrLf
		LatheOper(2) = ":OPERID=LATHE_DRILLING" & vbCrLf
		OperType = "Drill"
		InsertOper()
		For A = 1 To 16
			' CheckState <> Unchecked treats Indeterminate the same as Checked.
			If chkDrill(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				' Box A lands at slot A + 2, so chkDrill(1) writes slot 3 and chkDrill(16) writes
				' slot 18; an unticked box leaves its slot empty.
				LatheOper(A + 2) = InsOper(A) & vbCrLf
			End If
		Next A
		' The text from InsertLathe goes in slot 19, after all 16 question slots, so kept lines
		' follow the ticked ones.
		If Drill <> "" Then
			LatheOper(19) = LatheOper(19) & Drill
		End If
		LatheOper(20) = ":OPEREND" & vbCrLf
		
		LatheOper(31) = "*-----------------------------------" & vbCrLf
		LatheOper(32) = ":OPERID=LATHE_PROFILING" & vbCrLf
		OperType = "Profile"
		InsertOper()
		For A = 1 To 16
			If chkProfile(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 32) = InsOper(A) & vbCrLf
			End If
		Next A
		If Profile <> "" Then
			LatheOper(49) = LatheOper(49) & Profile
		End If
		LatheOper(50) = ":OPEREND" & vbCrLf
		
		LatheOper(61) = "*-----------------------------------" & vbCrLf
		LatheOper(62) = ":OPERID=LATHE_ROUGHING" & vbCrLf
		OperType = "Rough"
		InsertOper()
		' With 17 boxes, chkRough(17) fills slot 79, leaving slot 80 for the gathered text and 81
		' for :OPEREND, so this band ends one slot later than the others.
		For A = 1 To 17
			If chkRough(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 62) = InsOper(A) & vbCrLf
			End If
		Next A
		If Rough <> "" Then
			LatheOper(80) = LatheOper(80) & Rough
		End If
		LatheOper(81) = ":OPEREND" & vbCrLf
		
		LatheOper(91) = "*-----------------------------------" & vbCrLf
		LatheOper(92) = ":OPERID=LATHE_GROOVING" & vbCrLf
		' Standard matches the OperType InsertLathe used when it ticked these boxes, so each box
		' maps back to the same InsOper entry.
		OperType = "Standard"
		InsertOper()
		For A = 1 To 15
			If chkGroove(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 92) = InsOper(A) & vbCrLf
			End If
		Next A
		If Groove <> "" Then
			LatheOper(108) = LatheOper(108) & Groove
		End If
		LatheOper(109) = ":OPEREND" & vbCrLf
		
		LatheOper(121) = "*-----------------------------------" & vbCrLf
		LatheOper(122) = ":OPERID=LATHE_THREADING" & vbCrLf
		OperType = "Standard"
		InsertOper()
		For A = 1 To 15
			If chkThread(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 122) = InsOper(A) & vbCrLf
			End If
		Next A
		If Thread <> "" Then
			LatheOper(138) = LatheOper(138) & Thread
		End If
		LatheOper(139) = ":OPEREND" & vbCrLf
		
		LatheOper(151) = "*-----------------------------------" & vbCrLf
		LatheOper(152) = ":OPERID=LATHE_MISC" & vbCrLf
		OperType = "Standard"
		InsertOper()
		For A = 1 To 15
			If chkMisc(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 152) = InsOper(A) & vbCrLf
			End If
		Next A
		If Misc <> "" Then
			LatheOper(168) = LatheOper(168) & Misc
		End If
		LatheOper(169) = ":OPEREND" & vbCrLf
		
		LatheOper(181) = "*-----------------------------------" & vbCrLf
		LatheOper(182) = ":OPERID=LATHE_CUTOFF" & vbCrLf
		OperType = "Standard"
		InsertOper()
		For A = 1 To 15
			If chkCutoff(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(A + 182) = InsOper(A) & vbCrLf
			End If
		Next A
		If Cutoff <> "" Then
			LatheOper(198) = LatheOper(198) & Cutoff
		End If
		LatheOper(199) = ":OPEREND" & vbCrLf
		
		' The bar-puller block is written only if at least one of its boxes is ticked; otherwise
		' slots 211 to 229 stay empty even when Bar holds text.
		For A = 1 To 15
			If chkBar(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				n = 1
			End If
		Next A
		If n = 1 Then
			LatheOper(211) = "*-----------------------------------" & vbCrLf
			LatheOper(212) = ":OPERID=Bar Puller" & vbCrLf
			OperType = "Bar"
			InsertOper()
			For A = 1 To 15
				If chkBar(A).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
					LatheOper(A + 212) = InsOper(A) & vbCrLf
				End If
			Next A
			If Bar <> "" Then
				LatheOper(228) = LatheOper(228) & Bar
			End If
			LatheOper(229) = ":OPEREND" & vbCrLf
		End If
		
		' The tailstock block depends only on chkTail(1). Its single question goes to slot 243
		' from InsOper(1) after InsertOper runs with OperType Tail, whereas InsertLathe ticked
		' that box by comparing with PostActual(150).
		If chkTail(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			LatheOper(241) = "*-----------------------------------" & vbCrLf
			LatheOper(242) = ":OPERID=Tailstock" & vbCrLf
			OperType = "Tail"
			InsertOper()
			If chkTail(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				LatheOper(243) = InsOper(1) & vbCrLf
			End If
			If Tail <> "" Then
				LatheOper(244) = LatheOper(244) & Tail
			End If
			LatheOper(245) = ":OPEREND" & vbCrLf
		End If
		
		' The stop block is written when either box is exactly Checked, so Indeterminate does not
		' count here as it does for the other boxes; its four lines are fixed text, not taken from
		' InsOper.
		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			LatheOper(246) = "*-----------------------------------" & vbCrLf
			LatheOper(247) = ":OPERID=Post Program Stop" & vbCrLf
			LatheOper(248) = ":OPERLIST=tape output" & vbCrLf
			LatheOper(249) = ":OPEREND" & vbCrLf
		End If
		
	End Sub
	
	''' <summary>
	''' Fills IgnoredGGcode(1) to (26) with G-code comment lines; slot 0 is left untouched.
	''' </summary>
	Sub IgnoredGcode()
		
		IgnoredGGcode(1) = ":C: GC(G_RAPID)"
		IgnoredGGcode(2) = ":C: GC(G_LINE)"
		IgnoredGGcode(3) = ":C: GC(G_CW_ARC)"
		IgnoredGGcode(4) = ":C: GC(G_CCW_ARC)"
		IgnoredGGcode(5) = ":C: GC(G_THREADING)"
		IgnoredGGcode(6) = ":C: GC(G_STAN_THREAD)"
		IgnoredGGcode(7) = ":C: GC(G_ABS)"
		IgnoredGGcode(8) = ":C: GC(G_INC)"
		IgnoredGGcode(9) = ":C: GC(G_COMP_OFF)"
		IgnoredGGcode(10) = ":C: GC(G_COMP_LEFT)"
		IgnoredGGcode(11) = ":C: GC(G_COMP_RIGHT)"
		IgnoredGGcode(12) = ":C: GC(G_ENGLISH)"
		IgnoredGGcode(13) = ":C: GC(G_METRIC)"
		IgnoredGGcode(14) = ":C: GC(G_DWELL)"
		IgnoredGGcode(15) = ":C: GC(G_FINISH_CYCLE)"
		IgnoredGGcode(16) = ":C: GC(G_TURN_CYCLE)"
		IgnoredGGcode(17) = ":C: GC(G_FACE_CYCLE)"
		IgnoredGGcode(18) = ":C: GC(G_DRILL_CYCLE)"
		IgnoredGGcode(19) = ":C: GC(G_GROOVE_CYCLE)"
		IgnoredGGcode(20) = ":C: GC(G_THREAD_CYCLE)"
		IgnoredGGcode(21) = ":C: GC(G_HOME)"
		IgnoredGGcode(22) = ":C: GC(G_SFPM)"
		IgnoredGGcode(23) = ":C: GC(G_RPM)"
		IgnoredGGcode(24) = ":C: GC(G_FPR)"
		IgnoredGGcode(25) = ":C: GC(G_FPM)"
		IgnoredGGcode(26) = ":C: GC(G_PRESET)"
		
	End Sub
	
	''' <summary>
	''' Fills IgnoredMMcode(1) to (17) in the same way; slot 0 is left untouched.
	''' </summary>
	Sub IgnoredMcode()
		
		IgnoredMMcode(1) = ":C: MC(M_STOP)"
		IgnoredMMcode(2) = ":C: MC(M_OPT_STOP)"
		IgnoredMMcode(3) = ":C: MC(M_PROG_END)"
		IgnoredMMcode(4) = ":C: MC(M_SPIN_CW)"
		IgnoredMMcode(5) = ":C: MC(M_SPIN_CCW)"
		IgnoredMMcode(6) = ":C: MC(M_SPIN_STOP)"
		IgnoredMMcode(7) = ":C: MC(M_TOOL_CHANGE)"
		IgnoredMMcode(8) = ":C: MC(M_COOL_ON)"
		IgnoredMMcode(9) = ":C: MC(M_COOL_OFF)"
		IgnoredMMcode(10) = ":C: MC(M_CW_FLOOD)"
		IgnoredMMcode(11) = ":C: MC(M_CCW_FLOOD)"
		IgnoredMMcode(12) = ":C: MC(M_ORIENT)"
		IgnoredMMcode(13) = ":C: MC(M_END_PROG)"
		IgnoredMMcode(14) = ":C: MC(M_SUB_CALL)"
		IgnoredMMcode(15) = ":C: MC(M_SUB_END)"
		IgnoredMMcode(16) = ":C: MC(M_PARTS_IN)"
		IgnoredMMcode(17) = ":C: MC(M_PARTS_OUT)"
		
	End Sub

End Class
