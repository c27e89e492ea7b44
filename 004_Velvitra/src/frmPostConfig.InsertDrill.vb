' Rebuilds the drilling-cycle settings on the form from the file named by PostName. For each of
' thirteen operation subtypes, it reads the file from the start and finds the exact line
' ":OPERSUB=<subtype>". It ticks the check boxes whose paired PostActual entries appear among the
' lines that follow, and joins those lines into one shared string per subtype. Every pass reuses
' file number 1, so each pass must close it before the next FileOpen, and the Finally closes it
' when a pass throws. IgnoredOperQuestions must be filled by Ignored_Oper_Questions before any
' pass runs, and all thirteen strings are emptied first because the passes only append to them.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Call after PostName and PostActual hold their values. The method returns nothing. Its
	''' results are the check states of thirteen check box arrays and thirteen strings, where each
	''' string holds a block's kept lines, each followed by vbCrLf. An error from opening or reading
	''' the file is not caught here. The Finally closes file number 1 and the error reaches the
	''' caller, so passes that already ran keep their results and the strings of later passes stay
	''' empty.
	''' </summary>
	Public Sub InsertDrill()
		
		' Position in IgnoredOperQuestions during the filter search, from 0 to 7.
		Dim Index1 As Integer
		' Counts body lines read after a header, from 1 to at most 10.
		Dim Count As Integer
        ' 1 keeps the current line and 0 drops it. It is set back to 1 before each comparison, so
        ' a line is kept unless one of the eight ignored entries equals it.
        Dim IgnoreIt As Short
		
		' Must run first, because every pass below compares lines with IgnoredOperQuestions(0)
		' through (7).
		Ignored_Oper_Questions()
		
		' Emptied here because each pass only appends. Without this, a second call would repeat
		' every block after the text from the first call.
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
		
		' There is no Catch. The Try only makes sure file number 1 is closed when FileOpen fails,
		' for example when PostName names no file, or when a read throws. The error then goes on
		' to the caller.
		Try
		' Each subtype gets its own open so its scan starts at the first line. The thirteen blocks
		' can therefore appear in any order in the file.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Cleared before scanning so that, when the header never appears, the boxes end clear and
		' Drill stays empty instead of keeping the state from an earlier file.
		chkDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		' Outer scan. It reads line by line and reacts only to the exact header text; lines
		' outside the block are passed over.
		Do Until EOF(1)
			' Section is not declared in this method, so after the call it still holds the last
			' line read.
			Section = LineInput(1)
			If Section = ":OPERSUB=DRILLING" Then
				' Cleared again on finding the header. If the same header appears twice and the
				' first block ran past ten lines without :OPEREND, the boxes show only the later
				' block, while Drill keeps lines from both blocks.
				chkDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				' Reads at most ten lines after the header. Example: a block of twelve body lines
				' and then :OPEREND keeps only the first ten. The outer loop then reads lines
				' eleven, twelve and :OPEREND as ordinary lines, and the pass ends at end of file
				' rather than at the label.
				For Count = 1 To 10
					' Keeps LineInput from reading past the end when the file stops inside a
					' block.
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' The end marker leaves both loops at once and is never appended to Drill.
					' Exit For alone would return to the outer Do, which would go on scanning for
					' another header. As written, the first block closed by :OPEREND ends the
					' pass.
					If Section = ":OPEREND" Then GoTo OperDrillDone
					' Each box is paired with one PostActual entry, here 42 to 46. A body line
					' equal to that entry ticks the box. The five tests are independent, so one
					' line ticks every box whose entry it equals, and a ticked box stays ticked
					' for the rest of the block.
					If Section = PostActual(42) Then chkDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(43) Then chkDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(44) Then chkDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(45) Then chkDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(46) Then chkDrill(5).CheckState = System.Windows.Forms.CheckState.Checked
					' Linear search over the eight ignored lines. Exit For stops at the first
					' match with IgnoreIt left at 0.
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					' A line that ticked a box is still appended unless it is also ignored.
					' Example: with body lines A, B and C, where B is in IgnoredOperQuestions,
					' Drill becomes A & vbCrLf & C & vbCrLf.
					If IgnoreIt = 1 Then
						Drill = Drill & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
' Reached either by the :OPEREND jump or when the outer loop hits end of file. Both paths need
' this close before file number 1 is opened again.
OperDrillDone: 
		FileClose(1)
		
		' Spot drilling follows the same steps, with six boxes paired with PostActual 47 through
		' 52, and its kept lines go into Spot.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=SPOT_DRILLING" Then
				chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' As in the drilling pass, the marker itself is not stored, and any later
					' spot-drilling block is not read.
					If Section = ":OPEREND" Then GoTo OperSpotDrillDone
					If Section = PostActual(47) Then chkSpotDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(48) Then chkSpotDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(49) Then chkSpotDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(50) Then chkSpotDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(51) Then chkSpotDrill(5).CheckState = System.Windows.Forms.CheckState.Checked
					' The sixth box makes this block's pairs run to PostActual(52), one more than
					' the drilling block.
					If Section = PostActual(52) Then chkSpotDrill(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						' Lines are stored in file order, so Spot keeps the block's line order
						' minus the ignored lines.
						Spot = Spot & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperSpotDrillDone: 
		FileClose(1)
		
		' Pecking has five boxes paired with PostActual 53 through 57, and its result goes into
		' Peck.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=PECKING" Then
				chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Jumping to the label skips the rest of the file for this pass only. The next
					' pass reopens the file and starts from the top.
					If Section = ":OPEREND" Then GoTo OperPeckingDone
					If Section = PostActual(53) Then chkPeckDrill(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(54) Then chkPeckDrill(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(55) Then chkPeckDrill(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(56) Then chkPeckDrill(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(57) Then chkPeckDrill(5).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						Peck = Peck & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperPeckingDone: 
		FileClose(1)
		
		' Tapping has six boxes paired with PostActual 58 through 63, and its result goes into
		' Tap.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=TAPPING" Then
				chkTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' A tapping block that closes before ten lines stops here, so a shorter block
					' never touches lines that belong to the next block.
					If Section = ":OPEREND" Then GoTo OperTapDone
					If Section = PostActual(58) Then chkTap(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(59) Then chkTap(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(60) Then chkTap(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(61) Then chkTap(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(62) Then chkTap(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(63) Then chkTap(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						Tap = Tap & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperTapDone: 
		FileClose(1)
		
		' Boring has five boxes paired with PostActual 64 through 68, and its result goes into
		' Bore.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=BORING" Then
				chkBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' The label jumped to belongs to this pass. Jumping to another pass's label
					' would skip this pass's close, and the next FileOpen on number 1 would fail.
					If Section = ":OPEREND" Then GoTo OperBoringDone
					If Section = PostActual(64) Then chkBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(65) Then chkBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(66) Then chkBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(67) Then chkBore(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(68) Then chkBore(5).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						Bore = Bore & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperBoringDone: 
		FileClose(1)
		
		' High-speed pecking uses chkSpeedPeck with PostActual 69 through 73 and fills FastPeck.
		' Running before the variable-pecking pass changes nothing, since each pass reads the
		' whole file on its own.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1)
			' A header such as ":OPERSUB=PECKING" does not match here, because the comparison is
			' on the whole line, so the pecking and high-speed pecking blocks stay apart.
			If Section = ":OPERSUB=HIGH_SPEED_PECKING" Then
				chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperFastPeckDone
					If Section = PostActual(69) Then chkSpeedPeck(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(70) Then chkSpeedPeck(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(71) Then chkSpeedPeck(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(72) Then chkSpeedPeck(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(73) Then chkSpeedPeck(5).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						FastPeck = FastPeck & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperFastPeckDone: 
		FileClose(1)
		
		' Variable pecking uses chkVarPeck with PostActual 74 through 78, and its result goes into
		' VarPeck.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=VARIABLE_PECKING" Then
				chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperVarPeckDone
					If Section = PostActual(74) Then chkVarPeck(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(75) Then chkVarPeck(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(76) Then chkVarPeck(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(77) Then chkVarPeck(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(78) Then chkVarPeck(5).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						VarPeck = VarPeck & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperVarPeckDone: 
		FileClose(1)
		
		' Reverse tapping uses six chkRevTap boxes paired with PostActual 79 through 84, and its
		' result goes into RevTap.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			' The whole-line match keeps this header apart from ":OPERSUB=TAPPING", which the
			' tapping pass already read.
			If Section = ":OPERSUB=REVERSE_TAPPING" Then
				chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperRevTapDone
					If Section = PostActual(79) Then chkRevTap(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(80) Then chkRevTap(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(81) Then chkRevTap(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(82) Then chkRevTap(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(83) Then chkRevTap(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(84) Then chkRevTap(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						RevTap = RevTap & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperRevTapDone: 
		FileClose(1)
		
		' Reaming has five boxes paired with PostActual 85 through 89, and its result goes into
		' Ream.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkReam(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReam(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=REAMING" Then
				chkReam(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperReamDone
					If Section = PostActual(85) Then chkReam(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(86) Then chkReam(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(87) Then chkReam(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(88) Then chkReam(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(89) Then chkReam(5).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						Ream = Ream & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperReamDone: 
		FileClose(1)
		
		' Reaming dwell has six boxes paired with PostActual 90 through 95, and its result goes
		' into ReamDwell.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=REAMING_DWELL" Then
				chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperReamDwellDone
					If Section = PostActual(90) Then chkReamDwell(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(91) Then chkReamDwell(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(92) Then chkReamDwell(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(93) Then chkReamDwell(4).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(94) Then chkReamDwell(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(95) Then chkReamDwell(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						ReamDwell = ReamDwell & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperReamDwellDone: 
		FileClose(1)
		
		' Bore dwell has six boxes paired with PostActual 96 through 101, and its result goes into
		' BoreDwell.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=BORE_DWELL" Then
				chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then GoTo OperBoreDwellDone
					If Section = PostActual(96) Then chkBoreDwell(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(97) Then chkBoreDwell(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(98) Then chkBoreDwell(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(99) Then chkBoreDwell(4).CheckState = System.Windows.Forms.CheckState.Checked
					' Index 100 pairs with the fifth box, in the same order as the other passes:
					' box n pairs with the block's first entry plus n minus 1.
					If Section = PostActual(100) Then chkBoreDwell(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(101) Then chkBoreDwell(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						BoreDwell = BoreDwell & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperBoreDwellDone: 
		FileClose(1)
		
		' Back boring resets or sets only elements 1, 2, 3, 5 and 6 of chkBackBore, paired with
		' PostActual 102 to 104 and 106 to 107. This method leaves element 4 and PostActual(105)
		' alone, so element 4 keeps whatever state it had.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=BACK_BORING" Then
				chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Same early exit as the other passes: the marker line is dropped and the
					' label's close runs.
					If Section = ":OPEREND" Then GoTo OperBackBoreDone
					If Section = PostActual(102) Then chkBackBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(103) Then chkBackBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(104) Then chkBackBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					' The index jumps from 104 to 106 here, matching the jump from box 3 to box 5.
					If Section = PostActual(106) Then chkBackBore(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(107) Then chkBackBore(6).CheckState = System.Windows.Forms.CheckState.Checked
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						BackBore = BackBore & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
OperBackBoreDone: 
		FileClose(1)
		
		' Fine boring, like back boring, uses only elements 1, 2, 3, 5 and 6, paired with
		' PostActual 108 to 110 and 112 to 113. Element 4 and PostActual(111) are not touched.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
		chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do Until EOF(1)
			Section = LineInput(1)
			If Section = ":OPERSUB=FINE_BORING" Then
				chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Unchecked
				For Count = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Exit Do leaves both the inner For and the outer Do. No close follows inside
					' the Try, so the Finally is what closes the file for this last pass.
					If Section = ":OPEREND" Then Exit Do
					If Section = PostActual(108) Then chkFineBore(1).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(109) Then chkFineBore(2).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(110) Then chkFineBore(3).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(112) Then chkFineBore(5).CheckState = System.Windows.Forms.CheckState.Checked
					If Section = PostActual(113) Then chkFineBore(6).CheckState = System.Windows.Forms.CheckState.Checked
					' Same eight-entry filter as the other passes, so the ignored lines are the
					' same for every subtype.
					For Index1 = 0 To 7
						IgnoreIt = 1
						If Section = IgnoredOperQuestions(Index1) Then
							IgnoreIt = 0
							Exit For
						End If
					Next Index1
					If IgnoreIt = 1 Then
						FineBore = FineBore & Section & vbCrLf
					End If
				Next Count
			End If
		Loop 
		Finally
			' Runs on every exit from the Try, whether normal or by error. On the normal path it
			' is the only close for the fine-boring pass. For the earlier passes it matters only
			' when one of them threw while file number 1 was open.
			FileClose(1)
		End Try
	End Sub
End Class
