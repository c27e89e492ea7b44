' Builds two pieces of configuration data for the post configuration form. ConvertLibraryPath
' fills NewGeneralLibPath, NewMultiTurretLibPath and NewProbeLibPath with the three MILLTURN
' library files under the application's MasterLibraryFiles folder. It writes them relative to the
' post's save location when both are on the same drive, and as full paths otherwise. It also makes
' NewPostLibPath begin with ".\". LoadGMcodeArrays rebuilds the shared GMcodeArrays string as
' register resets, G code definitions and M code definitions. Both methods work only through
' class-level fields, so NewSavePostPath must be set before ConvertLibraryPath runs.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads NewSavePostPath and the application directory and writes four class fields; nothing is
    ''' returned. The relative form assumes NewSavePostPath is a full path that starts with a drive
    ''' letter, because the drive test looks only at its first character.
    ''' </summary>
    Public Sub ConvertLibraryPath()

        'This module will convert the MagicDrill library path from any drive to ".\"
        'so library path will change to .\MASTERLIBRARYFILES\MILLTURN.LIB no matter
        'what their C:\ or H:\ or wherever they have saved it
        '************************************************************************************************************
        Dim i As Integer, p As Integer, SCRAP As String, DIR As String, [LIB] As String, LIB_PROBE As String
        Dim LIB_MULTI_TURRET As String, N1 As String, N2 As String, MCD_DRIVE As String, SAVE_DRIVE As String, X As Short
        Dim BACKUP_AMOUNT As Short, Y As Short
        '**************************************************************************************************************
        MCD_DRIVE = Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 1)
        SAVE_DRIVE = Microsoft.VisualBasic.Left(NewSavePostPath, 1)

        ' This runs before the drive test, so NewPostLibPath gets the prefix even when the early
        ' exit below is taken. A path that already starts with ".\" is left alone, so calling this
        ' again does not add a second prefix.
        If Microsoft.VisualBasic.Left(NewPostLibPath, 2) <> ".\" Then
            NewPostLibPath = ".\" & NewPostLibPath
        End If

        ' Right with a length of X - 3 drops the first three characters, the drive root such as
        ' "C:\", and keeps the path from the application folder down. With the application in
        ' C:\MCD, [LIB] becomes "MCD\MasterLibraryFiles\MILLTURN.LIB".
        X = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN.LIB")
        [LIB] = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN.LIB", X - 3)

        ' The multi-turret and probe library paths get the same three-character trim.
        X = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_MULTI_TURRET.LIB")
        LIB_MULTI_TURRET = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_MULTI_TURRET.LIB", X - 3)

        X = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_PROBE.LIB")
        LIB_PROBE = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_PROBE.LIB", X - 3)

        ' "..\" steps cannot cross to another drive, so full absolute paths are stored and the
        ' relative work is skipped. For example, with the application on C: and the save path on
        ' H:, the general path stays as C:\...\MasterLibraryFiles\MILLTURN.LIB.
        If MCD_DRIVE <> SAVE_DRIVE Then
            NewGeneralLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN.LIB"
            NewMultiTurretLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_MULTI_TURRET.LIB"
            NewProbeLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILLTURN_PROBE.LIB"
            Exit Sub
        End If

        ' Counts the backslashes in the save path. One fewer than the count is the number of
        ' folders between the drive root and the file. For C:\Posts\Mill\zenronex.pst the count is 3,
        ' so BACKUP_AMOUNT is 2 and N2 becomes "..\..\", giving
        ' "..\..\MCD\MasterLibraryFiles\MILLTURN.LIB". This relies on NewSavePostPath ending in a
        ' file name rather than a folder.
        X = Len(NewSavePostPath)
        BACKUP_AMOUNT = 0
        N2 = ""
        For p = 1 To X
            SCRAP = Mid(NewSavePostPath, p, 1)
            If SCRAP = "\" Then
                BACKUP_AMOUNT = BACKUP_AMOUNT + 1
            End If
        Next p
        ' With no backslash at all the count drops to -1, and with one backslash it drops to 0. In
        ' both cases the loop below runs zero times and N2 stays empty.
        BACKUP_AMOUNT = BACKUP_AMOUNT - 1
        For Y = 1 To BACKUP_AMOUNT
            N2 = N2 & "..\"
        Next Y

        ' An empty prefix means the save path sits at the drive root, such as "C:\a.pst". The
        ' library paths then start from the current folder with ".\", giving
        ' ".\MCD\MasterLibraryFiles\MILLTURN.LIB".
        If N2 = "" Then
            N2 = ".\" & [LIB]
            N1 = ".\" & LIB_MULTI_TURRET
            NewProbeLibPath = ".\" & LIB_PROBE
        Else
            N1 = N2 & LIB_MULTI_TURRET
            NewProbeLibPath = N2 & LIB_PROBE
            N2 = N2 & [LIB]
        End If
        ' N2 and N1 now hold the finished general and multi-turret paths; the probe path was
        ' already written directly in the branch above.
        NewGeneralLibPath = N2
        NewMultiTurretLibPath = N1

    End Sub

	''' <summary>
	''' Builds the text in a fixed order: CALC_RESET_REGISTERS, then CALC_INIT_GCODES, then
	''' CALC_INIT_MCODES. Each block is headed by a ":SECTION=" line, and each setting sits on its
	''' own CRLF-terminated line prefixed ":C:".
	''' </summary>
	Public Sub LoadGMcodeArrays()


        ' Clearing the string first means each call rebuilds the text instead of appending another
        ' copy.
        GMcodeArrays = ""
        ' Sets X and Z back to x_preset and z_preset and Y to 0, and clears the feed, G, speed,
        ' tool and B registers. The plane group starts at 18, the number the table below gives
        ' G_ZX_PLANE. The lock and compensation groups are set through MC and GC references rather
        ' than literal numbers, so they follow whatever those tables assign.
        GMcodeArrays = GMcodeArrays & "*" & vbCrLf & ":SECTION=CALC_RESET_REGISTERS" & vbCrLf & ":C: MACH(REG_X)=x_preset PREV(REG_X)=x_preset" & vbCrLf & ":C: MACH(REG_Y)=0 PREV(REG_Y)=0" & vbCrLf & ":C: MACH(REG_Z)=z_preset PREV(REG_Z)=z_preset" & vbCrLf & ":C: MACH(REG_F)=0" & vbCrLf & ":C: MACH(REG_G)=0" & vbCrLf & ":C: MACH(REG_S)=0" & vbCrLf & ":C: MACH(REG_T)=0" & vbCrLf & ":C: MACH(REG_T2)=0" & vbCrLf & ":C: MACH(REG_B)=0" & vbCrLf & ":C: M_GROUP(MG(M_COOL_OFF))=0" & vbCrLf & ":C: M_GROUP(MG(M_SPIN_STOP))=0" & vbCrLf & ":C: M_GROUP(MG(M_LOCK_OFF))=MC(M_LOCK_OFF)" & vbCrLf & ":C: M_GROUP(MG(M_SUB_LOCK_OFF))=MC(M_SUB_LOCK_OFF)" & vbCrLf & ":C: M_GROUP(MG(M_MAIN_SPINDLE))=0" & vbCrLf & ":C: G_GROUP(GG(G_ABS))=0" & vbCrLf & ":C: G_GROUP(GG(G_XY_PLANE))=18" & vbCrLf & ":C: G_GROUP(GG(G_ENGLISH))=0" & vbCrLf & ":C: G_GROUP(GG(G_LINE))=999" & vbCrLf & ":C: G_GROUP(GG(G_COMP_OFF))=GC(G_COMP_OFF)" & vbCrLf & ":C: G_GROUP(GG(G_BAXIS_OFF))=GC(G_BAXIS_OFF)" & vbCrLf
        ' Each G row sets three arrays for one name: the code number in GC, its group in GG and
        ' whether it is modal in GM, as YES or NO.
        GMcodeArrays = GMcodeArrays & "*" & vbCrLf & ":SECTION=CALC_INIT_GCODES" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*  L A T H E    D E F I N I O N S" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & ":C: GC(G_RAPID)        =  0  GG(G_RAPID)        =  1  GM(G_RAPID)        = YES" & vbCrLf & ":C: GC(G_LINE)         =  1  GG(G_LINE)         =  1  GM(G_LINE)         = YES" & vbCrLf & ":C: GC(G_CW_ARC)       =  2  GG(G_CW_ARC)       =  1  GM(G_CW_ARC)       = YES" & vbCrLf
        ' Every row placed in group 0 is marked NO. G_LEN_COMP and G_LEN_CANCEL in group 8 are
        ' also NO, so NO is not limited to group 0.
        GMcodeArrays = GMcodeArrays & ":C: GC(G_CCW_ARC)      =  3  GG(G_CCW_ARC)      =  1  GM(G_CCW_ARC)      = YES" & vbCrLf & ":C: GC(G_THREADING)    = 32  GG(G_THREADING)    =  1  GM(G_THREADING)    = YES" & vbCrLf & ":C: GC(G_STAN_THREAD)  = 92  GG(G_STAN_THREAD)  =  1  GM(G_STAN_THREAD)  = YES" & vbCrLf & ":C: GC(G_ABS)          = -1  GG(G_ABS)          =  3  GM(G_ABS)          = YES" & vbCrLf & ":C: GC(G_INC)          = -2  GG(G_INC)          =  3  GM(G_INC)          = YES" & vbCrLf & ":C: GC(G_COMP_OFF)     = 40  GG(G_COMP_OFF)     =  7  GM(G_COMP_OFF)     = YES" & vbCrLf & ":C: GC(G_COMP_LEFT)    = 41  GG(G_COMP_LEFT)    =  7  GM(G_COMP_LEFT)    = YES" & vbCrLf & ":C: GC(G_COMP_RIGHT)   = 42  GG(G_COMP_RIGHT)   =  7  GM(G_COMP_RIGHT)   = YES" & vbCrLf & ":C: GC(G_ENGLISH)      = 20  GG(G_ENGLISH)      =  6  GM(G_ENGLISH)      = YES" & vbCrLf & ":C: GC(G_METRIC)       = 21  GG(G_METRIC)       =  6  GM(G_METRIC)       = YES" & vbCrLf & ":C: GC(G_DWELL)        =  4  GG(G_DWELL)        =  0  GM(G_DWELL)        = NO" & vbCrLf
        GMcodeArrays = GMcodeArrays & ":C: GC(G_FINISH_CYCLE) = 70  GG(G_FINISH_CYCLE) =  0  GM(G_FINISH_CYCLE) = NO" & vbCrLf & ":C: GC(G_TURN_CYCLE)   = 71  GG(G_TURN_CYCLE)   =  0  GM(G_TURN_CYCLE)   = NO" & vbCrLf & ":C: GC(G_FACE_CYCLE)   = 72  GG(G_FACE_CYCLE)   =  0  GM(G_FACE_CYCLE)   = NO" & vbCrLf & ":C: GC(G_DRILL_CYCLE)  = 74  GG(G_DRILL_CYCLE)  =  0  GM(G_DRILL_CYCLE)  = NO" & vbCrLf & ":C: GC(G_GROOVE_CYCLE) = 75  GG(G_GROOVE_CYCLE) =  0  GM(G_GROOVE_CYCLE) = NO" & vbCrLf & ":C: GC(G_THREAD_CYCLE) = 76  GG(G_THREAD_CYCLE) =  0  GM(G_THREAD_CYCLE) = NO" & vbCrLf & ":C: GC(G_HOME)         = 28  GG(G_HOME)         =  0  GM(G_HOME)         = NO" & vbCrLf & ":C: GC(G_SFPM)         = 96  GG(G_SFPM)         =  2  GM(G_SFPM)         = YES" & vbCrLf & ":C: GC(G_RPM)          = 97  GG(G_RPM)          =  2  GM(G_RPM)          = YES" & vbCrLf & ":C: GC(G_FPR)          = 99  GG(G_FPR)          =  5  GM(G_FPR)          = YES" & vbCrLf & ":C: GC(G_FPM)          = 98  GG(G_FPM)          =  5  GM(G_FPM)          = YES" & vbCrLf & ":C: GC(G_PRESET)       = 50  GG(G_PRESET)       =  0  GM(G_PRESET)       = NO" & vbCrLf
        ' Each B-axis and polar on/off pair shares one group, 15 and 13 respectively, as the
        ' compensation codes share group 7.
        GMcodeArrays = GMcodeArrays & ":C: GC(G_BAXIS_ON)     = 68  GG(G_BAXIS_ON)     = 15  GM(G_BAXIS_ON)     = YES" & vbCrLf & ":C: GC(G_BAXIS_OFF)    = 69  GG(G_BAXIS_OFF)    = 15  GM(G_BAXIS_OFF)    = YES" & vbCrLf & ":C: GC(G_POLAR_ON)     =112  GG(G_POLAR_ON)     = 13  GM(G_POLAR_ON)     = YES" & vbCrLf & ":C: GC(G_POLAR_OFF)    =113  GG(G_POLAR_OFF)    = 13  GM(G_POLAR_OFF)    = YES" & vbCrLf
        GMcodeArrays = GMcodeArrays & "*----------------------------------------------------------------------------*" & vbCrLf & "*  M I L L   D E F I N I O N S" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & ":C: GC(G_XY_PLANE)     = 17  GG(G_XY_PLANE)     =  4  GM(G_XY_PLANE)     = YES" & vbCrLf & ":C: GC(G_ZX_PLANE)     = 18  GG(G_ZX_PLANE)     =  4  GM(G_ZX_PLANE)     = YES" & vbCrLf & ":C: GC(G_YZ_PLANE)     = 19  GG(G_YZ_PLANE)     =  4  GM(G_YZ_PLANE)     = YES" & vbCrLf & ":C: GC(G_LEN_COMP)     =  0  GG(G_LEN_COMP)     =  8  GM(G_LEN_COMP)     = NO" & vbCrLf & ":C: GC(G_LEN_CANCEL)   =  0  GG(G_LEN_CANCEL)   =  8  GM(G_LEN_CANCEL)   = NO" & vbCrLf
        ' Several names share a number. G_VARIABLE_PECK, G_HIGH_PECK and G_PECK are all 83,
        ' G_REVERSE_TAP and G_TAP are 84, and G_FINE_BORE and G_REAM are 85. Each is its own row,
        ' so changing one leaves the others untouched.
        GMcodeArrays = GMcodeArrays & ":C: GC(G_WORK_1)       = 54  GG(G_WORK_1)       = 12  GM(G_WORK_1)       = YES" & vbCrLf & ":C: GC(G_WORK_2)       = 55  GG(G_WORK_2)       = 12  GM(G_WORK_2)       = YES" & vbCrLf & ":C: GC(G_WORK_3)       = 56  GG(G_WORK_3)       = 12  GM(G_WORK_3)       = YES" & vbCrLf & ":C: GC(G_WORK_4)       = 57  GG(G_WORK_4)       = 12  GM(G_WORK_4)       = YES" & vbCrLf & ":C: GC(G_WORK_5)       = 58  GG(G_WORK_5)       = 12  GM(G_WORK_5)       = YES" & vbCrLf & ":C: GC(G_WORK_6)       = 59  GG(G_WORK_6)       = 12  GM(G_WORK_6)       = YES" & vbCrLf & ":C: GC(G_VARIABLE_PECK)= 83  GG(G_VARIABLE_PECK)=  9  GM(G_VARIABLE_PECK)= YES" & vbCrLf & ":C: GC(G_HIGH_PECK)    = 83  GG(G_HIGH_PECK)    =  9  GM(G_HIGH_PECK)    = YES" & vbCrLf & ":C: GC(G_REVERSE_TAP)  = 84  GG(G_REVERSE_TAP)  =  9  GM(G_REVERSE_TAP)  = YES" & vbCrLf
        ' G_INIT_PLANE and G_R_PLANE reuse 98 and 99, the same numbers as G_FPM and G_FPR, but sit
        ' in group 10 instead of group 5. Three-digit codes take one extra column, which shifts
        ' the GG text over by a space.
        GMcodeArrays = GMcodeArrays & ":C: GC(G_FINE_BORE)    = 85  GG(G_FINE_BORE)    =  9  GM(G_FINE_BORE)    = YES" & vbCrLf & ":C: GC(G_CANCEL_CYC)   = 80  GG(G_CANCEL_CYC)   =  9  GM(G_CANCEL_CYC)   = YES" & vbCrLf & ":C: GC(G_DRILL)        = 81  GG(G_DRILL)        =  9  GM(G_DRILL)        = YES" & vbCrLf & ":C: GC(G_SPOT_DRILL)   = 82  GG(G_SPOT_DRILL)   =  9  GM(G_SPOT_DRILL)   = YES" & vbCrLf & ":C: GC(G_PECK)         = 83  GG(G_PECK)         =  9  GM(G_PECK)         = YES" & vbCrLf & ":C: GC(G_TAP)          = 84  GG(G_TAP)          =  9  GM(G_TAP)          = YES" & vbCrLf & ":C: GC(G_REAM)         = 85  GG(G_REAM)         =  9  GM(G_REAM)         = YES" & vbCrLf & ":C: GC(G_BORE)         = 86  GG(G_BORE)         =  9  GM(G_BORE)         = YES" & vbCrLf & ":C: GC(G_BACK_BORE)    = 87  GG(G_BACK_BORE)    =  9  GM(G_BACK_BORE)    = YES" & vbCrLf & ":C: GC(G_BORE_DWELL)   = 88  GG(G_BORE_DWELL)   =  9  GM(G_BORE_DWELL)   = YES" & vbCrLf & ":C: GC(G_REAM_DWELL)   = 89  GG(G_REAM_DWELL)   =  9  GM(G_REAM_DWELL)   = YES" & vbCrLf & ":C: GC(G_INIT_PLANE)   = 98 GG(G_INIT_PLANE)    = 10  GM(G_INIT_PLANE)   = YES" & vbCrLf & ":C: GC(G_R_PLANE)      = 99 GG(G_R_PLANE)       = 10  GM(G_R_PLANE)      = YES" & vbCrLf & ":C: GC(G_CONT_OFF)     = 140 GG(G_CONT_OFF)     = 11  GM(G_CONT_OFF)     = YES" & vbCrLf & ":C: GC(G_REVERSE_FR)   = 143 GG(G_REVERSE_FR)   = 11  GM(G_REVERSE_FR)   = YES" & vbCrLf & ":C: GC(G_CONT_ON)      = 144 GG(G_CONT_ON)      = 11  GM(G_CONT_ON)      = YES" & vbCrLf
        ' Starts the M code section. Its rows set MC, MG and MM the same way the G rows set GC, GG
        ' and GM.
        GMcodeArrays = GMcodeArrays & "*----------------------------------------------------------" & vbCrLf & "* Define M CODE Definitions" & vbCrLf & "*----------------------------------------------------------" & vbCrLf & ":SECTION=CALC_INIT_MCODES" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf & "*   M Code                M Group               M Modal                      *" & vbCrLf & "*----------------------------------------------------------------------------*" & vbCrLf
        ' M_STOP, M_OPT_STOP and M_PROG_END are in group 0 and marked NO. The spindle direction
        ' codes share group 1 with M_SPIN_STOP on the next line.
        GMcodeArrays = GMcodeArrays & ":C: MC(M_STOP)         =  0  MG(M_STOP)         =  0  MM(M_STOP)         = NO" & vbCrLf & ":C: MC(M_OPT_STOP)     =  1  MG(M_OPT_STOP)     =  0  MM(M_OPT_STOP)     = NO" & vbCrLf & ":C: MC(M_PROG_END)     =  2  MG(M_PROG_END)     =  0  MM(M_PROG_END)     = NO" & vbCrLf & ":C: MC(M_SPIN_CW)      =  3  MG(M_SPIN_CW)      =  1  MM(M_SPIN_CW)      = YES" & vbCrLf & ":C: MC(M_SPIN_CCW)     =  4  MG(M_SPIN_CCW)     =  1  MM(M_SPIN_CCW)     = YES" & vbCrLf
        ' Flood, mist, through and off coolant codes all share group 2. The reset section zeroes
        ' this group through MG(M_COOL_OFF).
        GMcodeArrays = GMcodeArrays & ":C: MC(M_SPIN_STOP)    =  5  MG(M_SPIN_STOP)    =  1  MM(M_SPIN_STOP)    = YES" & vbCrLf & ":C: MC(M_TOOL_CHANGE)  =  6  MG(M_TOOL_CHANGE)  =  0  MM(M_TOOL_CHANGE)  = NO" & vbCrLf & ":C: MC(M_COOL_FLOOD)   =  8  MG(M_COOL_FLOOD)   =  2  MM(M_COOL_FLOOD)   = YES" & vbCrLf & ":C: MC(M_COOL_MIST)    =  7  MG(M_COOL_MIST)    =  2  MM(M_COOL_MIST)    = YES" & vbCrLf & ":C: MC(M_COOL_THRU)    = 50  MG(M_COOL_THRU)    =  2  MM(M_COOL_THRU)    = YES" & vbCrLf & ":C: MC(M_COOL_OFF)     =  9  MG(M_COOL_OFF)     =  2  MM(M_COOL_OFF)     = YES" & vbCrLf & ":C: MC(M_ORIENT)       = 19  MG(M_ORIENT)       =  0  MM(M_ORIENT)       = NO" & vbCrLf & ":C: MC(M_END_PROG)     = 30  MG(M_END_PROG)     =  0  MM(M_END_PROG)     = NO" & vbCrLf & ":C: MC(M_SUB_CALL)     = 98  MG(M_SUB_CALL)     =  0  MM(M_SUB_CALL)     = NO" & vbCrLf & ":C: MC(M_SUB_END)      = 99  MG(M_SUB_END)      =  0  MM(M_SUB_END)      = NO" & vbCrLf
        GMcodeArrays = GMcodeArrays & ":C: MC(M_ROTATE_CW)    = 13  MG(M_ROTATE_CW)    =  1  MM(M_ROTATE_CW)    = YES" & vbCrLf & ":C: MC(M_ROTATE_CCW)   = 14  MG(M_ROTATE_CCW)   =  1  MM(M_ROTATE_CCW)   = YES" & vbCrLf & ":C: MC(M_SPIN_LOW)     = 40  MG(M_SPIN_LOW)     =  6  MM(M_SPIN_LOW)     = YES" & vbCrLf & ":C: MC(M_SPIN_HI)      = 41  MG(M_SPIN_HI)      =  6  MM(M_SPIN_HI)      = YES" & vbCrLf & ":C: MC(M_SPIN_AUTO)    = 43  MG(M_SPIN_AUTO)    =  6  MM(M_SPIN_AUTO)    = YES" & vbCrLf & ":C: MC(M_LOCK_ON)      = 45  MG(M_LOCK_ON)      =  4  MM(M_LOCK_ON)      = YES" & vbCrLf & ":C: MC(M_LOCK_OFF)     = 46  MG(M_LOCK_OFF)     =  4  MM(M_LOCK_OFF)     = YES" & vbCrLf & ":C: MC(M_PARTS_IN)     = 73  MG(M_PARTS_IN)     =  7  MM(M_PARTS_IN)     = YES" & vbCrLf & ":C: MC(M_PARTS_OUT)    = 74  MG(M_PARTS_OUT)    =  7  MM(M_PARTS_OUT)    = YES" & vbCrLf
        ' The sub-spindle direction and lock codes use groups 1 and 4, the same groups as the main
        ' spindle's direction and lock codes.
        GMcodeArrays = GMcodeArrays & ":C: MC(M_LOCK_ON)      = 45  MG(M_LOCK_ON)      =  4  MM(M_LOCK_ON)      = YES" & vbCrLf & ":C: MC(M_LOCK_OFF)     = 46  MG(M_LOCK_OFF)     =  4  MM(M_LOCK_OFF)     = YES" & vbCrLf & ":C: MC(M_SUB_CW)       = 203 MG(M_SUB_CW)       =  1  MM(M_SUB_CW)       = YES" & vbCrLf & ":C: MC(M_SUB_CCW)      = 204 MG(M_SUB_CCW)      =  1  MM(M_SUB_CCW)      = YES" & vbCrLf & ":C: MC(M_SUB_LOCK_ON)  = 245 MG(M_SUB_LOCK_ON)  =  4  MM(M_SUB_LOCK_ON)  = YES" & vbCrLf & ":C: MC(M_SUB_LOCK_OFF) = 246 MG(M_SUB_LOCK_OFF) =  4  MM(M_SUB_LOCK_OFF) = YES" & vbCrLf
        ' M_MAIN_SPINDLE and M_SUB_SPINDLE share group 8, which the reset section zeroes through
        ' MG(M_MAIN_SPINDLE).
        GMcodeArrays = GMcodeArrays & ":C: MC(M_MAIN_SPINDLE) = 436 MG(M_MAIN_SPINDLE) =  8  MM(M_MAIN_SPINDLE) = YES" & vbCrLf & ":C: MC(M_SUB_SPINDLE)  = 437 MG(M_SUB_SPINDLE)  =  8  MM(M_SUB_SPINDLE)  = YES" & vbCrLf
    End Sub

End Class
