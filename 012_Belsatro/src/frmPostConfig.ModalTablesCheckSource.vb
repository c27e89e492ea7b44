Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Private TemplateTag As String
    Private FileTag As String
    Private _pendingText As String
    Private Drill As String
    Private Profile As String
    Private Rough As String
    Private Bar As String
    Private Tail As String
    Private OperType As String
    Private LatheOperSetup As String
    Private LatheSpindleOp As String

    ''' <summary>
    ''' Fills InsOper with the :OPERLIST= lines for the operation type named in OperType. Each type
    ''' has its own If rather than ElseIf, so at most one block runs. An OperType that matches none
    ''' of the names leaves InsOper unchanged. Only the indices a block names are written.
    ''' </summary>
    Public Sub InsertOper()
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
        ' Same order as Standard, but tapping cycle goes in at 9. That moves parts catcher and
        ' every entry after it up by one, so x gauge length is at 16 instead of 15.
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
        ' machine compensation goes in at 2, so every Standard entry after tool tip center sits
        ' one index higher.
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
        ' The two extra entries at 2 and 3 push x gauge length to 17, the longest list set here.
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
        ' Bar begins with its nine bar entries and has no coolant, spindle, offset or work coord
        ' entries. Like Standard, it ends at 15 with the tool change and gauge length entries.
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
        ' The only list with a single entry.
        If OperType = "Tail" Then
            InsOper(1) = ":OPERLIST=tail stock"
        End If
        ' Same entries as LatheSpindleOp apart from abs inc and spindle code, but coolant sits at
        ' 4 here and at 3 there.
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
    ''' Fills TurnCModal with the modal code templates at fixed indices 1 to 137. Index 46 is never
    ''' set, here or in LoadTurnNonModal. The two tables are laid out in parallel, so the same index
    ''' holds the same code in both.
    ''' </summary>
    Public Sub LoadTurnModal()
        '*****************************************************************************
        '****************************  START TurnMode  *******************************
        '*****************************************************************************

        ': ************************************************************
        ':Special Character"
        ': ************************************************************
        TurnCModal(1) = ":T:"
        TurnCModal(2) = "<N>"
        ' The line break is stored inside this template, after the <EOL> tag.
        TurnCModal(3) = "<EOL>" & vbCrLf
        ' Chr(34) adds a double quote, so the stored text is O<"%4LT":program_number>.
        TurnCModal(4) = "O<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
        TurnCModal(5) = ":<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
        TurnCModal(6) = "<P_SEQ>"
        TurnCModal(7) = "<Q_SEQ>"
        TurnCModal(8) = "<TLP_OPER_NAME>"
        ': ************************************************************
        ':G-Codes"
        ': ************************************************************
        TurnCModal(9) = "<G:00>"                'Rapid
        TurnCModal(10) = "<G:01>"                'Linear
        TurnCModal(11) = "<G:ARC_DIR>"              'ARC_DIR
        TurnCModal(12) = "<G:04>"                'Dwell
        TurnCModal(13) = "<Z:z_preset>"             'Z
        TurnCModal(14) = "<X:x_preset>"             'X
        TurnCModal(15) = "<Z:w_preset>"             'Z incremental
        TurnCModal(16) = "<G:ENGMET>"              'Customize G-Code
        TurnCModal(17) = "<G:20>"                 'Customize G-Code
        TurnCModal(18) = "<G:21>"                 'Customize G-Code
        TurnCModal(19) = "<G:28>"                'Customize G-Code
        TurnCModal(20) = "<G:30>"                'Customize G-Code
        TurnCModal(21) = "<G:40>"                'Customize G-Code
        TurnCModal(22) = "<G:41>"                'Customize G-Code
        TurnCModal(23) = "<G:42>"                'Customize G-Code
        TurnCModal(24) = "<G:COMP>"              'Customize G-Code
        TurnCModal(25) = "<X:u_preset>"             'X incremental
        ' The leading space is part of the stored text. With the quotes it reads
        ' S<"%4T":maximum_rpm>.
        TurnCModal(26) = " S<" & Chr(34) & "%4T" & Chr(34) & ":maximum_rpm>"         'RPM CONSTANT SURFACE
        TurnCModal(27) = "<G:32>"                'Threading
        TurnCModal(28) = "<G:70>"                'Inch
        TurnCModal(29) = "<G:71>"                'Metric
        TurnCModal(30) = "<G:72>"                'Parfc
        TurnCModal(31) = "<G:74>"                'ZeroReturn
        TurnCModal(32) = "<G:76>"                'AutoToolCenter
        TurnCModal(33) = "<X_FINISH>"               'FinishCuts
        TurnCModal(34) = "<G:96>"                'SurfaceSpeed
        TurnCModal(35) = "<G:97>"                'DirectRPM
        TurnCModal(36) = "<M:starting_sync_number>"     'Synchronous
        TurnCModal(37) = "<Z_FINISH>"               'Length
        TurnCModal(38) = "<CUT_AMOUNT>"             'Complete Thread Cycle
        TurnCModal(39) = "<TAPER>"                  'Complete Thread Cycle Taper
        TurnCModal(40) = "<THREAD_HEIGHT>"          'Complete Thread Cycle Height
        TurnCModal(41) = "<THREAD_FIRST_CUT>"       '1st
        TurnCModal(42) = "<INFEED_ANGLE>"           'Infeed Angle
        TurnCModal(43) = "<X:bar_x_rapid>"          'X Point
        TurnCModal(44) = "<X:bar_x_depth>"          '2nd Point
        TurnCModal(45) = "<Z:bar_z_rapid>"          'Depth
        ' Index 46 between 45 and 47 is left unset.
        TurnCModal(47) = "<G:90>"                 'ABSOLUTE
        TurnCModal(48) = "<G:ABSINC>"            'ABSOLUTE &INCREMENT
        TurnCModal(49) = "<G:91>"                'INCREMENTAL
        TurnCModal(50) = "<G:SPEED_TYPE>"            'SPEED_TYPE
        TurnCModal(51) = "<G:98>"                'FEED_PER_MINUTE
        TurnCModal(52) = "<G:FEED_TYPE>"             'FEED_TYPE
        TurnCModal(53) = "<G:99>"                'FEED_PER_REV
        TurnCModal(54) = "<G:50>"                'SPINDLE_SPEED_MAX "Constant Surface Speed"
        ': ************************************************************
        ':M-Codes"
        ': ************************************************************
        TurnCModal(55) = "<M:00>"                'Feed Hold
        TurnCModal(56) = "<M:01>"                'Optional Stop
        TurnCModal(57) = "<M:02>"                'End of Program
        TurnCModal(58) = "<M:03>"                'SPINDLE_CCW
        TurnCModal(59) = "<M:04>"                'SPINDLE_CW
        TurnCModal(60) = "<M:05>"                'SPINDLE_STOP
        TurnCModal(61) = "<M:06>"                'Tool Change
        TurnCModal(62) = "<M:07>"                'COOLANT_MIST
        TurnCModal(63) = "<M:08>"                'COOLANT_FLOOD
        TurnCModal(64) = "<M:09>"                'COOLANT_OFF
        TurnCModal(65) = "<M:13>"                'SPINDLE_CW_COOLANT
        TurnCModal(66) = "<M:14>"                'SPINDLE_CCW_COOLANT
        TurnCModal(67) = "<M:19>"                'SPINDLE_ORIENT
        TurnCModal(68) = "<M:30>"                'End Program Reset
        TurnCModal(69) = "<M:98>"                'Call Program
        TurnCModal(70) = "<M:99>"                'End Program Loop
        TurnCModal(71) = "<M:SPINDLE_DIR>"          'SPINDLE_DIR
        TurnCModal(72) = "<M:COOLANT_TYPE>"         'COOLANT_TYPE
        TurnCModal(73) = "<M:SPINDLE_COOLANT>"      'SPINDLE_COOLANT
        TurnCModal(74) = "<G:"                   'ERROR
        TurnCModal(75) = "<M:"                   'ERROR
        TurnCModal(76) = "<Z:bar_z_depth>"          '2nd Point Depth
        TurnCModal(77) = "<PARTS_OUT>"              'PARTS CATCHER OUT
        TurnCModal(78) = "<Z:bar_z_pullout>"        '2nd Point Pullout
        ' G70 is also stored at 28, G71 at 222 repeats 29, and <G:21> at 266 repeats 18. Each copy
        ' is a separate entry, so editing one leaves the other as it is.
        TurnCModal(79) = "<G:70>"                'Inch
        TurnCModal(80) = "<F>"                   'Inch Feed
        TurnCModal(81) = "<G:71>"                'Metric
        TurnCModal(82) = "<I>"                   'Metric Radius Eng
        TurnCModal(83) = "<K>"                   'Metric Diameter Eng
        TurnCModal(84) = "%"                     'Seq Demarkation
        TurnCModal(85) = "<F:bar_feed>"             'F Inch Eng
        TurnCModal(86) = " P<%:dwell>"              'Dwell
        TurnCModal(87) = "<S>"                   'Spindle Speed
        ' With the quotes this stores <T><"%2LT":TOOL>.
        TurnCModal(88) = "<T><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"      'T"1010" Tool Number
        TurnCModal(89) = "<X>"                   'Radius Point
        TurnCModal(90) = "<PARTS_IN>"               'PARTS CATCHER IN
        TurnCModal(91) = "<Z>"                   'Depth Point
        TurnCModal(92) = "<R>"                   'Clearance Point
        TurnCModal(93) = "<G:33>"                'Code 33
        TurnCModal(94) = "<SUB_PECK>"               'SUB_PECK
        ' Same text as 30, though the two lines carry different labels.
        TurnCModal(95) = "<G:72>"                'Scaling
        TurnCModal(96) = "<G:73>"                'INCH/METRIC
        TurnCModal(97) = "<G:ENGMET>"              'MetricG73MetricTurning
        TurnCModal(98) = "<G:74>"                'Automatic Zero Return Offset
        TurnCModal(99) = "<G:76>"                'SUB_COOLANT
        TurnCModal(100) = "<G:78>"                'SINGLE_DIAMETER
        TurnCModal(101) = "<G:92>"                'G92 rpm: Tapping Master Chuck
        TurnCModal(102) = "<G:94>"                'Per Minute Feed
        TurnCModal(103) = "<T:FIRST_TOOL>"       'Select First Tool
        TurnCModal(104) = "<T:NEXT_TOOL>"        'Select Next Tool
        TurnCModal(105) = "<T:LAST_TOOL>"        'Select Last Tool
        TurnCModal(106) = "<TOOL_COMMENT>"       'Tool Comment
        ' These four are plain text with a leading space and no angle-bracket tag.
        TurnCModal(107) = " X0"                  'X Zero
        TurnCModal(108) = " W0"                  'Z Zero
        TurnCModal(109) = " Z0"                  'Z Zero
        TurnCModal(110) = " U0"                  'X Zero
        TurnCModal(111) = "<G:95>"               'Feed per rev
        ' Same text as 101.
        TurnCModal(112) = "<G:92>"               'Coord Shift
        TurnCModal(113) = ""                     'BLANK BLOCK
        'Specail String Constants"
        TurnCModal(114) = "<PROGRAM_NAME>"
        TurnCModal(115) = "<BLANK>"
        TurnCModal(116) = "<S_PART_NUMBER>"
        TurnCModal(117) = "<S_PART_NAME>"
        TurnCModal(118) = "<S_CUSTOMER_NAME>"
        TurnCModal(119) = "<S_PROGRAMMER>"
        TurnCModal(120) = "<S_OPERATION_NUMBER>"
        TurnCModal(121) = "<S_DATE>"
        ' Same text as 52.
        TurnCModal(122) = "<G:FEED_TYPE>"
        TurnCModal(123) = "<G:78>"'SingleDiameter
        TurnCModal(124) = "<G:21>"'Metric
        TurnCModal(125) = "<S_REVISION>"
        'The preset work offsets
        TurnCModal(126) = "<Z:sub_z_preset>"             'Sub Work Coord Z
        TurnCModal(127) = "<X:sub_x_preset>"             'Sub Work Coord X
        TurnCModal(128) = "<Z:rear2_z_preset>"             'Tail Stock Z
        TurnCModal(129) = "<X:rear2_x_preset>"             'Tail Stock X
        TurnCModal(130) = "<Z:rear2_sub_z_preset>"             'Tail Stock Sub Work Coord Z
        TurnCModal(131) = "<X:rear2_sub_x_preset>"             'Tail Stock Sub Work Coord X
        TurnCModal(132) = "<Z:sub_w_preset>"             'Sub Work Coord Incremental Z
        TurnCModal(133) = "<X:sub_u_preset>"             'Sub Work Coord Incremental X
        'Gang Tool support
        TurnCModal(134) = "<Z:front2_w_preset>"             'Front 2 Work Coord Incremental Z
        TurnCModal(135) = "<X:front2_u_preset>"             'Front 2 Work Coord Incremental X

        TurnCModal(136) = "<Z:front2_sub_w_preset>"             'Front 2 Sub Work Coord Incremental Z
        TurnCModal(137) = "<X:front2_sub_u_preset>"             'Front 2 Sub Work Coord Incremental X
        '*****************************************************************************
        '****************************  END TurnMode  *******************************
        '*****************************************************************************
    End Sub

    ''' <summary>
    ''' Same indices and layout as LoadTurnModal. Most templates carry a ! after the code name, for
    ''' example &lt;G!:00&gt; here against &lt;G:00&gt; there. Entries 1 to 7, 26, 84, 86 and 106 to
    ''' 121 have no ! and match the modal table exactly. Index 125 does carry one.
    ''' </summary>
    Public Sub LoadTurnNonModal()
        '*****************************************************************************
        '****************************  START TurnMode  *******************************
        '*****************************************************************************
        ': ************************************************************
        ':Special Character"
        ': ************************************************************
        TurnNonModal(1) = ":T:"
        TurnNonModal(2) = "<N>"
        TurnNonModal(3) = "<EOL>" & vbCrLf
        TurnNonModal(4) = "O<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
        TurnNonModal(5) = ":<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
        TurnNonModal(6) = "<P_SEQ>"
        TurnNonModal(7) = "<Q_SEQ>"
        ' In named tags the ! goes just before the closing bracket, as in <X_FINISH!> and
        ' <PARTS_OUT!>. In coded tags it goes before the colon, as in <G!:00>.
        TurnNonModal(8) = "<TLP_OPER_NAME!>"
        ': ************************************************************
        ':G-Codes"
        ': ************************************************************
        TurnNonModal(9) = "<G!:00>"                'Rapid
        TurnNonModal(10) = "<G!:01>"                'Linear
        TurnNonModal(11) = "<G!:ARC_DIR>"              'ARC_DIR
        TurnNonModal(12) = "<G!:04>"                'Dwell
        TurnNonModal(13) = "<Z!:z_preset>"             'Z
        TurnNonModal(14) = "<X!:x_preset>"             'X
        TurnNonModal(15) = "<Z!:w_preset>"             'Z incremental
        TurnNonModal(16) = "<G!:ENGMET>"              'Customize G-Code
        TurnNonModal(17) = "<G!:20>"                 'Customize G-Code
        TurnNonModal(18) = "<G!:21>"                 'Customize G-Code
        TurnNonModal(19) = "<G!:28>"                'Customize G-Code
        TurnNonModal(20) = "<G!:30>"                'Customize G-Code
        TurnNonModal(21) = "<G!:40>"                'Customize G-Code
        TurnNonModal(22) = "<G!:41>"                'Customize G-Code
        TurnNonModal(23) = "<G!:42>"                'Customize G-Code
        TurnNonModal(24) = "<G!:COMP>"              'Customize G-Code
        TurnNonModal(25) = "<X!:u_preset>"             'X incremental
        TurnNonModal(26) = " S<" & Chr(34) & "%4T" & Chr(34) & ":maximum_rpm>"         'RPM CONSTANT SURFACE
        TurnNonModal(27) = "<G!:32>"                'Threading
        TurnNonModal(28) = "<G!:70>"                'Inch
        TurnNonModal(29) = "<G!:71>"                'Metric
        TurnNonModal(30) = "<G!:72>"                'Parfc
        TurnNonModal(31) = "<G!:74>"                'ZeroReturn
        TurnNonModal(32) = "<G!:76>"                'AutoToolCenter
        TurnNonModal(33) = "<X_FINISH!>"               'FinishCuts
        TurnNonModal(34) = "<G!:96>"                'SurfaceSpeed
        TurnNonModal(35) = "<G!:97>"                'DirectRPM
        TurnNonModal(36) = "<M!:starting_sync_number>"     'Synchronous
        TurnNonModal(37) = "<Z_FINISH!>"               'Length
        TurnNonModal(38) = "<CUT_AMOUNT!>"             'Complete Thread Cycle
        TurnNonModal(39) = "<TAPER!>"                  'Complete Thread Cycle Taper
        TurnNonModal(40) = "<THREAD_HEIGHT!>"          'Complete Thread Cycle Height
        TurnNonModal(41) = "<THREAD_FIRST_CUT!>"       '1st
        TurnNonModal(42) = "<INFEED_ANGLE!>"           'Infeed Angle
        TurnNonModal(43) = "<X!:bar_x_rapid>"          'X Point
        TurnNonModal(44) = "<X!:bar_x_depth>"          '2nd Point
        TurnNonModal(45) = "<Z!:bar_z_rapid>"          'Depth
        ' Index 46 is left unset here as in the modal table.
        TurnNonModal(47) = "<G!:90>"                 'ABSOLUTE
        TurnNonModal(48) = "<G!:ABSINC>"            'ABSOLUTE &INCREMENT
        TurnNonModal(49) = "<G!:91>"                'INCREMENTAL
        TurnNonModal(50) = "<G!:SPEED_TYPE>"            'SPEED_TYPE
        TurnNonModal(51) = "<G!:98>"                'FEED_PER_MINUTE
        TurnNonModal(52) = "<G!:FEED_TYPE>"             'FEED_TYPE
        TurnNonModal(53) = "<G!:99>"                'FEED_PER_REV
        TurnNonModal(54) = "<G!:50>"                'SPINDLE_SPEED_MAX "Constant Surface Speed"
        ': ************************************************************
        ':M-Codes"
        ': ************************************************************
        TurnNonModal(55) = "<M!:00>"                'Feed Hold
        TurnNonModal(56) = "<M!:01>"                'Optional Stop
        TurnNonModal(57) = "<M!:02>"                'End of Program
        TurnNonModal(58) = "<M!:03>"                'SPINDLE_CCW
        TurnNonModal(59) = "<M!:04>"                'SPINDLE_CW
        TurnNonModal(60) = "<M!:05>"                'SPINDLE_STOP
        TurnNonModal(61) = "<M!:06>"                'Tool Change
        TurnNonModal(62) = "<M!:07>"                'COOLANT_MIST
        TurnNonModal(63) = "<M!:08>"                'COOLANT_FLOOD
        TurnNonModal(64) = "<M!:09>"                'COOLANT_OFF
        TurnNonModal(65) = "<M!:13>"                'SPINDLE_CW_COOLANT
        TurnNonModal(66) = "<M!:14>"                'SPINDLE_CCW_COOLANT
        TurnNonModal(67) = "<M!:19>"                'SPINDLE_ORIENT
        TurnNonModal(68) = "<M!:30>"                'End Program Reset
        TurnNonModal(69) = "<M!:98>"                'Call Program
        TurnNonModal(70) = "<M!:99>"                'End Program Loop
        TurnNonModal(71) = "<M!:SPINDLE_DIR>"          'SPINDLE_DIR
        TurnNonModal(72) = "<M!:COOLANT_TYPE>"         'COOLANT_TYPE
        TurnNonModal(73) = "<M!:SPINDLE_COOLANT>"      'SPINDLE_COOLANT
        TurnNonModal(74) = "<G!:"                   'ERROR
        TurnNonModal(75) = "<M!:"                   'ERROR
        TurnNonModal(76) = "<Z!:bar_z_depth>"          '2nd Point Depth
        TurnNonModal(77) = "<PARTS_OUT!>"              'PARTS CATCHER OUT
        TurnNonModal(78) = "<Z!:bar_z_pullout>"        '2nd Point Pullout
        TurnNonModal(79) = "<G!:70>"                'Inch
        TurnNonModal(80) = "<F!>"                   'Inch Feed
        TurnNonModal(81) = "<G!:71>"                'Metric
        TurnNonModal(82) = "<I!>"                   'Metric Radius Eng
        TurnNonModal(83) = "<K!>"                   'Metric Diameter Eng
        TurnNonModal(84) = "%"                     'Seq Demarkation
        TurnNonModal(85) = "<F!:bar_feed>"             'F Inch Eng
        TurnNonModal(86) = " P<%:dwell>"              'Dwell
        TurnNonModal(87) = "<S!>"                   'Spindle Speed
        TurnNonModal(88) = "<T!><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"      'T"1010" Tool Number
        TurnNonModal(89) = "<X!>"                   'Radius Point
        TurnNonModal(90) = "<PARTS_IN!>"               'PARTS CATCHER IN
        TurnNonModal(91) = "<Z!>"                   'Depth Point
        TurnNonModal(92) = "<R!>"                   'Clearance Point
        TurnNonModal(93) = "<G!:33>"                'Code 33
        TurnNonModal(94) = "<SUB_PECK!>"               'SUB_PECK
        TurnNonModal(95) = "<G!:72>"                'Scaling
        TurnNonModal(96) = "<G!:73>"                'INCH/METRIC
        TurnNonModal(97) = "<G!:ENGMET>"              'MetricG73MetricTurning
        TurnNonModal(98) = "<G!:74>"                'Automatic Zero Return Offset
        TurnNonModal(99) = "<G!:76>"                'SUB_COOLANT
        TurnNonModal(100) = "<G!:78>"                'SINGLE_DIAMETER
        TurnNonModal(101) = "<G!:92>"                'G92 rpm: Tapping Master Chuck
        TurnNonModal(102) = "<G!:94>"                'Per Minute Feed
        TurnNonModal(103) = "<T!:FIRST_TOOL>"       'Select First Tool
        TurnNonModal(104) = "<T!:NEXT_TOOL>"        'Select Next Tool
        TurnNonModal(105) = "<T!:LAST_TOOL>"        'Select Last Tool
        ' Index 106 has no ! in either table, unlike the tool selects just above.
        TurnNonModal(106) = "<TOOL_COMMENT>"       'Tool Comment
        TurnNonModal(107) = " X0"                  'X Zero
        TurnNonModal(108) = " W0"                  'Z Zero
        TurnNonModal(109) = " Z0"                  'Z Zero
        TurnNonModal(110) = " U0"                  'X Zero
        TurnNonModal(111) = "<G!:95>"               'Feed per rev
        TurnNonModal(112) = "<G!:92>"               'Coord Shift
        TurnNonModal(113) = ""                     'BLANK BLOCK
        'Specail String Constants"
        TurnNonModal(114) = "<PROGRAM_NAME>"
        TurnNonModal(115) = "<BLANK>"
        TurnNonModal(116) = "<S_PART_NUMBER>"
        TurnNonModal(117) = "<S_PART_NAME>"
        TurnNonModal(118) = "<S_CUSTOMER_NAME>"
        TurnNonModal(119) = "<S_PROGRAMMER>"
        TurnNonModal(120) = "<S_OPERATION_NUMBER>"
        TurnNonModal(121) = "<S_DATE>"
        TurnNonModal(122) = "<G!:FEED_TYPE>"
        TurnNonModal(123) = "<G!:78>"'SingleDiameter
        TurnNonModal(124) = "<G!:21>"'Metric
        TurnNonModal(125) = "<S_REVISION!>"
        'The preset work offsets
        TurnNonModal(126) = "<Z!:sub_z_preset>"             'Sub Work Coord Z
        TurnNonModal(127) = "<X!:sub_x_preset>"             'Sub Work Coord X
        TurnNonModal(128) = "<Z!:rear2_z_preset>"             'Tail Stock Z
        TurnNonModal(129) = "<X!:rear2_x_preset>"             'Tail Stock X
        TurnNonModal(130) = "<Z!:rear2_sub_z_preset>"             'Tail Stock Sub Work Coord Z
        TurnNonModal(131) = "<X!:rear2_sub_x_preset>"             'Tail Stock Sub Work Coord X
        TurnNonModal(132) = "<Z!:sub_w_preset>"             'Sub Work Coord Incremental Z
        TurnNonModal(133) = "<X!:sub_u_preset>"             'Sub Work Coord Incremental X
        'Gang Tool Support
        TurnNonModal(134) = "<Z!:front2_w_preset>"             'Front 2 Work Coord Incremental Z
        TurnNonModal(135) = "<X!:front2_u_preset>"             'Front 2 Work Coord Incremental X

        TurnNonModal(136) = "<Z!:front2_sub_w_preset>"             'Front 2 Sub Work Coord Incremental Z
        TurnNonModal(137) = "<X!:front2_sub_u_preset>"             'Front 2 Sub Work Coord Incremental X
        '*****************************************************************************
        '****************************  END TurnMode  *******************************
        '*****************************************************************************
    End Sub

    '******** Sub to check commands:INCLUDE,LIBRARY to see if the paths listed are correct
    Public Sub CheckSource()
' Every restart comes back here. The buffer is cleared and the file read again, so no line from an
' earlier, longer read can remain.
Top:
        Dim C10 As Integer
        For C10 = 1 To 10000
            SaveFiles(C10) = ""
        Next C10
        On Error GoTo ErrorHandler
        Dim Temp As String
        Dim X1 As Integer = 1
        ' Reads the file at Path into SaveFiles, one line per entry starting at 1. File number 1
        ' must not already be open, or FileOpen raises an error and control goes to ErrorHandler.
        FileOpen(1, Path, OpenMode.Input)
        Do While Not EOF(1)
            Temp = LineInput(1)
            SaveFiles(X1) = Temp
            X1 = X1 + 1
        Loop
        FileClose(1)
        ' This marker ends the scan below. A line in the file that reads exactly Done ends it at
        ' that point too.
        SaveFiles(X1) = "Done"
        ' BadPath is tested after each ChangePaths or FilesExist call. A value of 1 restarts from
        ' Top, 2 stops the scan, and any other value moves on to the next line.
        BadPath = 0
        On Error GoTo ErrorHandler
        Dim XX As Integer
        For XX = 1 To 10000    'Do the whole thing
            ' LineCount holds the index of the line under test.
            LineCount = XX
            If SaveFiles(XX) = "Done" Then           'At the end of the list
                Exit For
            End If
            ' Both tags are nine characters, so Left(..., 9) takes exactly the tag, and characters
            ' 10 and 11 are the first two of the path. For :LIBRARY=C:\POST they are C and the
            ' colon.
            If Microsoft.VisualBasic.Left(SaveFiles(XX), 9) = ":LIBRARY=" Then
                ' CommandPath and SPath get an upper-case copy, while the tests below read the
                ' line as it was in the file.
                CommandPath = UCase(SaveFiles(XX))
                SPath = CommandPath
                ' A path that starts with a dot resets BadPath, calls FileExists and leaves the
                ' sub. No later LIBRARY or INCLUDE line in the file is checked after that.
                If Mid(SaveFiles(XX), 10, 1) = "." Then    'Just the Post Directory
                    BadPath = 0
                    FileExists()
                    Exit Sub
                End If
                ' No colon as the second path character is taken to mean no drive letter.
                If Mid(SaveFiles(XX), 11, 1) <> ":" Then     'No drive letter defined
                    ChangePaths()
                    If BadPath = 1 Then               'Drive letter changed deliberatly by changepaths sub
                        ' Leaving the For loop for Top reads the whole file again from the first
                        ' line.
                        GoTo Top
                    ElseIf BadPath = 2 Then                 'Drive letter changed deliberately by changepaths sub
                        Exit For
                    End If
                Else                                           'Drive letter is present
                    ' Reached when the path has a drive letter, as in C:\POST.
                    FilesExist()                          'Check the list to see if they exist
                    If BadPath = 1 Then               'Drive letter changed deliberatly by filesexist sub
                        GoTo Top
                    ElseIf BadPath = 2 Then             'Drive letter changed deliberatly by filesexist sub
                        Exit For
                    End If
                End If
            End If
            ' Handled exactly as LIBRARY above; keep the two blocks in step. A line cannot match
            ' both, since the tags differ.
            If Microsoft.VisualBasic.Left(SaveFiles(XX), 9) = ":INCLUDE=" Then
                CommandPath = UCase(SaveFiles(XX))
                SPath = CommandPath
                ' As with LIBRARY, a leading dot ends the whole check after FileExists.
                If Mid(SaveFiles(XX), 10, 1) = "." Then    'Just the Post Directory
                    BadPath = 0
                    FileExists()
                    Exit Sub
                End If
                ' No colon as the second path character is taken to mean no drive letter.
                If Mid(SaveFiles(XX), 11, 1) <> ":" Then        'No drive letter defined
                    ChangePaths()
                    If BadPath = 1 Then      'Drive letter changed deliberatly by changepaths sub
                        GoTo Top
                    ElseIf BadPath = 2 Then     'Drive letter changed deliberatly by changepaths sub
                        Exit For
                    End If
                Else                               'Drive letter is present
                    FilesExist()                     'Check the list to see if they exist
                    If BadPath = 1 Then           'Drive letter changed deliberatly by filesexist sub
                        GoTo Top
                    ElseIf BadPath = 2 Then       'Drive letter changed deliberatly by filesexist sub
                        Exit For
                    End If
                End If
            End If
        Next XX
        ' A BadPath of 1 still set after the loop also restarts the check. 2, 0 or any other value
        ' ends it.
        If BadPath = 1 Then
            GoTo Top 'Check the file again
        Else 'The file isn't wanted...User chose bad file name
            Exit Sub
        End If
        Exit Sub

' Shows only the error number and ends the check without a retry.
ErrorHandler:
        FileClose(1)
        MsgBox(Err.Number, MsgBoxStyle.Critical, "CheckSource")
        Exit Sub
    End Sub
End Class
