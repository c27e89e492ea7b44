' Loads a lathe post file into the form's lathe controls. For each operation kind it reopens the
' file named by PostName on channel 1, scans for that kind's exact :OPERID= header, then reads the
' block below it until :OPEREND or a line cap. Each block line is compared with a fixed slice of
' PostActual, or with literal :OPERLIST= lines for the spindle and setup blocks, to tick check
' boxes. Each line not found in IgnoredOperQuestions is appended to that kind's text field, such
' as Drill or Rough. Most kinds set OperType and call InsertOper as soon as their header is found,
' and the shared Section field holds the current line throughout.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Takes no arguments and returns nothing; its results are the check box states, the enabled
	''' frames and the text fields emptied below. Every section is searched for again from the top
	''' of the file, so the kinds may appear in any order in the post file.
	''' </summary>
	Public Sub InsertLathe()

        ' Runs before any scan because every block below filters its lines against
        ' IgnoredOperQuestions(0) to IgnoredOperQuestions(28), so all 29 of those slots must exist
        ' when the first scan starts.
        Ignored_Oper_Questions()
		
		' The eleven text fields are emptied here and nowhere else in this method. The scans below
		' only append to them, so without this reset a second call would keep the previous post's
		' lines ahead of the new ones.
		Drill = ""
		Profile = ""
		Rough = ""
		Groove = ""
		Thread = ""
		Misc = ""
		Cutoff = ""
		Bar = ""
		Tail = ""
		LatheSpindleOp = ""
		LatheOperSetup = ""
		
		' Channel 1 is closed first so that the open on the next line gets a free file number;
		' every later scan reuses the same number and closes it before reopening.
		FileClose(1)
		' Input mode starts reading at the first line. PostName must name a readable file, because
		' nothing in this method handles an error from the open.
		FileOpen(1, PostName, OpenMode.Input)
        
		' Cleared before the scan so that, if the file has no drilling header at all, all sixteen
		' drilling boxes end unchecked rather than keeping the state left by an earlier post.
		chkDrillToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillTappingCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkDrillXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		' x counts the lines read inside one section and y indexes the lookup arrays. adder is a
		' 1/0 flag that says whether the current line is kept or dropped.
		Dim x, y As Integer
		Dim adder As Short
		
		' Outer scan: every line is read into the shared Section field, and lines outside the
		' drilling section are read and discarded until the header matches.
		Do While EOF(1) = False
			Section = LineInput(1)
			' The header test is a whole-line equality, so a header with extra leading or trailing
			' spaces does not count and its section is skipped.
			If Section = ":OPERID=LATHE_DRILLING" Then
				' OperType is set before InsertOper is called, so InsertOper runs with "Drill" in
				' that field while the drilling header is the current line.
				OperType = "Drill"
				InsertOper()
                
				' The boxes are cleared again on each header hit. Drill itself is not cleared
				' here, so when a second drilling header is read, lines from both sections stay in
				' Drill.
				chkDrillToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillTappingCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkDrillXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				' At most 20 lines are read per section, and the :OPEREND line counts toward them.
				' If a section is longer, the For ends and the outer Do resumes looking for the id
				' header, so the rest of that section is skipped. If another matching header
				' follows, its block is read and the boxes are reset again. If the file ends
				' inside these 20 lines before :OPEREND, the For ends there and so does the scan.
				For x = 1 To 20
					' Checked before each read so that LineInput is never called at end of file;
					' the For then ends with whatever lines were already gathered.
					If EOF(1) Then Exit For
					Section = LineInput(1)
					' Exit Do leaves the outer scan as well, so once a drilling section closes
					' with :OPEREND no later drilling header is looked for. The :OPEREND line
					' itself is neither matched against a box nor appended.
					If Section = ":OPEREND" Then Exit Do
                    
					' Only the If whose y equals the loop counter can fire on each pass, so in
					' effect box number y is checked when the line equals PostActual(y + 49).
					' Drilling therefore uses slots 50 to 65. Example: a line equal to
					' PostActual(52) ticks chkDrillAbsInc when y = 2. A box checked here is never
					' unchecked within the same section, and a line equal to several slots ticks
					' each matching box.
					For y = 1 To 16
                        ' y = 1 maps to PostActual(50), the lowest drilling slot. The order of
                        ' these sixteen Ifs must follow the order of the slots, since the offset
                        ' is shared by every line.
                        If y = 1 Then If Section = PostActual(y + 49) Then chkDrillToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 49) Then chkDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 49) Then chkDrillCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 49) Then chkDrillSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 49) Then chkDrillDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 49) Then chkDrillToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 49) Then chkDrillTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 49) Then chkDrillChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 49) Then chkDrillTappingCycle.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 49) Then chkDrillPartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 49) Then chkDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 49) Then chkDrillWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 49) Then chkDrillZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 49) Then chkDrillXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 49) Then chkDrillZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        ' y = 16 reaches PostActual(65), the highest drilling slot, which sits
                        ' directly below the first profiling slot.
                        If y = 16 Then If Section = PostActual(y + 49) Then chkDrillXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    ' adder is set to 1 at the top of each pass and dropped to 0 only on a match,
                    ' after which Exit For stops the search. When none of the 29 entries match,
                    ' adder is still 1 from the last pass. A line that ticked a box above is still
                    ' appended unless it also appears in the ignore list.
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Each kept line is followed by vbNewLine, so a non-empty Drill always ends
                    ' with a line break. One section adds at most 19 lines, because the cap of 20
                    ' includes :OPEREND.
                    If adder = 1 Then Drill = Drill & Section & vbNewLine
                Next x
				
			End If
		Loop 
		' The channel must be closed here because the next FileOpen reuses channel 1, and opening
		' a file number that is already in use raises an error.
		FileClose(1)
        
		' Reopening starts again at the first line, so the profiling section is found whether it
		' comes before or after the drilling one.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Profiling has one box more than the grooving, threading, misc and cutoff sets:
		' chkProfileMachineComp, in second place, which moves each later profiling box up one slot
		' in the mapping below.
		chkProfileToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfilePartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkProfileXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		' The same scan as for drilling, but the lines are matched against the profiling header.
		Do While EOF(1) = False
			Section = LineInput(1)
			' As with drilling, only an exact whole-line match opens the section.
			If Section = ":OPERID=LATHE_PROFILING" Then
				' InsertOper is called with OperType "Profile" while the profiling header is the
				' current line.
				OperType = "Profile"
				InsertOper()
                
				' Clearing again on a repeated header keeps only the latest section's ticks, but
				' Profile keeps the lines from every section read.
				chkProfileToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfilePartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkProfileXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				' The same cap of 20 lines as drilling, with :OPEREND counted among them and
				' ending the whole profiling scan.
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					' Profiling uses PostActual(66) to PostActual(81): y runs from 1 to 16 with
					' offset 65, so its slots begin right after drilling's last slot, 65. Example:
					' a line equal to PostActual(67) ticks chkProfileMachineComp when y = 2.
					For y = 1 To 16
                        If y = 1 Then If Section = PostActual(y + 65) Then chkProfileToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 65) Then chkProfileMachineComp.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 65) Then chkProfileAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 65) Then chkProfileCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 65) Then chkProfileSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 65) Then chkProfileDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 65) Then chkProfileToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 65) Then chkProfileTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 65) Then chkProfileChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 65) Then chkProfilePartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 65) Then chkProfileWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 65) Then chkProfileWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 65) Then chkProfileZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 65) Then chkProfileXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 65) Then chkProfileZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 16 Then If Section = PostActual(y + 65) Then chkProfileXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    ' The same ignore filter as drilling: all 29 entries are checked, and the
                    ' first match drops the line.
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Kept lines build Profile in file order, with one vbNewLine after each line.
                    If adder = 1 Then Profile = Profile & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		' A fresh open for roughing; the previous handle was closed just above.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Roughing has seventeen boxes, the profiling set plus chkRoughPathType in third place.
		chkRoughToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughPathType.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkRoughXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		' Same outer scan, now looking for the roughing header.
		Do While EOF(1) = False
			Section = LineInput(1)
            If Section = ":OPERID=LATHE_ROUGHING" Then
                OperType = "Rough"
                ' InsertOper sees OperType "Rough" for this section.
                InsertOper()

                chkRoughToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughMachineComp.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughPathType.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRoughXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked

                ' Up to 20 lines per roughing section, as in the blocks above.
                For x = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do

                    ' Seventeen boxes, so y runs to 17. With offset 81, roughing uses
                    ' PostActual(82) to PostActual(98). Example: y = 3 compares the line with
                    ' PostActual(84) for chkRoughPathType, and y = 17 reaches PostActual(98) for
                    ' chkRoughXGuageLength.
                    For y = 1 To 17
                        If y = 1 Then If Section = PostActual(y + 81) Then chkRoughToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 81) Then chkRoughMachineComp.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 81) Then chkRoughPathType.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 81) Then chkRoughAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 81) Then chkRoughCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 81) Then chkRoughSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 81) Then chkRoughDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 81) Then chkRoughToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 81) Then chkRoughTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 81) Then chkRoughChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 81) Then chkRoughPartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 81) Then chkRoughWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 81) Then chkRoughWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 81) Then chkRoughZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 81) Then chkRoughXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 16 Then If Section = PostActual(y + 81) Then chkRoughZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 17 Then If Section = PostActual(y + 81) Then chkRoughXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y

                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y

                    ' Lines not in the ignore list accumulate in Rough, including the lines that
                    ' ticked a box.
                    If adder = 1 Then Rough = Rough & Section & vbNewLine
                Next x

            End If
        Loop
        FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		' Grooving has fifteen boxes: no machine comp and no path type, so its mapping is two
		' entries shorter than roughing's.
		chkGrooveToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGroovePartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGrooveXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do While EOF(1) = False
			Section = LineInput(1)
			' Grooving, threading, misc and cutoff all pass "Standard" as OperType, so InsertOper
			' gets the same type for these four kinds.
			If Section = ":OPERID=LATHE_GROOVING" Then
				OperType = "Standard"
				InsertOper()
                
				chkGrooveToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGroovePartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkGrooveXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				' 20-line cap, and Exit Do on the first :OPEREND, as before.
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					' Offset 98 gives slots 99 to 113, starting directly after roughing's last
					' slot, 98. Example: y = 15 checks chkGrooveXGuageLength against
					' PostActual(113).
					For y = 1 To 15
                        If y = 1 Then If Section = PostActual(y + 98) Then chkGrooveToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 98) Then chkGrooveAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 98) Then chkGrooveCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 98) Then chkGrooveSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 98) Then chkGrooveDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 98) Then chkGrooveToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 98) Then chkGrooveTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 98) Then chkGrooveChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 98) Then chkGroovePartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 98) Then chkGrooveWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 98) Then chkGrooveWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 98) Then chkGrooveZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 98) Then chkGrooveXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 98) Then chkGrooveZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 98) Then chkGrooveXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Kept grooving lines are appended to Groove with a line break after each.
                    If adder = 1 Then Groove = Groove & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		' Threading is scanned from the top again on the same channel number.
		FileOpen(1, PostName, OpenMode.Input)
		
		chkThreadToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkThreadXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do While EOF(1) = False
			Section = LineInput(1)
			' Threading header; its block is read exactly like the grooving one.
			If Section = ":OPERID=LATHE_THREADING" Then
				' "Standard" again, the same OperType value as grooving.
				OperType = "Standard"
				InsertOper()
                
				chkThreadToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkThreadXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					' Threading takes slots 114 to 128 with offset 113. Its box order matches
					' grooving's, so the same y ticks the corresponding Thread box, for example y
					' = 3 compares PostActual(116) for chkThreadCoolant.
					For y = 1 To 15
                        If y = 1 Then If Section = PostActual(y + 113) Then chkThreadToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 113) Then chkThreadAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 113) Then chkThreadCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 113) Then chkThreadSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 113) Then chkThreadDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 113) Then chkThreadToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 113) Then chkThreadTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 113) Then chkThreadChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 113) Then chkThreadPartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 113) Then chkThreadWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 113) Then chkThreadWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 113) Then chkThreadZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 113) Then chkThreadXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 113) Then chkThreadZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 113) Then chkThreadXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Thread collects the kept threading lines.
                    If adder = 1 Then Thread = Thread & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		chkMiscToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkMiscXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do While EOF(1) = False
			Section = LineInput(1)
			' Misc header; only this exact text opens the section.
			If Section = ":OPERID=LATHE_MISC" Then
				OperType = "Standard"
				InsertOper()
                
				chkMiscToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMiscXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					' Offset 128 gives slots 129 to 143, in the same fifteen-box order as grooving
					' and threading; y = 1 compares PostActual(129).
					For y = 1 To 15
                        If y = 1 Then If Section = PostActual(y + 128) Then chkMiscToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 128) Then chkMiscAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 128) Then chkMiscCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 128) Then chkMiscSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 128) Then chkMiscDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 128) Then chkMiscToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 128) Then chkMiscTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 128) Then chkMiscChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 128) Then chkMiscPartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 128) Then chkMiscWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 128) Then chkMiscWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 128) Then chkMiscZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 128) Then chkMiscXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 128) Then chkMiscZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 128) Then chkMiscXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Misc gets the kept lines of this section, one per line break.
                    If adder = 1 Then Misc = Misc & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		chkCutoffToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCutoffXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do While EOF(1) = False
			Section = LineInput(1)
			' Cutoff header, handled like the other "Standard" kinds.
			If Section = ":OPERID=LATHE_CUTOFF" Then
				OperType = "Standard"
				InsertOper()
                
				chkCutoffToolTipCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffSpindleRange.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffDirectRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffToolOffset.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffPartsCatcher.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoffXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					' Offset 144 gives slots 145 to 159, so PostActual(144) is not compared by any
					' block in this method. Example: y = 6 compares PostActual(150) for
					' chkCutoffToolOffset.
					For y = 1 To 15
                        If y = 1 Then If Section = PostActual(y + 144) Then chkCutoffToolTipCenter.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 2 Then If Section = PostActual(y + 144) Then chkCutoffAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 3 Then If Section = PostActual(y + 144) Then chkCutoffCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 4 Then If Section = PostActual(y + 144) Then chkCutoffSpindleRange.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 5 Then If Section = PostActual(y + 144) Then chkCutoffDirectRPM.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 6 Then If Section = PostActual(y + 144) Then chkCutoffToolOffset.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 7 Then If Section = PostActual(y + 144) Then chkCutoffTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 8 Then If Section = PostActual(y + 144) Then chkCutoffChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 9 Then If Section = PostActual(y + 144) Then chkCutoffPartsCatcher.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 10 Then If Section = PostActual(y + 144) Then chkCutoffWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 11 Then If Section = PostActual(y + 144) Then chkCutoffWorkSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 12 Then If Section = PostActual(y + 144) Then chkCutoffZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 13 Then If Section = PostActual(y + 144) Then chkCutoffXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 14 Then If Section = PostActual(y + 144) Then chkCutoffZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        If y = 15 Then If Section = PostActual(y + 144) Then chkCutoffXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Cutoff gets the kept cutoff lines.
                    If adder = 1 Then Cutoff = Cutoff & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		' The bar set is a different list of fifteen boxes (rapid, depth, pullout, feed, dwell and
		' so on) rather than the tool-tip set used by the cutting kinds.
		chkBarXRapid.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarXDepth.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarZRapid.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarZDepth.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarZPullout.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarFeed.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarTool.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarType.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkBarXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do While EOF(1) = False
			Section = LineInput(1)
			' This header is mixed case and contains a space, unlike the LATHE_ headers, and still
			' has to match the whole line exactly.
			If Section = ":OPERID=Bar Puller" Then
				' OperType "Bar" is in place when InsertOper runs for this section.
				OperType = "Bar"
				InsertOper()
                
				chkBarXRapid.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarXDepth.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarZRapid.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarZDepth.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarZPullout.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarFeed.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarTool.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarType.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarTurretRotation.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarChuckPressure.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarZToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarXToolChangePos.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarZGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkBarXGuageLength.CheckState = System.Windows.Forms.CheckState.Unchecked
                
				For x = 1 To 20
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
                    
					For y = 1 To 15
                        ' Bar adds a second test: the line must equal InsOper(y) as well as
                        ' PostActual(y + 159), slots 160 to 174, so a box is checked only where
                        ' both arrays hold that same text at the matching positions. Example: for
                        ' chkBarZRapid, y = 3, the line must equal both InsOper(3) and
                        ' PostActual(162). InsOper is read at indices 1 to 15.
                        If Section = InsOper(y) Then
                            If y = 1 Then If Section = PostActual(y + 159) Then chkBarXRapid.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 2 Then If Section = PostActual(y + 159) Then chkBarXDepth.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 3 Then If Section = PostActual(y + 159) Then chkBarZRapid.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 4 Then If Section = PostActual(y + 159) Then chkBarZDepth.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 5 Then If Section = PostActual(y + 159) Then chkBarZPullout.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 6 Then If Section = PostActual(y + 159) Then chkBarFeed.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 7 Then If Section = PostActual(y + 159) Then chkBarTool.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 8 Then If Section = PostActual(y + 159) Then chkBarDwell.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 9 Then If Section = PostActual(y + 159) Then chkBarType.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 10 Then If Section = PostActual(y + 159) Then chkBarTurretRotation.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 11 Then If Section = PostActual(y + 159) Then chkBarChuckPressure.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 12 Then If Section = PostActual(y + 159) Then chkBarZToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 13 Then If Section = PostActual(y + 159) Then chkBarXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 14 Then If Section = PostActual(y + 159) Then chkBarZGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                            If y = 15 Then If Section = PostActual(y + 159) Then chkBarXGuageLength.CheckState = System.Windows.Forms.CheckState.Checked
                        End If
                    Next y
                    
                    For y = 0 To 28
                        adder = 1
						If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
					Next y
                    
                    ' Bar keeps every non-ignored line, whether or not it passed both tests above.
                    If adder = 1 Then Bar = Bar & Section & vbNewLine
                Next x
				
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
        
		' Tailstock has a single box, which starts unchecked so that it stays off when the file
		' has no tailstock header.
		chkTailStock.CheckState = System.Windows.Forms.CheckState.Unchecked
        
		Do While EOF(1) = False

            Section = LineInput(1)
            
			' Tailstock neither sets OperType nor calls InsertOper; it only ticks its box and
			' collects lines into Tail.
			If Section = ":OPERID=Tailstock" Then
                
				chkTailStock.CheckState = System.Windows.Forms.CheckState.Unchecked
                
                ' The cap here is 10 lines, :OPEREND included, so a longer tailstock section is
                ' cut after 10 lines and the scan goes on looking for another header.
                For x = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do

                    ' A loop that runs once: only PostActual(175), the slot after bar's last one,
                    ' is compared.
                    For y = 175 To 175
                        If Section = PostActual(y) Then chkTailStock.CheckState = System.Windows.Forms.CheckState.Checked
                    Next y
                    For y = 0 To 28
                        adder = 1
                        If Section = IgnoredOperQuestions(y) Then
                            adder = 0
                            Exit For
                        End If
                    Next y
                    ' Tail is not cleared when a header repeats, so it keeps the lines from every
                    ' tailstock section read.
                    If adder = 1 Then Tail = Tail & Section & vbNewLine
                Next x
                
			End If
            
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		' The four spindle-op boxes start unchecked; they are ticked below only by exact literal
		' lines.
		chkTurnSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While EOF(1) = False
			Section = LineInput(1)
			' This block has no OperType or InsertOper step, and it has the shorter 10-line cap.
			If Section = ":OPERID=LATHE_SPINDLE_OP" Then
				chkTurnSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Unchecked
				' The frame is enabled only when the header is found. Nothing in this method
				' disables it, so without a header it keeps whatever state it already had.
				fraSubSpindleOperations.Enabled = True
				For x = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					' This block and the setup block compare lines with literal :OPERLIST= strings
					' instead of PostActual slots, so a line that differs from the literal in any
					' character leaves its box unchecked.
					If Section = ":OPERLIST=work coord" Then chkTurnSubSpindleWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=sub work coord" Then chkTurnSubSpindleSubWork.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkTurnSubSpindleCoolant.CheckState = System.Windows.Forms.CheckState.Checked
					' The spindle code line ticks the spindle direction box; there is no abs inc
					' box for this kind.
					If Section = ":OPERLIST=spindle code" Then chkTurnSubSpindleSpindleDirection.CheckState = System.Windows.Forms.CheckState.Checked
					
					For y = 0 To 28
						adder = 1
						If Section = IgnoredOperQuestions(y) Then
							adder = 0
							Exit For
						End If
					Next y
					' LatheSpindleOp collects the kept lines, including the four literal option
					' lines unless they are in the ignore list.
					If adder = 1 Then LatheSpindleOp = LatheSpindleOp & Section & vbNewLine
				Next x
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		chkTurnSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkTurnSetupCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
		' The setup box starts unchecked and disabled, so it becomes usable only when the file has
		' the setup header. Checked and CheckState are two views of the same state, so setting
		' Checked here agrees with the CheckState calls used elsewhere.
		chkTurnMillOperSetup.Checked = False
		chkTurnMillOperSetup.Enabled = False
		Do While EOF(1) = False
			Section = LineInput(1)
			If Section = ":OPERID=LATHE_OPER_SETUP" Then
				' The setup header checks and enables the box together, so its ticked state
				' reflects whether the section exists.
				chkTurnMillOperSetup.Checked = True
				chkTurnMillOperSetup.Enabled = True
				chkTurnSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTurnSetupCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				' As with the spindle frame, this method only enables the frame and never disables
				' it.
				fraMillTurnSetupOperations.Enabled = True
                
				For x = 1 To 10
					If EOF(1) Then Exit For
					Section = LineInput(1)
					If Section = ":OPEREND" Then Exit Do
					' The work coord, sub work coord and coolant literals match the spindle-op
					' ones, but each block reads its own section, so a line ticks only the box of
					' the section it sits in.
					If Section = ":OPERLIST=abs inc" Then chkTurnSetupAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=work coord" Then chkTurnSetupWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=sub work coord" Then chkTurnSetupSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
					If Section = ":OPERLIST=coolant" Then chkTurnSetupCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                    
					For y = 0 To 28
						adder = 1
						If Section = IgnoredOperQuestions(y) Then
							adder = 0
							Exit For
						End If
					Next y
					' LatheOperSetup collects the kept setup lines, at most 9 per header.
					If adder = 1 Then LatheOperSetup = LatheOperSetup & Section & vbNewLine
				Next x
			End If
		Loop 
		FileClose(1)

        ' Both stop boxes are reset before this scan, so they are checked only when the header is found.
        chkProgramStop.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkOptionalStop.CheckState = System.Windows.Forms.CheckState.Unchecked
        FileOpen(1, PostName, OpenMode.Input)
		' The scan reads lines only until the stop header is found; no section lines are read
		' after it.
		Do While EOF(1) = False
            Section = LineInput(1)
            
            ' Left takes the first 25 characters, exactly the length of ":OPERID=Post Program
            ' Stop", so this is a prefix test: a header with more text after it still matches. A
            ' shorter line is returned whole by Left and cannot match.
            If Microsoft.VisualBasic.Left(Section, 25) = ":OPERID=Post Program Stop" Then
                ' Both stop boxes are set together from the one header. If the header is absent
                ' they stay unchecked from the reset before the scan.
                chkProgramStop.CheckState = System.Windows.Forms.CheckState.Checked
                chkOptionalStop.CheckState = System.Windows.Forms.CheckState.Checked
                ' Exit Do stops at the first match, and no lines of this section are read or
                ' stored in any field.
                Exit Do
            End If
        Loop
        
        ' Reached both after a match and at end of file, so channel 1 is closed whichever way the
        ' scan ended.
        FileClose(1)
		
	End Sub
End Class
