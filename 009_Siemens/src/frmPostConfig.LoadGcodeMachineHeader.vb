' Builds plain-text fragments of a post-processor configuration from the current state of the
' form's controls. LoadGcode fills McodeGcodeParam with G code and M code definition sections,
' LoadMachine fills Machine with machine attribute blocks, and LoadHeader fills Header(1) through
' Header(18) with one key=value line each. Each method builds its own target and does not depend
' on the others, so they can be called in any order. LoadGcode also reads SaveTemplate, ResetReg,
' GGcode and MMcode, which are set outside these methods and must hold their intended text before
' it runs. Every generated line ends in vbCrLf, so the fragments can be joined directly.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Branches on SaveTemplate. "NO_TEMPLATE" starts from ResetReg, writes the built-in G and M
	''' tables, and appends GGcode and MMcode after them. "EXTERNAL_TEMPLATE" writes only the
	''' section headings with GGcode and MMcode and returns early. Any other value writes a fixed
	''' CALC_RESET_REGISTERS section and the built-in tables, but never adds GGcode or MMcode.
	''' </summary>
	Public Sub LoadGcode()
		If SaveTemplate = "NO_TEMPLATE" Then
			McodeGcodeParam = ""
			' In this branch the reset-register text comes from ResetReg rather than from the
			' fixed block that the final branch writes.
			McodeGcodeParam = ResetReg
		ElseIf SaveTemplate = "EXTERNAL_TEMPLATE" Then 
			McodeGcodeParam = ""
			McodeGcodeParam = ResetReg
			' With an external template, none of the built-in code tables are written. Each
			' section holds only its heading and the matching GGcode or MMcode text.
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_GCODES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
			' GGcode is appended exactly as stored. If it does not end in a line break, the "*"
			' that follows ends up on its last line.
			McodeGcodeParam = McodeGcodeParam & GGcode
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_MCODES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*   M Code                M Group               M Modal                      *" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & MMcode
			' Returning here is required. Without it, the shared code below would append a second
			' CALC_INIT_GCODES section and a second CALC_INIT_MCODES section after the external
			' ones.
			Exit Sub
		Else
			McodeGcodeParam = ""
			' For any SaveTemplate value other than the two named ones, the text starts with a "*"
			' line and a fixed register-reset section instead of ResetReg.
			McodeGcodeParam = "*" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_REGISTERS" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_X)=x_preset PREV(REG_X)=x_preset" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Z)=z_preset PREV(REG_Z)=z_preset" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_F)=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_G)=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_S)=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_T)=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_COOL_OFF))=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_SPIN_STOP))=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ABS))=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ENGLISH))=0" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_LINE))=999" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_COMP_OFF))=GC(G_COMP_OFF)" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_FPR)) = GC(G_FPR)" & vbCrLf
		End If
		' From here on the code runs for both "NO_TEMPLATE" and the fixed-reset branch, because
		' "EXTERNAL_TEMPLATE" has already returned.
		McodeGcodeParam = McodeGcodeParam & "*-----------------------------------" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_GCODES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
		' Each table line assigns three things to one name: its code number (GC), its group (GG)
		' and its modal flag (GM). The columns are padded with spaces only so the table lines up.
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RAPID)        =  0  GG(G_RAPID)        =  1  GM(G_RAPID)        = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LINE)         =  1  GG(G_LINE)         =  1  GM(G_LINE)         = YES" & vbCrLf
		' CheckState converts to a Boolean, so both Checked and Indeterminate count as true here.
		' Checking the box swaps the arc codes: CW becomes 3 and CCW becomes 2, instead of 2 and
		' 3.
		If chkFlipArc.CheckState Then 
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  3  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  2  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  2  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  3  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbCrLf
		End If
		' Only optA gives threading code 32. Any other state, including optB, optC or no option
		' checked, gives 33.
		If optA.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREADING)    = 32  GG(G_THREADING)    =  1  GM(G_THREADING)    = YES" & vbCrLf Else McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREADING)    = 33  GG(G_THREADING)    =  1  GM(G_THREADING)    = YES" & vbCrLf
		' These three tests are independent. If none of optA, optB or optC is checked, no
		' G_STAN_THREAD line is written at all. optA gives 92, optB gives 78 and optC gives 21.
		If optA.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 92  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbCrLf
		If optB.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 78  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbCrLf
		If optC.Checked Then McodeGcodeParam = McodeGcodeParam & ":C: GC(G_STAN_THREAD)  = 21  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ABS)          = 90  GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INC)          = 91  GG(G_INC)          =  3  GM(G_INC)          = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_OFF)     = 40  GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_LEFT)    = 41  GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_RIGHT)   = 42  GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = YES" & vbCrLf
		' optA or optB gives inch and metric codes 20 and 21. optC, or no option checked, gives 70
		' and 71.
		If optA.Checked Or optB.Checked Then
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 20  GG(G_ENGLISH)      =  6  GM(G_ENGLISH)      = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 21  GG(G_METRIC)       =  6  GM(G_METRIC)       = YES" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 70  GG(G_ENGLISH)      =  6  GM(G_ENGLISH)      = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 71  GG(G_METRIC)       =  6  GM(G_METRIC)       = YES" & vbCrLf
		End If
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DWELL)        =  4  GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbCrLf
		' optA or optB numbers the cycles 70, 71, 72, 74, 75, 76. Otherwise they are 72, 73, 74,
		' 75, 76, 78. Each cycle is written non-modal with group 0.
		If optA.Checked Or optB.Checked Then
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINISH_CYCLE) = 70  GG(G_FINISH_CYCLE) =  0  GM(G_FINISH_CYCLE) = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TURN_CYCLE)   = 71  GG(G_TURN_CYCLE)   =  0  GM(G_TURN_CYCLE)   = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FACE_CYCLE)   = 72  GG(G_FACE_CYCLE)   =  0  GM(G_FACE_CYCLE)   = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL_CYCLE)  = 74  GG(G_DRILL_CYCLE)  =  0  GM(G_DRILL_CYCLE)  = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_GROOVE_CYCLE) = 75  GG(G_GROOVE_CYCLE) =  0  GM(G_GROOVE_CYCLE) = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREAD_CYCLE) = 76  GG(G_THREAD_CYCLE) =  0  GM(G_THREAD_CYCLE) = NO" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINISH_CYCLE) = 72  GG(G_FINISH_CYCLE) =  0  GM(G_FINISH_CYCLE) = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TURN_CYCLE)   = 73  GG(G_TURN_CYCLE)   =  0  GM(G_TURN_CYCLE)   = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FACE_CYCLE)   = 74  GG(G_FACE_CYCLE)   =  0  GM(G_FACE_CYCLE)   = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL_CYCLE)  = 75  GG(G_DRILL_CYCLE)  =  0  GM(G_DRILL_CYCLE)  = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_GROOVE_CYCLE) = 76  GG(G_GROOVE_CYCLE) =  0  GM(G_GROOVE_CYCLE) = NO" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_THREAD_CYCLE) = 78  GG(G_THREAD_CYCLE) =  0  GM(G_THREAD_CYCLE) = NO" & vbCrLf
		End If
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HOME)         = 28  GG(G_HOME)         =  0  GM(G_HOME)         = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_SFPM)         = 96  GG(G_SFPM)         =  2  GM(G_SFPM)         = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RPM)          = 97  GG(G_RPM)          =  2  GM(G_RPM)          = YES" & vbCrLf
		' Only optA gives feed-per-rev 99, feed-per-minute 98 and preset 50. optB, optC or no
		' option checked gives 95, 94 and 92.
		If optA.Checked Then
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPR)          = 99  GG(G_FPR)          =  5  GM(G_FPR)          = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPM)          = 98  GG(G_FPM)          =  5  GM(G_FPM)          = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 50  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPR)          = 95  GG(G_FPR)          =  5  GM(G_FPR)          = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPM)          = 94  GG(G_FPM)          =  5  GM(G_FPM)          = YES" & vbCrLf
			McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 92  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbCrLf
		End If
		' Under "NO_TEMPLATE", GGcode follows the built-in definitions inside the same section.
		' Any entries it repeats therefore appear after the built-in lines. The fixed-reset branch
		' only closes the section with "*".
		If SaveTemplate = "NO_TEMPLATE" Then
			McodeGcodeParam = McodeGcodeParam & GGcode
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
		End If
		McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_MCODES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*   M Code                M Group               M Modal                      *" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_STOP)         =  0  MG(M_STOP)         =  0  MM(M_STOP)         = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_OPT_STOP)     =  1  MG(M_OPT_STOP)     =  0  MM(M_OPT_STOP)     = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PROG_END)     =  2  MG(M_PROG_END)     =  0  MM(M_PROG_END)     = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CW)      =  3  MG(M_SPIN_CW)      =  1  MM(M_SPIN_CW)      = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CCW)     =  4  MG(M_SPIN_CCW)     =  1  MM(M_SPIN_CCW)     = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_STOP)    =  5  MG(M_SPIN_STOP)    =  1  MM(M_SPIN_STOP)    = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_TOOL_CHANGE)  =  6  MG(M_TOOL_CHANGE)  =  0  MM(M_TOOL_CHANGE)  = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_ON)      =  8  MG(M_COOL_ON)      =  2  MM(M_COOL_ON)      = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_OFF)     =  9  MG(M_COOL_OFF)     =  2  MM(M_COOL_OFF)     = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CW_FLOOD)     = 13  MG(M_CW_FLOOD)     =  2  MM(M_CW_FLOOD)     = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CCW_FLOOD)    = 14  MG(M_CCW_FLOOD)    =  2  MM(M_CCW_FLOOD)    = YES" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_ORIENT)       = 19  MG(M_ORIENT)       =  0  MM(M_ORIENT)       = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_END_PROG)     = 30  MG(M_END_PROG)     =  0  MM(M_END_PROG)     = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CALL)     = 98  MG(M_SUB_CALL)     =  0  MM(M_SUB_CALL)     = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_END)      = 99  MG(M_SUB_END)      =  0  MM(M_SUB_END)      = NO" & vbCrLf
		' The text box contents are inserted verbatim and without padding. A longer value shifts
		' the later columns, and an empty box leaves the code number blank after "=".
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PARTS_IN)     = " & txtTailIn.Text & "  MG(M_PARTS_IN)     =  3  MM(M_PARTS_IN)     = NO" & vbCrLf
		McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PARTS_OUT)    = " & txtTailOut.Text & "  MG(M_PARTS_OUT)    =  3  MM(M_PARTS_OUT)    = NO" & vbCrLf
		' Same split as for GGcode: MMcode is added after the built-in M codes only under
		' "NO_TEMPLATE". Both branches then close the section with "*".
		If SaveTemplate = "NO_TEMPLATE" Then
			McodeGcodeParam = McodeGcodeParam & MMcode
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
		Else
			McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds Machine from empty as five attribute blocks. Each block starts with a dashed
	''' separator line and ends with ":ATTREND". Machine name, controller type and traverse rate
	''' take their defaults from text boxes. The two license blocks always get an empty default.
	''' </summary>
	Public Sub LoadMachine()
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The text box value is copied as-is. Any line break typed into it would split the
		' ":ATTRDEFAULT=" line in the output.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=CONTROLLER TYPE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
		' Same block layout as the machine name block, differing only in the attribute name, short
		' label, default source and word address.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		' Unlike the other blocks, traverse rate is declared DECIMAL with an input length of 10.
		' It carries no CODETYPE, word address, places, unit or ATTRUSED lines.
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
		' Left empty on purpose in the generated text, so the default for this attribute is blank
		' whatever the form holds.
		Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
		' The expiration block repeats the license block's layout with its own name, label and
		' word address. Its default is also always blank.
		Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Writes Header(1) through Header(18), one line each, and leaves index 0 untouched. Every
	''' element is assigned on every call, so stale values from an earlier call cannot survive.
	''' Header must have an upper bound of at least 18, or the last assignments fail.
	''' </summary>
	Public Sub LoadHeader()
		' chkNumFormat is indexed from 1 here. As with the other checkbox tests, an Indeterminate
		' state counts as true.
		If chkNumFormat(1).CheckState Then
			Header(1) = ":LEADING=TRUE" & vbCrLf
		Else
			Header(1) = ":LEADING=FALSE" & vbCrLf
		End If
		If chkNumFormat(2).CheckState Then
			Header(2) = ":TRAILING=TRUE" & vbCrLf
		Else
			Header(2) = ":TRAILING=FALSE" & vbCrLf
		End If
		If chkNumFormat(3).CheckState Then
			Header(3) = ":DECIMAL=TRUE" & vbCrLf
		Else
			Header(3) = ":DECIMAL=FALSE" & vbCrLf
		End If
		' Starts from FALSE, and each checked quadrant option then overwrites it in turn. If
		' several were checked, the one tested last (optQuad(5) before optQuad(4), and so on)
		' wins. If none is checked, the value stays FALSE.
		Header(4) = ":QUAD=FALSE" & vbCrLf
		If optQuad(1).Checked Then Header(4) = ":QUAD=TRUE" & vbCrLf
		If optQuad(2).Checked Then Header(4) = ":QUAD=NO181" & vbCrLf
		If optQuad(3).Checked Then Header(4) = ":QUAD=NO360" & vbCrLf
		If optQuad(4).Checked Then Header(4) = ":QUAD=FALSE" & vbCrLf
		If optQuad(5).Checked Then Header(4) = ":QUAD=COORD" & vbCrLf
		If chkSpaces.CheckState Then
			Header(5) = ":SPACE=TRUE" & vbCrLf
		Else
			Header(5) = ":SPACE=FALSE" & vbCrLf
		End If
		' This preset is always replaced by the If/Else that follows. optArc(1) checked gives
		' CENTER, and any other state gives RADIAL.
		Header(6) = ":ARCS=CENTER" & vbCrLf
		If optArc(1).Checked Then 
			Header(6) = ":ARCS=CENTER" & vbCrLf
		Else
			Header(6) = ":ARCS=RADIAL" & vbCrLf
		End If
		
		' The combo box texts are inserted unchecked. An empty selection produces a key with
		' nothing after "=", for example ":G_LEFT_PLACES=".
		Header(7) = ":METRIC_SHIFT=" & Me.cboMetric(1).Text & vbCrLf
		Header(8) = ":G_LEFT_PLACES=" & Me.cboGlobal(1).Text & vbCrLf
		Header(9) = ":G_RIGHT_PLACES=" & Me.cboGlobal(2).Text & vbCrLf
		Header(10) = ":G_INT_LEFT_PLACES=" & Me.cboGlobal(3).Text & vbCrLf
		If chkIntFormat(1).CheckState Then
			Header(11) = ":INT_LEADING=TRUE" & vbCrLf
		Else
			Header(11) = ":INT_LEADING=FALSE" & vbCrLf
		End If
		If chkIntFormat(2).CheckState Then
			Header(12) = ":INT_TRAILING=TRUE" & vbCrLf
		Else
			Header(12) = ":INT_TRAILING=FALSE" & vbCrLf
		End If
		If chkDualSpindle.CheckState Then
			Header(13) = ":DUAL_SPINDLE=TRUE" & vbCrLf
		Else
			Header(13) = ":DUAL_SPINDLE=FALSE" & vbCrLf
		End If
		' txtMaxLine is copied without validation, so non-numeric text passes straight into the
		' header.
		Header(14) = ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
		' This preset is immediately overwritten: optMacroCall(1) checked gives YES, and anything
		' else gives NO.
		Header(15) = ":SINGLE_MACROS=YES" & vbCrLf
		If optMacroCall(1).Checked Then Header(15) = ":SINGLE_MACROS=YES" & vbCrLf Else Header(15) = ":SINGLE_MACROS=NO" & vbCrLf
		' These three entries are fixed and do not depend on any control on the form.
		Header(16) = ":MULT_MACROS=NO" & vbCrLf
		Header(17) = ":MACROS_MAIN=AFTER" & vbCrLf
		Header(18) = ":MACROS_TAPE=SEPARATE" & vbCrLf
	End Sub
End Class
