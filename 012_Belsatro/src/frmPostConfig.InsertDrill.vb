' Loads the fourteen drilling, tapping, boring and reaming cycle sections of the post file named
' by PostName into the form, setting checkboxes and building a text string for each cycle from its
' section body. The same pattern repeats once per cycle: each pass reopens file number 1 from the
' top, looks for a ":OPERSUB=" header line, then reads up to 20 following lines until ":OPEREND".
' Each body line is compared with that cycle's ten-slot band of MillPostActual (111 onward for
' drilling, 121 for spot drilling, and so on up to 241 for reaming) to tick checkboxes. The line
' is then appended to the cycle's string field unless it equals one of IgnoredMillOperQuestions(0)
' to (12). Ignored_Mill_Oper_Questions is called before the first scan, and all string fields are
' emptied up front because the scans only ever append to them.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Reads PostName fourteen times in a row, once per cycle. Each pass is self-contained, with
	''' its own FileOpen and FileClose pair, so one cycle block can be changed without touching the
	''' others. File number 1 must not already be open when this runs, because every block opens the
	''' file with that fixed number.
	''' </summary>
	Public Sub InsertDrill()
        ' LineIn only counts the lines read after a header, capping a section at 20. Its value is
        ' not used for anything else.
        Dim LineIn As Integer
        ' j is reused by two inner loops for each body line: first 1 to 6 or 1 to 7 for the
        ' checkbox slots, then 0 to 12 for the ignore list.
        Dim j As Integer
        ' LineOut works as a flag. A value of 1 means the current line is appended to the cycle
        ' string, and 0 means it matched an ignored entry.
        Dim LineOut As Short
        ' Runs before any block reads IgnoredMillOperQuestions, which every scan below consults to
        ' decide which body lines to drop.
        Ignored_Mill_Oper_Questions()
        ' The scans below only append, so without these resets a second call would stack the new
        ' post's lines after the previous post's text.
        MillDrill = ""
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
        ' Opening in Input mode starts reading at the first line. That is why every block reopens
        ' the file instead of continuing from where the previous block stopped; otherwise a
        ' section placed before the last one found would be missed.
        FileOpen(1, PostName, OpenMode.Input)
        ' The boxes are cleared before the scan so that a post with no DRILLING section leaves all
        ' six unchecked, rather than still showing the previous post's settings.
        chkDrillingAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDrillingWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDrillingSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDrillingCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDrillingXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkDrillingYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' Lines outside a matching section are read and discarded. If the header never appears,
        ' the whole file is read for nothing on this pass.
        Do Until EOF(1)
            ' Section is a form-level field, not a local variable. After the method returns it
            ' still holds the last line read by the final pass.
            Section = LineInput(1)
            ' This is whole-line equality, so the header must stand alone on its line with no
            ' surrounding spaces. The header line itself is never added to MillDrill.
            If Section = ":OPERSUB=DRILLING" Then
                ' This second reset matters only when a header is found again. That can happen
                ' only if an earlier section ran past 20 lines without ":OPEREND", because
                ' reaching ":OPEREND" ends the scan. The boxes then reflect the later section
                ' alone, while MillDrill keeps the lines already appended from the earlier one.
                chkDrillingAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkDrillingWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkDrillingSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkDrillingCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkDrillingXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkDrillingYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    ' If the file ends before :OPEREND appears, the For ends there and so does
                    ' the scan.
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Exit Do leaves the whole scan, not just this section, so only the first
                    ' DRILLING section closed by ":OPEREND" is used. Control then lands on
                    ' FileClose, so the file is still closed on this path. The end marker is
                    ' tested before anything else, so it never ticks a box and is never appended.
                    If Section = ":OPEREND" Then Exit Do
                    ' Slots 111 to 116 of MillPostActual belong to drilling. For example, with j =
                    ' 3 the line is compared with MillPostActual(113), and a match ticks
                    ' chkDrillingSubCoord. Each test is independent, so a line equal to several
                    ' slots ticks several boxes.
                    For j = 1 To 6
                        ' Inside a section, boxes are only ever set to Checked, never back to
                        ' Unchecked. A box ends up checked if any body line matches its slot,
                        ' whatever that line's position in the section.
                        If j = 1 Then If Section = MillPostActual(j + 110) Then chkDrillingAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 110) Then chkDrillingWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 110) Then chkDrillingSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 110) Then chkDrillingCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 110) Then chkDrillingXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 110) Then chkDrillingYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    ' The ignore test runs after the checkbox test. A line can therefore tick a
                    ' box and still be left out of MillDrill if it also appears in the ignore
                    ' list.
                    For j = 0 To 12
                        ' LineOut is reset to 1 on every pass of this loop. If no entry matches,
                        ' the loop runs through j = 12 and LineOut stays 1; the first match sets
                        ' it to 0 and stops the loop.
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' For example, body lines L1, L2 and L3, where L2 equals
                    ' IgnoredMillOperQuestions(4), give MillDrill = L1 & vbNewLine & L3 &
                    ' vbNewLine. Every kept line ends with its own newline, including the last.
                    ' Lines that ticked a checkbox are kept too unless they are ignored.
                    If LineOut = 1 Then MillDrill = MillDrill & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        ' Closing frees file number 1 for the next block's FileOpen, which would raise an error if
        ' the number were still in use.
        FileClose(1)
		
        ' This is the spot drilling pass. It has the same structure as the drilling pass, reads
        ' MillPostActual slots 121 to 127 and fills Spot.
        FileOpen(1, PostName, OpenMode.Input)
        ' There are seven boxes here, one more than for drilling, because this cycle also has a
        ' dwell box.
        chkSpotDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpotDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' Only a line exactly equal to this header starts the section. On this pass a DRILLING
            ' section elsewhere in the file is read past as ordinary lines.
            If Section = ":OPERSUB=SPOT_DRILLING" Then
                chkSpotDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpotDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                ' As in the drilling pass, lines beyond the 20th fall back to the outer scan,
                ' where only a fresh header is acted on.
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Only ":OPEREND" ends a section. A line equal to another cycle's header is
                    ' read here as an ordinary body line and, unless it is ignored, appended to
                    ' Spot.
                    If Section = ":OPEREND" Then Exit Do
                    ' With seven slots, j = 5 compares the line with MillPostActual(125) and ticks
                    ' chkSpotDrillDwell. The X and Y tool position boxes move to slots 126 and
                    ' 127.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 120) Then chkSpotDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 120) Then chkSpotDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 120) Then chkSpotDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 120) Then chkSpotDrillCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 120) Then chkSpotDrillDwell.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 120) Then chkSpotDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 120) Then chkSpotDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    ' Every cycle uses the same thirteen-entry ignore list, so a single entry
                    ' drops its line from all fourteen cycle strings.
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' Spot receives only the lines between the header and ":OPEREND" (or the
                    ' 20-line cap) that pass the ignore test. Ignored lines still count toward the
                    ' 20.
                    If LineOut = 1 Then Spot = Spot & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        ' The Exit Do path above also arrives here, so the file is closed whichever way the scan
        ' stops.
        FileClose(1)

        ' This is the tapping pass. It has seven boxes over MillPostActual slots 131 to 137 and
        ' puts its text into Tap.
        FileOpen(1, PostName, OpenMode.Input)
        chkTapAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTapSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTapCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTapXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTapYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' chkTapRigid is the seventh box and is checked by slot 137. It is cleared like the
        ' others, so a post without a matching line shows it unchecked.
        chkTapRigid.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' Because the match is exact, ":OPERSUB=REVERSE_TAPPING" is not taken for this header,
            ' and each tapping variant is read only by its own pass.
            If Section = ":OPERSUB=TAPPING" Then
                chkTapAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkTapRigid.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    ' EOF is tested before every read inside the section because LineInput raises
                    ' an error when asked to read past the end of the file.
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Stopping at the first ":OPEREND" means a second TAPPING section later in the
                    ' file is never read.
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, a body line equal to MillPostActual(134) ticks chkTapCoolant,
                    ' since j = 4 gives 130 + 4.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 130) Then chkTapAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 130) Then chkTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 130) Then chkTapSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 130) Then chkTapCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 130) Then chkTapXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 130) Then chkTapYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 130) Then chkTapRigid.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' Tap is only ever appended to inside the loop. It starts empty because of the
                    ' reset at the top of the method.
                    If LineOut = 1 Then Tap = Tap & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)

        ' This is the reverse tapping pass. It has seven boxes over slots 141 to 147 and puts its
        ' text into RevTap.
        FileOpen(1, PostName, OpenMode.Input)
        chkRevTapAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkRevTapRigid.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' Only this exact header opens the reverse tapping section. A TAPPING header read
            ' earlier on this pass is discarded like any other line.
            If Section = ":OPERSUB=REVERSE_TAPPING" Then
                chkRevTapAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkRevTapRigid.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' The band for this cycle follows tapping at offset 140. For example, j = 7
                    ' reads MillPostActual(147) for chkRevTapRigid.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 140) Then chkRevTapAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 140) Then chkRevTapWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 140) Then chkRevTapSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 140) Then chkRevTapCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 140) Then chkRevTapXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 140) Then chkRevTapYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 140) Then chkRevTapRigid.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' RevTap gets the surviving body lines of the first REVERSE_TAPPING section
                    ' only, each one followed by vbNewLine.
                    If LineOut = 1 Then RevTap = RevTap & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the pecking pass. It has six boxes checked from slots 151 to 156 and puts its
        ' text into Peck.
        FileOpen(1, PostName, OpenMode.Input)
        chkPeckDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPeckDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPeckDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPeckDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPeckDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkPeckDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' ":OPERSUB=HIGH_SPEED_PECKING" and ":OPERSUB=VARIABLE_PECKING" are different headers,
            ' so their sections are skipped here and read by the next two passes.
            If Section = ":OPERSUB=PECKING" Then
                chkPeckDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrillCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkPeckDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' There are only six slots, so with j = 6 the line is compared with
                    ' MillPostActual(156) for the Y tool position. Slots 157 to 160 are not read
                    ' by this pass.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 150) Then chkPeckDrillAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 150) Then chkPeckDrillWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 150) Then chkPeckDrillSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 150) Then chkPeckDrillCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 150) Then chkPeckDrillXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 150) Then chkPeckDrillYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' A body line that matched a slot above is still appended here unless it is
                    ' also in the ignore list.
                    If LineOut = 1 Then Peck = Peck & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the high-speed pecking pass. Its six boxes are checked from slots 161 to 166,
        ' and its body text goes into FastPeck.
        FileOpen(1, PostName, OpenMode.Input)
        chkSpeedPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedPeckCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpeedPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' A PECKING section earlier in the file has no effect on this pass, because every pass
            ' starts from a freshly opened file.
            If Section = ":OPERSUB=HIGH_SPEED_PECKING" Then
                chkSpeedPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeckCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpeedPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 1 gives MillPostActual(161) for chkSpeedPeckAbsInc, and j =
                    ' 5 gives 165 for the X tool position.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 160) Then chkSpeedPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' FastPeck receives the same kind of newline-terminated list as the other
                    ' cycle strings, built from this section's body alone.
                    If LineOut = 1 Then FastPeck = FastPeck & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the variable pecking pass. It reads slots 171 to 176 and puts its text into
        ' VarPeck.
        FileOpen(1, PostName, OpenMode.Input)
        chkVarPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkVarPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkVarPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkVarPeckCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkVarPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkVarPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERSUB=VARIABLE_PECKING" Then
                chkVarPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkVarPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkVarPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkVarPeckCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkVarPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkVarPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' If the VARIABLE_PECKING section has no ":OPEREND" within 20 lines, a later
                    ' header with the same name clears the boxes again, and its lines are added
                    ' after those already in VarPeck.
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 2 compares the line with MillPostActual(172) for
                    ' chkVarPeckWorkCoord.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 170) Then chkVarPeckAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 170) Then chkVarPeckWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 170) Then chkVarPeckSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 170) Then chkVarPeckCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 170) Then chkVarPeckXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 170) Then chkVarPeckYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' VarPeck stays empty when the post has no VARIABLE_PECKING section or when
                    ' every body line is in the ignore list.
                    If LineOut = 1 Then VarPeck = VarPeck & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the gun drilling pass. It reads slots 181 to 186 and puts its text into
        ' GunDrill.
        FileOpen(1, PostName, OpenMode.Input)
        chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkGunSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkGunXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkGunYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERSUB=GUN_DRILLING" Then
                chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                ' LineIn counts lines read, not lines kept, so ignored lines and lines that tick
                ' boxes both use up the 20-line allowance.
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 4 compares the line with MillPostActual(184) for
                    ' chkGunCoolant.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 180) Then chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 180) Then chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 180) Then chkGunSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 180) Then chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 180) Then chkGunXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 180) Then chkGunYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' GunDrill keeps the file's line order, because lines are appended in the
                    ' order they are read.
                    If LineOut = 1 Then GunDrill = GunDrill & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the back boring pass. Its seven boxes are checked from slots 191 to 197, and its
        ' text goes into BackBore.
        FileOpen(1, PostName, OpenMode.Input)
        chkBackBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreShift.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBackBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' This header differs from BORING and FINE_BORING, so those sections are ignored on
            ' this pass.
            If Section = ":OPERSUB=BACK_BORING" Then
                chkBackBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreShift.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBackBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' chkBackBoreShift takes slot 195 (j = 5), which pushes the X and Y tool
                    ' position boxes to slots 196 and 197.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 190) Then chkBackBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 190) Then chkBackBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 190) Then chkBackBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 190) Then chkBackBoreCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 190) Then chkBackBoreShift.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 190) Then chkBackBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 190) Then chkBackBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' BackBore receives only lines that follow the BACK_BORING header, never the
                    ' header or the end marker.
                    If LineOut = 1 Then BackBore = BackBore & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the bore-with-dwell pass. It reads slots 201 to 207, with chkBoreDwellDwell on
        ' 205, and puts its text into BoreDwell.
        FileOpen(1, PostName, OpenMode.Input)
        chkBoreDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' ":OPERSUB=BORING" is a separate header read by a later pass, and the exact
            ' comparison keeps the two sections apart in both directions.
            If Section = ":OPERSUB=BORE_DWELL" Then
                chkBoreDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, a line equal to MillPostActual(205) ticks chkBoreDwellDwell,
                    ' because j = 5 gives 200 + 5.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 200) Then chkBoreDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 200) Then chkBoreDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 200) Then chkBoreDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 200) Then chkBoreDwellCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 200) Then chkBoreDwellDwell.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 200) Then chkBoreDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 200) Then chkBoreDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' BoreDwell is built in the same way as every other cycle string: kept lines
                    ' in file order, each ending with vbNewLine.
                    If LineOut = 1 Then BoreDwell = BoreDwell & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)

        ' This is the fine boring pass. It reads slots 211 to 217, with chkFineBoreShift on 215,
        ' and puts its text into FineBore.
        FileOpen(1, PostName, OpenMode.Input)
        chkFineBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreShift.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkFineBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' A FINE_BORING section that appears only after the 20-line limit of another section
            ' is still found here, because each pass scans the whole file independently.
            If Section = ":OPERSUB=FINE_BORING" Then
                chkFineBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreShift.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkFineBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 6 compares the line with MillPostActual(216) for the X tool
                    ' position, and j = 7 compares with 217 for the Y tool position.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 210) Then chkFineBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 210) Then chkFineBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 210) Then chkFineBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 210) Then chkFineBoreCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 210) Then chkFineBoreShift.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 210) Then chkFineBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 210) Then chkFineBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' FineBore is left empty when the post has no FINE_BORING header.
                    If LineOut = 1 Then FineBore = FineBore & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)


        ' This is the plain boring pass. It has six boxes over slots 221 to 226 and puts its text
        ' into Bore.
        FileOpen(1, PostName, OpenMode.Input)
        chkBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' Only this exact header opens the section, so the BORE_DWELL, BACK_BORING and
            ' FINE_BORING headers are passed over here.
            If Section = ":OPERSUB=BORING" Then
                chkBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 1 reads MillPostActual(221) for chkBoreAbsInc. Slots 227 to
                    ' 230 are not read.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 220) Then chkBoreAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 220) Then chkBoreWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 220) Then chkBoreSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 220) Then chkBoreCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 220) Then chkBoreXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 220) Then chkBoreYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' Bore collects the surviving body lines of the first BORING section only.
                    If LineOut = 1 Then Bore = Bore & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)

        ' This is the reaming-with-dwell pass. It reads slots 231 to 237, with chkReamDwellDwell
        ' on 235, and puts its text into ReamDwell.
        FileOpen(1, PostName, OpenMode.Input)
        chkReamDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' The REAMING_DWELL header is kept separate from the REAMING header read by the last
            ' pass, because neither string equals the other.
            If Section = ":OPERSUB=REAMING_DWELL" Then
                chkReamDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellDwell.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 5 compares the line with MillPostActual(235) for the dwell
                    ' box, and j = 7 compares with 237 for the Y tool position.
                    For j = 1 To 7
                        If j = 1 Then If Section = MillPostActual(j + 230) Then chkReamDwellAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 230) Then chkReamDwellWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 230) Then chkReamDwellSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 230) Then chkReamDwellCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 230) Then chkReamDwellDwell.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 230) Then chkReamDwellXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 7 Then If Section = MillPostActual(j + 230) Then chkReamDwellYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' ReamDwell receives the kept lines of the first REAMING_DWELL section, each
                    ' ending with vbNewLine.
                    If LineOut = 1 Then ReamDwell = ReamDwell & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        FileClose(1)

        ' This is the last pass, for plain reaming. It has six boxes over slots 241 to 246 and
        ' puts its text into Ream.
        FileOpen(1, PostName, OpenMode.Input)
        chkReamAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkReamYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' A line counts as this header only if it matches exactly, so a REAMING_DWELL section
            ' is read past on this pass.
            If Section = ":OPERSUB=REAMING" Then
                chkReamAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamSubCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamXToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkReamYToolPos.CheckState = System.Windows.Forms.CheckState.Unchecked
                For LineIn = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' For example, j = 3 compares the line with MillPostActual(243) for
                    ' chkReamSubCoord.
                    For j = 1 To 6
                        If j = 1 Then If Section = MillPostActual(j + 240) Then chkReamAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 2 Then If Section = MillPostActual(j + 240) Then chkReamWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 3 Then If Section = MillPostActual(j + 240) Then chkReamSubCoord.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 4 Then If Section = MillPostActual(j + 240) Then chkReamCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 5 Then If Section = MillPostActual(j + 240) Then chkReamXToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                        If j = 6 Then If Section = MillPostActual(j + 240) Then chkReamYToolPos.CheckState = System.Windows.Forms.CheckState.Checked
                    Next j
                    For j = 0 To 12
                        LineOut = 1
                        If Section = IgnoredMillOperQuestions(j) Then
                            LineOut = 0
                            Exit For
                        End If
                    Next j
                    ' Ream stays empty if the post has no REAMING section or if all of its body
                    ' lines are ignored.
                    If LineOut = 1 Then Ream = Ream & Section & vbNewLine
                Next LineIn
            End If
        Loop 
        ' After this close, every cycle string and its checkboxes have been rebuilt from PostName,
        ' and the method returns with file number 1 free.
        FileClose(1)

    End Sub
End Class
