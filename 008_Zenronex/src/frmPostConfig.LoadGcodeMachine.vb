' Turns the settings on this form into two blocks of text for a post-processor configuration.
' LoadGcode writes McodeGcodeParam: a register-reset section, then a G-code table and an M-code
' table. LoadMachine writes Machine as a run of attribute records. Each method rebuilds its string
' from scratch, so calling it again replaces the text instead of adding to it. What gets written
' depends on SaveTemplate, the optA/optB/optC option buttons, several check boxes and some text
' boxes. The same sentinel check on SaveTemplate occurs three times in LoadGcode, so those three
' places must stay consistent.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

#Region "Class Level Declarations"

#End Region

#Region "Support Routines"

	''' <summary>
	''' Builds McodeGcodeParam in three sections: CALC_RESET_REGISTERS, then CALC_INIT_GCODES, then
	''' CALC_INIT_MCODES. Each table row has the form ":C: GC(name) = code  GG(name) = group
	''' GM(name) = YES/NO", with MC/MG/MM in the M-code table. The option buttons and chkFlipArc
	''' pick code numbers for some rows, and every other row is fixed text. The reset lines refer to
	''' names that only the tables further down define, so the reset section refers to rows written
	''' later in the same string.
	''' </summary>
	Public Sub LoadGcode()

		' With the "NO_TEMPLATE" sentinel, the whole reset section is copied from ResetReg and the
		' built-in defaults below are skipped. The same sentinel later decides whether GGcode and
		' MMcode are appended, so the three pieces come either all from those fields or all from
		' the built-in text.
		If SaveTemplate = "NO_TEMPLATE" Then
			McodeGcodeParam = ""
			' This plain assignment replaces the empty string just set, so McodeGcodeParam holds
			' exactly ResetReg before the shared G-code text is appended.
			McodeGcodeParam = ResetReg
		Else
			McodeGcodeParam = ""
			' In the built-in branch the text opens with a lone "*" line, and the section header
			' follows it.
			McodeGcodeParam = "*" & vbNewLine

			McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_REGISTERS" & vbNewLine
			' X and Z start at their preset values, for both the machine and the previous-position
			' register. F, G, S and T start at zero, which forces them to be treated as unset.
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_X)=x_preset PREV(REG_X)=x_preset" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Z)=z_preset PREV(REG_Z)=z_preset" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_F)=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_G)=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_S)=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_T)=0" & vbNewLine

			' These entries index the group arrays by looking up the group tables written below.
			' MG(M_COOL_OFF) is 2 and MG(M_SPIN_STOP) is 1, so coolant group 2 and spindle group 1
			' are cleared.
			McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_COOL_OFF))=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_SPIN_STOP))=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ABS))=0" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ENGLISH))=0" & vbNewLine
			' GG(G_LINE) is 1 in the table below, so motion group 1 is seeded with 999. That value
			' matches no G code written here.
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_LINE))=999" & vbNewLine
            ' Unlike its neighbours, this line seeds group 7 with the code itself. GC(G_COMP_OFF)
            ' is 40 below, so G_GROUP(7) starts at 40.
            McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_COMP_OFF))=GC(G_COMP_OFF)" & vbNewLine
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_WORK_1))=0" & vbNewLine
            ' GG(G_FPR) is 5. G_FPR is 99 when optA is checked and 95 otherwise, so group 5 starts
            ' at 99 or 95 depending on the option buttons at build time.
            McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_FPR)) = GC(G_FPR)" & vbNewLine
		End If

		' Both branches reach this point, so the separator and the G-code section header always
		' follow the reset section.
		McodeGcodeParam = McodeGcodeParam & "*-----------------------------------" & vbNewLine
		McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_GCODES" & vbNewLine

		' Lines starting with "*" are comment rows in the output. This banner only labels the
		' three columns of the rows below.
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
		McodeGcodeParam = McodeGcodeParam & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbNewLine
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine

		' Rapid and linear motion share group 1 and are modal. The arc and threading rows that
		' follow join the same group.
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RAPID)        =  0  GG(G_RAPID)        =  1  GM(G_RAPID)        = YES" & vbNewLine
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LINE)         =  1  GG(G_LINE)         =  1  GM(G_LINE)         = YES" & vbNewLine

        ' CheckState is converted to Boolean here, so Indeterminate counts as checked, as Checked
        ' does. When the box is set, the CW and CCW arc codes 2 and 3 are swapped.
        If chkFlipArc.CheckState Then
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  3  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  2  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  2  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  3  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbNewLine
        End If

        ' Only optA gets 32 for G_THREADING. optB, optC, and the case where no option is checked,
        ' all get 33.
        If optA.Checked Then
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREADING)    = 32  GG(G_THREADING)    =  1  GM(G_THREADING)    = YES" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREADING)    = 33  GG(G_THREADING)    =  1  GM(G_THREADING)    = YES" & vbNewLine
        End If

        ' These are three independent tests, not one If/ElseIf chain. If none of the options is
        ' checked, no G_STAN_THREAD row is written at all. If more than one were true, each would
        ' add its own row. Codes: optA 92, optB 78, optC 21.
        If optA.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 92  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbNewLine
        If optB.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 78  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbNewLine
        If optC.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 21  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbNewLine

        ' Absolute and incremental share group 3. The reset line G_GROUP(GG(G_ABS))=0 clears this
        ' group.
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ABS)          = 90  GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INC)          = 91  GG(G_INC)          =  3  GM(G_INC)          = YES" & vbNewLine
		' Cutter compensation off/left/right share group 7. Code 40 here is the value that the
		' reset section copies into G_GROUP(7).
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_OFF)     = 40  GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_LEFT)    = 41  GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_RIGHT)   = 42  GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = YES" & vbNewLine

        ' optA or optB gives inch/metric codes 20/21, and anything else gives 70/71. Under optC,
        ' G_STAN_THREAD is 21 while G_METRIC is 71, so the two rows never carry the same code.
        If optA.Checked Or optB.Checked Then
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 20  GG(G_ENGLISH)      =  6  GM(G_ENGLISH)      = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 21  GG(G_METRIC)       =  6  GM(G_METRIC)       = YES" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 70  GG(G_ENGLISH)      =  6  GM(G_ENGLISH)      = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 71  GG(G_METRIC)       =  6  GM(G_METRIC)       = YES" & vbNewLine
        End If

        ' Dwell is group 0 and not modal, so it is not remembered between blocks. The six work
        ' offsets 54–59 share modal group 12.
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DWELL)        =  4  GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_1)       = 54  GG(G_WORK_1)       = 12  GM(G_WORK_1)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_2)       = 55  GG(G_WORK_2)       = 12  GM(G_WORK_2)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_3)       = 56  GG(G_WORK_3)       = 12  GM(G_WORK_3)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_4)       = 57  GG(G_WORK_4)       = 12  GM(G_WORK_4)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_5)       = 58  GG(G_WORK_5)       = 12  GM(G_WORK_5)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_6)       = 59  GG(G_WORK_6)       = 12  GM(G_WORK_6)       = YES" & vbNewLine

        ' The canned-cycle numbering follows the option buttons. optA/optB give 70, 71, 72, 74,
        ' 75, 76, with 73 skipped. Otherwise the codes are 72–76 and then 78, which clears the
        ' 70/71 unit codes used in that case.
        If optA.Checked Or optB.Checked Then
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINISH_CYCLE) = 70  GG(G_FINISH_CYCLE) =  0  GM(G_FINISH_CYCLE) = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TURN_CYCLE)   = 71  GG(G_TURN_CYCLE)   =  0  GM(G_TURN_CYCLE)   = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FACE_CYCLE)   = 72  GG(G_FACE_CYCLE)   =  0  GM(G_FACE_CYCLE)   = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL_CYCLE)  = 74  GG(G_DRILL_CYCLE)  =  0  GM(G_DRILL_CYCLE)  = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_GROOVE_CYCLE) = 75  GG(G_GROOVE_CYCLE) =  0  GM(G_GROOVE_CYCLE) = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREAD_CYCLE) = 76  GG(G_THREAD_CYCLE) =  0  GM(G_THREAD_CYCLE) = NO" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINISH_CYCLE) = 72  GG(G_FINISH_CYCLE) =  0  GM(G_FINISH_CYCLE) = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TURN_CYCLE)   = 73  GG(G_TURN_CYCLE)   =  0  GM(G_TURN_CYCLE)   = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FACE_CYCLE)   = 74  GG(G_FACE_CYCLE)   =  0  GM(G_FACE_CYCLE)   = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL_CYCLE)  = 75  GG(G_DRILL_CYCLE)  =  0  GM(G_DRILL_CYCLE)  = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_GROOVE_CYCLE) = 76  GG(G_GROOVE_CYCLE) =  0  GM(G_GROOVE_CYCLE) = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREAD_CYCLE) = 78  GG(G_THREAD_CYCLE) =  0  GM(G_THREAD_CYCLE) = NO" & vbNewLine
        End If

        ' Home is a one-shot group 0 code. Surface-speed and RPM spindle modes share modal group
        ' 2.
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HOME)         = 28  GG(G_HOME)         =  0  GM(G_HOME)         = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_SFPM)         = 96  GG(G_SFPM)         =  2  GM(G_SFPM)         = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RPM)          = 97  GG(G_RPM)          =  2  GM(G_RPM)          = YES" & vbNewLine

        ' Only optA uses 99/98 feed modes and 50 for preset. optB and optC get 95/94 and 92. Under
        ' optA, 92 is already taken by G_STAN_THREAD and the preset moves to 50, so the two rows
        ' never share a code.
        If optA.Checked Then
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPR)          = 99  GG(G_FPR)          =  5  GM(G_FPR)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPM)          = 98  GG(G_FPM)          =  5  GM(G_FPM)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 50  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPR)          = 95  GG(G_FPR)          =  5  GM(G_FPR)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPM)          = 94  GG(G_FPM)          =  5  GM(G_FPM)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 92  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbNewLine
        End If


        ' In sentinel mode, GGcode is spliced in before the closing "*". Its rows then belong to
        ' the G-code section and come after the built-in definitions.
        If SaveTemplate = "NO_TEMPLATE" Then
            McodeGcodeParam = McodeGcodeParam & GGcode
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        End If

        ' The M-code section header is written whatever SaveTemplate holds. Only the optional
        ' MMcode tail depends on it.
        McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_MCODES" & vbNewLine

        McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & "*   M Code                M Group               M Modal                      *" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine

        ' Stops, program end and subprogram codes are group 0 and not modal. Spindle direction and
        ' stop use group 1, and coolant uses group 2, which are the groups the reset lines clear.
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_STOP)         =  0  MG(M_STOP)         =  0  MM(M_STOP)         = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_OPT_STOP)     =  1  MG(M_OPT_STOP)     =  0  MM(M_OPT_STOP)     = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PROG_END)     =  2  MG(M_PROG_END)     =  0  MM(M_PROG_END)     = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CW)      =  3  MG(M_SPIN_CW)      =  1  MM(M_SPIN_CW)      = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CCW)     =  4  MG(M_SPIN_CCW)     =  1  MM(M_SPIN_CCW)     = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_STOP)    =  5  MG(M_SPIN_STOP)    =  1  MM(M_SPIN_STOP)    = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_TOOL_CHANGE)  =  6  MG(M_TOOL_CHANGE)  =  0  MM(M_TOOL_CHANGE)  = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_ON)      =  8  MG(M_COOL_ON)      =  2  MM(M_COOL_ON)      = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_OFF)     =  9  MG(M_COOL_OFF)     =  2  MM(M_COOL_OFF)     = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CW_FLOOD)     = 13  MG(M_CW_FLOOD)     =  2  MM(M_CW_FLOOD)     = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CCW_FLOOD)    = 14  MG(M_CCW_FLOOD)    =  2  MM(M_CCW_FLOOD)    = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_ORIENT)       = 19  MG(M_ORIENT)       =  0  MM(M_ORIENT)       = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_END_PROG)     = 30  MG(M_END_PROG)     =  0  MM(M_END_PROG)     = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CALL)     = 98  MG(M_SUB_CALL)     =  0  MM(M_SUB_CALL)     = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_END)      = 99  MG(M_SUB_END)      =  0  MM(M_SUB_END)      = NO" & vbNewLine
        ' The three-digit codes use one more character, so the MG column on these two rows is one
        ' place further right than on the others.
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CW)       = 203 MG(M_SUB_CW)       =  1  MM(M_SUB_CW)       = YES" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CCW)      = 204 MG(M_SUB_CCW)      =  1  MM(M_SUB_CCW)      = YES" & vbNewLine
        ' The tail-in and tail-out codes are inserted exactly as typed, with no parsing. An empty
        ' box leaves nothing between the "=" and the MG column. Both rows use group 3 and are not
        ' modal.
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PARTS_IN)     = " & txtTailIn.Text & "  MG(M_PARTS_IN)     =  3  MM(M_PARTS_IN)     = NO" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PARTS_OUT)    = " & txtTailOut.Text & "  MG(M_PARTS_OUT)    =  3  MM(M_PARTS_OUT)    = NO" & vbNewLine

        ' As with GGcode, MMcode is appended inside the M-code section ahead of the final "*", and
        ' only in sentinel mode.
        If SaveTemplate = "NO_TEMPLATE" Then
            McodeGcodeParam = McodeGcodeParam & MMcode
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        Else
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds Machine as a sequence of attribute records. Each record opens with a dashed "*"
    ''' separator line and ends with ":ATTREND". Three records are always written: machine name,
    ''' controller and traverse rate. Up to six more follow in a fixed order, each added only when
    ''' its check box is exactly Checked.
    ''' </summary>
    Public Sub LoadMachine()

        ' Clearing first means the records below are the entire result, however many times the
        ' method runs.
        Machine = ""

        Machine = Machine & "*-----------------------------------" & vbNewLine

        ' A full record has these parts: name, descriptor type, character value, input length 60,
        ' a short label, and a default taken from the text box. CODETYPE=FORMAT lines follow, with
        ' before/after address strings around the value, zero left/right places and no unit
        ' conversion.
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The typed text is placed after ":ATTRDEFAULT=" with nothing escaped, and the same holds
        ' for every text-box value in this method.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        Machine = Machine & "*-----------------------------------" & vbNewLine

        ' The controller record copies the machine-name record field for field. Only the name,
        ' label, default source and prefix word differ.
        Machine = Machine & ":ATTRNAME=CONTROLLER TYPE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        Machine = Machine & "*-----------------------------------" & vbNewLine

        ' This record is shorter than the two above. It is a DECIMAL of input length 10, and it
        ' ends right after its default, with no CODETYPE, address, places, UNITFLAG or ATTRUSED
        ' lines.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=10" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        ' This test compares against CheckState.Checked explicitly, so an Indeterminate box leaves
        ' the record out. LoadGcode's chkFlipArc test treats Indeterminate as set.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=60" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Number" & vbNewLine
            ' The default here is written empty, so the value is left to be filled in later rather
            ' than taken from the form.
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
        ' This record has the same layout as the license-number record above and also has an empty
        ' default. Only the name, label and address words differ.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=60" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
        ' The last four optional records have input length 30 and add ":VAR=" and
        ' ":ATTRSPACES=YES" lines. In this record and the version-date record, the default is a
        ' literal fixed in code, not a form value.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=2019" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=7-12-2018" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
            Machine = Machine & ":VAR=VERSION DATE" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
        ' Only this late record takes its default from a text box, txtLibraryVersion. Its VAR name
        ' uses an underscore, while the two records above use a space.
        If chkLibraryVersion.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
        ' The subversion record always defaults to 1, whatever is entered on the form.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Subversion" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=1" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

     End Sub

#End Region

End Class
