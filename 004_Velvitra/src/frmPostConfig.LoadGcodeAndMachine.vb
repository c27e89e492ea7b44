' Builds two blocks of configuration text from the form's controls and from shared state, storing
' them in the fields McodeGcodeParam and Machine rather than returning them. LoadGcode picks
' between stored strings (ResetReg, GGcode, MMcode) and hard-coded tables according to
' SaveTemplate, switches the table contents on the Control value, and adds five-axis lines chosen
' from the axis option buttons, chkMulti and cboMulti. LoadMachine writes a fixed series of
' attribute blocks whose defaults come from four text boxes. Both methods rebuild their field from
' scratch on every call, so SaveTemplate, Control and the controls must hold their final values
' before either runs, and a later call replaces the earlier output.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds McodeGcodeParam in four stages appended in a fixed order: register reset lines, the
    ''' five-axis reset section, the G code table and the M code table. SaveTemplate decides the
    ''' source of the first, third and fourth stages, while the five-axis stage is always generated
    ''' from the form controls.
    ''' </summary>
    Sub LoadGcode()

        ' When SaveTemplate is NO_TEMPLATE the reset stage is copied whole from ResetReg and
        ' Control is never inspected for it; any other value takes the hard-coded path.
        If SaveTemplate = "NO_TEMPLATE" Then
            McodeGcodeParam = ""
            McodeGcodeParam = ResetReg
        Else
            McodeGcodeParam = ""
            ' Only the template path writes its own asterisk separator and CALC_RESET_REGISTERS
            ' header here; on the ResetReg path this code adds no header.
            McodeGcodeParam = "*" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_REGISTERS" & vbCrLf

            ' Both comparisons must fail to reach the Else, so only the two exact strings HH151ISO
            ' and HH155ISO select the second set of reset lines, and every other Control value
            ' uses this first set.
            If Control <> "HH151ISO" And Control <> "HH155ISO" Then
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_X)=0 PREV(REG_X)=0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Y)=0 PREV(REG_Y)=0" & vbCrLf
                ' Every register starts at zero except Z, whose machine and previous values are
                ' both set to MILL_Z_HOME.
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Z)=MILL_Z_HOME PREV(REG_Z)=MILL_Z_HOME" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_F) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_G) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_S) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_T) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_COOL_OFF)) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: M_GROUP(MG(M_SPIN_STOP)) = 0" & vbCrLf
                ' In this branch the G groups are seeded with code strings: G_ABS gets an empty
                ' brace pair and G_LINE gets the same { L} word the G table below assigns to
                ' GC(G_LINE), while compensation and units take their GC entries directly.
                McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ABS))={}" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_LINE))={ L}" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_COMP_OFF)) = GC(G_COMP_OFF)" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: G_GROUP(GG(G_ENGLISH)) = GC(G_ENGLISH)" & vbCrLf

            Else
                ' The HH151ISO/HH155ISO branch repeats the register lines but seeds the groups
                ' with numbers instead: G_ABS and G_ENGLISH get 0, G_LINE gets 999, and the group
                ' rows come in a different order from the other branch.
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_X)=0 PREV(REG_X)=0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Y)=0 PREV(REG_Y)=0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: MACH(REG_Z)=MILL_Z_HOME PREV(REG_Z)=MILL_Z_HOME" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: MACH(REG_F) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: MACH(REG_G) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: MACH(REG_S) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: MACH(REG_T) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: M_GROUP(MG(M_COOL_OFF)) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: M_GROUP(MG(M_SPIN_STOP)) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: G_GROUP(GG(G_ABS)) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: G_GROUP(GG(G_ENGLISH)) = 0" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: G_GROUP(GG(G_LINE)) = 999" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ": C: G_GROUP(GG(G_COMP_OFF)) = GC(G_COMP_OFF)" & vbCrLf

            End If

        End If


        ' This section is appended on both template paths, so in the NO_TEMPLATE case it follows
        ' the ResetReg text directly.
        McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_RESET_FIVE_AXIS_REGISTERS" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
        ' The ROTATE_TILT, ARM_LEN and HEAD_LEN lines below sit inside this IF...ENDIF, which
        ' makes them depend on a FIVE_AXIS_LINE_MOVE_MILL section existing.
        McodeGcodeParam = McodeGcodeParam & ":C: IF SECTIONEXIST(FIVE_AXIS_LINE_MOVE_MILL) THEN" & vbCrLf

        ' The four checks that follow are independent, not an Else chain: each one that holds
        ' appends its own ROTATE_TILT line in this order, so chkMulti checked together with
        ' optXAxis(3) yields RT_THX followed by RT_TTX, and when none holds the block contains
        ' only the two length lines.
        If chkMulti.CheckState = System.Windows.Forms.CheckState.Checked Then
            McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_THX" & vbCrLf
        End If

        ' Only indexes 2 and 3 of the optXAxis control array contribute; the other buttons in the
        ' array add nothing here.
        If optXAxis(2).Checked = True Or optXAxis(3).Checked = True Then
            McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_TTX" & vbCrLf
        End If


        ' Same rule for the Y axis: indexes 2 and 3 of optYAxis add RT_TTY, after any X-axis line.
        If optYAxis(2).Checked = True Or optYAxis(3).Checked = True Then
            McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_TTY" & vbCrLf
        End If

        ' Inside this branch cboMulti.SelectedIndex picks one of six values, 0 to 5; for example
        ' index 4 appends RA_THX, while an index of -1 (nothing selected) or anything above 5 adds
        ' no line.
        If opt5Axis(2).Checked = True Then
            If cboMulti.SelectedIndex = 0 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_THX" & vbCrLf
            End If
            If cboMulti.SelectedIndex = 1 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_THY" & vbCrLf
            End If
            If cboMulti.SelectedIndex = 2 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_TTX" & vbCrLf
            End If
            If cboMulti.SelectedIndex = 3 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RT_TTY" & vbCrLf
            End If
            If cboMulti.SelectedIndex = 4 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RA_THX" & vbCrLf
            End If
            If cboMulti.SelectedIndex = 5 Then
                McodeGcodeParam = McodeGcodeParam & ":C:    ROTATE_TILT=RTY_RTX" & vbCrLf
            End If
        End If

        ' Both lengths are always written as zero; no control on the form feeds them.
        McodeGcodeParam = McodeGcodeParam & ":C:    ARM_LEN=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C:    HEAD_LEN=0" & vbCrLf
        McodeGcodeParam = McodeGcodeParam & ":C: ENDIF" & vbCrLf

        ' NO_TEMPLATE appends GGcode and MMcode exactly as stored, with no separators or section
        ' headers added, so those strings must carry their own; the other path writes the
        ' CALC_INIT_GCODES and CALC_INIT_MCODES sections below.
        If SaveTemplate = "NO_TEMPLATE" Then
            McodeGcodeParam = McodeGcodeParam & GGcode
            McodeGcodeParam = McodeGcodeParam & MMcode
        Else
            ' The template path opens the G table with a dashed separator, the section header and
            ' a three-line column banner made of asterisk lines.
            McodeGcodeParam = McodeGcodeParam & "*-----------------------------------" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":SECTION=CALC_INIT_GCODES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & "*----------------------------------------------------------------------------*" & vbCrLf

            ' Same two-control test as the reset stage, and Control does not change in between, so
            ' for any Control value the reset lines and the G table come from matching branches.
            If Control <> "HH151ISO" And Control <> "HH155ISO" Then
                ' Each row fills the three columns named in the banner for one G name; here the
                ' code column holds a word in braces, such as { DR-} for G_CW_ARC, every
                ' drilling-style cycle maps to one of two CYCL DEF strings in group 9, and only
                ' G_ABS and G_INC are marked YES.
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RAPID)        ={ L}                     GG(G_RAPID)        =  1  GM(G_RAPID)        = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LINE)         ={ L}                     GG(G_LINE)         =  1  GM(G_LINE)         = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       ={ DR-}                   GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      ={ DR+}                   GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DWELL)        ={ DWELL    }             GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_OFF)     ={ R0}                    GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_LEFT)    ={ RL}                    GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_RIGHT)   ={ RR}                    GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      ={ INCH}                  GG(G_ENGLISH)      =  2  GM(G_ENGLISH)      = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       ={ MM}                    GG(G_METRIC)       =  2  GM(G_METRIC)       = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_VARIABLE_PECK)={ CYCL DEF 1.0 PECKING}  GG(G_VARIABLE_PECK)=  9  GM(G_VARIABLE_PECK)= NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HIGH_PECK)    ={ CYCL DEF 1.0 PECKING}  GG(G_HIGH_PECK)    =  9  GM(G_HIGH_PECK)    = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REVERSE_TAP)  ={ CYCL DEF 2.0 TAPPING}  GG(G_REVERSE_TAP)  =  9  GM(G_REVERSE_TAP)  = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINE_BORE)    ={ CYCL DEF 1.0 PECKING}  GG(G_FINE_BORE)    =  9  GM(G_FINE_BORE)    = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL)        ={ CYCL DEF 1.0 PECKING}  GG(G_DRILL)        =  9  GM(G_DRILL)        = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_SPOT_DRILL)   ={ CYCL DEF 1.0 PECKING}  GG(G_SPOT_DRILL)   =  9  GM(G_SPOT_DRILL)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PECK)         ={ CYCL DEF 1.0 PECKING}  GG(G_PECK)         =  9  GM(G_PECK)         = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TAP)          ={ CYCL DEF 2.0 TAPPING}  GG(G_TAP)          =  9  GM(G_TAP)          = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM)         ={ CYCL DEF 1.0 PECKING}  GG(G_REAM)         =  9  GM(G_REAM)         = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE)         ={ CYCL DEF 1.0 PECKING}  GG(G_BORE)         =  9  GM(G_BORE)         = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BACK_BORE)    ={ CYCL DEF 1.0 PECKING}  GG(G_BACK_BORE)    =  9  GM(G_BACK_BORE)    = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE_DWELL)   ={ CYCL DEF 1.0 PECKING}  GG(G_BORE_DWELL)   =  9  GM(G_BORE_DWELL)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM_DWELL)   ={ CYCL DEF 1.0 PECKING}  GG(G_REAM_DWELL)   =  9  GM(G_REAM_DWELL)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ABS)          ={}                       GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INC)          ={ I}                     GG(G_INC)          =  3  GM(G_INC)          = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       ={ DATUM SET }            GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbCrLf
            Else
                ' The ISO table uses numeric codes, most of them marked YES, and has rows the
                ' other table lacks: the three plane selections in group 2 beside the units,
                ' G_HOME, length compensation in group 8, G_CANCEL_CYC, and G_INIT_PLANE and
                ' G_R_PLANE at 100 and 101.
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_RAPID)        =  0  GG(G_RAPID)        =  1  GM(G_RAPID)        = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LINE)         =  1  GG(G_LINE)         =  1  GM(G_LINE)         = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CW_ARC)       =  2  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CCW_ARC)      =  3  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DWELL)        =  4  GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_XY_PLANE)     = 17  GG(G_XY_PLANE)     =  2  GM(G_XY_PLANE)     = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ZX_PLANE)     = 18  GG(G_ZX_PLANE)     =  2  GM(G_ZX_PLANE)     = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_YZ_PLANE)     = 19  GG(G_YZ_PLANE)     =  2  GM(G_YZ_PLANE)     = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ENGLISH)      = 70  GG(G_ENGLISH)      =  2  GM(G_ENGLISH)      = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_METRIC)       = 71  GG(G_METRIC)       =  2  GM(G_METRIC)       = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HOME)         = 28  GG(G_HOME)         =  0  GM(G_HOME)         = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_OFF)     = 40  GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_LEFT)    = 41  GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_COMP_RIGHT)   = 42  GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LEN_COMP)     = 43  GG(G_LEN_COMP)     =  8  GM(G_LEN_COMP)     = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_LEN_CANCEL)   = 49  GG(G_LEN_CANCEL)   =  8  GM(G_LEN_CANCEL)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_VARIABLE_PECK)= 83  GG(G_VARIABLE_PECK)=  9  GM(G_VARIABLE_PECK)= YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_HIGH_PECK)    = 73  GG(G_HIGH_PECK)    =  9  GM(G_HIGH_PECK)    = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REVERSE_TAP)  = 74  GG(G_REVERSE_TAP)  =  9  GM(G_REVERSE_TAP)  = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_FINE_BORE)    = 76  GG(G_FINE_BORE)    =  9  GM(G_FINE_BORE)    = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_CANCEL_CYC)   = 80  GG(G_CANCEL_CYC)   =  9  GM(G_CANCEL_CYC)   = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_DRILL)        = 81  GG(G_DRILL)        =  9  GM(G_DRILL)        = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_SPOT_DRILL)   = 82  GG(G_SPOT_DRILL)   =  9  GM(G_SPOT_DRILL)   = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PECK)         = 83  GG(G_PECK)         =  9  GM(G_PECK)         = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_TAP)          = 84  GG(G_TAP)          =  9  GM(G_TAP)          = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM)         = 85  GG(G_REAM)         =  9  GM(G_REAM)         = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE)         = 86  GG(G_BORE)         =  9  GM(G_BORE)         = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BACK_BORE)    = 87  GG(G_BACK_BORE)    =  9  GM(G_BACK_BORE)    = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_BORE_DWELL)   = 88  GG(G_BORE_DWELL)   =  9  GM(G_BORE_DWELL)   = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_REAM_DWELL)   = 89  GG(G_REAM_DWELL)   =  9  GM(G_REAM_DWELL)   = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_ABS)          = 90  GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INC)          = 91  GG(G_INC)          =  3  GM(G_INC)          = YES" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_PRESET)       = 54  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_INIT_PLANE)   = 100 GG(G_INIT_PLANE)   =  0  GM(G_INIT_PLANE)   = NO" & vbCrLf
                McodeGcodeParam = McodeGcodeParam & ":C: GC(G_R_PLANE)      = 101 GG(G_R_PLANE)      =  0  GM(G_R_PLANE)      = NO" & vbCrLf
            End If

            McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf
            ' The M table sits outside the Control test, so both controller branches emit the same
            ' rows: group 0 rows are all marked NO, group 1 holds the spindle rows plus
            ' M_CW_FLOOD, M_CCW_FLOOD and M_COOL_THRU, and group 2 holds mist, flood and coolant
            ' off.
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
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_MIST)    =  7  MG(M_COOL_MIST)    =  2  MM(M_COOL_MIST)    = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_FLOOD)   =  8  MG(M_COOL_FLOOD)   =  2  MM(M_COOL_FLOOD)   = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_OFF)     =  9  MG(M_COOL_OFF)     =  2  MM(M_COOL_OFF)     = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CW_FLOOD)     = 13  MG(M_CW_FLOOD)     =  1  MM(M_CW_FLOOD)     = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_CCW_FLOOD)    = 14  MG(M_CCW_FLOOD)    =  1  MM(M_CCW_FLOOD)    = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_ORIENT)       = 19  MG(M_ORIENT)       =  0  MM(M_ORIENT)       = NO" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_END_PROG)     = 30  MG(M_END_PROG)     =  0  MM(M_END_PROG)     = NO" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_COOL_THRU)    = 50  MG(M_COOL_THRU)    =  1  MM(M_COOL_THRU)    = YES" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_CALL)     = 98  MG(M_SUB_CALL)     =  0  MM(M_SUB_CALL)     = NO" & vbCrLf
            McodeGcodeParam = McodeGcodeParam & ":C: MC(M_SUB_END)      = 99  MG(M_SUB_END)      =  0  MM(M_SUB_END)      = NO" & vbCrLf
            ' The template path ends on this separator, while the NO_TEMPLATE path ends with
            ' whatever MMcode ends with.
            McodeGcodeParam = McodeGcodeParam & "*" & vbCrLf

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds Machine from an empty string as six attribute blocks, each opened by a dashed
    ''' asterisk line and closed by :ATTREND; only the first four take a default from the form.
    ''' </summary>
    Sub LoadMachine()
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The text box contents go in unchanged, with no trimming and no check against the
        ' ATTRINLEN of 60 declared above.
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
        ' txtController is written independently of the Control value that LoadGcode tests; this
        ' method never reads Control.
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
        ' The two DECIMAL blocks stop after ATTRDEFAULT and leave out the CODETYPE, word address,
        ' places, UNITFLAG and ATTRUSED lines that the CHARACTER blocks carry.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' The declared input lengths differ, 3 here and 10 for the traverse rate, but this method
        ' checks neither txtMillHome nor txtTraverse against them, nor that they hold numbers.
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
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
        ' The license and expiration blocks always get an empty default, since no control feeds
        ' them in this method.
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

End Class
