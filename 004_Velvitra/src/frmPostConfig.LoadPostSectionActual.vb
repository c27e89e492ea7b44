' Fills the form's two string tables, PostActual and SectionActual, with fixed key text, one
' literal per index. Neither method reads, sizes or searches the arrays; each only writes literals
' to fixed indices, so the arrays must already exist with enough slots before either is called.
' Within each method every index is written exactly once, so the order of the lines does not
' matter, but the index each string sits at does. The same text recurs at many indices, so the
' text alone cannot tell those entries apart; only the position does. Calling either method again
' restores the same contents.
Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes indices 3 through 180 of PostActual and leaves slots 0 to 2 untouched, so whatever
    ''' they hold before the call survives it. PostActual needs room up to index 180; an index past
    ''' its end fails at that line, with every earlier slot already written.
    ''' </summary>
    Sub LoadPostActual()
        ' Among indices 3 to 24, this is the only key with text after its equals sign; indices 4
        ' to 24 all stop at the "=", leaving the value part empty.
        PostActual(3) = ":SYSTEM=MILL"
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
        ' The INT_ keys at 13 to 15 repeat the G_LEFT_PLACES, LEADING and TRAILING names from 11,
        ' 4 and 5 with an INT_ prefix, each at its own index.
        PostActual(14) = ":INT_LEADING="
        PostActual(15) = ":INT_TRAILING="
        PostActual(16) = ":HELICAL="
        PostActual(17) = ":5AXIS_MILLING="
        PostActual(18) = ":4AXIS_X_MILLING="
        PostActual(19) = ":4AXIS_Y_MILLING="
        PostActual(20) = ":MAXIMUM_LINE="
        PostActual(21) = ":SINGLE_MACROS="
        PostActual(22) = ":MACRO_ROTATE_X="
        PostActual(23) = ":MACRO_ROTATE_Y="
        PostActual(24) = ":MACRO_ROTATE_Z="
        ' Indices 25 to 28 use ATTRNAME with the attribute name written in full after the equals
        ' sign, unlike the bare keys above them.
        PostActual(25) = ":ATTRNAME=MACHINE NAME"
        PostActual(26) = ":ATTRNAME=CONTROLLER TYPE"
        ' Program stop and optional stop take one slot each, but every ATTRLIST from program
        ' number onward is followed by an empty string, so each of those takes two slots: 32/33,
        ' 34/35, 36/37, 38/39 and 40/41.
        PostActual(27) = ":ATTRNAME=MILL Z HOME"
        PostActual(28) = ":ATTRNAME=TRAVERSE RATE"
        PostActual(29) = ":LIBRARY="
        ' Empty slot paired with the program number key at 32; removing it would shift every later
        ' index down by one.
        PostActual(30) = ":ATTRLIST=program stop"
        PostActual(31) = ":ATTRLIST=optional stop"
        PostActual(32) = ":ATTRLIST=program number"
        PostActual(33) = ""
        PostActual(34) = ":ATTRLIST=program id"
        PostActual(35) = ""
        PostActual(36) = ":ATTRLIST=material"
        PostActual(37) = ""
        PostActual(38) = ":ATTRLIST=thickness"
        ' From here to 165 the OPERLIST keys come in 23 blocks. Each block starts with abs inc,
        ' plane selection and coolant, and ends with x tool change and y tool change, with
        ' optional extra keys in between or after. The blocks start at 42, 47, 53, 58, 64, 69, 74,
        ' 79, 85, 90, 96, 102, 108, 114, 119, 126, 131, 136, 141, 146, 151, 156 and 161.
        PostActual(39) = ""
        PostActual(40) = ":ATTRLIST=chord length"
        PostActual(41) = ""
        PostActual(42) = ":OPERLIST=abs inc"
        PostActual(43) = ":OPERLIST=plane selection"
        PostActual(44) = ":OPERLIST=coolant"
        PostActual(45) = ":OPERLIST=x tool change"
        PostActual(46) = ":OPERLIST=y tool change"
        ' Dwell sits between coolant and x tool change, which makes this block six entries long
        ' and pushes the next abs inc to 53 instead of 52; the blocks at 90 and 96 have the same
        ' shape.
        PostActual(47) = ":OPERLIST=abs inc"
        PostActual(48) = ":OPERLIST=plane selection"
        PostActual(49) = ":OPERLIST=coolant"
        PostActual(50) = ":OPERLIST=dwell"
        PostActual(51) = ":OPERLIST=x tool change"
        PostActual(52) = ":OPERLIST=y tool change"
        PostActual(53) = ":OPERLIST=abs inc"
        PostActual(54) = ":OPERLIST=plane selection"
        PostActual(55) = ":OPERLIST=coolant"
        PostActual(56) = ":OPERLIST=x tool change"
        PostActual(57) = ":OPERLIST=y tool change"
        PostActual(58) = ":OPERLIST=abs inc"
        PostActual(59) = ":OPERLIST=plane selection"
        ' Rigid tap follows y tool change instead of sitting before x tool change, so it ends the
        ' block that began at 58; the block at 79 ends the same way, at 84.
        PostActual(60) = ":OPERLIST=coolant"
        PostActual(61) = ":OPERLIST=x tool change"
        PostActual(62) = ":OPERLIST=y tool change"
        PostActual(63) = ":OPERLIST=rigid tap"
        PostActual(64) = ":OPERLIST=abs inc"
        PostActual(65) = ":OPERLIST=plane selection"
        PostActual(66) = ":OPERLIST=coolant"
        PostActual(67) = ":OPERLIST=x tool change"
        PostActual(68) = ":OPERLIST=y tool change"
        PostActual(69) = ":OPERLIST=abs inc"
        PostActual(70) = ":OPERLIST=plane selection"
        PostActual(71) = ":OPERLIST=coolant"
        PostActual(72) = ":OPERLIST=x tool change"
        PostActual(73) = ":OPERLIST=y tool change"
        PostActual(74) = ":OPERLIST=abs inc"
        PostActual(75) = ":OPERLIST=plane selection"
        PostActual(76) = ":OPERLIST=coolant"
        PostActual(77) = ":OPERLIST=x tool change"
        PostActual(78) = ":OPERLIST=y tool change"
        PostActual(79) = ":OPERLIST=abs inc"
        PostActual(80) = ":OPERLIST=plane selection"
        PostActual(81) = ":OPERLIST=coolant"
        PostActual(82) = ":OPERLIST=x tool change"
        PostActual(83) = ":OPERLIST=y tool change"
        PostActual(84) = ":OPERLIST=rigid tap"
        PostActual(85) = ":OPERLIST=abs inc"
        PostActual(86) = ":OPERLIST=plane selection"
        PostActual(87) = ":OPERLIST=coolant"
        PostActual(88) = ":OPERLIST=x tool change"
        PostActual(89) = ":OPERLIST=y tool change"
        PostActual(90) = ":OPERLIST=abs inc"
        PostActual(91) = ":OPERLIST=plane selection"
        PostActual(92) = ":OPERLIST=coolant"
        ' A second block in a row with dwell: 90 to 95 and 96 to 101 are both six entries long.
        PostActual(93) = ":OPERLIST=dwell"
        PostActual(94) = ":OPERLIST=x tool change"
        PostActual(95) = ":OPERLIST=y tool change"
        PostActual(96) = ":OPERLIST=abs inc"
        PostActual(97) = ":OPERLIST=plane selection"
        PostActual(98) = ":OPERLIST=coolant"
        PostActual(99) = ":OPERLIST=dwell"
        PostActual(100) = ":OPERLIST=x tool change"
        PostActual(101) = ":OPERLIST=y tool change"
        PostActual(102) = ":OPERLIST=abs inc"
        PostActual(103) = ":OPERLIST=plane selection"
        PostActual(104) = ":OPERLIST=coolant"
        ' Shift amount sits before x tool change, in the same place dwell takes, so the blocks at
        ' 102 and 108 are six entries each.
        PostActual(105) = ":OPERLIST=shift amount"
        PostActual(106) = ":OPERLIST=x tool change"
        PostActual(107) = ":OPERLIST=y tool change"
        PostActual(108) = ":OPERLIST=abs inc"
        PostActual(109) = ":OPERLIST=plane selection"
        PostActual(110) = ":OPERLIST=coolant"
        PostActual(111) = ":OPERLIST=shift amount"
        PostActual(112) = ":OPERLIST=x tool change"
        PostActual(113) = ":OPERLIST=y tool change"
        PostActual(114) = ":OPERLIST=abs inc"
        PostActual(115) = ":OPERLIST=plane selection"
        PostActual(116) = ":OPERLIST=coolant"
        PostActual(117) = ":OPERLIST=x tool change"
        PostActual(118) = ":OPERLIST=y tool change"
        PostActual(119) = ":OPERLIST=abs inc"
        PostActual(120) = ":OPERLIST=plane selection"
        ' Machine compensation and display tool offset both follow y tool change, making the block
        ' that starts at 119 seven entries long, so it ends at 125 and the next abs inc lands on
        ' 126.
        PostActual(121) = ":OPERLIST=coolant"
        PostActual(122) = ":OPERLIST=x tool change"
        PostActual(123) = ":OPERLIST=y tool change"
        PostActual(124) = ":OPERLIST=machine compensation"
        PostActual(125) = ":OPERLIST=display tool offset"
        PostActual(126) = ":OPERLIST=abs inc"
        PostActual(127) = ":OPERLIST=plane selection"
        PostActual(128) = ":OPERLIST=coolant"
        PostActual(129) = ":OPERLIST=x tool change"
        PostActual(130) = ":OPERLIST=y tool change"
        PostActual(131) = ":OPERLIST=abs inc"
        PostActual(132) = ":OPERLIST=plane selection"
        PostActual(133) = ":OPERLIST=coolant"
        PostActual(134) = ":OPERLIST=x tool change"
        PostActual(135) = ":OPERLIST=y tool change"
        PostActual(136) = ":OPERLIST=abs inc"
        PostActual(137) = ":OPERLIST=plane selection"
        PostActual(138) = ":OPERLIST=coolant"
        PostActual(139) = ":OPERLIST=x tool change"
        PostActual(140) = ":OPERLIST=y tool change"
        PostActual(141) = ":OPERLIST=abs inc"
        PostActual(142) = ":OPERLIST=plane selection"
        PostActual(143) = ":OPERLIST=coolant"
        PostActual(144) = ":OPERLIST=x tool change"
        PostActual(145) = ":OPERLIST=y tool change"
        PostActual(146) = ":OPERLIST=abs inc"
        PostActual(147) = ":OPERLIST=plane selection"
        PostActual(148) = ":OPERLIST=coolant"
        PostActual(149) = ":OPERLIST=x tool change"
        PostActual(150) = ":OPERLIST=y tool change"
        PostActual(151) = ":OPERLIST=abs inc"
        PostActual(152) = ":OPERLIST=plane selection"
        PostActual(153) = ":OPERLIST=coolant"
        PostActual(154) = ":OPERLIST=x tool change"
        PostActual(155) = ":OPERLIST=y tool change"
        PostActual(156) = ":OPERLIST=abs inc"
        PostActual(157) = ":OPERLIST=plane selection"
        ' Last OPERLIST block, five entries from 161 to 165 with no extras.
        PostActual(158) = ":OPERLIST=coolant"
        PostActual(159) = ":OPERLIST=x tool change"
        PostActual(160) = ":OPERLIST=y tool change"
        PostActual(161) = ":OPERLIST=abs inc"
        PostActual(162) = ":OPERLIST=plane selection"
        ' Two work coord keys follow the last block instead of starting a new one; neither begins
        ' with abs inc.
        PostActual(163) = ":OPERLIST=coolant"
        PostActual(164) = ":OPERLIST=x tool change"
        ' In a Visual Basic string literal the backslashes are plain characters, not escapes, so
        ' this key is stored exactly as written. Unlike the other keys here it has no equals sign.
        PostActual(165) = ":OPERLIST=y tool change"
        ' A second ATTRLIST run with the same two-slot pattern as 32 to 41: each key is followed
        ' by an empty string, from 169/170 through 179/180.
        PostActual(166) = ":OPERLIST=using work coord"
        PostActual(167) = ":OPERLIST=work coord"
        PostActual(168) = ":INCLUDE\MILL\TOOLS\"
        PostActual(169) = ":ATTRLIST=part number"
        PostActual(170) = ""
        PostActual(171) = ":ATTRLIST=job name"
        PostActual(172) = ""
        PostActual(173) = ":ATTRLIST=company name"
        PostActual(174) = ""
        PostActual(175) = ":ATTRLIST=programmer"
        PostActual(176) = ""
        ' Highest index this method writes, so it sets the minimum upper bound of PostActual.
        PostActual(177) = ":ATTRLIST=operation description"
        PostActual(178) = ""
        PostActual(179) = ":ATTRLIST=date"
        PostActual(180) = ""

    End Sub

    ''' <summary>
    ''' Writes every index of SectionActual from 0 through 160 with no gaps, so the array needs room
    ''' up to 160. The trailing numeric comments mark the index of the line they sit on.
    ''' </summary>
    Sub LoadSectionActual()
        ' Indices 0 to 99 all use the ":SECTION=" form with the section name after the equals sign
        ' and nothing after it.
        SectionActual(0) = ":SECTION=START_OF_TAPE"                          '0
        SectionActual(1) = ":SECTION=INIT_TOOL_CHANGE_MILL"
        SectionActual(2) = ":SECTION=INIT_PRELOAD_TOOL_CHANGE_MILL"
        SectionActual(3) = ":SECTION=SUB_TOOL_CHANGE_MILL"
        SectionActual(4) = ":SECTION=SUB_PRELOAD_TOOL_CHANGE_MILL"
        SectionActual(5) = ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL"           '5
        SectionActual(6) = ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL"
        SectionActual(7) = ":SECTION=FIVE_AXIS_FIRST_RAPID_Z_DOWN"
        SectionActual(8) = ":SECTION=RAPID_Z_MOVE_DOWN_MILL"
        ' FIVE_AXIS variants sit right after their plain counterparts, so the pairs are 8/9, 10/11
        ' and 12/13, and later 24/25 and 27/28.
        SectionActual(9) = ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_DOWN"
        SectionActual(10) = ":SECTION=RAPID_Z_MOVE_UP_MILL"                  '10
        SectionActual(11) = ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_UP"
        SectionActual(12) = ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL"
        SectionActual(13) = ":SECTION=FIVE_AXIS_LAST_RAPID_Z_MOVE_UP"
        SectionActual(14) = ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL"
        SectionActual(15) = ":SECTION=RAPID_LEADIN_FROM_TOOL_CHANGE_MILL"    '15
        SectionActual(16) = ":SECTION=FIVE_AXIS_RAPID_FROM_T_CHANGE"
        SectionActual(17) = ":SECTION=RAPID_MOVE_MILL"
        SectionActual(18) = ":SECTION=RAPID_LEADIN_MOVE_MILL"
        SectionActual(19) = ":SECTION=RAPID_LEADOUT_MOVE_MILL"
        SectionActual(20) = ":SECTION=FIVE_AXIS_RAPID_MOVE_MILL"             '20
        SectionActual(21) = ":SECTION=RAPID_TO_TOOL_CHANGE_MILL"
        SectionActual(22) = ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL"
        SectionActual(23) = ":SECTION=FIVE_AXIS_RAPID_TO_T_CHANGE"
        SectionActual(24) = ":SECTION=FEED_Z_MOVE_DOWN_MILL"
        SectionActual(25) = ":SECTION=FIVE_AXIS_FEED_Z_MOVE_DOWN"            '25
        SectionActual(26) = ":SECTION=LINE_LEADIN_MOVE_MILL"
        SectionActual(27) = ":SECTION=LINE_MOVE_MILL"
        SectionActual(28) = ":SECTION=FIVE_AXIS_LINE_MOVE_MILL"
        SectionActual(29) = ":SECTION=LINE_LEADOUT_MOVE_MILL"
        SectionActual(30) = ":SECTION=ARC_MOVE_MILL"                         '30
        SectionActual(31) = ":SECTION=RADIUS_MOVE_MILL"
        SectionActual(32) = ":SECTION=DRILL_POSITION"
        SectionActual(33) = ":SECTION=DRILLING_CYCLE"
        SectionActual(34) = ":SECTION=SPOT_DRILLING_CYCLE"
        SectionActual(35) = ":SECTION=PECKING_CYCLE"                         '35
        SectionActual(36) = ":SECTION=VARIABLE_PECKING_CYCLE"
        SectionActual(37) = ":SECTION=TAPPING_CYCLE"
        SectionActual(38) = ":SECTION=RIGID_TAPPING_CYCLE"
        SectionActual(39) = ":SECTION=REAMING_CYCLE"
        SectionActual(40) = ":SECTION=BORING_CYCLE"                          '40
        SectionActual(41) = ":SECTION=BACK_BORING_CYCLE"
        SectionActual(42) = ":SECTION=BORE_DWELL_CYCLE"
        SectionActual(43) = ":SECTION=REAM_DWELL_CYCLE"
        SectionActual(44) = ":SECTION=HIGH_SPEED_PECKING_CYCLE"
        SectionActual(45) = ":SECTION=REVERSE_TAPPING_CYCLE"                 '45
        SectionActual(46) = ":SECTION=RIGID_REVERSE_TAPPING_CYCLE"
        SectionActual(47) = ":SECTION=FINE_BORING_CYCLE"
        ' Indices 48 to 62 repeat the cycles at 33 to 47 in the same order with a PAT_ prefix, so
        ' a cycle at index n has its PAT_ counterpart at n + 15; for example BORING_CYCLE at 40
        ' pairs with PAT_BORING_CYCLE at 55.
        SectionActual(48) = ":SECTION=PAT_DRILLING_CYCLE"
        SectionActual(49) = ":SECTION=PAT_SPOT_DRILLING_CYCLE"
        SectionActual(50) = ":SECTION=PAT_PECKING_CYCLE"                         '50
        SectionActual(51) = ":SECTION=PAT_VARIABLE_PECKING_CYCLE"
        SectionActual(52) = ":SECTION=PAT_TAPPING_CYCLE"
        SectionActual(53) = ":SECTION=PAT_RIGID_TAPPING_CYCLE"
        SectionActual(54) = ":SECTION=PAT_REAMING_CYCLE"
        SectionActual(55) = ":SECTION=PAT_BORING_CYCLE"                         '55
        SectionActual(56) = ":SECTION=PAT_BACK_BORING_CYCLE"
        SectionActual(57) = ":SECTION=PAT_BORE_DWELL_CYCLE"
        SectionActual(58) = ":SECTION=PAT_REAM_DWELL_CYCLE"
        SectionActual(59) = ":SECTION=PAT_HIGH_SPEED_PECKING_CYCLE"
        SectionActual(60) = ":SECTION=PAT_REVERSE_TAPPING_CYCLE"               '60
        SectionActual(61) = ":SECTION=PAT_RIGID_REVERSE_TAPPING_CYCLE"
        SectionActual(62) = ":SECTION=PAT_FINE_BORING_CYCLE"
        SectionActual(63) = ":SECTION=ARC_PATTERN_CYCLE"
        SectionActual(64) = ":SECTION=BOLT_HOLE_PATTERN_CYCLE"
        ' The GRID and SQUARE pattern cycles come in X/Y pairs at 65/66 and 67/68.
        SectionActual(65) = ":SECTION=GRID_X_PATTERN_CYCLE"                 '65
        SectionActual(66) = ":SECTION=GRID_Y_PATTERN_CYCLE"
        SectionActual(67) = ":SECTION=SQUARE_X_PATTERN_CYCLE"
        SectionActual(68) = ":SECTION=SQUARE_Y_PATTERN_CYCLE"
        SectionActual(69) = ":SECTION=CONTINUE_DRILL_CYCLE"
        SectionActual(70) = ":SECTION=DRILL_AT_ANGLE"                         '70
        SectionActual(71) = ":SECTION=CANCEL_DRILL_CYCLE"
        SectionActual(72) = ":SECTION=END_DRILL_CYCLE"
        SectionActual(73) = ":SECTION=PROGRAM_STOP"
        SectionActual(74) = ":SECTION=ABSOLUTE_PRESET"
        SectionActual(75) = ":SECTION=BEG_MACRO_MILL"                         '75
        SectionActual(76) = ":SECTION=END_MACRO_MILL"
        SectionActual(77) = ":SECTION=MACRO_CALL_MILL"
        SectionActual(78) = ":SECTION=MACRO_RAPID_CALL_MILL"
        SectionActual(79) = ":SECTION=MACRO_FIRST_RAPID_CALL_MILL"
        SectionActual(80) = ":SECTION=MACRO_ROTATE_CALL_MILL"               '80
        SectionActual(81) = ":SECTION=MACRO_ROTATE_FIRST_RAPID_CALL_MILL"
        SectionActual(82) = ":SECTION=MACRO_ROTATE_RAPID_CALL_MILL"
        SectionActual(83) = ":SECTION=MACRO_CALL_WORK_COORD_MILL"
        SectionActual(84) = ":SECTION=MACRO_CALL_WORK_COORD_FIRST_RAPID"
        SectionActual(85) = ":SECTION=MACRO_CALL_WORK_COORD_RAPID"          '85
        ' OFFSET and OFFSET_ROTATE alternate for part, X and Y from 86 to 91. ROTATE and RESET
        ' then follow in X, Y, Z order at 92 to 94 and 95 to 97.
        SectionActual(86) = ":SECTION=OFFSET_PART"
        SectionActual(87) = ":SECTION=OFFSET_ROTATE_PART"
        SectionActual(88) = ":SECTION=OFFSET_X"
        SectionActual(89) = ":SECTION=OFFSET_ROTATE_X"
        SectionActual(90) = ":SECTION=OFFSET_Y"                            '90
        SectionActual(91) = ":SECTION=OFFSET_ROTATE_Y"
        SectionActual(92) = ":SECTION=ROTATE_X"
        SectionActual(93) = ":SECTION=ROTATE_Y"
        SectionActual(94) = ":SECTION=ROTATE_Z"
        SectionActual(95) = ":SECTION=RESET_X"                         '95
        SectionActual(96) = ":SECTION=RESET_Y"
        SectionActual(97) = ":SECTION=RESET_Z"
        SectionActual(98) = ":SECTION=END_OF_TAPE"
        SectionActual(99) = ":SECTION=END_OF_TAPE_PRELOAD"
        ' Indices 100 to 113 drop both the leading colon and the ":SECTION=" prefix and use the
        ' form NAME= with nothing after the equals sign.
        SectionActual(100) = "SEQ="                                          '100
        SectionActual(101) = "SEQ_INCREMENT="
        SectionActual(102) = "MAX_SEQUENCE="
        SectionActual(103) = "WORK_COORD_CONFIG="
        SectionActual(104) = "END_OF_TAPE_PRELOAD="
        SectionActual(105) = "NO_SMALL_ARC="                         '105
        ' Index 106 holds an empty string, which keeps HOLD_Z_DOWN_FLAG and every entry after it
        ' at their own indices.
        SectionActual(106) = ""
        SectionActual(107) = "HOLD_Z_DOWN_FLAG="
        SectionActual(108) = "LAST_PRELOAD="
        SectionActual(109) = "SEQ_CONFIG="
        ' Unlike its neighbours this entry has no equals sign.
        SectionActual(110) = "AIC"
        ' From here on the trailing markers fall at 111, 116, 121 and so on rather than on
        ' multiples of five, so read the index from the assignment itself.
        SectionActual(111) = "RAPID_FEEDRATE="                         '111
        SectionActual(112) = "ROTATE_TILT="
        SectionActual(113) = "FEEDTYPE="
        ' Index 114 returns to the ":SECTION=" form used up to 99.
        SectionActual(114) = ":SECTION=DEBUG"
        SectionActual(115) = ":SECTION=OUTPUT_OPER_COMMENT"
        SectionActual(116) = ":SECTION=OUTPUT_TOOL"                         '116
        ' Indices 117 to 124 add _X and _Y variants of RAPID_MOVE_MILL, LINE_LEADIN_MOVE_MILL,
        ' LINE_MOVE_MILL and LINE_LEADOUT_MOVE_MILL, whose plain forms sit at 17, 26, 27 and 29.
        SectionActual(117) = ":SECTION=RAPID_MOVE_MILL_X"
        SectionActual(118) = ":SECTION=RAPID_MOVE_MILL_Y"
        SectionActual(119) = ":SECTION=LINE_LEADIN_MOVE_MILL_X"
        SectionActual(120) = ":SECTION=LINE_LEADIN_MOVE_MILL_Y"
        SectionActual(121) = ":SECTION=LINE_MOVE_MILL_X"                         '121
        SectionActual(122) = ":SECTION=LINE_MOVE_MILL_Y"
        SectionActual(123) = ":SECTION=LINE_LEADOUT_MOVE_MILL_X"
        SectionActual(124) = ":SECTION=LINE_LEADOUT_MOVE_MILL_Y"
        SectionActual(125) = ":SECTION=FASTLINE"
        ' Starts with an asterisk, so it follows neither the ":SECTION=" form nor the NAME= form.
        SectionActual(126) = "*START COMMENTS"                         '126
        ' Indices 127 to 160 hold the probe sections; the entries at 128 to 136 repeat the rapid,
        ' Z-move and feed section names from earlier with PROBE in the name.
        SectionActual(127) = ":SECTION=LINE_MOVE_PROBE_MILL"
        SectionActual(128) = ":SECTION=RAPID_MOVE_PROBE_MILL"
        SectionActual(129) = ":SECTION=5AXIS_RAPID_MOVE_PROBE_MILL"
        SectionActual(130) = ":SECTION=RAPID_PROBE_FROM_TOOL_CHANGE_MILL"
        SectionActual(131) = ":SECTION=5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL"  '131
        SectionActual(132) = ":SECTION=RAPID_Z_UP_PROBE_MILL"
        SectionActual(133) = ":SECTION=LAST_RAPID_Z_UP_PROBE_MILL"
        SectionActual(134) = ":SECTION=RAPID_Z_DOWN_PROBE_MILL"
        SectionActual(135) = ":SECTION=FIRST_RAPID_Z_DOWN_PROBE_MILL"
        SectionActual(136) = ":SECTION=FEED_Z_PROBE_MILL"                        '136
        ' The SURFACE, WEB, POCKET and ISLAND_POCKET toolpaths come in axis groups from 137 to
        ' 145. Only SURFACE also has a Z variant.
        SectionActual(137) = ":SECTION=PROBE_SURFACE_X_TOOLPATH"
        SectionActual(138) = ":SECTION=PROBE_SURFACE_Y_TOOLPATH"
        SectionActual(139) = ":SECTION=PROBE_SURFACE_Z_TOOLPATH"
        SectionActual(140) = ":SECTION=PROBE_WEB_X_TOOLPATH"
        SectionActual(141) = ":SECTION=PROBE_WEB_Y_TOOLPATH"                    '141
        SectionActual(142) = ":SECTION=PROBE_POCKET_X_TOOLPATH"
        SectionActual(143) = ":SECTION=PROBE_POCKET_Y_TOOLPATH"
        SectionActual(144) = ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH"
        SectionActual(145) = ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH"
        SectionActual(146) = ":SECTION=PROBE_BOSS_TOOLPATH"                    '146
        SectionActual(147) = ":SECTION=PROBE_BORE_TOOLPATH"
        SectionActual(148) = ":SECTION=PROBE_ISLAND_BORE_TOOLPATH"
        ' The 3POINT entries at 149 to 151 repeat BOSS, BORE and ISLAND_BORE from 146 to 148 in
        ' the same order, three indices later.
        SectionActual(149) = ":SECTION=PROBE_3POINT_BOSS_TOOLPATH"
        SectionActual(150) = ":SECTION=PROBE_3POINT_BORE_TOOLPATH"
        SectionActual(151) = ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH"        '151
        SectionActual(152) = ":SECTION=PROBE_ANGLE_SINGLE_FACE_TOOLPATH"
        SectionActual(153) = ":SECTION=PROBE_ANGLE_X_AXIS_TOOLPATH"
        SectionActual(154) = ":SECTION=PROBE_ANGLE_Y_AXIS_TOOLPATH"
        ' Each 4TH angle toolpath comes in X and Y forms, first at 155/156 and then with a Z
        ' suffix at 157/158.
        SectionActual(155) = ":SECTION=PROBE_ANGLE_4TH_X_AXIS_TOOLPATH"
        SectionActual(156) = ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH"          '156
        SectionActual(157) = ":SECTION=PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH"
        SectionActual(158) = ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH"
        SectionActual(159) = ":SECTION=PROBE_THREE_POINT_PLANE_TOOLPATH"
        ' Index 160 is the last slot written, so it sets the minimum upper bound of SectionActual.
        SectionActual(160) = ":SECTION=PROBE_ERROR"   '160

    End Sub


End Class
