' Loads the operation sections of a lathe post file into this form, one operation kind at a time.
' Each pass reopens the file named by PostName on file number 1 and scans for that kind's
' ":OPERID=" header. It then reads the body lines that follow, ticking check boxes whose compare
' string equals a line, and appends every line not on the IgnoredOperQuestions list to that kind's
' string. Eight passes compare against InsOper and call InsertOper after setting OperType; the
' tailstock, spindle and setup passes use their own compare values, and a last pass only looks for
' a program stop header.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the shared form-level state Section, OperType and the per-kind strings. It reads
    ''' PostName but never changes it.
    ''' </summary>
    Public Sub InsertLathe()
        ' n drives the box resets, q counts body lines read after a header, and i indexes the
        ' compare and ignored lists.
        Dim n As Integer, q As Integer, i As Integer
        ' Post is a keep flag: 1 appends the current line, 0 drops it because it is on the ignored
        ' list.
        Dim Post As Short
        ' Called before any pass, since every pass filters its body lines against
        ' IgnoredOperQuestions.
        Ignored_Oper_Questions()
        ' The passes only append, so without this clearing a second call would add the file's text
        ' again after the first call's text.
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

        ' There is no Catch, so a failure in FileOpen or LineInput reaches the caller. The Finally
        ' still runs FileClose(1).
        Try
        ' Every pass uses file number 1. Each pass must close the file before the next FileOpen
        ' reuses that number, which also restarts reading at the top.
        FileOpen(1, PostName, OpenMode.Input)

        ' This reset runs before the scan, so a file without this header leaves all 16 drilling
        ' boxes unchecked.
        For n = 1 To 16
            chkDrill(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n


        Do Until EOF(1)
            Section = LineInput(1)
            ' Plain string equality, so the header must match exactly, with no extra spaces or
            ' different case.
            If Section = ":OPERID=LATHE_DRILLING" Then
                OperType = "Drill"
                ' OperType is assigned before InsertOper is called, and each operation kind sets
                ' its own value.
                InsertOper()
                ' The boxes are reset again at each header, so only lines from this section can
                ' tick them.
                For n = 1 To 16
                    chkDrill(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                ' At most 20 body lines are read. With no end marker in that span, the Do loop
                ' resumes scanning, and a later identical header would run this block again and
                ' append to Drill.
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    ' Exit Do ends the whole file scan, so only the first properly closed section
                    ' counts. The end marker itself is never appended.
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 16
                        ' For example, a line equal to InsOper(3) ticks chkDrill(3). That same
                        ' line is still appended below unless it is also on the ignored list.
                        If Section = InsOper(i) Then chkDrill(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    ' Checks the 29 entries from 0 to 28. Post is set to 1 on each iteration, so
                    ' it stays 1 after the loop only when no entry matched.
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        ' Each kept line gets vbCrLf, so a non-empty Drill always ends with a line
                        ' break. Drill stays empty when the header is absent.
                        Drill = Drill & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        ' The profiling pass rereads the file from its first line, so section order in the file
        ' does not matter.
        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 16
            chkProfile(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_PROFILING" Then
                OperType = "Profile"
                InsertOper()
                For n = 1 To 16
                    chkProfile(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                ' Same 20-line limit as drilling. A missing end marker lets scanning resume and a
                ' later header append to Profile again.
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 16
                        If Section = InsOper(i) Then chkProfile(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Profile = Profile & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        ' Roughing has 17 boxes, compared against InsOper(1) to InsOper(17).
        For n = 1 To 17
            chkRough(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)

            If Section = ":OPERID=LATHE_ROUGHING" Then
                OperType = "Rough"
                InsertOper()
                For n = 1 To 17
                    chkRough(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' Only the first 17 InsOper entries are compared here.
                    For i = 1 To 17
                        If Section = InsOper(i) Then chkRough(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Rough = Rough & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 15
            chkGroove(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_GROOVING" Then
                ' Grooving, threading, misc and cutoff all pass "Standard" as OperType.
                OperType = "Standard"
                InsertOper()
                For n = 1 To 15
                    chkGroove(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' Grooving has 15 boxes, compared against InsOper(1) to InsOper(15).
                    For i = 1 To 15
                        If Section = InsOper(i) Then chkGroove(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Groove = Groove & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 15
            chkThread(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_THREADING" Then
                OperType = "Standard"
                InsertOper()
                For n = 1 To 15
                    chkThread(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 15
                        ' A line equal to InsOper(i) ticks chkThread(i), and the same line may
                        ' still be appended to Thread.
                        If Section = InsOper(i) Then chkThread(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Thread = Thread & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 15
            chkMisc(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_MISC" Then
                OperType = "Standard"
                InsertOper()
                For n = 1 To 15
                    chkMisc(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 15
                        ' Misc uses the same 15-entry InsOper comparison as grooving and
                        ' threading.
                        If Section = InsOper(i) Then chkMisc(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Misc = Misc & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 15
            chkCutoff(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_CUTOFF" Then
                OperType = "Standard"
                InsertOper()
                For n = 1 To 15
                    chkCutoff(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 15
                        ' Cutoff uses the same 15-entry InsOper comparison.
                        If Section = InsOper(i) Then chkCutoff(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Cutoff = Cutoff & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        For n = 1 To 15
            chkBar(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            ' This header is mixed case with a space, unlike the LATHE_ headers, and it must match
            ' exactly.
            If Section = ":OPERID=Bar Puller" Then
                ' "Bar" is a separate OperType value from "Standard".
                OperType = "Bar"
                InsertOper()
                For n = 1 To 15
                    chkBar(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                For q = 1 To 20
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    For i = 1 To 15
                        If Section = InsOper(i) Then chkBar(i).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        Bar = Bar & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)


        FileOpen(1, PostName, OpenMode.Input)
        ' A single-iteration loop: tailstock has only box 1.
        For n = 1 To 1
            chkTail(n).CheckState = System.Windows.Forms.CheckState.Unchecked
        Next n

        Do Until EOF(1)
            Section = LineInput(1)
            ' No OperType is set and InsertOper is not called, so the tailstock box is driven only
            ' by PostActual.
            If Section = ":OPERID=Tailstock" Then
                For n = 1 To 1
                    chkTail(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                Next n
                ' The tailstock body limit is 10 lines rather than 20.
                For q = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' Runs once with i = 150. A line equal to PostActual(150) ticks chkTail(150 -
                    ' 149), which is chkTail(1).
                    For i = 150 To 150
                        If Section = PostActual(i) Then chkTail(i - 149).CheckState = System.Windows.Forms.CheckState.Checked
                    Next i
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        ' Tailstock lines are filtered against the same ignored list as the
                        ' operation passes.
                        Tail = Tail & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' These four boxes start unchecked, so a file with no spindle section leaves them all
        ' clear.
        chkSpindleOpWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpindleOpSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpindleOpCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSpindleOpSpindleCode.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' The spindle and setup passes match fixed ":OPERLIST=" lines. The work coord, sub
            ' work coord and coolant lines appear in both, but each pass reads only its own
            ' ":OPERID=" section, so one line ticks only that section's box.
            If Section = ":OPERID=LATHE_SPINDLE_OP" Then
                chkSpindleOpWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpindleOpSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpindleOpCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSpindleOpSpindleCode.CheckState = System.Windows.Forms.CheckState.Unchecked

                ' Up to 10 body lines are read. A line can both tick a box and be appended to
                ' LatheSpindleOp.
                For q = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' Exact match on the full ":OPERLIST=" line. Extra text after "work coord"
                    ' would leave the box unchecked.
                    If Section = ":OPERLIST=work coord" Then chkSpindleOpWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=sub work coord" Then chkSpindleOpSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=coolant" Then chkSpindleOpCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=spindle code" Then chkSpindleOpSpindleCode.CheckState = System.Windows.Forms.CheckState.Checked
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        ' LatheSpindleOp builds up the same way as the operation strings, one
                        ' vbCrLf-terminated line each.
                        LatheSpindleOp = LatheSpindleOp & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The setup pass has its own four boxes, reset before the scan.
        chkSetupQuestionsAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSetupQuestionsWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSetupQuestionsSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkSetupQuestionsCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OPERID=LATHE_OPER_SETUP" Then
                chkSetupQuestionsAbsInc.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSetupQuestionsWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSetupQuestionsSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSetupQuestionsCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
                ' Same 10-line limit and early Exit Do at ":OPEREND" as the spindle pass.
                For q = 1 To 10
                    If EOF(1) Then Exit For
                    Section = LineInput(1)
                    If Section = ":OPEREND" Then Exit Do
                    ' "abs inc" is matched only in the setup pass. The spindle pass has "spindle
                    ' code" in this slot instead.
                    If Section = ":OPERLIST=abs inc" Then chkSetupQuestionsAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=work coord" Then chkSetupQuestionsWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=sub work coord" Then chkSetupQuestionsSubWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                    If Section = ":OPERLIST=coolant" Then chkSetupQuestionsCoolant.CheckState = System.Windows.Forms.CheckState.Checked
                    For i = 0 To 28
                        Post = 1
                        If Section = IgnoredOperQuestions(i) Then
                            Post = 0
                            Exit For
                        End If
                    Next i
                    If Post = 1 Then
                        ' Kept setup lines accumulate in LatheOperSetup.
                        LatheOperSetup = LatheOperSetup & Section & vbCrLf
                    End If
                Next q
            End If
        Loop
        FileClose(1)

        ' Both stop boxes are reset before this scan, so they are checked only when the header is found.
        chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        ' This last pass opens file number 1 again, and the Finally block closes it.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Compares only the first 25 characters, which is exactly the literal's length (8 for
            ' ":OPERID=" plus 17). Any header that starts with this text, such as one with a
            ' suffix, therefore matches.
            If Microsoft.VisualBasic.Left(Section, 25) = ":OPERID=Post Program Stop" Then
                ' Boxes 1 and 2 are ticked here. With no stop header, they stay unchecked from the
                ' reset before this scan.
                chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked
                chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked
                ' The scan stops at the first matching header, and no body lines are read for this
                ' section.
                Exit Do
            End If
        Loop
        Finally
            ' Runs on both the normal and the exception path, closing file number 1 whichever pass
            ' was in progress.
            FileClose(1)
        End Try
    End Sub
End Class
