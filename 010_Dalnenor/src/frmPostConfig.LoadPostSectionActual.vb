' Fills two string tables on the post configuration form with fixed text. LoadPostActual writes
' keyword prefixes into PostActual at slots 3 to 180, and LoadSectionActual writes section headers
' and setting keys into SectionActual at slots 0 to 192. Neither sub reads anything or branches,
' so each call rewrites the same slots with the same strings, and the two can run in either order.
' A string is tied to its slot only by the literal index, so the index is the contract: reusing or
' renumbering a slot changes what that slot means to anything that reads it by position.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns only slots 3 through 180, so slots 0 to 2 keep whatever they held before the call.
    ''' Because slot 180 is written, PostActual needs an upper bound of at least 180. An entry
    ''' appended past the current bound needs the array enlarged first, or its assignment throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Sub LoadPostActual()
        '**********************************************************************
        '***** Do Not Modify Anything contained in ths Sub, except to add *****
        '***** additional items to the end.                               *****
        '**********************************************************************

        '*****COMMON ENTRIES*****
        PostActual(3) = ":SYSTEM=MILL"
        ' Keys ending in '=' carry only the key, with nothing after the sign, unlike slot 3, which
        ' already carries MILL.
        PostActual(4) = ":LEADING="
        PostActual(5) = ":TRAILING="
        PostActual(6) = ":DECIMAL="
        PostActual(7) = ":QUAD="
        PostActual(8) = ":SPACE="
        PostActual(9) = ":ARCS="
        PostActual(10) = ":METRIC_SHIFT="
        PostActual(11) = ":G_LEFT_PLACES="
        PostActual(12) = ":G_RIGHT_PLACES="
        PostActual(13) = ":G_INT_LEFT_PLACES="
        PostActual(14) = ":INT_LEADING="
        PostActual(15) = ":INT_TRAILING="
        PostActual(16) = ":HELICAL="
        PostActual(17) = ":5AXIS_MILLING="
        PostActual(18) = ":4AXIS_X_MILLING="
        PostActual(19) = ":4AXIS_Y_MILLING="
        PostActual(20) = ":MAXIMUM_LINE="
        ' From program number on, each ATTRLIST name is followed by an empty slot. Names therefore
        ' sit at even indices 32 to 40 and their blank partners at odd indices 33 to 41. Program
        ' stop and optional stop at 30 and 31 have no blank partner, so a name added into this run
        ' without its own blank would break the even/odd pairing.
        PostActual(21) = ":SINGLE_MACROS="
        ' Writing the empty string, rather than skipping the slot, clears whatever it held, so a
        ' repeat call resets it too.
        PostActual(22) = ":MACRO_ROTATE_X="
        PostActual(23) = ":MACRO_ROTATE_Y="
        PostActual(24) = ":MACRO_ROTATE_Z="

        ' Each ATTRNAME entry already has its name after the sign, so these four slots hold
        ' complete text rather than a key awaiting a value.
        PostActual(25) = ":ATTRNAME=MACHINE NAME"
        PostActual(26) = ":ATTRNAME=CONTROLLER TYPE"
        PostActual(27) = ":ATTRNAME=MILL Z HOME"
        PostActual(28) = ":ATTRNAME=TRAVERSE RATE"
        PostActual(29) = ":LIBRARY="
        PostActual(30) = ":ATTRLIST=program stop"
        PostActual(31) = ":ATTRLIST=optional stop"
        PostActual(32) = ":ATTRLIST=program number"
        PostActual(33) = ""
        PostActual(34) = ":ATTRLIST=program id"
        PostActual(35) = ""
        PostActual(36) = ":ATTRLIST=material"
        PostActual(37) = ""
        PostActual(38) = ":ATTRLIST=thickness"
        PostActual(39) = ""
        PostActual(40) = ":ATTRLIST=chord length"
        PostActual(41) = ""

        ' OPERLIST entries from here to 165 come in 23 runs separated by blank lines. Every run
        ' contains abs inc, work coord, coolant, x tool change and y tool change in that order,
        ' with optional extras. Because the same text repeats in every run, only the index tells
        ' which run a slot belongs to: slots 43 and 48 both hold work coord, in the first and
        ' second runs.
        PostActual(42) = ":OPERLIST=abs inc"
        PostActual(43) = ":OPERLIST=work coord"
        PostActual(44) = ":OPERLIST=coolant"
        PostActual(45) = ":OPERLIST=x tool change"
        PostActual(46) = ":OPERLIST=y tool change"

        ' This run has six slots because dwell sits between coolant and the tool change entries,
        ' so x tool change lands at 51, one slot later than a five-slot run would put it.
        PostActual(47) = ":OPERLIST=abs inc"
        PostActual(48) = ":OPERLIST=work coord"
        PostActual(49) = ":OPERLIST=coolant"
        PostActual(50) = ":OPERLIST=dwell"
        PostActual(51) = ":OPERLIST=x tool change"
        PostActual(52) = ":OPERLIST=y tool change"

        PostActual(53) = ":OPERLIST=abs inc"
        PostActual(54) = ":OPERLIST=work coord"
        PostActual(55) = ":OPERLIST=coolant"
        PostActual(56) = ":OPERLIST=x tool change"
        PostActual(57) = ":OPERLIST=y tool change"

        PostActual(58) = ":OPERLIST=abs inc"
        PostActual(59) = ":OPERLIST=work coord"
        PostActual(60) = ":OPERLIST=coolant"
        PostActual(61) = ":OPERLIST=x tool change"
        PostActual(62) = ":OPERLIST=y tool change"
        ' Rigid tap follows y tool change here, as in the run starting at 58, so both runs end on
        ' their sixth slot, 63 and 84.
        PostActual(63) = ":OPERLIST=rigid tap"

        PostActual(64) = ":OPERLIST=abs inc"
        PostActual(65) = ":OPERLIST=work coord"
        PostActual(66) = ":OPERLIST=coolant"
        PostActual(67) = ":OPERLIST=x tool change"
        PostActual(68) = ":OPERLIST=y tool change"

        PostActual(69) = ":OPERLIST=abs inc"
        PostActual(70) = ":OPERLIST=work coord"
        PostActual(71) = ":OPERLIST=coolant"
        PostActual(72) = ":OPERLIST=x tool change"
        PostActual(73) = ":OPERLIST=y tool change"

        PostActual(74) = ":OPERLIST=abs inc"
        PostActual(75) = ":OPERLIST=work coord"
        PostActual(76) = ":OPERLIST=coolant"
        PostActual(77) = ":OPERLIST=x tool change"
        PostActual(78) = ":OPERLIST=y tool change"

        PostActual(79) = ":OPERLIST=abs inc"
        PostActual(80) = ":OPERLIST=work coord"
        PostActual(81) = ":OPERLIST=coolant"
        ' Shift amount takes the fourth slot in this run and the next, pushing the tool change
        ' entries to 106 and 107, and to 112 and 113.
        PostActual(82) = ":OPERLIST=x tool change"
        PostActual(83) = ":OPERLIST=y tool change"
        PostActual(84) = ":OPERLIST=rigid tap"

        PostActual(85) = ":OPERLIST=abs inc"
        PostActual(86) = ":OPERLIST=work coord"
        PostActual(87) = ":OPERLIST=coolant"
        PostActual(88) = ":OPERLIST=x tool change"
        PostActual(89) = ":OPERLIST=y tool change"

        PostActual(90) = ":OPERLIST=abs inc"
        PostActual(91) = ":OPERLIST=work coord"
        PostActual(92) = ":OPERLIST=coolant"
        PostActual(93) = ":OPERLIST=dwell"
        PostActual(94) = ":OPERLIST=x tool change"
        PostActual(95) = ":OPERLIST=y tool change"

        PostActual(96) = ":OPERLIST=abs inc"
        PostActual(97) = ":OPERLIST=work coord"
        PostActual(98) = ":OPERLIST=coolant"
        PostActual(99) = ":OPERLIST=dwell"
        PostActual(100) = ":OPERLIST=x tool change"
        ' Only this run has entries before abs inc, so it spans seven slots, 124 to 130, and its
        ' abs inc sits at 126 rather than at the run's first slot.
        PostActual(101) = ":OPERLIST=y tool change"

        PostActual(102) = ":OPERLIST=abs inc"
        PostActual(103) = ":OPERLIST=work coord"
        PostActual(104) = ":OPERLIST=coolant"
        PostActual(105) = ":OPERLIST=shift amount"
        PostActual(106) = ":OPERLIST=x tool change"
        PostActual(107) = ":OPERLIST=y tool change"

        PostActual(108) = ":OPERLIST=abs inc"
        PostActual(109) = ":OPERLIST=work coord"
        PostActual(110) = ":OPERLIST=coolant"
        PostActual(111) = ":OPERLIST=shift amount"
        PostActual(112) = ":OPERLIST=x tool change"
        PostActual(113) = ":OPERLIST=y tool change"

        PostActual(114) = ":OPERLIST=abs inc"
        PostActual(115) = ":OPERLIST=work coord"
        PostActual(116) = ":OPERLIST=coolant"
        PostActual(117) = ":OPERLIST=x tool change"
        PostActual(118) = ":OPERLIST=y tool change"

        PostActual(119) = ":OPERLIST=abs inc"
        PostActual(120) = ":OPERLIST=work coord"
        PostActual(121) = ":OPERLIST=coolant"
        PostActual(122) = ":OPERLIST=x tool change"
        PostActual(123) = ":OPERLIST=y tool change"

        PostActual(124) = ":OPERLIST=machine compensation"
        PostActual(125) = ":OPERLIST=display tool offset"
        PostActual(126) = ":OPERLIST=abs inc"
        PostActual(127) = ":OPERLIST=work coord"
        PostActual(128) = ":OPERLIST=coolant"
        PostActual(129) = ":OPERLIST=x tool change"
        PostActual(130) = ":OPERLIST=y tool change"

        PostActual(131) = ":OPERLIST=abs inc"
        ' Last of the repeated runs; 165 is its final slot, and 166 begins the single work
        ' coordinate entries.
        PostActual(132) = ":OPERLIST=work coord"
        PostActual(133) = ":OPERLIST=coolant"
        PostActual(134) = ":OPERLIST=x tool change"
        PostActual(135) = ":OPERLIST=y tool change"

        PostActual(136) = ":OPERLIST=abs inc"
        PostActual(137) = ":OPERLIST=work coord"
        ' Unlike the keyword entries around it, this one ends in a backslash with no '=' sign.
        PostActual(138) = ":OPERLIST=coolant"
        ' Uses the same name-then-blank pairing as slots 32 to 41, but here names take odd indices
        ' 169 to 179 and blanks take even indices 170 to 180.
        PostActual(139) = ":OPERLIST=x tool change"
        PostActual(140) = ":OPERLIST=y tool change"

        PostActual(141) = ":OPERLIST=abs inc"
        PostActual(142) = ":OPERLIST=work coord"
        PostActual(143) = ":OPERLIST=coolant"
        PostActual(144) = ":OPERLIST=x tool change"
        PostActual(145) = ":OPERLIST=y tool change"

        PostActual(146) = ":OPERLIST=abs inc"
        PostActual(147) = ":OPERLIST=work coord"
        PostActual(148) = ":OPERLIST=coolant"
        PostActual(149) = ":OPERLIST=x tool change"
        PostActual(150) = ":OPERLIST=y tool change"

        PostActual(151) = ":OPERLIST=abs inc"
        PostActual(152) = ":OPERLIST=work coord"
        PostActual(153) = ":OPERLIST=coolant"
        PostActual(154) = ":OPERLIST=x tool change"
        PostActual(155) = ":OPERLIST=y tool change"

        PostActual(156) = ":OPERLIST=abs inc"
        PostActual(157) = ":OPERLIST=work coord"
        PostActual(158) = ":OPERLIST=coolant"
        PostActual(159) = ":OPERLIST=x tool change"
        PostActual(160) = ":OPERLIST=y tool change"

        PostActual(161) = ":OPERLIST=abs inc"
        PostActual(162) = ":OPERLIST=work coord"
        PostActual(163) = ":OPERLIST=coolant"
        PostActual(164) = ":OPERLIST=x tool change"
        PostActual(165) = ":OPERLIST=y tool change"

        PostActual(166) = ":OPERLIST=using work coord"
        PostActual(167) = ":OPERLIST=sub work coord"
        PostActual(168) = ":INCLUDE\MILL\TOOLS\"

        PostActual(169) = ":ATTRLIST=part number"
        PostActual(170) = ""
        PostActual(171) = ":ATTRLIST=job name"
        PostActual(172) = ""
        PostActual(173) = ":ATTRLIST=company name"
        PostActual(174) = ""
        PostActual(175) = ":ATTRLIST=programmer"
        PostActual(176) = ""
        PostActual(177) = ":ATTRLIST=operation description"
        PostActual(178) = ""
        PostActual(179) = ":ATTRLIST=date"
        ' Slot 180 is the current top of the table, so the next appended entry goes to 181.
        PostActual(180) = ""
    End Sub

    ''' <summary>
    ''' Writes every slot from 0 through 192 with no gaps, so the table needs an upper bound of at
    ''' least 192. An entry appended at 193 needs that bound raised before this sub runs, or its
    ''' assignment throws IndexOutOfRangeException. Slots 0 to 99 and 114 onward hold ':SECTION='
    ''' headers, with one exception at 117, while 100 to 113 hold bare setting keys.
    ''' </summary>
    Sub LoadSectionActual()
        '**********************************************************************
        '***** Do Not Modify Anything contained in ths Sub, except to add *****
        '***** additional items to the end.                               *****
        '**********************************************************************

        SectionActual(0) = ":SECTION=START_OF_TAPE"
        ' Tool change headers come in plain and PRELOAD pairs, first in INIT form at 1 and 2, then
        ' in SUB form at 3 and 4.
        SectionActual(1) = ":SECTION=INIT_TOOL_CHANGE_MILL"
        SectionActual(2) = ":SECTION=INIT_PRELOAD_TOOL_CHANGE_MILL"
        SectionActual(3) = ":SECTION=SUB_TOOL_CHANGE_MILL"
        SectionActual(4) = ":SECTION=SUB_PRELOAD_TOOL_CHANGE_MILL"
        SectionActual(5) = ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL"
        SectionActual(6) = ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL"
        ' Five-axis headers sit directly after their three-axis counterparts. Slot 7 follows the
        ' first rapid Z down pair at 5 and 6, and 9 follows 8.
        SectionActual(7) = ":SECTION=FIVE_AXIS_FIRST_RAPID_Z_DOWN"
        SectionActual(8) = ":SECTION=RAPID_Z_MOVE_DOWN_MILL"
        SectionActual(9) = ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_DOWN"
        SectionActual(10) = ":SECTION=RAPID_Z_MOVE_UP_MILL"
        SectionActual(11) = ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_UP"
        SectionActual(12) = ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL"
        SectionActual(13) = ":SECTION=FIVE_AXIS_LAST_RAPID_Z_MOVE_UP"
        SectionActual(14) = ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL"
        SectionActual(15) = ":SECTION=RAPID_LEADIN_FROM_TOOL_CHANGE_MILL"
        SectionActual(16) = ":SECTION=FIVE_AXIS_RAPID_FROM_T_CHANGE"
        SectionActual(17) = ":SECTION=RAPID_MOVE_MILL"
        SectionActual(18) = ":SECTION=RAPID_LEADIN_MOVE_MILL"
        SectionActual(19) = ":SECTION=RAPID_LEADOUT_MOVE_MILL"
        SectionActual(20) = ":SECTION=FIVE_AXIS_RAPID_MOVE_MILL"
        SectionActual(21) = ":SECTION=RAPID_TO_TOOL_CHANGE_MILL"
        SectionActual(22) = ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL"
        SectionActual(23) = ":SECTION=FIVE_AXIS_RAPID_TO_T_CHANGE"
        SectionActual(24) = ":SECTION=FEED_Z_MOVE_DOWN_MILL"
        SectionActual(25) = ":SECTION=FIVE_AXIS_FEED_Z_MOVE_DOWN"
        SectionActual(26) = ":SECTION=LINE_LEADIN_MOVE_MILL"
        SectionActual(27) = ":SECTION=LINE_MOVE_MILL"
        SectionActual(28) = ":SECTION=FIVE_AXIS_LINE_MOVE_MILL"
        SectionActual(29) = ":SECTION=LINE_LEADOUT_MOVE_MILL"
        SectionActual(30) = ":SECTION=ARC_MOVE_MILL"
        SectionActual(31) = ":SECTION=RADIUS_MOVE_MILL"
        SectionActual(32) = ":SECTION=DRILL_POSITION"
        ' Single-cycle headers at 33 to 47 and PAT_ headers at 48 to 62 list the same fifteen
        ' cycles in the same order, so each pattern form sits at its cycle's index plus 15.
        ' DRILLING_CYCLE at 33 pairs with PAT_DRILLING_CYCLE at 48, and FINE_BORING_CYCLE at 47
        ' pairs with PAT_FINE_BORING_CYCLE at 62. Inserting into one list without the other breaks
        ' that offset.
        SectionActual(33) = ":SECTION=DRILLING_CYCLE"
        SectionActual(34) = ":SECTION=SPOT_DRILLING_CYCLE"
        SectionActual(35) = ":SECTION=PECKING_CYCLE"
        SectionActual(36) = ":SECTION=VARIABLE_PECKING_CYCLE"
        SectionActual(37) = ":SECTION=TAPPING_CYCLE"
        SectionActual(38) = ":SECTION=RIGID_TAPPING_CYCLE"
        SectionActual(39) = ":SECTION=REAMING_CYCLE"
        SectionActual(40) = ":SECTION=BORING_CYCLE"
        SectionActual(41) = ":SECTION=BACK_BORING_CYCLE"
        SectionActual(42) = ":SECTION=BORE_DWELL_CYCLE"
        SectionActual(43) = ":SECTION=REAM_DWELL_CYCLE"
        SectionActual(44) = ":SECTION=HIGH_SPEED_PECKING_CYCLE"
        SectionActual(45) = ":SECTION=REVERSE_TAPPING_CYCLE"
        SectionActual(46) = ":SECTION=RIGID_REVERSE_TAPPING_CYCLE"
        SectionActual(47) = ":SECTION=FINE_BORING_CYCLE"
        SectionActual(48) = ":SECTION=PAT_DRILLING_CYCLE"
        SectionActual(49) = ":SECTION=PAT_SPOT_DRILLING_CYCLE"
        SectionActual(50) = ":SECTION=PAT_PECKING_CYCLE"
        SectionActual(51) = ":SECTION=PAT_VARIABLE_PECKING_CYCLE"
        SectionActual(52) = ":SECTION=PAT_TAPPING_CYCLE"
        SectionActual(53) = ":SECTION=PAT_RIGID_TAPPING_CYCLE"
        SectionActual(54) = ":SECTION=PAT_REAMING_CYCLE"
        SectionActual(55) = ":SECTION=PAT_BORING_CYCLE"
        SectionActual(56) = ":SECTION=PAT_BACK_BORING_CYCLE"
        SectionActual(57) = ":SECTION=PAT_BORE_DWELL_CYCLE"
        SectionActual(58) = ":SECTION=PAT_REAM_DWELL_CYCLE"
        SectionActual(59) = ":SECTION=PAT_HIGH_SPEED_PECKING_CYCLE"
        SectionActual(60) = ":SECTION=PAT_REVERSE_TAPPING_CYCLE"
        SectionActual(61) = ":SECTION=PAT_RIGID_REVERSE_TAPPING_CYCLE"
        SectionActual(62) = ":SECTION=PAT_FINE_BORING_CYCLE"
        ' Pattern layout headers 63 to 68 follow the PAT_ block, and GRID and SQUARE each keep
        ' their X and Y forms in adjacent slots.
        SectionActual(63) = ":SECTION=ARC_PATTERN_CYCLE"
        SectionActual(64) = ":SECTION=BOLT_HOLE_PATTERN"
        SectionActual(65) = ":SECTION=GRID_X_PATTERN_CYCLE"
        SectionActual(66) = ":SECTION=GRID_Y_PATTERN_CYCLE"
        SectionActual(67) = ":SECTION=SQUARE_X_PATTERN_CYCLE"
        SectionActual(68) = ":SECTION=SQUARE_Y_PATTERN_CYCLE"
        SectionActual(69) = ":SECTION=CONTINUE_DRILL_CYCLE"
        SectionActual(70) = ":SECTION=DRILL_AT_ANGLE"
        SectionActual(71) = ":SECTION=CANCEL_DRILL_CYCLE"
        SectionActual(72) = ":SECTION=END_DRILL_CYCLE"
        SectionActual(73) = ":SECTION=PROGRAM_STOP"
        SectionActual(74) = ":SECTION=ABSOLUTE_PRESET"
        ' The ROTATE and WORK_COORD call families both run plain, FIRST_RAPID, then RAPID (80 to
        ' 82 and 83 to 85). The plain family at 77 to 79 instead puts RAPID before FIRST_RAPID, so
        ' the position inside a family is not uniform.
        SectionActual(75) = ":SECTION=BEG_MACRO_MILL"
        SectionActual(76) = ":SECTION=END_MACRO_MILL"
        SectionActual(77) = ":SECTION=MACRO_CALL_MILL"
        SectionActual(78) = ":SECTION=MACRO_RAPID_CALL_MILL"
        SectionActual(79) = ":SECTION=MACRO_FIRST_RAPID_CALL_MILL"
        SectionActual(80) = ":SECTION=MACRO_ROTATE_CALL_MILL"
        SectionActual(81) = ":SECTION=MACRO_ROTATE_FIRST_RAPID_CALL_MILL"
        SectionActual(82) = ":SECTION=MACRO_ROTATE_RAPID_CALL_MILL"
        SectionActual(83) = ":SECTION=MACRO_CALL_WORK_COORD_MILL"
        SectionActual(84) = ":SECTION=MACRO_CALL_WORK_COORD_FIRST_RAPID"
        SectionActual(85) = ":SECTION=MACRO_CALL_WORK_COORD_RAPID"
        ' Offsets alternate plain and ROTATE forms for PART, X and Y at 86 to 91. ROTATE and RESET
        ' then each cover X, Y and Z in that order at 92 to 97.
        SectionActual(86) = ":SECTION=OFFSET_PART"
        SectionActual(87) = ":SECTION=OFFSET_ROTATE_PART"
        SectionActual(88) = ":SECTION=OFFSET_X"
        SectionActual(89) = ":SECTION=OFFSET_ROTATE_X"
        SectionActual(90) = ":SECTION=OFFSET_Y"
        SectionActual(91) = ":SECTION=OFFSET_ROTATE_Y"
        SectionActual(92) = ":SECTION=ROTATE_X"
        SectionActual(93) = ":SECTION=ROTATE_Y"
        SectionActual(94) = ":SECTION=ROTATE_Z"
        SectionActual(95) = ":SECTION=RESET_X"
        SectionActual(96) = ":SECTION=RESET_Y"
        SectionActual(97) = ":SECTION=RESET_Z"
        ' END_OF_TAPE and its PRELOAD form close the first header block at 98 and 99. Slot 104
        ' below holds a key with the same name but no colon prefix and a trailing '=', so the two
        ' strings differ.
        SectionActual(98) = ":SECTION=END_OF_TAPE"
        SectionActual(99) = ":SECTION=END_OF_TAPE_PRELOAD"

        ' Slots 100 to 113 drop the ':SECTION=' prefix and hold setting keys ending in '='. Two
        ' entries break that form: the empty slot 106 and AIC at 110, which has no '=' sign.
        SectionActual(100) = "SEQ="
        SectionActual(101) = "SEQ_INCREMENT="
        SectionActual(102) = "MAX_SEQUENCE="
        SectionActual(103) = "WORK_COORD_CONFIG="
        SectionActual(104) = "END_OF_TAPE_PRELOAD="
        SectionActual(105) = "NO_SMALL_ARC="
        ' Written as empty rather than skipped, so a repeat call clears slot 106 as well.
        SectionActual(106) = ""
        SectionActual(107) = "HOLD_Z_DOWN_FLAG="
        SectionActual(108) = "LAST_PRELOAD="
        SectionActual(109) = "SEQ_CONFIG="
        SectionActual(110) = "AIC"
        SectionActual(111) = "COMP_OFFSET="
        SectionActual(112) = "ROTATE_TILT="
        SectionActual(113) = "FEEDTYPE="

        ' Headers resume at 114 in the ':SECTION=' form, which splits the header slots into two
        ' ranges around the setting keys. A range meant to cover every header has to skip 100 to
        ' 113 and also slot 117.
        SectionActual(114) = ":SECTION=DEBUG"
        SectionActual(115) = ":SECTION=OUTPUT_OPER_COMMENT"
        SectionActual(116) = ":SECTION=FASTLINE"
        ' Slot 117 is neither a section header nor a setting key: it starts with an asterisk and
        ' has no '=' sign.
        SectionActual(117) = "*START COMMENTS"
        SectionActual(118) = ":SECTION=CHANGE_MILL_SPEED"
        SectionActual(119) = ":SECTION=OUTPUT_DWELL"
        SectionActual(120) = ":SECTION=OUTPUT_COOLANT"
        SectionActual(121) = ":SECTION=GUN_DRILLING"
        ' Probe headers fill 122 to 146. Move headers come first, at 122 to 131, followed by
        ' toolpath headers, where X and Y forms sit side by side and the 3POINT variants close the
        ' run.
        SectionActual(122) = ":SECTION=LINE_MOVE_PROBE_MILL"
        SectionActual(123) = ":SECTION=RAPID_MOVE_PROBE_MILL"
        ' Here 5AXIS is spelled with a digit, unlike FIVE_AXIS in slots 7 to 28, so the two
        ' prefixes are distinct strings.
        SectionActual(124) = ":SECTION=5AXIS_RAPID_MOVE_PROBE_MILL"
        SectionActual(125) = ":SECTION=RAPID_PROBE_FROM_TOOL_CHANGE_MILL"
        SectionActual(126) = ":SECTION=5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL"
        SectionActual(127) = ":SECTION=RAPID_Z_UP_PROBE_MILL"
        SectionActual(128) = ":SECTION=LAST_RAPID_Z_UP_PROBE_MILL"
        SectionActual(129) = ":SECTION=RAPID_Z_DOWN_PROBE_MILL"
        SectionActual(130) = ":SECTION=FIRST_RAPID_Z_DOWN_PROBE_MILL"
        SectionActual(131) = ":SECTION=FEED_Z_PROBE_MILL"
        SectionActual(132) = ":SECTION=PROBE_SURFACE_X_TOOLPATH"
        SectionActual(133) = ":SECTION=PROBE_SURFACE_Y_TOOLPATH"
        SectionActual(134) = ":SECTION=PROBE_SURFACE_Z_TOOLPATH"
        SectionActual(135) = ":SECTION=PROBE_WEB_X_TOOLPATH"
        SectionActual(136) = ":SECTION=PROBE_WEB_Y_TOOLPATH"
        SectionActual(137) = ":SECTION=PROBE_POCKET_X_TOOLPATH"
        SectionActual(138) = ":SECTION=PROBE_POCKET_Y_TOOLPATH"
        SectionActual(139) = ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH"
        SectionActual(140) = ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH"
        SectionActual(141) = ":SECTION=PROBE_BOSS_TOOLPATH"
        SectionActual(142) = ":SECTION=PROBE_BORE_TOOLPATH"
        SectionActual(143) = ":SECTION=PROBE_ISLAND_BORE_TOOLPATH"
        SectionActual(144) = ":SECTION=PROBE_3POINT_BOSS_TOOLPATH"
        SectionActual(145) = ":SECTION=PROBE_3POINT_BORE_TOOLPATH"
        SectionActual(146) = ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH"
        ' Cylindrical forms of the moves run from 147 to 168 in their own block, unlike the
        ' five-axis forms, which sit beside their base headers. RAPID_MOVE_MILL is at 17, but its
        ' cylindrical form is at 148.
        SectionActual(147) = ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL_CYLINDRICAL"
        SectionActual(148) = ":SECTION=RAPID_MOVE_MILL_CYLINDRICAL"
        SectionActual(149) = ":SECTION=RAPID_LEADIN_MOVE_MILL_CYLINDRICAL"
        SectionActual(150) = ":SECTION=RAPID_LEADOUT_MOVE_MILL_CYLINDRICAL"
        SectionActual(151) = ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL_CYLINDRICAL"
        SectionActual(152) = ":SECTION=MACRO_RAPID_CALL_MILL_CYLINDRICAL"
        SectionActual(153) = ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL_CYLINDRICAL"
        SectionActual(154) = ":SECTION=RAPID_Z_MOVE_UP_MILL_CYLINDRICAL"
        ' LEN_COMP variants appear only in this cylindrical block, at 155, 156, 160 and 161, and
        ' the base block has no matching header.
        SectionActual(155) = ":SECTION=RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL"
        SectionActual(156) = ":SECTION=LAST_RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL"
        SectionActual(157) = ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL_CYLINDRICAL"
        SectionActual(158) = ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL"
        SectionActual(159) = ":SECTION=RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL"
        SectionActual(160) = ":SECTION=RAPID_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL"
        SectionActual(161) = ":SECTION=FEED_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL"
        SectionActual(162) = ":SECTION=FIRST_FEED_Z_DOWN_MILL_CYLINDRICAL"
        SectionActual(163) = ":SECTION=FEED_Z_MOVE_DOWN_MILL_CYLINDRICAL"
        SectionActual(164) = ":SECTION=LINE_MOVE_MILL_CYLINDRICAL"
        SectionActual(165) = ":SECTION=LINE_LEADIN_MOVE_MILL_CYLINDRICAL"
        SectionActual(166) = ":SECTION=LINE_LEADOUT_MOVE_MILL_CYLINDRICAL"
        SectionActual(167) = ":SECTION=ARC_MOVE_MILL_CYLINDRICAL"
        SectionActual(168) = ":SECTION=RADIUS_MOVE_MILL_CYLINDRICAL"
        SectionActual(169) = ":SECTION=CYLINDRICAL_ON"
        SectionActual(170) = ":SECTION=CYLINDRICAL_OFF"
        ' Rotation headers 171 to 174 give X and Y first in CYLINDRICAL and then in WRAPPED form,
        ' apart from ROTATE_X, ROTATE_Y and ROTATE_Z at 92 to 94.
        SectionActual(171) = ":SECTION=ROTATE_X_CYLINDRICAL"
        SectionActual(172) = ":SECTION=ROTATE_Y_CYLINDRICAL"
        SectionActual(173) = ":SECTION=ROTATE_X_WRAPPED"
        SectionActual(174) = ":SECTION=ROTATE_Y_WRAPPED"
        SectionActual(175) = ":SECTION=ROTATE_MULTIAXIS"
        ' WORLD headers run from 176 to 192. The cycle headers from 180 follow the single-cycle
        ' order at 33 but leave out the two RIGID tapping cycles, so the offset is not constant:
        ' DRILLING_CYCLE 33 maps to 180 (plus 147), REAMING_CYCLE 39 to 185 (plus 146) and
        ' FINE_BORING_CYCLE 47 to 192 (plus 145).
        SectionActual(176) = ":SECTION=FIRST_WORLD_RAPID_MOVE_MILL"
        SectionActual(177) = ":SECTION=WORLD_RAPID_MOVE_MILL"
        ' WORLD_PECKING_RETURN and WORLD_DRILLING_RETRACT at 178 and 179 have no single-cycle
        ' counterpart, which is why the mapped cycles begin at 180.
        SectionActual(178) = ":SECTION=WORLD_PECKING_RETURN"
        SectionActual(179) = ":SECTION=WORLD_DRILLING_RETRACT"
        SectionActual(180) = ":SECTION=WORLD_DRILLING_CYCLE"
        SectionActual(181) = ":SECTION=WORLD_SPOT_DRILLING_CYCLE"
        SectionActual(182) = ":SECTION=WORLD_PECKING_CYCLE"
        SectionActual(183) = ":SECTION=WORLD_VARIABLE_PECKING_CYCLE"
        SectionActual(184) = ":SECTION=WORLD_TAPPING_CYCLE"
        SectionActual(185) = ":SECTION=WORLD_REAMING_CYCLE"
        SectionActual(186) = ":SECTION=WORLD_BORING_CYCLE"
        SectionActual(187) = ":SECTION=WORLD_BACK_BORING_CYCLE"
        SectionActual(188) = ":SECTION=WORLD_BORE_DWELL_CYCLE"
        SectionActual(189) = ":SECTION=WORLD_REAM_DWELL_CYCLE"
        SectionActual(190) = ":SECTION=WORLD_HIGH_SPEED_PECKING_CYCLE"
        SectionActual(191) = ":SECTION=WORLD_REVERSE_TAPPING_CYCLE"
        ' Slot 192 is the current top of the table, so the next appended header goes to 193.
        SectionActual(192) = ":SECTION=WORLD_FINE_BORING_CYCLE"

    End Sub
End Class
