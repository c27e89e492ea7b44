' Builds the lathe part of a post configuration as numbered text lines in the shared LatheOper
' array, and loads stored font and colour settings into form fields. LoadLathe sets OperType and
' calls InsertOper to fill InsOper with that operation's option lines. It then copies each entry
' whose checkbox has the same index into a fixed slot range for that operation, framed by a
' separator, an :OPERID line and :OPEREND. The checkbox arrays and InsOper lists must therefore
' stay aligned by index, and InsertOper must run after OperType is set and before the copy loop.
' IgnoredGcode and IgnoredMcode fill fixed code-name lists, and LoadFonts reads values that follow
' a 21-character prefix in stored setting strings.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each operation owns a block of slots: base+1 separator, base+2 :OPERID, then one slot per
    ''' ticked option, then an extra-text slot and :OPEREND. Drill, for example, uses 1–20, with
    ''' options at 3–18 and extra text at 19. Slots between blocks, such as 21–30, keep the cleared
    ''' value, so gaps in the array are expected.
    ''' </summary>
    Sub LoadLathe()

        ' A slot that an earlier call filled from a box now unticked is emptied with the rest.
        System.Array.Clear(LatheOper, 0, LatheOper.Length)

        ' After the clear these slots hold Nothing; this gives them an empty string instead. Seven
        ' of them (19, 49, 80, 108, 138, 168, 198) are appended to further down.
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

        Dim HH As Integer
        Dim CNTNuminc As Short = 0

        Call LoadPostActual()

        LatheOper(1) = "*-----------------------------------" & vbNewLine
        LatheOper(2) = ":OPERID=LATHE_DRILLING" & vbNewLine

        OperType = "Drill"
        Call InsertOper()
        'drill set-up
        For HH = 1 To 16
            ' CheckState converts to Boolean with Unchecked as False and both Checked and
            ' Indeterminate as True, so a grey box counts as ticked, matching the <> Unchecked
            ' tests further on. Example: chkDrill(9) ticked puts ":OPERLIST=tapping cycle" into
            ' LatheOper(11).
            If chkDrill(HH).CheckState Then
                LatheOper(HH + 2) = InsOper(HH) & vbNewLine
            End If
        Next

        ' A non-empty Drill string is appended to slot 19, the last line before :OPEREND, so it
        ' follows every option line of the block.
        If Drill <> "" Then
            LatheOper(19) = LatheOper(19) & Drill
        End If
        LatheOper(20) = ":OPEREND" & vbNewLine

        'Profile
        LatheOper(31) = "*-----------------------------------" & vbNewLine
        LatheOper(32) = ":OPERID=LATHE_PROFILING" & vbNewLine
        OperType = "Profile"
        Call InsertOper()
        'profile set-up
        For HH = 1 To 16
            If chkProfile(HH).CheckState Then
                ' Profile options land in 33–48. Position 2 in this list is machine compensation,
                ' so chkProfile(2) emits a different option than chkDrill(2).
                LatheOper(HH + 32) = InsOper(HH) & vbNewLine
            End If
        Next
        If Profile <> "" Then
            LatheOper(49) = LatheOper(49) & Profile
        End If
        LatheOper(50) = ":OPEREND" & vbNewLine

        'Rough set up
        LatheOper(61) = "*-----------------------------------" & vbNewLine
        LatheOper(62) = ":OPERID=LATHE_ROUGHING" & vbNewLine
        OperType = "Rough"
        Call InsertOper()
        'rough set-up
        For HH = 1 To 17
            If chkRough(HH).CheckState Then
                LatheOper(HH + 62) = InsOper(HH) & vbNewLine
            End If
        Next
        If Rough <> "" Then
            LatheOper(80) = LatheOper(80) & Rough
        End If
        LatheOper(81) = ":OPEREND" & vbNewLine
        'End Rough Operation
        'Groove Operations
        LatheOper(91) = "*-----------------------------------" & vbNewLine
        LatheOper(92) = ":OPERID=LATHE_GROOVING" & vbNewLine

        ' Groove, Thread, Misc and Cutoff all use the 15-item Standard list, each in its own
        ' 30-slot block: options at base+3 to base+17, extra text at base+18, :OPEREND at base+19.
        ' For Groove that is 93–107, 108 and 109.
        OperType = "Standard"
        Call InsertOper()
        'groove set-up
        For HH = 1 To 15
            If chkGroove(HH).CheckState Then
                LatheOper(HH + 92) = InsOper(HH) & vbNewLine
            End If
        Next
        If Groove <> "" Then
            LatheOper(108) = LatheOper(108) & Groove
        End If
        LatheOper(109) = ":OPEREND" & vbNewLine

        'Thread operation
        LatheOper(121) = "*-----------------------------------" & vbNewLine
        LatheOper(122) = ":OPERID=LATHE_THREADING" & vbNewLine

        OperType = "Standard"
        Call InsertOper()
        'thread set-up
        For HH = 1 To 15
            If chkThread(HH).CheckState Then
                LatheOper(HH + 122) = InsOper(HH) & vbNewLine
            End If
        Next
        If Thread <> "" Then
            LatheOper(138) = LatheOper(138) & Thread
        End If
        LatheOper(139) = ":OPEREND" & vbNewLine


        'Misc Operation
        LatheOper(151) = "*-----------------------------------" & vbNewLine
        LatheOper(152) = ":OPERID=LATHE_MISC" & vbNewLine
        OperType = "Standard"
        Call InsertOper()
        'misc set-up
        For HH = 1 To 15
            If chkMisc(HH).CheckState Then
                LatheOper(HH + 152) = InsOper(HH) & vbNewLine
            End If
        Next
        If Misc <> "" Then
            LatheOper(168) = LatheOper(168) & Misc
        End If
        LatheOper(169) = ":OPEREND" & vbNewLine
        'END MAIN OPERATIONS

        'Cutoff operation
        LatheOper(181) = "*-----------------------------------" & vbNewLine
        LatheOper(182) = ":OPERID=LATHE_CUTOFF" & vbNewLine
        OperType = "Standard"
        Call InsertOper()
        'cutoff set-up
        For HH = 1 To 15
            If chkCutoff(HH).CheckState Then
                LatheOper(HH + 182) = InsOper(HH) & vbNewLine
            End If
        Next
        If Cutoff <> "" Then
            LatheOper(198) = LatheOper(198) & Cutoff
        End If
        LatheOper(199) = ":OPEREND" & vbNewLine 'End cutoff operation



        '******************LATHE SINGLE CYCLES

        If chkTurnOperSetup.Checked Then
            'operation_setup
            LatheOper(211) = "*-----------------------------------" & vbNewLine
            LatheOper(212) = ":OPERID=LATHE_OPER_SETUP" & vbNewLine 'Operation_setup
            ' This block is written only when chkTurnOperSetup is ticked. Its four question boxes
            ' map in order onto InsOper(1) to InsOper(4) in slots 213–216. Slot 217 still holds
            ' Nothing after the clear, but & treats Nothing as an empty string, so it ends up
            ' holding just LatheOperSetup.
            OperType = "LatheOperSetup"
            'initialize Insoper
            Call InsertOper()
            If chkSetupQuestionsAbsInc.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(213) = InsOper(1) & vbNewLine
            End If

            If chkSetupQuestionsWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(214) = InsOper(2) & vbNewLine
            End If

            If chkSetupQuestionsSubWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(215) = InsOper(3) & vbNewLine
            End If

            If chkSetupQuestionsCoolant.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(216) = InsOper(4) & vbNewLine
            End If

            If LatheOperSetup <> "" Then
                LatheOper(217) = LatheOper(217) & LatheOperSetup
            End If
            LatheOper(218) = ":OPEREND" & vbNewLine
        End If

        'spindle operation

        If chkDualSpindle.Checked Then
            'Lathe_spindle_OP
            LatheOper(230) = "*-----------------------------------" & vbNewLine
            ' Written only when chkDualSpindle is ticked, in slots 230–237, with extra text at 236
            ' and :OPEREND at 237.
            LatheOper(231) = ":OPERID=LATHE_SPINDLE_OP" & vbNewLine
            OperType = "LatheSpindleOp"
            Call InsertOper()
            ' The four spindle operation checkboxes gate this section, mapped in order onto
            ' InsOper(1) to InsOper(4) of the LatheSpindleOp list.
            If chkSpindleOpWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(232) = InsOper(1) & vbNewLine
            End If

            If chkSpindleOpSubWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(233) = InsOper(2) & vbNewLine
            End If

            If chkSpindleOpCoolant.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(234) = InsOper(3) & vbNewLine
            End If

            If chkSpindleOpSpindleCode.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                LatheOper(235) = InsOper(4) & vbNewLine
            End If

            If LatheSpindleOp <> "" Then
                LatheOper(236) = LatheOper(236) & LatheSpindleOp
            End If
            LatheOper(237) = ":OPEREND" & vbNewLine
        End If

        'Bar Feed
        For HH = 1 To 15
            ' CNTNuminc is set to 1 by any of chkBar(1) to chkBar(15) that is not unchecked and is
            ' never reset in the loop, so one ticked box is enough to write the Bar block.
            If chkBar(HH).CheckState Then CNTNuminc = 1
        Next

        If CNTNuminc = 1 Then

            LatheOper(250) = "*-----------------------------------" & vbNewLine
            LatheOper(251) = ":OPERID=Bar Puller" & vbNewLine
            OperType = "Bar"
            Call InsertOper()

            'bar puller mode parts
            For HH = 1 To 15
                If chkBar(HH).CheckState Then
                    ' Bar options go to 252–266 and extra text to 267, while :OPEREND sits at 270,
                    ' so slots 268 and 269 keep their cleared value.
                    LatheOper(HH + 251) = InsOper(HH) & vbNewLine
                End If
            Next
            If Bar <> "" Then
                LatheOper(267) = LatheOper(267) & Bar
            End If
            LatheOper(270) = ":OPEREND" & vbNewLine
        End If
        'end Single Cycle operations

        'direct spindle operations
        'Tail Stock
        If chkTail(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then GoTo Post_Program_Stop
        ' Reached only when chkTail(1) is not unchecked; otherwise the GoTo above skips slots
        ' 280–284 and goes straight to Post_Program_Stop.
        LatheOper(280) = "*-----------------------------------" & vbNewLine
        LatheOper(281) = ":OPERID=Tailstock" & vbNewLine
        OperType = "Tail"
        Call InsertOper()
        ' The GoTo has already handled the Unchecked case, so this test is true whenever it runs
        ' and slot 282 gets the tail stock line.
        If chkTail(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            LatheOper(282) = InsOper(1) & vbNewLine
        End If
        If Tail <> "" Then
            LatheOper(283) = LatheOper(283) & Tail
        End If
        LatheOper(284) = ":OPEREND" & vbNewLine
' Target of the GoTo; when the tailstock block is written, execution also falls through to here.
Post_Program_Stop: 'Post Program Stop

        'check if program stop should be on
        If chkOperCW(1).CheckState <> System.Windows.Forms.CheckState.Checked And chkOperCW(2).CheckState <> System.Windows.Forms.CheckState.Checked Then Exit Sub
        ' Written only when chkOperCW(1) or chkOperCW(2) is exactly Checked; unlike the earlier
        ' blocks, an Indeterminate box does not count here. Its single option line is fixed text
        ' and does not come from InsOper.
        LatheOper(285) = "*-----------------------------------" & vbNewLine
        LatheOper(286) = ":OPERID=Post Program Stop" & vbNewLine
        LatheOper(287) = ":OPERLIST=tape output" & vbNewLine
        LatheOper(288) = ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' Fills IgnoredGGcode(1) to IgnoredGGcode(32) with fixed lines and leaves index 0 untouched;
    ''' calling it again writes the same contents.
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
        IgnoredGGcode(27) = ":C: GC(G_WORK_1)"
        IgnoredGGcode(28) = ":C: GC(G_WORK_2)"
        IgnoredGGcode(29) = ":C: GC(G_WORK_3)"
        IgnoredGGcode(30) = ":C: GC(G_WORK_4)"
        IgnoredGGcode(31) = ":C: GC(G_WORK_5)"
        IgnoredGGcode(32) = ":C: GC(G_WORK_6)"
    End Sub
    ''' <summary>
    ''' Fills IgnoredMMcode(1) to IgnoredMMcode(19) with fixed lines; index 0 is untouched and
    ''' repeat calls write the same contents.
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
        IgnoredMMcode(18) = ":C: MC(M_SUB_CW)"
        IgnoredMMcode(19) = ":C: MC(M_SUB_CCW)"
    End Sub

    ''' <summary>
    ''' Overwrites only the indices the current OperType's list defines. Higher entries keep what an
    ''' earlier type left: after Rough, a Standard call leaves InsOper(16) and InsOper(17) as the
    ''' gauge-length lines. An OperType that matches no list leaves InsOper as it is. Moving an
    ''' entry within a list changes which checkbox emits it.
    ''' </summary>
    Sub InsertOper()

        If OperType = "Standard" Then
            InsOper(1) = ":OPERLIST=tool tip center"

            InsOper(2) = ":OPERLIST=abs inc"

            InsOper(3) = ":OPERLIST=coolant"
            InsOper(4) = ":OPERLIST=spindle range"
            InsOper(5) = ":OPERLIST=direct rpm"
            InsOper(6) = ":OPERLIST=tool offset"

            InsOper(7) = ":OPERLIST=turret rotation"
            InsOper(8) = ":OPERLIST=chuck pressure"
            InsOper(9) = ":OPERLIST=parts catcher"
            InsOper(10) = ":OPERLIST=work coord"
            InsOper(11) = ":OPERLIST=sub work coord"
            InsOper(12) = ":OPERLIST=z tool change"
            InsOper(13) = ":OPERLIST=x tool change"
            InsOper(14) = ":OPERLIST=z gauge length"
            InsOper(15) = ":OPERLIST=x gauge length"

        End If
        ' Drill matches Standard except that tapping cycle is inserted at 9, which shifts every
        ' later entry up one place; parts catcher moves from 9 to 10, for example.
        If OperType = "Drill" Then

            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=abs inc"

            InsOper(3) = ":OPERLIST=coolant"
            InsOper(4) = ":OPERLIST=spindle range"
            InsOper(5) = ":OPERLIST=direct rpm"
            InsOper(6) = ":OPERLIST=tool offset"
            InsOper(7) = ":OPERLIST=turret rotation"
            InsOper(8) = ":OPERLIST=chuck pressure"
            InsOper(9) = ":OPERLIST=tapping cycle"
            InsOper(10) = ":OPERLIST=parts catcher"
            InsOper(11) = ":OPERLIST=work coord"
            InsOper(12) = ":OPERLIST=sub work coord"
            InsOper(13) = ":OPERLIST=z tool change"
            InsOper(14) = ":OPERLIST=x tool change"
            InsOper(15) = ":OPERLIST=z gauge length"
            InsOper(16) = ":OPERLIST=x gauge length"
        End If
        ' Profile inserts machine compensation at 2, so abs inc moves to 3 and the list ends at
        ' 16.
        If OperType = "Profile" Then
            InsOper(1) = ":OPERLIST=tool tip center"

            InsOper(2) = ":OPERLIST=machine compensation"
            InsOper(3) = ":OPERLIST=abs inc"

            InsOper(4) = ":OPERLIST=coolant"
            InsOper(5) = ":OPERLIST=spindle range"
            InsOper(6) = ":OPERLIST=direct rpm"
            InsOper(7) = ":OPERLIST=tool offset"
            InsOper(8) = ":OPERLIST=turret rotation"
            InsOper(9) = ":OPERLIST=chuck pressure"
            InsOper(10) = ":OPERLIST=parts catcher"
            InsOper(11) = ":OPERLIST=work coord"
            InsOper(12) = ":OPERLIST=sub work coord"
            InsOper(13) = ":OPERLIST=z tool change"
            InsOper(14) = ":OPERLIST=x tool change"
            InsOper(15) = ":OPERLIST=z gauge length"
            InsOper(16) = ":OPERLIST=x gauge length"
        End If
        ' Rough adds machine path type at 3 on top of the Profile insertion, giving 17 entries.
        If OperType = "Rough" Then
            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=machine compensation"
            InsOper(3) = ":OPERLIST=machine path type"
            InsOper(4) = ":OPERLIST=abs inc"
            InsOper(5) = ":OPERLIST=coolant"
            InsOper(6) = ":OPERLIST=spindle range"
            InsOper(7) = ":OPERLIST=direct rpm"
            InsOper(8) = ":OPERLIST=tool offset"
            InsOper(9) = ":OPERLIST=turret rotation"
            InsOper(10) = ":OPERLIST=chuck pressure"
            InsOper(11) = ":OPERLIST=parts catcher"
            InsOper(12) = ":OPERLIST=work coord"
            InsOper(13) = ":OPERLIST=sub work coord"
            InsOper(14) = ":OPERLIST=z tool change"
            InsOper(15) = ":OPERLIST=x tool change"
            InsOper(16) = ":OPERLIST=z gauge length"
            InsOper(17) = ":OPERLIST=x gauge length"
        End If
        ' Positions 1–9 are bar-specific; 10–15 reuse the turret, chuck and tool-change or gauge
        ' items shared with the other lists.
        If OperType = "Bar" Then
            InsOper(1) = ":OPERLIST=bar x rapid"
            InsOper(2) = ":OPERLIST=bar x depth"
            InsOper(3) = ":OPERLIST=bar z rapid"
            InsOper(4) = ":OPERLIST=bar z depth"
            InsOper(5) = ":OPERLIST=bar z pullout"
            InsOper(6) = ":OPERLIST=bar feed"
            InsOper(7) = ":OPERLIST=bar tool"
            InsOper(8) = ":OPERLIST=bar dwell"
            InsOper(9) = ":OPERLIST=bar type"
            InsOper(10) = ":OPERLIST=turret rotation"
            InsOper(11) = ":OPERLIST=chuck pressure"
            InsOper(12) = ":OPERLIST=z tool change"
            InsOper(13) = ":OPERLIST=x tool change"
            InsOper(14) = ":OPERLIST=z gauge length"
            InsOper(15) = ":OPERLIST=x gauge length"
        End If
        ' Only InsOper(1) is written for Tail; the others keep their earlier text.
        If OperType = "Tail" Then 'Tailstock
            InsOper(1) = ":OPERLIST=tail stock"
        End If
        ' The four-entry setup and spindle lists are read by fixed index in LoadLathe rather than
        ' through a loop, so their order must match those four If statements.
        If OperType = "LatheOperSetup" Then
            InsOper(1) = ":OPERLIST=abs inc"
            InsOper(2) = ":OPERLIST=work coord"
            InsOper(3) = ":OPERLIST=sub work coord"
            InsOper(4) = ":OPERLIST=coolant"
        End If
        If OperType = "LatheSpindleOp" Then
            InsOper(1) = ":OPERLIST=work coord"
            InsOper(2) = ":OPERLIST=sub work coord"
            InsOper(3) = ":OPERLIST=coolant"
            InsOper(4) = ":OPERLIST=spindle code"
        End If
    End Sub
    ''' <summary>
    ''' Replaces whatever ToolFile held with a single separator line. The local t is built from the
    ''' application directory plus a MasterLibraryFiles subfolder.
    ''' </summary>
    Sub ConfigureTools()

        Dim t As String
        t = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
        ToolFile = "*-----------------------------------" & vbNewLine
    End Sub
    ''' <summary>
    ''' Each stored setting string carries its value from character 22 onward. Because the length
    ''' given to Mid is the whole string length, Mid returns everything after the first 21
    ''' characters. A string of 21 characters or fewer yields "", which matches none of the accepted
    ''' values.
    ''' </summary>
    Sub LoadFonts()
        Dim x As Integer
        Dim y As String
        Dim Size As Short
        Size = Len(SFontSize)
        y = Mid(SFontSize, 22, Size)
        ' Only these exact texts are accepted; anything else, such as "13" or "12 " with a
        ' trailing space, leaves SaveFontSize at its previous value.
        If y = "8" Then
            SaveFontSize = 8
        End If
        If y = "9" Then
            SaveFontSize = 9
        End If
        If y = "10" Then
            SaveFontSize = 10
        End If
        If y = "11" Then
            SaveFontSize = 11
        End If
        If y = "12" Then
            SaveFontSize = 12
        End If
        If y = "14" Then
            SaveFontSize = 14
        End If
        If y = "16" Then
            SaveFontSize = 16
        End If
        If y = "18" Then
            SaveFontSize = 18
        End If
        If y = "20" Then
            SaveFontSize = 20
        End If
        If y = "22" Then
            SaveFontSize = 22
        End If
        If y = "24" Then
            SaveFontSize = 24
        End If
        If y = "26" Then
            SaveFontSize = 26
        End If
        If y = "28" Then
            SaveFontSize = 28
        End If
        If y = "36" Then
            SaveFontSize = 36
        End If
        If y = "48" Then
            SaveFontSize = 48
        End If
        If y = "72" Then
            SaveFontSize = 72
        End If
        'Style
        Size = Len(SFontStyle)
        y = Mid(SFontStyle, 22, Size)
        ' Only styles "0" to "3" are accepted; any other text leaves SaveFontStyle unchanged.
        If y = "0" Then
            SaveFontStyle = 0
        End If
        If y = "1" Then
            SaveFontStyle = 1
        End If
        If y = "2" Then
            SaveFontStyle = 2
        End If
        If y = "3" Then
            SaveFontStyle = 3
        End If
        'Font
        Size = Len(SFont)
        y = Mid(SFont, 22, Size)
        ' The font name is stored as read, without any check, so a short SFont string gives an
        ' empty SaveFont.
        SaveFont = y
        'Backcolor
        Dim SBackColor, SForeColor As String

        Size = Len(SBack)
        Dim Color As Integer
        SBackColor = Mid(SBack, 22, Size)
        Size = Len(SFore)
        SForeColor = Mid(SFore, 22, Size)
        ' Pass 1 handles the back colour and pass 2 the fore colour, and only "0" to "15" match.
        ' Color is declared once outside the loop and is not reset, so unmatched text keeps the
        ' last value. An unmatched back colour gives 0, and back "5" with fore "x" gives 5 for
        ' both.
        For x = 1 To 2
            If x = 1 Then
                y = SBackColor
            End If
            If x = 2 Then
                y = SForeColor
            End If
            If y = "0" Then
                Color = 0
            End If
            If y = "1" Then
                Color = 1
            End If
            If y = "2" Then
                Color = 2
            End If
            If y = "3" Then
                Color = 3
            End If
            If y = "4" Then
                Color = 4
            End If
            If y = "5" Then
                Color = 5
            End If
            If y = "6" Then
                Color = 6
            End If
            If y = "7" Then
                Color = 7
            End If
            If y = "8" Then
                Color = 8
            End If
            If y = "9" Then
                Color = 9
            End If
            If y = "10" Then
                Color = 10
            End If
            If y = "11" Then
                Color = 11
            End If
            If y = "12" Then
                Color = 12
            End If
            If y = "13" Then
                Color = 13
            End If
            If y = "14" Then
                Color = 14
            End If
            If y = "15" Then
                Color = 15
            End If
            ' Each pass stores Color in its own field, so the back colour is fixed before pass 2
            ' can change Color.
            If x = 1 Then SaveBackColor = Color
            If x = 2 Then SaveForeColor = Color
        Next x

    End Sub

End Class
