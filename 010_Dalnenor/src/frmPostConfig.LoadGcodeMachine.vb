' Builds two blocks of text in a colon-keyed line format and leaves them in form-level fields.
' LoadGcode fills McodeGcodeParam with a register-reset section, a five-axis reset section and G
' and M code tables. When SaveTemplate is "NO_TEMPLATE", the reset and table parts come from the
' strings ResetReg, GGcode and MMcode instead of the fixed text written here. LoadMachine fills
' Machine with attribute definitions, taking default values from the form's text boxes and adding
' optional blocks according to its check boxes. Each method rebuilds its own field from the start
' and neither calls the other, so they can run in either order; nothing here writes the text
' anywhere.
Option Strict Off
Option Explicit On
Friend Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds McodeGcodeParam in three stages: the reset-register part, a five-axis part that is
    ''' always added, and the G and M tables. The first and last stages are each chosen by the same
    ''' SaveTemplate test.
    ''' </summary>
    Public Sub LoadGcode()
        ' The comparison is an exact string match on "NO_TEMPLATE". Any other value, including an
        ' empty one, takes the Else branch and gets the fixed text.
        If SaveTemplate = "NO_TEMPLATE" Then
            McodeGcodeParam = ""
            ' In this mode the whole reset section, including its own section header if it has
            ' one, is whatever ResetReg holds. This method adds no header line of its own before
            ' it.
            McodeGcodeParam = ResetReg
        Else

        McodeGcodeParam = ""
        ' This is a plain assignment, not an append, so text left in McodeGcodeParam from an
        ' earlier call is discarded here. Lines in this branch end with vbCrLf while later lines
        ' use vbNewLine; on Windows both produce the same CR LF pair.
        McodeGcodeParam = "*" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_REGISTERS" & vbCrLf
        ' X and Y are reset to zero for both the current and the previous value. Z is reset to the
        ' name MILL_Z_HOME instead of a number.
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_X)=0 PREV(REG_X)=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Y)=0 PREV(REG_Y)=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Z)=MILL_Z_HOME PREV(REG_Z)=MILL_Z_HOME" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_F)=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_G)=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_S)=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_T)=0" & vbCrLf
        ' Group registers are addressed through the group tables written further down. With those
        ' tables, MG(M_COOL_OFF) is 2 and MG(M_SPIN_STOP) is 1, so these two lines clear M groups
        ' 2 and 1.
        McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_COOL_OFF))=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_SPIN_STOP))=0" & vbCrLf
        ' Traced through the G table below: GG(G_ABS) is 3 and GG(G_ENGLISH) is 2, so groups 3 and
        ' 2 are set to 0. GG(G_LINE) is 1, so group 1 is set to 999.
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ABS))=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ENGLISH))=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_LINE))=999" & vbCrLf
        ' Unlike the lines above, these store a code number rather than zero in the group.
        ' GG(G_COMP_OFF) is 7 and GC(G_COMP_OFF) is 40, so group 7 holds 40. GG(G_WORK_1) is 12,
        ' so group 12 is cleared.
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_COMP_OFF))=GC(G_COMP_OFF)" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_WORK_1))=0" & vbCrLf
        ' Traced through the M table: MG(M_LOCK_OFF)=3 and MC(M_LOCK_OFF)=11 give group 3 = 11.
        ' MG(M_LOCK_5OFF)=4 and MC(M_LOCK_5OFF)=21 give group 4 = 21.
        McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_LOCK_OFF))=MC(M_LOCK_OFF)" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_LOCK_5OFF))=MC(M_LOCK_5OFF)" & vbCrLf
        ' GG(G_FPM) is 4 and GC(G_FPM) is 94, so G group 4 starts at 94. G_REVERSE_FR shares that
        ' group in the table below.
        McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_FPM))=GC(G_FPM)" & vbCrLf
        ' A_LOCK and B_LOCK hold the lock-on codes themselves, not group slots. With the M table
        ' these are 10 and 20.
        McodeGcodeParam = McodeGcodeParam & ":C: A_LOCK=MC(M_LOCK_ON)" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: B_LOCK=MC(M_LOCK_5ON)" & vbCrLf
        End If
        ' Everything from here to the second If is appended in both modes, so the five-axis reset
        ' section follows ResetReg text as well as the fixed reset text.
        McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_FIVE_AXIS_REGISTERS" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        ' The IF/ENDIF is written out as text. This code does not evaluate it; ARM_LEN is cleared
        ' only where the emitted condition is later found true.
        McodeGcodeParam = McodeGcodeParam & ":C: IF SECTIONEXIST(FIVE_AXIS_LINE_MOVE_MILL) THEN" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C:    ARM_LEN=0" & vbNewLine
        McodeGcodeParam = McodeGcodeParam & ":C: ENDIF" & vbNewLine
	
    	' The same SaveTemplate test picks the table source again. Both tests read the same field,
    	' so one call cannot mix fixed reset text with external tables, or the other way round.
    	If SaveTemplate = "NO_TEMPLATE" Then
            ' GGcode is appended before MMcode, and both go in as they stand. No header or
            ' separator is added around them here.
            McodeGcodeParam = McodeGcodeParam & GGcode
            McodeGcodeParam = McodeGcodeParam & MMcode
        Else


            ' Starts the G table section. The boxed lines that follow are comment lines inside the
            ' emitted text and set no values.
            McodeGcodeParam = McodeGcodeParam & "*-----------------------------------" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_GCODES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
            ' Each row sets three tables for one name: the code number (GC), its group (GG) and a
            ' YES/NO modal flag (GM). For example, G_CW_ARC gets code 2 in group 1, modal YES. The
            ' padding only aligns the emitted text.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RAPID)        =  0  GG(G_RAPID)        =  1  GM(G_RAPID)        = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LINE)         =  1  GG(G_LINE)         =  1  GM(G_LINE)         = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  2  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  3  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbNewLine
            ' Every group-0 row in this table is marked NO, and so are both group-8 rows. All rows
            ' in groups 1, 2, 3, 4, 7, 9 and 12 are marked YES.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DWELL)        =  4  GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_XY_PLANE)     = 17  GG(G_XY_PLANE)     =  2  GM(G_XY_PLANE)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ZX_PLANE)     = 18  GG(G_ZX_PLANE)     =  2  GM(G_ZX_PLANE)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_YZ_PLANE)     = 19  GG(G_YZ_PLANE)     =  2  GM(G_YZ_PLANE)     = YES" & vbNewLine
            ' The unit codes share group 2 with the three plane codes. The reset line for
            ' G_ENGLISH therefore clears the same group slot the planes use.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 20  GG(G_ENGLISH)      =  2  GM(G_ENGLISH)      = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 21  GG(G_METRIC)       =  2  GM(G_METRIC)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HOME)         = 28  GG(G_HOME)         =  0  GM(G_HOME)         = NO" & vbNewLine
            ' The cutter compensation codes form group 7, which the reset section starts at
            ' GC(G_COMP_OFF). Length compensation is kept apart in group 8.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_OFF)     = 40  GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_LEFT)    = 41  GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_RIGHT)   = 42  GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LEN_COMP)     = 43  GG(G_LEN_COMP)     =  8  GM(G_LEN_COMP)     = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LEN_CANCEL)   = 49  GG(G_LEN_CANCEL)   =  8  GM(G_LEN_CANCEL)   = NO" & vbNewLine
            ' The six work offsets share group 12. The reset section clears that group through
            ' GG(G_WORK_1).
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_1)       = 54  GG(G_WORK_1)       = 12  GM(G_WORK_1)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_2)       = 55  GG(G_WORK_2)       = 12  GM(G_WORK_2)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_3)       = 56  GG(G_WORK_3)       = 12  GM(G_WORK_3)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_4)       = 57  GG(G_WORK_4)       = 12  GM(G_WORK_4)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_5)       = 58  GG(G_WORK_5)       = 12  GM(G_WORK_5)       = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_WORK_6)       = 59  GG(G_WORK_6)       = 12  GM(G_WORK_6)       = YES" & vbNewLine
            ' The drilling cycles and the cycle cancel all sit in group 9. Rows are not in numeric
            ' order, so a name is found by its text and not by its position.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_VARIABLE_PECK)= 83  GG(G_VARIABLE_PECK)=  9  GM(G_VARIABLE_PECK)= YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HIGH_PECK)    = 73  GG(G_HIGH_PECK)    =  9  GM(G_HIGH_PECK)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REVERSE_TAP)  = 74  GG(G_REVERSE_TAP)  =  9  GM(G_REVERSE_TAP)  = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINE_BORE)    = 76  GG(G_FINE_BORE)    =  9  GM(G_FINE_BORE)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CANCEL_CYC)   = 80  GG(G_CANCEL_CYC)   =  9  GM(G_CANCEL_CYC)   = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL)        = 81  GG(G_DRILL)        =  9  GM(G_DRILL)        = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_SPOT_DRILL)   = 82  GG(G_SPOT_DRILL)   =  9  GM(G_SPOT_DRILL)   = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PECK)         = 83  GG(G_PECK)         =  9  GM(G_PECK)         = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TAP)          = 84  GG(G_TAP)          =  9  GM(G_TAP)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM)         = 85  GG(G_REAM)         =  9  GM(G_REAM)         = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE)         = 86  GG(G_BORE)         =  9  GM(G_BORE)         = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BACK_BORE)    = 87  GG(G_BACK_BORE)    =  9  GM(G_BACK_BORE)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE_DWELL)   = 88  GG(G_BORE_DWELL)   =  9  GM(G_BORE_DWELL)   = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM_DWELL)   = 89  GG(G_REAM_DWELL)   =  9  GM(G_REAM_DWELL)   = YES" & vbNewLine
            ' Absolute and incremental share group 3, which the reset section clears through
            ' GG(G_ABS).
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ABS)          = 90  GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INC)          = 91  GG(G_INC)          =  3  GM(G_INC)          = YES" & vbNewLine
            ' Group 0 collects the codes that belong to no modal group; every row in it is marked
            ' NO.
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 92  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INIT_PLANE)   = 98  GG(G_INIT_PLANE)   =  0  GM(G_INIT_PLANE)   = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_R_PLANE)      = 99  GG(G_R_PLANE)      =  0  GM(G_R_PLANE)      = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FPM)          = 94  GG(G_FPM)          =  4  GM(G_FPM)          = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REVERSE_FR)   = 93  GG(G_REVERSE_FR)   =  4  GM(G_REVERSE_FR)   = YES" & vbNewLine
            ' A single "*" line closes the G table before the M table section begins.
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
            ' The M table uses the same three-part row layout, with MC for the code, MG for the
            ' group and MM for the modal flag.
            McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_MCODES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*   M Code                M Group               M Modal                      *" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbNewLine
            ' In this table too, each group-0 row is marked NO and every row in another group is
            ' marked YES.
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_STOP)         =  0  MG(M_STOP)         =  0  MM(M_STOP)         = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_OPT_STOP)     =  1  MG(M_OPT_STOP)     =  0  MM(M_OPT_STOP)     = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_PROG_END)     =  2  MG(M_PROG_END)     =  0  MM(M_PROG_END)     = NO" & vbNewLine
            ' The spindle directions, the spindle stop and the combined spindle-and-coolant codes
            ' share group 1. Coolant-only codes use group 2.
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CW)      =  3  MG(M_SPIN_CW)      =  1  MM(M_SPIN_CW)      = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_CCW)     =  4  MG(M_SPIN_CCW)     =  1  MM(M_SPIN_CCW)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SPIN_STOP)    =  5  MG(M_SPIN_STOP)    =  1  MM(M_SPIN_STOP)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_TOOL_CHANGE)  =  6  MG(M_TOOL_CHANGE)  =  0  MM(M_TOOL_CHANGE)  = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_MIST)    =  7  MG(M_COOL_MIST)    =  2  MM(M_COOL_MIST)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_FLOOD)   =  8  MG(M_COOL_FLOOD)   =  2  MM(M_COOL_FLOOD)   = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_OFF)     =  9  MG(M_COOL_OFF)     =  2  MM(M_COOL_OFF)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CW_FLOOD)     = 13  MG(M_CW_FLOOD)     =  1  MM(M_CW_FLOOD)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CCW_FLOOD)    = 14  MG(M_CCW_FLOOD)    =  1  MM(M_CCW_FLOOD)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_ORIENT)       = 19  MG(M_ORIENT)       =  0  MM(M_ORIENT)       = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_END_PROG)     = 30  MG(M_END_PROG)     =  0  MM(M_END_PROG)     = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_THRU)    = 50  MG(M_COOL_THRU)    =  1  MM(M_COOL_THRU)    = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CALL)     = 98  MG(M_SUB_CALL)     =  0  MM(M_SUB_CALL)     = NO" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_END)      = 99  MG(M_SUB_END)      =  0  MM(M_SUB_END)      = NO" & vbNewLine
            ' The lock rows come last. On-off pairs share a group, 3 for one pair and 4 for the
            ' other, matching the group slots and A_LOCK/B_LOCK values set in the reset section.
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_LOCK_ON)      = 10  MG(M_LOCK_ON)      =  3  MM(M_LOCK_ON)      = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_LOCK_OFF)     = 11  MG(M_LOCK_OFF)     =  3  MM(M_LOCK_OFF)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_LOCK_5ON)     = 20  MG(M_LOCK_5ON)     =  4  MM(M_LOCK_5ON)     = YES" & vbNewLine
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_LOCK_5OFF)    = 21  MG(M_LOCK_5OFF)    =  4  MM(M_LOCK_5OFF)    = YES" & vbNewLine
            ' The M table ends with a "*" line. Nothing follows it in this branch, so the text
            ' ends there.
            McodeGcodeParam = McodeGcodeParam & "*" & vbNewLine
        End If
    End Sub
	
	
	
	''' <summary>
	''' Rebuilds Machine as a series of attribute blocks. Four blocks are always written, and five
	''' optional blocks are written, each after the last, in this fixed order when their check boxes
	''' are ticked.
	''' </summary>
	Public Sub LoadMachine()
    	' Clearing the field first means every call starts over instead of adding blocks to an
    	' earlier result.
    	Machine = ""
        ' Each block opens with a dashed comment line and ends at ":ATTREND"; the keys in between
        ' describe one attribute.
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The text box contents go in exactly as typed, with nothing trimmed or checked. A value
        ' longer than the ATTRINLEN of 60 is still written in full.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        ' The before and after pieces are split by pipe characters. The before piece opens with
        ' "(" and carries the label, and the after piece closes with ")".
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
		
        Machine = Machine & "*-----------------------------------" & vbNewLine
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
        ' This dashed line opens the Z home block that follows it, not the controller block above
        ' it. Every other block writes its own opening line.
        Machine = Machine & "*-----------------------------------" & vbNewLine
		
		
        ' The two DECIMAL blocks carry only name, types, length and default, with no CODETYPE,
        ' word address, places or unit keys.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=3" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
        ' As with the other text boxes, the Z home value is copied unchanged. Nothing here checks
        ' that it is a number, although the block is typed DECIMAL.
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
        Machine = Machine & "*-----------------------------------" & vbNewLine
		
        ' The traverse block ends without a trailing dashed line. Each optional block below
        ' supplies its own, so the output has no blank gap when all boxes are clear.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=10" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
		
        ' A CheckState of 1 is Checked. Unchecked (0) and Indeterminate (2) both leave the block
        ' out, and Option Strict Off lets the enum be compared with the integer.
        If chkSysLicense.CheckState = 1 Then
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=System License Number" & vbNewLine
        ' This block and the expiration block write the ATTRDEFAULT key with nothing after it,
        ' unlike the blocks above, which read a text box.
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
		
        ' This test is independent of the license check box, so the expiration block can be
        ' written without the license block, or the other way round.
        If chkLicenseExperationDate.CheckState = 1 Then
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
		

        ' From here on, the optional blocks add VAR and ATTRSPACES keys and use a shorter input
        ' length of 30 than the earlier character blocks.
        If chkCAMWorksVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version" & vbNewLine
			
            ' The default here is a fixed literal in the code, so changing it means editing this
            ' line rather than the form.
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

        ' Its default is also a fixed literal, and VAR repeats the attribute name with its space
        ' kept.
        If chkCAMWorksVersionDate.CheckState = 1 Then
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

        ' This is the only optional block whose default comes from a text box. The VAR name uses
        ' an underscore, unlike the two blocks above.
        If chkLibraryVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Version" & vbNewLine
			
            ' As elsewhere, the text box value is copied unchanged, and any length is written even
            ' though ATTRINLEN is 30.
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
		
        ' This block's default is the fixed literal 1. Like every other optional block, it is
        ' appended only when its own check box reads exactly Checked.
        If chkLibrarySubVersion.CheckState = 1 Then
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
	
End Class
