Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills three tables that run in parallel by index. SectionList holds the label shown for a
	''' section, SectionName holds the header written to the post file, and NoCodeSectionName holds
	''' the header written when that section has no code. The same index must mean the same section
	''' in all three. A new section has to go in at the same index in each table, and inserting one
	''' in the middle shifts every later section unless all three are renumbered together.
	''' </summary>
	Sub Arrays()
		
		' Indexes are fixed up to 177, so each of the three arrays needs an upper bound of at
		' least 177 (178 elements) before this runs. A smaller array throws
		' IndexOutOfRangeException at the first index past its bound, and every assignment after
		' that one never happens.
		SectionList(0) = "Start Of Tape"
		' Index pairs 1/2, 3/4, 5/6 and 98/99 each hold a section and its preload form, but
		' PRELOAD sits at a different place in each key: INIT_PRELOAD_TOOL_CHANGE_MILL at 2,
		' FIRST_RAPID_Z_PRELOAD_DOWN_MILL at 6 and END_OF_TAPE_PRELOAD at 99. The preload key
		' therefore cannot be formed by adding one fixed word to its partner.
		SectionList(1) = "Init Tool Change"
		SectionList(2) = "Init Preload Tool Change"
		SectionList(3) = "Sub Tool Change"
		SectionList(4) = "Sub Preload Tool Change"
		' The first and later forms of one motion take separate indexes: 5 and 8 for rapid Z down,
		' 12 and 10 for rapid Z up. Entries 8, 10 and 12 have their five-axis form at the next
		' index, while 5 has its own at 7, after the preload entry at 6. From 8 to 13, plain and
		' five-axis rows therefore alternate.
		SectionList(5) = "First Rapid Z Down"
		SectionList(6) = "First Rapid Z Down Preload Tool"
		SectionList(7) = "Five Axis First Rapid Z Down"
		SectionList(8) = "Rapid Z Down"
		SectionList(9) = "Five Axis Rapid Z Down"
		SectionList(10) = "Rapid Z Up"
		SectionList(11) = "Five Axis Rapid Z Up"
		SectionList(12) = "Last Rapid Z Up"
		SectionList(13) = "Five Axis Last Rapid Z Up"
		' From here the five-axis entries stop alternating: 16 follows two plain rows, 20 follows
		' three and 23 follows two. The distance from a plain section to its five-axis form
		' varies, +1 from 8 to 9, +2 from 14 to 16 and +3 from 17 to 20, so no fixed offset
		' converts one to the other.
		SectionList(14) = "Rapid From Tool Change"
		SectionList(15) = "Rapid Leadin From Tool Change"
		' Keys do not follow the labels word for word and cannot be rebuilt from them. For
		' example, the label "Five Axis Rapid From Tool change" pairs with the key
		' FIVE_AXIS_RAPID_FROM_T_CHANGE.
		SectionList(16) = "Five Axis Rapid From Tool change"
		SectionList(17) = "Rapid Move"
		SectionList(18) = "Rapid Leadin"
		SectionList(19) = "Rapid Leadout"
		SectionList(20) = "Five Axis Rapid Move"
		SectionList(21) = "Rapid To Tool Change"
		SectionList(22) = "Rapid Leadout To Tool Change"
		' The key at 23 is FIVE_AXIS_RAPID_TO_T_CHANGE, the same T_CHANGE short form used at 16,
		' while the plain keys at 14, 15, 21 and 22 spell out TOOL_CHANGE. A search on the full
		' words finds only the plain forms.
		SectionList(23) = "Five Axis Rapid to Tool Change"
		SectionList(24) = "Feed Z Down"
		' Five-axis keys differ on the _MILL suffix. 20 FIVE_AXIS_RAPID_MOVE_MILL and 28
		' FIVE_AXIS_LINE_MOVE_MILL end with it, while 25 FIVE_AXIS_FEED_Z_MOVE_DOWN and the Z
		' moves at 7, 9, 11 and 13 do not, so each key has to be copied exactly rather than built
		' from a pattern.
		SectionList(25) = "Five Axis Feed Z Down"
		' Line moves run leadin 26, move 27, five-axis 28, leadout 29, while rapid moves run move
		' 17, leadin 18, leadout 19, five-axis 20. The leadin falls on opposite sides of the main
		' move in the two groups, and the five-axis entry sits in a different place as well.
		SectionList(26) = "Line Leadin Move"
		SectionList(27) = "Line Move"
		SectionList(28) = "Five Axis Line Move"
		SectionList(29) = "Line Leadout Move"
		SectionList(30) = "Arc Move"
		' The label "Arc Radius" pairs with the key RADIUS_MOVE_MILL. When a section is renamed,
		' the label and both headers have to be changed separately.
		SectionList(31) = "Arc Radius"
		' Index 32 sits between the moves and the cycles and belongs to neither numbered block.
		' The +15 pattern pairing counted from 33 does not include it, and its key DRILL_POSITION
		' has no PAT_ form.
		SectionList(32) = "Drill Position"
		' Single-hole cycles run from 33 to 47, fifteen entries. The pattern versions at 48 to 62
		' keep the same order, so each pattern entry sits 15 above its single-cycle entry. For
		' example, 37 Tapping Cycle pairs with 52 Pattern Tapping, and 47 Fine Boring Cycle pairs
		' with 62 Pattern Fine Boring. Adding a cycle to one block and not the other breaks that
		' pairing.
		SectionList(33) = "Drill Cycle"
		SectionList(34) = "Spot Drill Cycle"
		SectionList(35) = "Peck Drill Cycle"
		SectionList(36) = "Variable Peck Cycle"
		' Tapping comes in two pairs: 37 Tapping with 38 Rigid Tapping, and 45 Reverse Tapping
		' with 46 Rigid Reverse Tapping. The pattern block copies all four at 52, 53, 60 and 61,
		' but the world block from 165 keeps only the non-rigid pair, at 169 and 176.
		SectionList(37) = "Tapping Cycle"
		SectionList(38) = "Rigid Tapping cycle"
		SectionList(39) = "Ream Cycle"
		SectionList(40) = "Bore Cycle"
		SectionList(41) = "Back Bore Cycle"
		' Label and key word forms vary inside this block. "Bore Cycle" at 40 is keyed
		' BORING_CYCLE, but "Bore Dwell Cycle" at 42 stays BORE_DWELL_CYCLE. Likewise "Ream Cycle"
		' at 39 becomes REAMING_CYCLE, while 43 stays REAM_DWELL_CYCLE.
		SectionList(42) = "Bore Dwell Cycle"
		SectionList(43) = "Ream Dwell Cycle"
		SectionList(44) = "High Speed Peck Cycle"
		SectionList(45) = "Reverse Tapping cycle"
		SectionList(46) = "Rigid Reverse Tapping Cycle"
		' As a check of the +15 rule at the end of the block, 47 + 15 = 62, the Pattern Fine
		' Boring entry that closes the pattern block. Both blocks end together, and 63 starts the
		' pattern entries that are not cycles.
		SectionList(47) = "Fine Boring Cycle"
		' Pattern labels say "Pattern", but their keys use the prefix PAT_. For example, index 48
		' pairs with PAT_DRILLING_CYCLE.
		SectionList(48) = "Pattern Drill"
		SectionList(49) = "Pattern Spot Drill"
		SectionList(50) = "Pattern Peck Drill"
		SectionList(51) = "Pattern Variable Peck"
		SectionList(52) = "Pattern Tapping"
		' Pattern labels also drop "Cycle", which every pattern key keeps. This label, "Pattern
		' Rigid Tapping", pairs with PAT_RIGID_TAPPING_CYCLE, and 53 - 15 = 38 leads back to
		' "Rigid Tapping cycle".
		SectionList(53) = "Pattern Rigid Tapping"
		SectionList(54) = "Pattern Ream"
		SectionList(55) = "Pattern Bore"
		SectionList(56) = "Pattern Back Bore"
		SectionList(57) = "Pattern Bore Dwell"
		SectionList(58) = "Pattern Ream Dwell"
		SectionList(59) = "Pattern High Speed Peck"
		SectionList(60) = "Pattern Reverse Tapping"
		SectionList(61) = "Pattern Rigid Reverse Tapping"
		SectionList(62) = "Pattern Fine Boring"
		' Indexes 63 to 68 are pattern entries rather than cycles, and their labels and keys use
		' the same words, as in "Bolt Hole Pattern" and BOLT_HOLE_PATTERN. X and Y forms sit at
		' adjacent indexes for grid and square (65/66, 67/68).
		SectionList(63) = "Arc Pattern"
		SectionList(64) = "Bolt Hole Pattern"
		SectionList(65) = "Grid X Pattern"
		SectionList(66) = "Grid Y Pattern"
		SectionList(67) = "Square X Pattern"
		SectionList(68) = "Square Y Pattern"
		' Entries 69 to 72 use DRILL_ in their keys (CONTINUE_DRILL_CYCLE, CANCEL_DRILL_CYCLE,
		' END_DRILL_CYCLE) and not the DRILLING_ form. A text search for DRILLING_CYCLE matches
		' 33, 34, 48, 49, 165 and 166 but none of these four.
		SectionList(69) = "Continue Drill Cycle"
		SectionList(70) = "Drill At Angle"
		SectionList(71) = "Cancel Drill Cycle"
		SectionList(72) = "End Drill Cycle"
		SectionList(73) = "Program Stop"
		SectionList(74) = "Absolute Preset"
		' The macro labels from 75 to 85 stray furthest from their keys. "Begin Macro" is
		' BEG_MACRO_MILL, "Single Macro Call" at 77 is MACRO_CALL_MILL with no "Single", and
		' "Single Macro Rotate" at 80 gains CALL as MACRO_ROTATE_CALL_MILL. "1st" at 79, 81 and 84
		' is written FIRST in the key.
		SectionList(75) = "Begin Macro"
		SectionList(76) = "End Macro"
		SectionList(77) = "Single Macro Call"
		SectionList(78) = "Single Macro Rapid Call"
		SectionList(79) = "Single 1st Macro Rapid Call"
		SectionList(80) = "Single Macro Rotate"
		SectionList(81) = "Macro Rotate 1st Rapid"
		SectionList(82) = "Macro Rotate Rapid"
		' "Work Coordinate" is WORK_COORD in all three keys from 83 to 85, and CALL comes before
		' it, as in MACRO_CALL_WORK_COORD_MILL. Only 83 ends in _MILL, while 84 and 85 end in
		' FIRST_RAPID and RAPID.
		SectionList(83) = "Macro Work Coordinate"
		SectionList(84) = "Macro 1st Rapid Work Coordinate"
		SectionList(85) = "Macro Rapid Work Coordinate"
		' Entries 86 to 97 use the same words in label and key, as in "Offset Rotate X" and
		' OFFSET_ROTATE_X. They run as plain and rotated pairs for part, X and Y (86 to 91),
		' followed by the rotate entries and then the reset entries for X, Y and Z (92 to 97).
		SectionList(86) = "Offset Part"
		SectionList(87) = "Offset Rotate Part"
		SectionList(88) = "Offset X"
		SectionList(89) = "Offset Rotate X"
		SectionList(90) = "Offset Y"
		SectionList(91) = "Offset Rotate Y"
		' ROTATE_X and ROTATE_Y have cylindrical forms at 156 and 157, keyed ROTATE_X_CYLINDRICAL
		' and ROTATE_Y_CYLINDRICAL, and wrapped forms at 158 and 159. Rotate Z at 94 has neither.
		SectionList(92) = "Rotate X"
		SectionList(93) = "Rotate Y"
		SectionList(94) = "Rotate Z"
		SectionList(95) = "Reset X"
		SectionList(96) = "Reset Y"
		SectionList(97) = "Reset Z"
		' End Of Tape is at 98 and End Of Tape Preload at 99, while entries up to 177 follow them.
		' Index order therefore does not end with the end-of-tape sections.
		SectionList(98) = "End Of Tape"
		SectionList(99) = "End Of Tape Preload"
		' "Fast Line" is keyed FASTLINE, as one word with no underscore. Replacing the space in
		' the label with an underscore gives FAST_LINE, which matches no key in either header
		' table.
		SectionList(101) = "Fast Line"
		' The Post Comments label pairs with "*START COMMENTS" in both header tables, not with a
		' ":SECTION=" line.
		SectionList(102) = "Post Comments"
		' Entries 103 to 106 stand alone and belong to no numbered block. "Gun Drill Cycle" at 106
		' is keyed GUN_DRILLING with no _CYCLE, unlike the cycle keys from 33 to 62 and 165 to
		' 177, which all end in _CYCLE.
		SectionList(103) = "Change Mill Speed"
		SectionList(104) = "Output Dwell"
		SectionList(105) = "Output Coolant"
		SectionList(106) = "Gun Drill Cycle"
		' Probe sections take indexes 107 to 131. The 5axis labels and keys here start with the
		' digit 5 instead of the words "Five Axis" used in 0 to 31.
		SectionList(107) = "Line Move Probe Mill"
		' From 107 to 177, each label is its key with the underscores turned into spaces and the
		' letters in mixed case. Examples are "Rapid Move Probe Mill" for RAPID_MOVE_PROBE_MILL
		' and "First World Rapid Move Mill" for FIRST_WORLD_RAPID_MOVE_MILL, so a case-blind
		' comparison of label and key holds at every one of these indexes.
		SectionList(108) = "Rapid Move Probe Mill"
		SectionList(109) = "5axis Rapid Move Probe Mill"
		SectionList(110) = "Rapid Probe From Tool Change Mill"
		SectionList(111) = "5axis Rapid Probe From Tool Change Mill"
		' Probe Z keys leave out MOVE: RAPID_Z_UP_PROBE_MILL here against RAPID_Z_MOVE_UP_MILL at
		' 10, and FEED_Z_PROBE_MILL at 116 against FEED_Z_MOVE_DOWN_MILL at 24. A probe key
		' therefore cannot be made by inserting PROBE into the plain key.
		SectionList(112) = "Rapid Z Up Probe Mill"
		SectionList(113) = "Last Rapid Z Up Probe Mill"
		SectionList(114) = "Rapid Z Down Probe Mill"
		SectionList(115) = "First Rapid Z Down Probe Mill"
		SectionList(116) = "Feed Z Probe Mill"
		' Every key from 117 to 131 ends in _TOOLPATH. X and Y forms sit at adjacent indexes
		' (117/118, 120/121, 122/123, 124/125), and only the surface probe has a Z form, at 119.
		SectionList(117) = "Probe Surface X Toolpath"
		SectionList(118) = "Probe Surface Y Toolpath"
		SectionList(119) = "Probe Surface Z Toolpath"
		SectionList(120) = "Probe Web X Toolpath"
		SectionList(121) = "Probe Web Y Toolpath"
		SectionList(122) = "Probe Pocket X Toolpath"
		SectionList(123) = "Probe Pocket Y Toolpath"
		SectionList(124) = "Probe Island Pocket X Toolpath"
		SectionList(125) = "Probe Island Pocket Y Toolpath"
		SectionList(126) = "Probe Boss Toolpath"
		SectionList(127) = "Probe Bore Toolpath"
		SectionList(128) = "Probe Island Bore Toolpath"
		' The three-point entries at 129 to 131 repeat boss, bore and island bore from 126 to 128
		' in the same order, so each sits three above its plain probe form. For example, 127
		' PROBE_BORE_TOOLPATH pairs with 130 PROBE_3POINT_BORE_TOOLPATH.
		SectionList(129) = "Probe 3point Boss Toolpath"
		SectionList(130) = "Probe 3point Bore Toolpath"
		SectionList(131) = "Probe 3point Island Bore Toolpath"
		' Cylindrical sections take indexes 132 to 160. Many mirror a plain mill section with
		' _CYLINDRICAL added to the key, as 133 RAPID_MOVE_MILL_CYLINDRICAL does 17
		' RAPID_MOVE_MILL. The entries at 140, 141, 145 and 146 are LEN_COMP forms that have no
		' plain counterpart.
		SectionList(132) = "Rapid From Tool Change Mill Cylindrical"
		' The distance back to the plain mill section is not constant: 132 pairs with 14 (+118),
		' 134 with 18 (+116) and 149 with 27 (+122). Cylindrical indexes cannot be computed from
		' plain ones.
		SectionList(133) = "Rapid Move Mill Cylindrical"
		SectionList(134) = "Rapid Leadin Move Mill Cylindrical"
		SectionList(135) = "Rapid Leadout Move Mill Cylindrical"
		SectionList(136) = "Rapid Leadout To Tool Change Mill Cylindrical"
		' This is the one macro entry in the cylindrical block, and it mirrors
		' MACRO_RAPID_CALL_MILL at 78. None of the other macro entries from 75 to 85 has a
		' _CYLINDRICAL form.
		SectionList(137) = "Macro Rapid Call Mill Cylindrical"
		SectionList(138) = "Last Rapid Z Move Up Mill Cylindrical"
		SectionList(139) = "Rapid Z Move Up Mill Cylindrical"
		' The LEN_COMP entries sit beside the plain cylindrical move with the same words. 140
		' follows 139 for rapid Z up, 141 follows 140 for the last rapid Z up, whose plain form is
		' 138, and 145 follows 144 for rapid Z down. 146, the feed Z down form, comes two before
		' its plain form at 148.
		SectionList(140) = "Rapid Z Move Up Len Comp Mill Cylindrical"
		SectionList(141) = "Last Rapid Z Move Up Len Comp Mill Cylindrical"
		' Here the preload form comes first, 142 before the plain first rapid Z down at 143. This
		' is the reverse of the mill block, where 5 is plain and 6 is preload.
		SectionList(142) = "First Rapid Z Preload Down Mill Cylindrical"
		SectionList(143) = "First Rapid Z Move Down Mill Cylindrical"
		SectionList(144) = "Rapid Z Move Down Mill Cylindrical"
		SectionList(145) = "Rapid Z Move Down Len Comp Mill Cylindrical"
		SectionList(146) = "Feed Z Move Down Len Comp Mill Cylindrical"
		' FIRST_FEED_Z_DOWN_MILL_CYLINDRICAL has no MOVE in it, while its neighbour at 148 is
		' FEED_Z_MOVE_DOWN_MILL_CYLINDRICAL. No plain mill key begins with FIRST_FEED.
		SectionList(147) = "First Feed Z Down Mill Cylindrical"
		SectionList(148) = "Feed Z Move Down Mill Cylindrical"
		SectionList(149) = "Line Move Mill Cylindrical"
		SectionList(150) = "Line Leadin Move Mill Cylindrical"
		SectionList(151) = "Line Leadout Move Mill Cylindrical"
		SectionList(152) = "Arc Move Mill Cylindrical"
		' The cylindrical label here says "Radius Move" for RADIUS_MOVE_MILL_CYLINDRICAL, whereas
		' the plain label at 31 says "Arc Radius" for RADIUS_MOVE_MILL. Searching the labels for
		' "Arc Radius" finds only the plain entry.
		SectionList(153) = "Radius Move Mill Cylindrical"
		' 154 and 155 are the On and Off entries, and their keys start with CYLINDRICAL_ instead
		' of ending with it. 158 and 159 end in _WRAPPED instead, and 160, ROTATE_MULTIAXIS, names
		' no axis.
		SectionList(154) = "Cylindrical On"
		SectionList(155) = "Cylindrical Off"
		SectionList(156) = "Rotate X Cylindrical"
		SectionList(157) = "Rotate Y Cylindrical"
		SectionList(158) = "Rotate X Wrapped"
		SectionList(159) = "Rotate Y Wrapped"
		SectionList(160) = "Rotate Multiaxis"
		' World sections take indexes 161 to 177.
		SectionList(161) = "First World Rapid Move Mill"
		SectionList(162) = "World Rapid Move Mill"
		' 163 and 164, the return and retract entries, sit just before the world cycles. They have
		' no counterpart among the single cycles at 33 to 47 or the pattern cycles at 48 to 62.
		SectionList(163) = "World Pecking Return"
		SectionList(164) = "World Drilling Retract"
		' The world cycles at 165 to 177 follow the order of the single cycles at 33 to 47, but
		' they have no rigid tapping or rigid reverse tapping entries. That gives 13 entries
		' instead of 15, so no single offset maps one block onto the other. World Tapping at 169
		' pairs with Tapping Cycle at 37, while World Reaming at 170 pairs with Ream Cycle at 39.
		SectionList(165) = "World Drilling Cycle"
		SectionList(166) = "World Spot Drilling Cycle"
		' "World Pecking Cycle" matches its key WORLD_PECKING_CYCLE word for word, while the
		' single-cycle label at 35 says "Peck Drill Cycle" for PECKING_CYCLE. The world labels do
		' not copy the single-cycle labels.
		SectionList(167) = "World Pecking Cycle"
		SectionList(168) = "World Variable Pecking Cycle"
		' The offset to the single cycles changes from run to run. 165 to 169 sit 132 above 33 to
		' 37. 170 to 176 sit 131 above 39 to 45, because Rigid Tapping at 38 is skipped. 177 sits
		' 130 above 47, because Rigid Reverse Tapping at 46 is skipped as well.
		SectionList(169) = "World Tapping Cycle"
		' Labels are stored exactly as written, so this one ends in a lowercase "cycle", like the
		' lowercase words at 16, 38 and 45. Nothing in this method changes letter case.
		SectionList(170) = "World Reaming cycle"
		SectionList(171) = "World Boring Cycle"
		SectionList(172) = "World Back Boring Cycle"
		SectionList(173) = "World Bore Dwell Cycle"
		SectionList(174) = "World Ream Dwell Cycle"
		SectionList(175) = "World High Speed Pecking Cycle"
		SectionList(176) = "World Reverse Tapping Cycle"
		' This is the highest index used in any of the three tables. Going past 177 needs larger
		' arrays, plus a matching entry in each table.
		SectionList(177) = "World Fine Boring Cycle"
		
		' Each header is two lines, each ended by vbCrLf: a line holding "*", then ":SECTION="
		' followed by the key. Index 0 opens with a dashed rule line in place of the bare "*". As
		' a worked example, index 27 is "*", CR LF, ":SECTION=LINE_MOVE_MILL", CR LF, which is 1 +
		' 2 + 23 + 2 = 28 characters. Because each string already ends in vbCrLf, whatever is
		' written after it starts on a new line.
		SectionName(0) = "*------------------------------" & vbCrLf & ":SECTION=START_OF_TAPE" & vbCrLf
		' Only index 0 opens with the dashed rule. From 1 to 177 the first line is the single
		' character "*", so the rule appears once per table, before START_OF_TAPE. Index 1 here is
		' 1 + 2 + 30 + 2 = 35 characters, because INIT_TOOL_CHANGE_MILL is 21 characters after the
		' 9 of ":SECTION=".
		SectionName(1) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(2) = "*" & vbCrLf & ":SECTION=INIT_PRELOAD_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(3) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(4) = "*" & vbCrLf & ":SECTION=SUB_PRELOAD_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(5) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL" & vbCrLf
		SectionName(6) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL" & vbCrLf
		SectionName(7) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_FIRST_RAPID_Z_DOWN" & vbCrLf
		' Several plain keys add MOVE where their labels leave it out: "Rapid Z Down" at 8 is
		' RAPID_Z_MOVE_DOWN_MILL, and the same happens at 5, 10, 12 and 24. The five-axis keys at
		' 9, 11, 13 and 25 also carry MOVE, but 7 does not.
		SectionName(8) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_DOWN_MILL" & vbCrLf
		SectionName(9) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_DOWN" & vbCrLf
		SectionName(10) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_UP_MILL" & vbCrLf
		SectionName(11) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_RAPID_Z_MOVE_UP" & vbCrLf
		SectionName(12) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL" & vbCrLf
		SectionName(13) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_LAST_RAPID_Z_MOVE_UP" & vbCrLf
		SectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_LEADIN_FROM_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(16) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_RAPID_FROM_T_CHANGE" & vbCrLf
		SectionName(17) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_MILL" & vbCrLf
		SectionName(18) = "*" & vbCrLf & ":SECTION=RAPID_LEADIN_MOVE_MILL" & vbCrLf
		SectionName(19) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_MOVE_MILL" & vbCrLf
		SectionName(20) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_RAPID_MOVE_MILL" & vbCrLf
		' RAPID_TO_TOOL_CHANGE_MILL and RAPID_LEADOUT_TO_TOOL_CHANGE_MILL at 21 and 22 mirror
		' RAPID_FROM_TOOL_CHANGE_MILL and RAPID_LEADIN_FROM_TOOL_CHANGE_MILL at 14 and 15, with TO
		' in place of FROM and LEADOUT in place of LEADIN.
		SectionName(21) = "*" & vbCrLf & ":SECTION=RAPID_TO_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(22) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(23) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_RAPID_TO_T_CHANGE" & vbCrLf
		SectionName(24) = "*" & vbCrLf & ":SECTION=FEED_Z_MOVE_DOWN_MILL" & vbCrLf
		SectionName(25) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_FEED_Z_MOVE_DOWN" & vbCrLf
		SectionName(26) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_MILL" & vbCrLf
		SectionName(27) = "*" & vbCrLf & ":SECTION=LINE_MOVE_MILL" & vbCrLf
		SectionName(28) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_LINE_MOVE_MILL" & vbCrLf
		SectionName(29) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_MILL" & vbCrLf
		SectionName(30) = "*" & vbCrLf & ":SECTION=ARC_MOVE_MILL" & vbCrLf
		SectionName(31) = "*" & vbCrLf & ":SECTION=RADIUS_MOVE_MILL" & vbCrLf
		' DRILL_POSITION has 14 characters, the same as LINE_MOVE_MILL, so this header is also 1 +
		' 2 + 23 + 2 = 28 characters long.
		SectionName(32) = "*" & vbCrLf & ":SECTION=DRILL_POSITION" & vbCrLf
		' Single-cycle keys use the -ING form, such as DRILLING_CYCLE and PECKING_CYCLE, while the
		' labels say Drill Cycle and Peck Drill Cycle.
		SectionName(33) = "*" & vbCrLf & ":SECTION=DRILLING_CYCLE" & vbCrLf
		SectionName(34) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_CYCLE" & vbCrLf
		SectionName(35) = "*" & vbCrLf & ":SECTION=PECKING_CYCLE" & vbCrLf
		SectionName(36) = "*" & vbCrLf & ":SECTION=VARIABLE_PECKING_CYCLE" & vbCrLf
		SectionName(37) = "*" & vbCrLf & ":SECTION=TAPPING_CYCLE" & vbCrLf
		SectionName(38) = "*" & vbCrLf & ":SECTION=RIGID_TAPPING_CYCLE" & vbCrLf
		SectionName(39) = "*" & vbCrLf & ":SECTION=REAMING_CYCLE" & vbCrLf
		SectionName(40) = "*" & vbCrLf & ":SECTION=BORING_CYCLE" & vbCrLf
		SectionName(41) = "*" & vbCrLf & ":SECTION=BACK_BORING_CYCLE" & vbCrLf
		SectionName(42) = "*" & vbCrLf & ":SECTION=BORE_DWELL_CYCLE" & vbCrLf
		SectionName(43) = "*" & vbCrLf & ":SECTION=REAM_DWELL_CYCLE" & vbCrLf
		SectionName(44) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		SectionName(45) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_CYCLE" & vbCrLf
		SectionName(46) = "*" & vbCrLf & ":SECTION=RIGID_REVERSE_TAPPING_CYCLE" & vbCrLf
		SectionName(47) = "*" & vbCrLf & ":SECTION=FINE_BORING_CYCLE" & vbCrLf
		' Each PAT_ key is the single-cycle key 15 below with PAT_ in front, so for n from 33 to
		' 47, SectionName(n + 15) is four characters longer than SectionName(n). For example, 33
		' DRILLING_CYCLE gives 28 characters, and 48 PAT_DRILLING_CYCLE gives 32.
		SectionName(48) = "*" & vbCrLf & ":SECTION=PAT_DRILLING_CYCLE" & vbCrLf
		SectionName(49) = "*" & vbCrLf & ":SECTION=PAT_SPOT_DRILLING_CYCLE" & vbCrLf
		SectionName(50) = "*" & vbCrLf & ":SECTION=PAT_PECKING_CYCLE" & vbCrLf
		SectionName(51) = "*" & vbCrLf & ":SECTION=PAT_VARIABLE_PECKING_CYCLE" & vbCrLf
		SectionName(52) = "*" & vbCrLf & ":SECTION=PAT_TAPPING_CYCLE" & vbCrLf
		SectionName(53) = "*" & vbCrLf & ":SECTION=PAT_RIGID_TAPPING_CYCLE" & vbCrLf
		SectionName(54) = "*" & vbCrLf & ":SECTION=PAT_REAMING_CYCLE" & vbCrLf
		SectionName(55) = "*" & vbCrLf & ":SECTION=PAT_BORING_CYCLE" & vbCrLf
		SectionName(56) = "*" & vbCrLf & ":SECTION=PAT_BACK_BORING_CYCLE" & vbCrLf
		SectionName(57) = "*" & vbCrLf & ":SECTION=PAT_BORE_DWELL_CYCLE" & vbCrLf
		SectionName(58) = "*" & vbCrLf & ":SECTION=PAT_REAM_DWELL_CYCLE" & vbCrLf
		SectionName(59) = "*" & vbCrLf & ":SECTION=PAT_HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		SectionName(60) = "*" & vbCrLf & ":SECTION=PAT_REVERSE_TAPPING_CYCLE" & vbCrLf
		SectionName(61) = "*" & vbCrLf & ":SECTION=PAT_RIGID_REVERSE_TAPPING_CYCLE" & vbCrLf
		SectionName(62) = "*" & vbCrLf & ":SECTION=PAT_FINE_BORING_CYCLE" & vbCrLf
		SectionName(63) = "*" & vbCrLf & ":SECTION=ARC_PATTERN" & vbCrLf
		SectionName(64) = "*" & vbCrLf & ":SECTION=BOLT_HOLE_PATTERN" & vbCrLf
		SectionName(65) = "*" & vbCrLf & ":SECTION=GRID_X_PATTERN" & vbCrLf
		SectionName(66) = "*" & vbCrLf & ":SECTION=GRID_Y_PATTERN" & vbCrLf
		SectionName(67) = "*" & vbCrLf & ":SECTION=SQUARE_X_PATTERN" & vbCrLf
		SectionName(68) = "*" & vbCrLf & ":SECTION=SQUARE_Y_PATTERN" & vbCrLf
		SectionName(69) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_CYCLE" & vbCrLf
		SectionName(70) = "*" & vbCrLf & ":SECTION=DRILL_AT_ANGLE" & vbCrLf
		SectionName(71) = "*" & vbCrLf & ":SECTION=CANCEL_DRILL_CYCLE" & vbCrLf
		SectionName(72) = "*" & vbCrLf & ":SECTION=END_DRILL_CYCLE" & vbCrLf
		SectionName(73) = "*" & vbCrLf & ":SECTION=PROGRAM_STOP" & vbCrLf
		SectionName(74) = "*" & vbCrLf & ":SECTION=ABSOLUTE_PRESET" & vbCrLf
		' BEG_MACRO_MILL and END_MACRO_MILL put MACRO second. Every other key containing MACRO, at
		' 77 to 85 and at 137, starts with it.
		SectionName(75) = "*" & vbCrLf & ":SECTION=BEG_MACRO_MILL" & vbCrLf
		SectionName(76) = "*" & vbCrLf & ":SECTION=END_MACRO_MILL" & vbCrLf
		SectionName(77) = "*" & vbCrLf & ":SECTION=MACRO_CALL_MILL" & vbCrLf
		SectionName(78) = "*" & vbCrLf & ":SECTION=MACRO_RAPID_CALL_MILL" & vbCrLf
		SectionName(79) = "*" & vbCrLf & ":SECTION=MACRO_FIRST_RAPID_CALL_MILL" & vbCrLf
		SectionName(80) = "*" & vbCrLf & ":SECTION=MACRO_ROTATE_CALL_MILL" & vbCrLf
		SectionName(81) = "*" & vbCrLf & ":SECTION=MACRO_ROTATE_FIRST_RAPID_CALL_MILL" & vbCrLf
		SectionName(82) = "*" & vbCrLf & ":SECTION=MACRO_ROTATE_RAPID_CALL_MILL" & vbCrLf
		SectionName(83) = "*" & vbCrLf & ":SECTION=MACRO_CALL_WORK_COORD_MILL" & vbCrLf
		SectionName(84) = "*" & vbCrLf & ":SECTION=MACRO_CALL_WORK_COORD_FIRST_RAPID" & vbCrLf
		SectionName(85) = "*" & vbCrLf & ":SECTION=MACRO_CALL_WORK_COORD_RAPID" & vbCrLf
		SectionName(86) = "*" & vbCrLf & ":SECTION=OFFSET_PART" & vbCrLf
		SectionName(87) = "*" & vbCrLf & ":SECTION=OFFSET_ROTATE_PART" & vbCrLf
		SectionName(88) = "*" & vbCrLf & ":SECTION=OFFSET_X" & vbCrLf
		SectionName(89) = "*" & vbCrLf & ":SECTION=OFFSET_ROTATE_X" & vbCrLf
		SectionName(90) = "*" & vbCrLf & ":SECTION=OFFSET_Y" & vbCrLf
		SectionName(91) = "*" & vbCrLf & ":SECTION=OFFSET_ROTATE_Y" & vbCrLf
		' The offset, rotate and reset keys from 86 to 97 carry no _MILL suffix, unlike the macro
		' keys just above. Compare ROTATE_X here with MACRO_CALL_MILL at 77.
		SectionName(92) = "*" & vbCrLf & ":SECTION=ROTATE_X" & vbCrLf
		SectionName(93) = "*" & vbCrLf & ":SECTION=ROTATE_Y" & vbCrLf
		SectionName(94) = "*" & vbCrLf & ":SECTION=ROTATE_Z" & vbCrLf
		SectionName(95) = "*" & vbCrLf & ":SECTION=RESET_X" & vbCrLf
		SectionName(96) = "*" & vbCrLf & ":SECTION=RESET_Y" & vbCrLf
		SectionName(97) = "*" & vbCrLf & ":SECTION=RESET_Z" & vbCrLf
		SectionName(98) = "*" & vbCrLf & ":SECTION=END_OF_TAPE" & vbCrLf
		SectionName(99) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_PRELOAD" & vbCrLf
		SectionName(100) = "*" & vbCrLf & ":SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
		SectionName(101) = "*" & vbCrLf & ":SECTION=FASTLINE" & vbCrLf
		' Index 102 is the one header with no ":SECTION=" line. "*START COMMENTS" is written in
		' its place, and the same string is stored at 102 in NoCodeSectionName.
		SectionName(102) = "*" & vbCrLf & "*START COMMENTS" & vbCrLf
		SectionName(103) = "*" & vbCrLf & ":SECTION=CHANGE_MILL_SPEED" & vbCrLf
		SectionName(104) = "*" & vbCrLf & ":SECTION=OUTPUT_DWELL" & vbCrLf
		SectionName(105) = "*" & vbCrLf & ":SECTION=OUTPUT_COOLANT" & vbCrLf
		SectionName(106) = "*" & vbCrLf & ":SECTION=GUN_DRILLING" & vbCrLf
		SectionName(107) = "*" & vbCrLf & ":SECTION=LINE_MOVE_PROBE_MILL" & vbCrLf
		SectionName(108) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_PROBE_MILL" & vbCrLf
		SectionName(109) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_MOVE_PROBE_MILL" & vbCrLf
		SectionName(110) = "*" & vbCrLf & ":SECTION=RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(111) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbCrLf
		SectionName(112) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_PROBE_MILL" & vbCrLf
		SectionName(113) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_PROBE_MILL" & vbCrLf
		SectionName(114) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_PROBE_MILL" & vbCrLf
		SectionName(115) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_PROBE_MILL" & vbCrLf
		SectionName(116) = "*" & vbCrLf & ":SECTION=FEED_Z_PROBE_MILL" & vbCrLf
		SectionName(117) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_X_TOOLPATH" & vbCrLf
		SectionName(118) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Y_TOOLPATH" & vbCrLf
		SectionName(119) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Z_TOOLPATH" & vbCrLf
		SectionName(120) = "*" & vbCrLf & ":SECTION=PROBE_WEB_X_TOOLPATH" & vbCrLf
		SectionName(121) = "*" & vbCrLf & ":SECTION=PROBE_WEB_Y_TOOLPATH" & vbCrLf
		SectionName(122) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_X_TOOLPATH" & vbCrLf
		SectionName(123) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_Y_TOOLPATH" & vbCrLf
		SectionName(124) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH" & vbCrLf
		SectionName(125) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbCrLf
		SectionName(126) = "*" & vbCrLf & ":SECTION=PROBE_BOSS_TOOLPATH" & vbCrLf
		SectionName(127) = "*" & vbCrLf & ":SECTION=PROBE_BORE_TOOLPATH" & vbCrLf
		SectionName(128) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_BORE_TOOLPATH" & vbCrLf
		SectionName(129) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BOSS_TOOLPATH" & vbCrLf
		SectionName(130) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BORE_TOOLPATH" & vbCrLf
		SectionName(131) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbCrLf
		SectionName(132) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(133) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(134) = "*" & vbCrLf & ":SECTION=RAPID_LEADIN_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(135) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(136) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(137) = "*" & vbCrLf & ":SECTION=MACRO_RAPID_CALL_MILL_CYLINDRICAL" & vbCrLf
		SectionName(138) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL_CYLINDRICAL" & vbCrLf
		SectionName(139) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_UP_MILL_CYLINDRICAL" & vbCrLf
		SectionName(140) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		' LAST_RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL is 46 characters, the longest key in the
		' table, which gives a header of 1 + 2 + 9 + 46 + 2 = 60 characters.
		SectionName(141) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		SectionName(142) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL_CYLINDRICAL" & vbCrLf
		SectionName(143) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		SectionName(144) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		SectionName(145) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		SectionName(146) = "*" & vbCrLf & ":SECTION=FEED_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		SectionName(147) = "*" & vbCrLf & ":SECTION=FIRST_FEED_Z_DOWN_MILL_CYLINDRICAL" & vbCrLf
		SectionName(148) = "*" & vbCrLf & ":SECTION=FEED_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		SectionName(149) = "*" & vbCrLf & ":SECTION=LINE_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(150) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(151) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(152) = "*" & vbCrLf & ":SECTION=ARC_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(153) = "*" & vbCrLf & ":SECTION=RADIUS_MOVE_MILL_CYLINDRICAL" & vbCrLf
		SectionName(154) = "*" & vbCrLf & ":SECTION=CYLINDRICAL_ON" & vbCrLf
		SectionName(155) = "*" & vbCrLf & ":SECTION=CYLINDRICAL_OFF" & vbCrLf
		SectionName(156) = "*" & vbCrLf & ":SECTION=ROTATE_X_CYLINDRICAL" & vbCrLf
		SectionName(157) = "*" & vbCrLf & ":SECTION=ROTATE_Y_CYLINDRICAL" & vbCrLf
		SectionName(158) = "*" & vbCrLf & ":SECTION=ROTATE_X_WRAPPED" & vbCrLf
		SectionName(159) = "*" & vbCrLf & ":SECTION=ROTATE_Y_WRAPPED" & vbCrLf
		SectionName(160) = "*" & vbCrLf & ":SECTION=ROTATE_MULTIAXIS" & vbCrLf
		SectionName(161) = "*" & vbCrLf & ":SECTION=FIRST_WORLD_RAPID_MOVE_MILL" & vbCrLf
		SectionName(162) = "*" & vbCrLf & ":SECTION=WORLD_RAPID_MOVE_MILL" & vbCrLf
		SectionName(163) = "*" & vbCrLf & ":SECTION=WORLD_PECKING_RETURN" & vbCrLf
		SectionName(164) = "*" & vbCrLf & ":SECTION=WORLD_DRILLING_RETRACT" & vbCrLf
		' Every world cycle key from 165 to 177 is its single-cycle key with WORLD_ in front, as
		' WORLD_DRILLING_CYCLE comes from DRILLING_CYCLE at 33. Each of these 13 headers is
		' therefore six characters longer than the single-cycle header it mirrors, 34 characters
		' here against 28 at 33.
		SectionName(165) = "*" & vbCrLf & ":SECTION=WORLD_DRILLING_CYCLE" & vbCrLf
		SectionName(166) = "*" & vbCrLf & ":SECTION=WORLD_SPOT_DRILLING_CYCLE" & vbCrLf
		SectionName(167) = "*" & vbCrLf & ":SECTION=WORLD_PECKING_CYCLE" & vbCrLf
		SectionName(168) = "*" & vbCrLf & ":SECTION=WORLD_VARIABLE_PECKING_CYCLE" & vbCrLf
		SectionName(169) = "*" & vbCrLf & ":SECTION=WORLD_TAPPING_CYCLE" & vbCrLf
		SectionName(170) = "*" & vbCrLf & ":SECTION=WORLD_REAMING_CYCLE" & vbCrLf
		SectionName(171) = "*" & vbCrLf & ":SECTION=WORLD_BORING_CYCLE" & vbCrLf
		SectionName(172) = "*" & vbCrLf & ":SECTION=WORLD_BACK_BORING_CYCLE" & vbCrLf
		SectionName(173) = "*" & vbCrLf & ":SECTION=WORLD_BORE_DWELL_CYCLE" & vbCrLf
		SectionName(174) = "*" & vbCrLf & ":SECTION=WORLD_REAM_DWELL_CYCLE" & vbCrLf
		SectionName(175) = "*" & vbCrLf & ":SECTION=WORLD_HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		SectionName(176) = "*" & vbCrLf & ":SECTION=WORLD_REVERSE_TAPPING_CYCLE" & vbCrLf
		' The table ends at 177 and holds 178 headers, one for every index from 0 to 177. 177 of
		' them carry ":SECTION=", and only 102 does not.
		SectionName(177) = "*" & vbCrLf & ":SECTION=WORLD_FINE_BORING_CYCLE" & vbCrLf
		
		' Each key here matches the SectionName key at the same index. Where an entry puts "*"
		' before ":SECTION=", the keyword line itself starts with "*", the same character that
		' begins the separator lines, so it reads as a comment and not as a section header. As a
		' worked example, index 27 becomes "*", CR LF, "*:SECTION=LINE_MOVE_MILL", CR LF, which is
		' 29 characters, one more than its SectionName form.
		NoCodeSectionName(0) = "*------------------------------" & vbCrLf & "*:SECTION=START_OF_TAPE" & vbCrLf
		' The extra "*" before ":SECTION=" appears on every entry from 0 to 106 except 102, 106
		' entries in all. Each of them is one character longer than the SectionName entry at the
		' same index.
		NoCodeSectionName(1) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(2) = "*" & vbCrLf & "*:SECTION=INIT_PRELOAD_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(3) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(4) = "*" & vbCrLf & "*:SECTION=SUB_PRELOAD_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(5) = "*" & vbCrLf & "*:SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL" & vbCrLf
		NoCodeSectionName(6) = "*" & vbCrLf & "*:SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL" & vbCrLf
		' A section renamed in SectionName has to be renamed here at the same index as well.
		' Otherwise its header changes depending on whether the section has code.
		NoCodeSectionName(7) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_FIRST_RAPID_Z_DOWN" & vbCrLf
		NoCodeSectionName(8) = "*" & vbCrLf & "*:SECTION=RAPID_Z_MOVE_DOWN_MILL" & vbCrLf
		NoCodeSectionName(9) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_RAPID_Z_MOVE_DOWN" & vbCrLf
		NoCodeSectionName(10) = "*" & vbCrLf & "*:SECTION=RAPID_Z_MOVE_UP_MILL" & vbCrLf
		NoCodeSectionName(11) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_RAPID_Z_MOVE_UP" & vbCrLf
		NoCodeSectionName(12) = "*" & vbCrLf & "*:SECTION=LAST_RAPID_Z_MOVE_UP_MILL" & vbCrLf
		NoCodeSectionName(13) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_LAST_RAPID_Z_MOVE_UP" & vbCrLf
		NoCodeSectionName(14) = "*" & vbCrLf & "*:SECTION=RAPID_FROM_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(15) = "*" & vbCrLf & "*:SECTION=RAPID_LEADIN_FROM_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(16) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_RAPID_FROM_T_CHANGE" & vbCrLf
		NoCodeSectionName(17) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_MILL" & vbCrLf
		NoCodeSectionName(18) = "*" & vbCrLf & "*:SECTION=RAPID_LEADIN_MOVE_MILL" & vbCrLf
		NoCodeSectionName(19) = "*" & vbCrLf & "*:SECTION=RAPID_LEADOUT_MOVE_MILL" & vbCrLf
		NoCodeSectionName(20) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_RAPID_MOVE_MILL" & vbCrLf
		NoCodeSectionName(21) = "*" & vbCrLf & "*:SECTION=RAPID_TO_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(22) = "*" & vbCrLf & "*:SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(23) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_RAPID_TO_T_CHANGE" & vbCrLf
		NoCodeSectionName(24) = "*" & vbCrLf & "*:SECTION=FEED_Z_MOVE_DOWN_MILL" & vbCrLf
		NoCodeSectionName(25) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_FEED_Z_MOVE_DOWN" & vbCrLf
		NoCodeSectionName(26) = "*" & vbCrLf & "*:SECTION=LINE_LEADIN_MOVE_MILL" & vbCrLf
		NoCodeSectionName(27) = "*" & vbCrLf & "*:SECTION=LINE_MOVE_MILL" & vbCrLf
		NoCodeSectionName(28) = "*" & vbCrLf & "*:SECTION=FIVE_AXIS_LINE_MOVE_MILL" & vbCrLf
		NoCodeSectionName(29) = "*" & vbCrLf & "*:SECTION=LINE_LEADOUT_MOVE_MILL" & vbCrLf
		NoCodeSectionName(30) = "*" & vbCrLf & "*:SECTION=ARC_MOVE_MILL" & vbCrLf
		NoCodeSectionName(31) = "*" & vbCrLf & "*:SECTION=RADIUS_MOVE_MILL" & vbCrLf
		NoCodeSectionName(32) = "*" & vbCrLf & "*:SECTION=DRILL_POSITION" & vbCrLf
		NoCodeSectionName(33) = "*" & vbCrLf & "*:SECTION=DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(34) = "*" & vbCrLf & "*:SECTION=SPOT_DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(35) = "*" & vbCrLf & "*:SECTION=PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(36) = "*" & vbCrLf & "*:SECTION=VARIABLE_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(37) = "*" & vbCrLf & "*:SECTION=TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(38) = "*" & vbCrLf & "*:SECTION=RIGID_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(39) = "*" & vbCrLf & "*:SECTION=REAMING_CYCLE" & vbCrLf
		NoCodeSectionName(40) = "*" & vbCrLf & "*:SECTION=BORING_CYCLE" & vbCrLf
		NoCodeSectionName(41) = "*" & vbCrLf & "*:SECTION=BACK_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(42) = "*" & vbCrLf & "*:SECTION=BORE_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(43) = "*" & vbCrLf & "*:SECTION=REAM_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(44) = "*" & vbCrLf & "*:SECTION=HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(45) = "*" & vbCrLf & "*:SECTION=REVERSE_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(46) = "*" & vbCrLf & "*:SECTION=RIGID_REVERSE_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(47) = "*" & vbCrLf & "*:SECTION=FINE_BORING_CYCLE" & vbCrLf
		' The pattern rows keep the same +15 pairing here. NoCodeSectionName(48) is
		' NoCodeSectionName(33) with PAT_ added after "*:SECTION=", 33 characters against 29.
		NoCodeSectionName(48) = "*" & vbCrLf & "*:SECTION=PAT_DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(49) = "*" & vbCrLf & "*:SECTION=PAT_SPOT_DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(50) = "*" & vbCrLf & "*:SECTION=PAT_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(51) = "*" & vbCrLf & "*:SECTION=PAT_VARIABLE_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(52) = "*" & vbCrLf & "*:SECTION=PAT_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(53) = "*" & vbCrLf & "*:SECTION=PAT_RIGID_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(54) = "*" & vbCrLf & "*:SECTION=PAT_REAMING_CYCLE" & vbCrLf
		NoCodeSectionName(55) = "*" & vbCrLf & "*:SECTION=PAT_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(56) = "*" & vbCrLf & "*:SECTION=PAT_BACK_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(57) = "*" & vbCrLf & "*:SECTION=PAT_BORE_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(58) = "*" & vbCrLf & "*:SECTION=PAT_REAM_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(59) = "*" & vbCrLf & "*:SECTION=PAT_HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(60) = "*" & vbCrLf & "*:SECTION=PAT_REVERSE_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(61) = "*" & vbCrLf & "*:SECTION=PAT_RIGID_REVERSE_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(62) = "*" & vbCrLf & "*:SECTION=PAT_FINE_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(63) = "*" & vbCrLf & "*:SECTION=ARC_PATTERN" & vbCrLf
		NoCodeSectionName(64) = "*" & vbCrLf & "*:SECTION=BOLT_HOLE_PATTERN" & vbCrLf
		NoCodeSectionName(65) = "*" & vbCrLf & "*:SECTION=GRID_X_PATTERN" & vbCrLf
		NoCodeSectionName(66) = "*" & vbCrLf & "*:SECTION=GRID_Y_PATTERN" & vbCrLf
		NoCodeSectionName(67) = "*" & vbCrLf & "*:SECTION=SQUARE_X_PATTERN" & vbCrLf
		NoCodeSectionName(68) = "*" & vbCrLf & "*:SECTION=SQUARE_Y_PATTERN" & vbCrLf
		NoCodeSectionName(69) = "*" & vbCrLf & "*:SECTION=CONTINUE_DRILL_CYCLE" & vbCrLf
		NoCodeSectionName(70) = "*" & vbCrLf & "*:SECTION=DRILL_AT_ANGLE" & vbCrLf
		NoCodeSectionName(71) = "*" & vbCrLf & "*:SECTION=CANCEL_DRILL_CYCLE" & vbCrLf
		NoCodeSectionName(72) = "*" & vbCrLf & "*:SECTION=END_DRILL_CYCLE" & vbCrLf
		NoCodeSectionName(73) = "*" & vbCrLf & "*:SECTION=PROGRAM_STOP" & vbCrLf
		NoCodeSectionName(74) = "*" & vbCrLf & "*:SECTION=ABSOLUTE_PRESET" & vbCrLf
		NoCodeSectionName(75) = "*" & vbCrLf & "*:SECTION=BEG_MACRO_MILL" & vbCrLf
		NoCodeSectionName(76) = "*" & vbCrLf & "*:SECTION=END_MACRO_MILL" & vbCrLf
		NoCodeSectionName(77) = "*" & vbCrLf & "*:SECTION=MACRO_CALL_MILL" & vbCrLf
		NoCodeSectionName(78) = "*" & vbCrLf & "*:SECTION=MACRO_RAPID_CALL_MILL" & vbCrLf
		NoCodeSectionName(79) = "*" & vbCrLf & "*:SECTION=MACRO_FIRST_RAPID_CALL_MILL" & vbCrLf
		NoCodeSectionName(80) = "*" & vbCrLf & "*:SECTION=MACRO_ROTATE_CALL_MILL" & vbCrLf
		NoCodeSectionName(81) = "*" & vbCrLf & "*:SECTION=MACRO_ROTATE_FIRST_RAPID_CALL_MILL" & vbCrLf
		NoCodeSectionName(82) = "*" & vbCrLf & "*:SECTION=MACRO_ROTATE_RAPID_CALL_MILL" & vbCrLf
		NoCodeSectionName(83) = "*" & vbCrLf & "*:SECTION=MACRO_CALL_WORK_COORD_MILL" & vbCrLf
		NoCodeSectionName(84) = "*" & vbCrLf & "*:SECTION=MACRO_CALL_WORK_COORD_FIRST_RAPID" & vbCrLf
		NoCodeSectionName(85) = "*" & vbCrLf & "*:SECTION=MACRO_CALL_WORK_COORD_RAPID" & vbCrLf
		NoCodeSectionName(86) = "*" & vbCrLf & "*:SECTION=OFFSET_PART" & vbCrLf
		NoCodeSectionName(87) = "*" & vbCrLf & "*:SECTION=OFFSET_ROTATE_PART" & vbCrLf
		NoCodeSectionName(88) = "*" & vbCrLf & "*:SECTION=OFFSET_X" & vbCrLf
		NoCodeSectionName(89) = "*" & vbCrLf & "*:SECTION=OFFSET_ROTATE_X" & vbCrLf
		NoCodeSectionName(90) = "*" & vbCrLf & "*:SECTION=OFFSET_Y" & vbCrLf
		NoCodeSectionName(91) = "*" & vbCrLf & "*:SECTION=OFFSET_ROTATE_Y" & vbCrLf
		NoCodeSectionName(92) = "*" & vbCrLf & "*:SECTION=ROTATE_X" & vbCrLf
		NoCodeSectionName(93) = "*" & vbCrLf & "*:SECTION=ROTATE_Y" & vbCrLf
		NoCodeSectionName(94) = "*" & vbCrLf & "*:SECTION=ROTATE_Z" & vbCrLf
		NoCodeSectionName(95) = "*" & vbCrLf & "*:SECTION=RESET_X" & vbCrLf
		NoCodeSectionName(96) = "*" & vbCrLf & "*:SECTION=RESET_Y" & vbCrLf
		NoCodeSectionName(97) = "*" & vbCrLf & "*:SECTION=RESET_Z" & vbCrLf
		NoCodeSectionName(98) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE" & vbCrLf
		NoCodeSectionName(99) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_PRELOAD" & vbCrLf
		NoCodeSectionName(100) = "*" & vbCrLf & "*:SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
		NoCodeSectionName(101) = "*" & vbCrLf & "*:SECTION=FASTLINE" & vbCrLf
		' Both header tables hold this same 20-character string: "*" (1), CR LF (2), "*START
		' COMMENTS" (15), CR LF (2). Index 102 gives the same text whichever table is read.
		NoCodeSectionName(102) = "*" & vbCrLf & "*START COMMENTS" & vbCrLf
		NoCodeSectionName(103) = "*" & vbCrLf & "*:SECTION=CHANGE_MILL_SPEED" & vbCrLf
		NoCodeSectionName(104) = "*" & vbCrLf & "*:SECTION=OUTPUT_DWELL" & vbCrLf
		NoCodeSectionName(105) = "*" & vbCrLf & "*:SECTION=OUTPUT_COOLANT" & vbCrLf
		' Index 106 is the last entry whose keyword line starts with "*". The form changes at the
		' next index.
		NoCodeSectionName(106) = "*" & vbCrLf & "*:SECTION=GUN_DRILLING" & vbCrLf
		' From 107 to 177 the keyword line here has no leading "*", so each of these 71 entries is
		' the same string as SectionName at that index. Index 107 is "*", CR LF,
		' ":SECTION=LINE_MOVE_PROBE_MILL", CR LF, 34 characters in both tables, so reading either
		' table at these indexes gives the same header.
		NoCodeSectionName(107) = "*" & vbCrLf & ":SECTION=LINE_MOVE_PROBE_MILL" & vbCrLf
		NoCodeSectionName(108) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_PROBE_MILL" & vbCrLf
		NoCodeSectionName(109) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_MOVE_PROBE_MILL" & vbCrLf
		NoCodeSectionName(110) = "*" & vbCrLf & ":SECTION=RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(111) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbCrLf
		NoCodeSectionName(112) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_PROBE_MILL" & vbCrLf
		NoCodeSectionName(113) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_PROBE_MILL" & vbCrLf
		NoCodeSectionName(114) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_PROBE_MILL" & vbCrLf
		NoCodeSectionName(115) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_PROBE_MILL" & vbCrLf
		NoCodeSectionName(116) = "*" & vbCrLf & ":SECTION=FEED_Z_PROBE_MILL" & vbCrLf
		NoCodeSectionName(117) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_X_TOOLPATH" & vbCrLf
		NoCodeSectionName(118) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Y_TOOLPATH" & vbCrLf
		NoCodeSectionName(119) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Z_TOOLPATH" & vbCrLf
		NoCodeSectionName(120) = "*" & vbCrLf & ":SECTION=PROBE_WEB_X_TOOLPATH" & vbCrLf
		NoCodeSectionName(121) = "*" & vbCrLf & ":SECTION=PROBE_WEB_Y_TOOLPATH" & vbCrLf
		NoCodeSectionName(122) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_X_TOOLPATH" & vbCrLf
		NoCodeSectionName(123) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_Y_TOOLPATH" & vbCrLf
		NoCodeSectionName(124) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH" & vbCrLf
		NoCodeSectionName(125) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbCrLf
		NoCodeSectionName(126) = "*" & vbCrLf & ":SECTION=PROBE_BOSS_TOOLPATH" & vbCrLf
		NoCodeSectionName(127) = "*" & vbCrLf & ":SECTION=PROBE_BORE_TOOLPATH" & vbCrLf
		NoCodeSectionName(128) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_BORE_TOOLPATH" & vbCrLf
		NoCodeSectionName(129) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BOSS_TOOLPATH" & vbCrLf
		NoCodeSectionName(130) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BORE_TOOLPATH" & vbCrLf
		NoCodeSectionName(131) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbCrLf
		' Entries 132 to 160 here match SectionName(132) to SectionName(160) character for
		' character. Nothing derives one table from the other, so a key edited in one still has to
		' be typed again in the other.
		NoCodeSectionName(132) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TOOL_CHANGE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(133) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(134) = "*" & vbCrLf & ":SECTION=RAPID_LEADIN_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(135) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(136) = "*" & vbCrLf & ":SECTION=RAPID_LEADOUT_TO_TOOL_CHANGE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(137) = "*" & vbCrLf & ":SECTION=MACRO_RAPID_CALL_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(138) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_MOVE_UP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(139) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_UP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(140) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(141) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_MOVE_UP_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(142) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_PRELOAD_DOWN_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(143) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(144) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(145) = "*" & vbCrLf & ":SECTION=RAPID_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(146) = "*" & vbCrLf & ":SECTION=FEED_Z_MOVE_DOWN_LEN_COMP_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(147) = "*" & vbCrLf & ":SECTION=FIRST_FEED_Z_DOWN_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(148) = "*" & vbCrLf & ":SECTION=FEED_Z_MOVE_DOWN_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(149) = "*" & vbCrLf & ":SECTION=LINE_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(150) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(151) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(152) = "*" & vbCrLf & ":SECTION=ARC_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(153) = "*" & vbCrLf & ":SECTION=RADIUS_MOVE_MILL_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(154) = "*" & vbCrLf & ":SECTION=CYLINDRICAL_ON" & vbCrLf
		NoCodeSectionName(155) = "*" & vbCrLf & ":SECTION=CYLINDRICAL_OFF" & vbCrLf
		NoCodeSectionName(156) = "*" & vbCrLf & ":SECTION=ROTATE_X_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(157) = "*" & vbCrLf & ":SECTION=ROTATE_Y_CYLINDRICAL" & vbCrLf
		NoCodeSectionName(158) = "*" & vbCrLf & ":SECTION=ROTATE_X_WRAPPED" & vbCrLf
		NoCodeSectionName(159) = "*" & vbCrLf & ":SECTION=ROTATE_Y_WRAPPED" & vbCrLf
		NoCodeSectionName(160) = "*" & vbCrLf & ":SECTION=ROTATE_MULTIAXIS" & vbCrLf
		NoCodeSectionName(161) = "*" & vbCrLf & ":SECTION=FIRST_WORLD_RAPID_MOVE_MILL" & vbCrLf
		NoCodeSectionName(162) = "*" & vbCrLf & ":SECTION=WORLD_RAPID_MOVE_MILL" & vbCrLf
		NoCodeSectionName(163) = "*" & vbCrLf & ":SECTION=WORLD_PECKING_RETURN" & vbCrLf
		NoCodeSectionName(164) = "*" & vbCrLf & ":SECTION=WORLD_DRILLING_RETRACT" & vbCrLf
		' The 13 world cycle entries from 165 to 177 carry WORLD_ in front of the single-cycle
		' key, as in SectionName. Their keyword line has no "*", whereas the single-cycle rows at
		' 33 to 47 above do, so NoCodeSectionName(165) is 34 characters and NoCodeSectionName(33)
		' is 29.
		NoCodeSectionName(165) = "*" & vbCrLf & ":SECTION=WORLD_DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(166) = "*" & vbCrLf & ":SECTION=WORLD_SPOT_DRILLING_CYCLE" & vbCrLf
		NoCodeSectionName(167) = "*" & vbCrLf & ":SECTION=WORLD_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(168) = "*" & vbCrLf & ":SECTION=WORLD_VARIABLE_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(169) = "*" & vbCrLf & ":SECTION=WORLD_TAPPING_CYCLE" & vbCrLf
		NoCodeSectionName(170) = "*" & vbCrLf & ":SECTION=WORLD_REAMING_CYCLE" & vbCrLf
		NoCodeSectionName(171) = "*" & vbCrLf & ":SECTION=WORLD_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(172) = "*" & vbCrLf & ":SECTION=WORLD_BACK_BORING_CYCLE" & vbCrLf
		NoCodeSectionName(173) = "*" & vbCrLf & ":SECTION=WORLD_BORE_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(174) = "*" & vbCrLf & ":SECTION=WORLD_REAM_DWELL_CYCLE" & vbCrLf
		NoCodeSectionName(175) = "*" & vbCrLf & ":SECTION=WORLD_HIGH_SPEED_PECKING_CYCLE" & vbCrLf
		NoCodeSectionName(176) = "*" & vbCrLf & ":SECTION=WORLD_REVERSE_TAPPING_CYCLE" & vbCrLf
		' This is the last assignment. Both header tables now hold 178 entries, 0 to 177, and at
		' 177 the NoCodeSectionName and SectionName strings are the same.
		NoCodeSectionName(177) = "*" & vbCrLf & ":SECTION=WORLD_FINE_BORING_CYCLE" & vbCrLf
		
	End Sub
End Class
