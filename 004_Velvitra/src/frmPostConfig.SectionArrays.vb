Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Fills three index-aligned tables: SectionList holds the display name, SectionName the active
	''' section header, and NoCodeSectionName the commented-out header for the same section. Index i
	''' means the same section in all three, so inserting, removing or renumbering an entry in one
	''' table needs the same change in the other two. Calling this again rebuilds every entry from
	''' scratch, because the loop below clears 1 to 200 before the fixed values are written.
	''' </summary>
	Public Sub Arrays()
		' x is only the counter of the clearing loop below and nothing else in this method reads
		' it. It is local, so each call starts a fresh count, and it holds 201 once the loop
		' exits.
		Dim x As Integer
		
		' The clear has to run before the assignments below, or it would wipe them. Each of the
		' three arrays must hold at least 201 elements (indexes 0 to 200), or writing index 200
		' raises IndexOutOfRangeException. Index 0 is skipped here because it is always assigned
		' just below. Any index from 1 to 200 that gets no assignment afterwards keeps the empty
		' string.
		For x = 1 To 200
			' An empty string is written even where a slot already held text from an earlier call.
			' After the loop, every slot from 1 to 200 has the same zero-length value until the
			' assignments below overwrite it.
			SectionList(x) = ""
			SectionName(x) = ""
			NoCodeSectionName(x) = ""
		Next x
		
		' Display names come in the same order as the headers in SectionName and
		' NoCodeSectionName. The text shown here does not have to match the header keyword; for
		' example, 31 "Arc Radius" pairs with RADIUS_MOVE_MILL.
		SectionList(0) = "Start Of Tape"
		' Indexes 1 to 4 pair a plain tool change with a preload variant, first for the initial
		' change and then for later changes.
		SectionList(1) = "Init Tool Change"
		' Index 2 pairs with INIT_PRELOAD_TOOL_CHANGE_MILL in both header tables. The keys for 1
		' to 4 end in _MILL, which the display names lack, so upper-casing a display name and
		' adding underscores does not give its key.
		SectionList(2) = "Init Preload Tool Change"
		SectionList(3) = "Sub Tool Change"
		SectionList(4) = "Sub Preload Tool Change"
		' From here to 23, most motions have a separate Five Axis entry at its own index.
		' Five-axis sections are not a flag on the plain entry.
		SectionList(5) = "First Rapid Z Down"
		' Index 6 pairs with FIRST_RAPID_Z_PRELOAD_DOWN_MILL. In that key PRELOAD sits between Z
		' and DOWN, and the word TOOL does not appear, so the key does not follow the word order
		' of this display name.
		SectionList(6) = "First Rapid Z Down Preload Tool"
		' Of the Five Axis entries from 7 to 28, only 20 and 28 keep _MILL in their keys
		' (FIVE_AXIS_RAPID_MOVE_MILL and FIVE_AXIS_LINE_MOVE_MILL). The others, such as
		' FIVE_AXIS_FIRST_RAPID_Z_DOWN here, end without it.
		SectionList(7) = "Five Axis First Rapid Z Down"
		' The plain Z moves at 5, 8, 10, 12 and 24 insert MOVE into their keys, so "Rapid Z Down"
		' here becomes RAPID_Z_MOVE_DOWN_MILL, and 24 "Feed Z Down" becomes FEED_Z_MOVE_DOWN_MILL.
		SectionList(8) = "Rapid Z Down"
		SectionList(9) = "Five Axis Rapid Z Down"
		SectionList(10) = "Rapid Z Up"
		' The up moves follow the down moves with the same plain-then-Five-Axis pairing: 10 and 11
		' for Rapid Z Up, then 12 and 13 for Last Rapid Z Up.
		SectionList(11) = "Five Axis Rapid Z Up"
		SectionList(12) = "Last Rapid Z Up"
		SectionList(13) = "Five Axis Last Rapid Z Up"
		' Indexes 14 to 16 are the moves leaving a tool change: the plain rapid, its leadin form,
		' and the Five Axis form, whose key shortens TOOL_CHANGE to T_CHANGE.
		SectionList(14) = "Rapid From Tool Change"
		SectionList(15) = "Rapid Leadin From Tool Change"
		SectionList(16) = "Five Axis Rapid From Tool change"
		' Rapid Move at 17 is followed by its leadin form (18), its leadout form (19) and its Five
		' Axis form (20). All four keys contain RAPID_ and MOVE.
		SectionList(17) = "Rapid Move"
		SectionList(18) = "Rapid Leadin"
		SectionList(19) = "Rapid Leadout"
		SectionList(20) = "Five Axis Rapid Move"
		' Each "to tool change" entry sits exactly 7 above its "from" partner: 14 and 21 for the
		' plain rapid, 15 (leadin) and 22 (leadout), and 16 and 23 for Five Axis.
		SectionList(21) = "Rapid To Tool Change"
		SectionList(22) = "Rapid Leadout To Tool Change"
		SectionList(23) = "Five Axis Rapid to Tool Change"
		' Indexes 48 to 62 repeat the single cycles at 33 to 47 in the same order, shifted by 15.
		' For example, 35 "Peck Drill Cycle" matches 50 "Pattern Peck Drill". Adding a cycle to
		' one block without adding it to the other breaks that offset.
		SectionList(24) = "Feed Z Down"
		' Index 25 pairs with FIVE_AXIS_FEED_Z_MOVE_DOWN. Apart from the probing block, where 121
		' has FEED_Z_PROBE_MILL, 24 and 25 are the only feed Z entries.
		SectionList(25) = "Five Axis Feed Z Down"
		SectionList(26) = "Line Leadin Move"
		' The line moves at 26, 27 and 29 run leadin, move, leadout. The Five Axis line move sits
		' between them at 28, whereas in the rapid group the Five Axis form comes last, at 20.
		SectionList(27) = "Line Move"
		SectionList(28) = "Five Axis Line Move"
		SectionList(29) = "Line Leadout Move"
		' Arc motion has two sections: 30 keyed ARC_MOVE_MILL and 31 keyed RADIUS_MOVE_MILL.
		' Neither has a Five Axis, leadin or leadout variant anywhere in these tables.
		SectionList(30) = "Arc Move"
		SectionList(31) = "Arc Radius"
		' From 32 through 74 no key carries the _MILL suffix. It appears again at 75 with
		' BEG_MACRO_MILL.
		SectionList(32) = "Drill Position"
		' The single-cycle keys turn the action word into its -ING form. Display "Drill" becomes
		' DRILLING, and at 39 and 40 "Ream" and "Bore" become REAMING and BORING. The dwell forms
		' at 42 and 43 keep BORE and REAM.
		SectionList(33) = "Drill Cycle"
		SectionList(34) = "Spot Drill Cycle"
		SectionList(35) = "Peck Drill Cycle"
		SectionList(36) = "Variable Peck Cycle"
		SectionList(37) = "Tapping Cycle"
		SectionList(38) = "Rigid Tapping cycle"
		' Indexes 63 to 68 are pattern layouts, separate from the pattern cycles above. X and Y
		' variants are separate sections.
		SectionList(39) = "Ream Cycle"
		SectionList(40) = "Bore Cycle"
		SectionList(41) = "Back Bore Cycle"
		SectionList(42) = "Bore Dwell Cycle"
		SectionList(43) = "Ream Dwell Cycle"
		' A check of the shift by 15: 44 High Speed Peck Cycle plus 15 gives 59 Pattern High Speed
		' Peck, whose keys are HIGH_SPEED_PECKING_CYCLE and PAT_HIGH_SPEED_PECKING_CYCLE.
		SectionList(44) = "High Speed Peck Cycle"
		SectionList(45) = "Reverse Tapping cycle"
		SectionList(46) = "Rigid Reverse Tapping Cycle"
		SectionList(47) = "Fine Boring Cycle"
		' The display names from 48 to 62 drop the trailing "Cycle" (in either case) of the entry
		' 15 below and put "Pattern" in front. For example, 33 "Drill Cycle" becomes "Pattern
		' Drill", and 38 "Rigid Tapping cycle" becomes "Pattern Rigid Tapping".
		SectionList(48) = "Pattern Drill"
		SectionList(49) = "Pattern Spot Drill"
		SectionList(50) = "Pattern Peck Drill"
		' Indexes 75 to 85 are the macro sections. Each call kind has a plain, a first-rapid and a
		' rapid form, at 77 to 79, 80 to 82 and 83 to 85.
		SectionList(51) = "Pattern Variable Peck"
		' For every index from 48 to 62, the key is "PAT_" placed in front of the key 15 below.
		' For example, 48 PAT_DRILLING_CYCLE comes from 33 DRILLING_CYCLE, and 62
		' PAT_FINE_BORING_CYCLE comes from 47 FINE_BORING_CYCLE.
		SectionList(52) = "Pattern Tapping"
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
		' Indexes 63 and 64 are keyed ARC_PATTERN and BOLT_HOLE_PATTERN, with no PAT_ prefix, so
		' the PAT_ rule for 48 to 62 does not extend here.
		SectionList(63) = "Arc Pattern"
		SectionList(64) = "Bolt Hole Pattern"
		' The Grid and Square layouts each take two consecutive indexes, with X at the odd index
		' and Y at the even one: 65 and 66, then 67 and 68.
		SectionList(65) = "Grid X Pattern"
		SectionList(66) = "Grid Y Pattern"
		SectionList(67) = "Square X Pattern"
		SectionList(68) = "Square Y Pattern"
		' For 69 to 72 the display name and the key differ only in case and underscores. For
		' example, 69 "Continue Drill Cycle" maps to CONTINUE_DRILL_CYCLE, and 70 to
		' DRILL_AT_ANGLE.
		SectionList(69) = "Continue Drill Cycle"
		SectionList(70) = "Drill At Angle"
		SectionList(71) = "Cancel Drill Cycle"
		SectionList(72) = "End Drill Cycle"
		' Program Stop and Absolute Preset, at 73 and 74, also map word for word to PROGRAM_STOP
		' and ABSOLUTE_PRESET.
		SectionList(73) = "Program Stop"
		' End Of Tape has a preload variant at 99, in the same way that the tool changes have one
		' at 2 and 4.
		SectionList(74) = "Absolute Preset"
		' Begin Macro is keyed BEG_MACRO_MILL, which shortens BEGIN to BEG, while 76 End Macro
		' keeps END in END_MACRO_MILL.
		SectionList(75) = "Begin Macro"
		SectionList(76) = "End Macro"
		' Indexes 101 to 108 split some moves at 17 and 26 to 29 into separate X and Y sections.
		SectionList(77) = "Single Macro Call"
		' Within 77 to 79, the rapid call (78, MACRO_RAPID_CALL_MILL) comes before the first rapid
		' call (79, MACRO_FIRST_RAPID_CALL_MILL). The groups at 80 to 82 and 83 to 85 put the
		' first rapid before the rapid. So adding 1 to the plain index reaches the rapid form from
		' 77 but the first-rapid form from 80 or 83.
		SectionList(78) = "Single Macro Rapid Call"
		SectionList(79) = "Single 1st Macro Rapid Call"
		SectionList(80) = "Single Macro Rotate"
		SectionList(81) = "Macro Rotate 1st Rapid"
		SectionList(82) = "Macro Rotate Rapid"
		' Only the plain work-coordinate call at 83 ends its key in _MILL. The keys at 84 and 85
		' end in FIRST_RAPID and RAPID.
		SectionList(83) = "Macro Work Coordinate"
		SectionList(84) = "Macro 1st Rapid Work Coordinate"
		SectionList(85) = "Macro Rapid Work Coordinate"
		' The offset sections come in plain/rotate pairs for part, X and Y (86 and 87, 88 and 89,
		' 90 and 91). Each rotate key inserts ROTATE_ after OFFSET_, so OFFSET_X becomes
		' OFFSET_ROTATE_X.
		SectionList(86) = "Offset Part"
		SectionList(87) = "Offset Rotate Part"
		SectionList(88) = "Offset X"
		SectionList(89) = "Offset Rotate X"
		SectionList(90) = "Offset Y"
		SectionList(91) = "Offset Rotate Y"
        ' Rotate and Reset use the same X, Y, Z order, so the Reset entry for an axis is its
        ' Rotate index plus 3: 92 Rotate X pairs with 95 Reset X, and 94 Rotate Z with 97 Reset Z.
        SectionList(92) = "Rotate X"
        SectionList(93) = "Rotate Y"
        SectionList(94) = "Rotate Z"
        SectionList(95) = "Reset X"
        SectionList(96) = "Reset Y"
        SectionList(97) = "Reset Z"
		' End Of Tape is at 98, with indexes 99 to 145 still to follow. Its header uses the plain
		' "*" first line, not the dashed first line that only index 0 has.
		SectionList(98) = "End Of Tape"
		SectionList(99) = "End Of Tape Preload"
		' Index 100 maps to OUTPUT_TOOL. Like OUTPUT_OPER_COMMENT at 109, this key has no _MILL
		' suffix.
		SectionList(100) = "Output Tool"
		' Each pair from 101 to 108 is a base key with _X or _Y appended, X at the odd index. The
		' bases are RAPID_MOVE_MILL at 17 for 101/102, then 26 for 103/104, 27 for 105/106 and 29
		' for 107/108. The Five Axis line move at 28 has no split form.
		SectionList(101) = "Rapid Move Mill X"
		SectionList(102) = "Rapid Move Mill Y"
		SectionList(103) = "Line Leadin Move Mill X"
		SectionList(104) = "Line Leadin Move Mill Y"
		SectionList(105) = "Line Move Mill X"
		SectionList(106) = "Line Move Mill Y"
		SectionList(107) = "Line Leadout Move Mill X"
		SectionList(108) = "Line Leadout Move Mill Y"
		' No display name is assigned at 109, so SectionList(109) keeps the empty string from the
		' clearing loop, while both header tables have an entry at 109.
		SectionList(110) = "Fast Line"
		' The display name "Post Comments" pairs with index 111, whose header has the form "*START
		' COMMENTS" rather than ":SECTION=...".
		SectionList(111) = "Post Comments"
		' Indexes 112 to 145 are the probing sections. The last assigned index is 145, so 146 to
		' 200 stay empty in all three tables.
		SectionList(112) = "Line Move Probe Mill"
		' The probing motions from 112 to 121 repeat milling motions with PROBE in the key, but in
		' their own order. The line move comes first (112), then the rapid, the five-axis rapid,
		' the two from-tool-change forms, the up moves, the down moves, and feed Z at 121.
		SectionList(113) = "Rapid Move Probe Mill"
		' The probe five-axis keys at 114 and 116 begin with 5AXIS_ instead of FIVE_AXIS_, so a
		' text search for FIVE_AXIS does not find them.
		SectionList(114) = "5axis Rapid Move Probe Mill"
		SectionList(115) = "Rapid Probe From Tool Change Mill"
		SectionList(116) = "5axis Rapid Probe From Tool Change Mill"
		' Unlike the milling Z moves at 5 to 13, the probe Z keys leave out MOVE: 117 is
		' RAPID_Z_UP_PROBE_MILL and 119 is RAPID_Z_DOWN_PROBE_MILL.
		SectionList(117) = "Rapid Z Up Probe Mill"
		SectionList(118) = "Last Rapid Z Up Probe Mill"
		SectionList(119) = "Rapid Z Down Probe Mill"
		SectionList(120) = "First Rapid Z Down Probe Mill"
		SectionList(121) = "Feed Z Probe Mill"
		' The probe toolpath keys from 122 to 144 all end in _TOOLPATH instead of _MILL. Axis
		' variants take consecutive indexes in X, Y order, with surface probing adding Z: 122 to
		' 124.
		SectionList(122) = "Probe Surface X Toolpath"
		SectionList(123) = "Probe Surface Y Toolpath"
		SectionList(124) = "Probe Surface Z Toolpath"
		SectionList(125) = "Probe Web X Toolpath"
		SectionList(126) = "Probe Web Y Toolpath"
		SectionList(127) = "Probe Pocket X Toolpath"
		SectionList(128) = "Probe Pocket Y Toolpath"
		' The island variants follow their plain forms: island pocket at 129 and 130 after pocket
		' at 127 and 128, and island bore at 133 after bore at 132.
		SectionList(129) = "Probe Island Pocket X Toolpath"
		SectionList(130) = "Probe Island Pocket Y Toolpath"
		SectionList(131) = "Probe Boss Toolpath"
		SectionList(132) = "Probe Bore Toolpath"
		SectionList(133) = "Probe Island Bore Toolpath"
		' The three-point group from 134 to 136 repeats boss, bore and island bore from 131 to 133
		' at an offset of 3, with 3POINT_ added after PROBE_ in the key. For example, 132
		' PROBE_BORE_TOOLPATH becomes 135 PROBE_3POINT_BORE_TOOLPATH.
		SectionList(134) = "Probe 3point Boss Toolpath"
		SectionList(135) = "Probe 3point Bore Toolpath"
		SectionList(136) = "Probe 3point Island Bore Toolpath"
		SectionList(137) = "Probe Angle Single Face Toolpath"
		' The angle probes run as follows: the single face at 137, X and Y axis at 138 and 139,
		' then the 4th forms from 140 to 143, where X comes before Y and the Z variants follow the
		' plain pair.
		SectionList(138) = "Probe Angle X Axis Toolpath"
		SectionList(139) = "Probe Angle Y Axis Toolpath"
		SectionList(140) = "Probe Angle 4th X Axis Toolpath"
		SectionList(141) = "Probe Angle 4th Y Axis Toolpath"
		SectionList(142) = "Probe Angle 4th X Axis Z Toolpath"
		SectionList(143) = "Probe Angle 4th Y Axis Z Toolpath"
		' Index 144 spells Three Point out in both its display name and its key (THREE_POINT),
		' while 134 to 136 use 3point and 3POINT.
		SectionList(144) = "Probe Three Point Plane Toolpath"
		' Probe Error at 145 is the highest index assigned in any of the three tables. An entry
		' appended after it would take 146, which the clearing loop covers up to 200.
		SectionList(145) = "Probe Error"
		
		' Each header is an asterisk line followed by ":SECTION=<KEY>", and both lines end with
		' vbNewLine (carriage return plus line feed). For example, index 17 gives "*", a newline,
		' ":SECTION=RAPID_MOVE_MILL" and a newline. Only index 0 starts with the dashed line, so
		' it opens the output with a separator before the first section.
		SectionName(0) = "*------------------------------" & vbNewLine & ":SECTION" & "=" & "START_OF_TAPE" & vbNewLine
		' The KEY text is part of the written output, so spelling changes here change the
		' generated file. KEY names can differ from the display names, for example
		' FIVE_AXIS_RAPID_FROM_T_CHANGE at 16.
		SectionName(1) = "*" & vbNewLine & ":SECTION" & "=" & "INIT_TOOL_CHANGE_MILL" & vbNewLine
		' From index 1 on, every header except 111 is built from the same three parts, so any two
		' headers differ only in their KEY text. Two indexes given the same KEY would produce
		' identical header strings.
		SectionName(2) = "*" & vbNewLine & ":SECTION" & "=" & "INIT_PRELOAD_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(3) = "*" & vbNewLine & ":SECTION" & "=" & "SUB_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(4) = "*" & vbNewLine & ":SECTION" & "=" & "SUB_PRELOAD_TOOL_CHANGE_MILL" & vbNewLine
		' Each header is "*" (1 character), vbNewLine (2), ":SECTION=" (9), the KEY, and vbNewLine
		' (2), which makes it 14 characters plus the KEY. FIRST_RAPID_Z_MOVE_DOWN_MILL has 28
		' characters, so this header is 42.
		SectionName(5) = "*" & vbNewLine & ":SECTION" & "=" & "FIRST_RAPID_Z_MOVE_DOWN_MILL" & vbNewLine
		SectionName(6) = "*" & vbNewLine & ":SECTION" & "=" & "FIRST_RAPID_Z_PRELOAD_DOWN_MILL" & vbNewLine
		SectionName(7) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_FIRST_RAPID_Z_DOWN" & vbNewLine
		SectionName(8) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_Z_MOVE_DOWN_MILL" & vbNewLine
		SectionName(9) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_RAPID_Z_MOVE_DOWN" & vbNewLine
		SectionName(10) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_Z_MOVE_UP_MILL" & vbNewLine
		SectionName(11) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_RAPID_Z_MOVE_UP" & vbNewLine
		SectionName(12) = "*" & vbNewLine & ":SECTION" & "=" & "LAST_RAPID_Z_MOVE_UP_MILL" & vbNewLine
		SectionName(13) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_LAST_RAPID_Z_MOVE_UP" & vbNewLine
		SectionName(14) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_FROM_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(15) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_LEADIN_FROM_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(16) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_RAPID_FROM_T_CHANGE" & vbNewLine
		' The trailing vbNewLine separates this header from 101. The text
		' ":SECTION=RAPID_MOVE_MILL" on its own also occurs inside SectionName(101), but the whole
		' string here does not, because 101 continues with _X where this one has a line break.
		SectionName(17) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_MOVE_MILL" & vbNewLine
		SectionName(18) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_LEADIN_MOVE_MILL" & vbNewLine
		SectionName(19) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_LEADOUT_MOVE_MILL" & vbNewLine
		SectionName(20) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_RAPID_MOVE_MILL" & vbNewLine
		SectionName(21) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_TO_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(22) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_LEADOUT_TO_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(23) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_RAPID_TO_T_CHANGE" & vbNewLine
		SectionName(24) = "*" & vbNewLine & ":SECTION" & "=" & "FEED_Z_MOVE_DOWN_MILL" & vbNewLine
		SectionName(25) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_FEED_Z_MOVE_DOWN" & vbNewLine
		SectionName(26) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADIN_MOVE_MILL" & vbNewLine
		' The same boundary applies as at 17: LINE_MOVE_MILL is followed by a line break here, but
		' by _X or _Y at 105 and 106. The "=" before the KEY likewise keeps this header from
		' matching inside FIVE_AXIS_LINE_MOVE_MILL at 28.
		SectionName(27) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_MOVE_MILL" & vbNewLine
		SectionName(28) = "*" & vbNewLine & ":SECTION" & "=" & "FIVE_AXIS_LINE_MOVE_MILL" & vbNewLine
		SectionName(29) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL" & vbNewLine
		SectionName(30) = "*" & vbNewLine & ":SECTION" & "=" & "ARC_MOVE_MILL" & vbNewLine
		SectionName(31) = "*" & vbNewLine & ":SECTION" & "=" & "RADIUS_MOVE_MILL" & vbNewLine
		SectionName(32) = "*" & vbNewLine & ":SECTION" & "=" & "DRILL_POSITION" & vbNewLine
		SectionName(33) = "*" & vbNewLine & ":SECTION" & "=" & "DRILLING_CYCLE" & vbNewLine
		SectionName(34) = "*" & vbNewLine & ":SECTION" & "=" & "SPOT_DRILLING_CYCLE" & vbNewLine
		SectionName(35) = "*" & vbNewLine & ":SECTION" & "=" & "PECKING_CYCLE" & vbNewLine
		SectionName(36) = "*" & vbNewLine & ":SECTION" & "=" & "VARIABLE_PECKING_CYCLE" & vbNewLine
		' The "=" before the KEY separates TAPPING_CYCLE from keys that end with the same text,
		' such as RIGID_TAPPING_CYCLE at 38, REVERSE_TAPPING_CYCLE at 45 and their PAT_ forms.
		' Matching on the key text alone, without the "=", would hit several indexes.
		SectionName(37) = "*" & vbNewLine & ":SECTION" & "=" & "TAPPING_CYCLE" & vbNewLine
		SectionName(38) = "*" & vbNewLine & ":SECTION" & "=" & "RIGID_TAPPING_CYCLE" & vbNewLine
		SectionName(39) = "*" & vbNewLine & ":SECTION" & "=" & "REAMING_CYCLE" & vbNewLine
		SectionName(40) = "*" & vbNewLine & ":SECTION" & "=" & "BORING_CYCLE" & vbNewLine
		SectionName(41) = "*" & vbNewLine & ":SECTION" & "=" & "BACK_BORING_CYCLE" & vbNewLine
		SectionName(42) = "*" & vbNewLine & ":SECTION" & "=" & "BORE_DWELL_CYCLE" & vbNewLine
		SectionName(43) = "*" & vbNewLine & ":SECTION" & "=" & "REAM_DWELL_CYCLE" & vbNewLine
		SectionName(44) = "*" & vbNewLine & ":SECTION" & "=" & "HIGH_SPEED_PECKING_CYCLE" & vbNewLine
		SectionName(45) = "*" & vbNewLine & ":SECTION" & "=" & "REVERSE_TAPPING_CYCLE" & vbNewLine
		SectionName(46) = "*" & vbNewLine & ":SECTION" & "=" & "RIGID_REVERSE_TAPPING_CYCLE" & vbNewLine
		SectionName(47) = "*" & vbNewLine & ":SECTION" & "=" & "FINE_BORING_CYCLE" & vbNewLine
		SectionName(48) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_DRILLING_CYCLE" & vbNewLine
		SectionName(49) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_SPOT_DRILLING_CYCLE" & vbNewLine
		SectionName(50) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_PECKING_CYCLE" & vbNewLine
		SectionName(51) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_VARIABLE_PECKING_CYCLE" & vbNewLine
		SectionName(52) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_TAPPING_CYCLE" & vbNewLine
		SectionName(53) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_RIGID_TAPPING_CYCLE" & vbNewLine
		SectionName(54) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_REAMING_CYCLE" & vbNewLine
		SectionName(55) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_BORING_CYCLE" & vbNewLine
		SectionName(56) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_BACK_BORING_CYCLE" & vbNewLine
		SectionName(57) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_BORE_DWELL_CYCLE" & vbNewLine
		SectionName(58) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_REAM_DWELL_CYCLE" & vbNewLine
		SectionName(59) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_HIGH_SPEED_PECKING_CYCLE" & vbNewLine
		SectionName(60) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_REVERSE_TAPPING_CYCLE" & vbNewLine
		SectionName(61) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_RIGID_REVERSE_TAPPING_CYCLE" & vbNewLine
		SectionName(62) = "*" & vbNewLine & ":SECTION" & "=" & "PAT_FINE_BORING_CYCLE" & vbNewLine
		SectionName(63) = "*" & vbNewLine & ":SECTION" & "=" & "ARC_PATTERN" & vbNewLine
		SectionName(64) = "*" & vbNewLine & ":SECTION" & "=" & "BOLT_HOLE_PATTERN" & vbNewLine
		SectionName(65) = "*" & vbNewLine & ":SECTION" & "=" & "GRID_X_PATTERN" & vbNewLine
		SectionName(66) = "*" & vbNewLine & ":SECTION" & "=" & "GRID_Y_PATTERN" & vbNewLine
		SectionName(67) = "*" & vbNewLine & ":SECTION" & "=" & "SQUARE_X_PATTERN" & vbNewLine
		SectionName(68) = "*" & vbNewLine & ":SECTION" & "=" & "SQUARE_Y_PATTERN" & vbNewLine
		SectionName(69) = "*" & vbNewLine & ":SECTION" & "=" & "CONTINUE_DRILL_CYCLE" & vbNewLine
		SectionName(70) = "*" & vbNewLine & ":SECTION" & "=" & "DRILL_AT_ANGLE" & vbNewLine
		SectionName(71) = "*" & vbNewLine & ":SECTION" & "=" & "CANCEL_DRILL_CYCLE" & vbNewLine
		SectionName(72) = "*" & vbNewLine & ":SECTION" & "=" & "END_DRILL_CYCLE" & vbNewLine
		SectionName(73) = "*" & vbNewLine & ":SECTION" & "=" & "PROGRAM_STOP" & vbNewLine
		SectionName(74) = "*" & vbNewLine & ":SECTION" & "=" & "ABSOLUTE_PRESET" & vbNewLine
		SectionName(75) = "*" & vbNewLine & ":SECTION" & "=" & "BEG_MACRO_MILL" & vbNewLine
		SectionName(76) = "*" & vbNewLine & ":SECTION" & "=" & "END_MACRO_MILL" & vbNewLine
		' All nine macro-call keys from 77 to 85 start with MACRO_. The work-coordinate keys at 83
		' to 85 put CALL before WORK_COORD, while the rotate keys at 80 to 82 put ROTATE before
		' CALL.
		SectionName(77) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_CALL_MILL" & vbNewLine
		SectionName(78) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_RAPID_CALL_MILL" & vbNewLine
		SectionName(79) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_FIRST_RAPID_CALL_MILL" & vbNewLine
		SectionName(80) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_ROTATE_CALL_MILL" & vbNewLine
		SectionName(81) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_ROTATE_FIRST_RAPID_CALL_MILL" & vbNewLine
		SectionName(82) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_ROTATE_RAPID_CALL_MILL" & vbNewLine
		SectionName(83) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_CALL_WORK_COORD_MILL" & vbNewLine
		SectionName(84) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_CALL_WORK_COORD_FIRST_RAPID" & vbNewLine
		SectionName(85) = "*" & vbNewLine & ":SECTION" & "=" & "MACRO_CALL_WORK_COORD_RAPID" & vbNewLine
		SectionName(86) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_PART" & vbNewLine
		SectionName(87) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_ROTATE_PART" & vbNewLine
		SectionName(88) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_X" & vbNewLine
        SectionName(89) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_ROTATE_X" & vbNewLine
		SectionName(90) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_Y" & vbNewLine
        SectionName(91) = "*" & vbNewLine & ":SECTION" & "=" & "OFFSET_ROTATE_Y" & vbNewLine
		SectionName(92) = "*" & vbNewLine & ":SECTION" & "=" & "ROTATE_X" & vbNewLine
		SectionName(93) = "*" & vbNewLine & ":SECTION" & "=" & "ROTATE_Y" & vbNewLine
		SectionName(94) = "*" & vbNewLine & ":SECTION" & "=" & "ROTATE_Z" & vbNewLine
		SectionName(95) = "*" & vbNewLine & ":SECTION" & "=" & "RESET_X" & vbNewLine
		SectionName(96) = "*" & vbNewLine & ":SECTION" & "=" & "RESET_Y" & vbNewLine
		SectionName(97) = "*" & vbNewLine & ":SECTION" & "=" & "RESET_Z" & vbNewLine
		' END_OF_TAPE is a prefix of END_OF_TAPE_PRELOAD at 99. As at 17, the line break directly
		' after the KEY keeps the two full headers distinct.
		SectionName(98) = "*" & vbNewLine & ":SECTION" & "=" & "END_OF_TAPE" & vbNewLine
		SectionName(99) = "*" & vbNewLine & ":SECTION" & "=" & "END_OF_TAPE_PRELOAD" & vbNewLine
		SectionName(100) = "*" & vbNewLine & ":SECTION" & "=" & "OUTPUT_TOOL" & vbNewLine
		SectionName(101) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_MOVE_MILL_X" & vbNewLine
		SectionName(102) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_MOVE_MILL_Y" & vbNewLine
		SectionName(103) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADIN_MOVE_MILL_X" & vbNewLine
		SectionName(104) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADIN_MOVE_MILL_Y" & vbNewLine
		SectionName(105) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_MOVE_MILL_X" & vbNewLine
		SectionName(106) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_MOVE_MILL_Y" & vbNewLine
		SectionName(107) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL_X" & vbNewLine
		SectionName(108) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL_Y" & vbNewLine
		' Index 109 has a header here and in NoCodeSectionName, even though SectionList(109) has
		' no display text.
		SectionName(109) = "*" & vbNewLine & ":SECTION" & "=" & "OUTPUT_OPER_COMMENT" & vbNewLine
		' FASTLINE is written as one word, while the display name at 110 uses two.
		SectionName(110) = "*" & vbNewLine & ":SECTION" & "=" & "FASTLINE" & vbNewLine
		' Index 111 does not use ":SECTION=". Its second line is "*START COMMENTS", and
		' NoCodeSectionName(111) holds the same text.
		SectionName(111) = "*" & vbNewLine & "*START COMMENTS" & vbNewLine
		SectionName(112) = "*" & vbNewLine & ":SECTION" & "=" & "LINE_MOVE_PROBE_MILL" & vbNewLine
		SectionName(113) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_MOVE_PROBE_MILL" & vbNewLine
		' A KEY may begin with a digit, as 5AXIS_RAPID_MOVE_PROBE_MILL does here. The header frame
		' is the same as for any other index.
		SectionName(114) = "*" & vbNewLine & ":SECTION" & "=" & "5AXIS_RAPID_MOVE_PROBE_MILL" & vbNewLine
		SectionName(115) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(116) = "*" & vbNewLine & ":SECTION" & "=" & "5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbNewLine
		SectionName(117) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_Z_UP_PROBE_MILL" & vbNewLine
		SectionName(118) = "*" & vbNewLine & ":SECTION" & "=" & "LAST_RAPID_Z_UP_PROBE_MILL" & vbNewLine
		SectionName(119) = "*" & vbNewLine & ":SECTION" & "=" & "RAPID_Z_DOWN_PROBE_MILL" & vbNewLine
		SectionName(120) = "*" & vbNewLine & ":SECTION" & "=" & "FIRST_RAPID_Z_DOWN_PROBE_MILL" & vbNewLine
		SectionName(121) = "*" & vbNewLine & ":SECTION" & "=" & "FEED_Z_PROBE_MILL" & vbNewLine
		SectionName(122) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_SURFACE_X_TOOLPATH" & vbNewLine
		SectionName(123) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_SURFACE_Y_TOOLPATH" & vbNewLine
		SectionName(124) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_SURFACE_Z_TOOLPATH" & vbNewLine
		SectionName(125) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_WEB_X_TOOLPATH" & vbNewLine
		SectionName(126) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_WEB_Y_TOOLPATH" & vbNewLine
		SectionName(127) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_POCKET_X_TOOLPATH" & vbNewLine
		SectionName(128) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_POCKET_Y_TOOLPATH" & vbNewLine
		SectionName(129) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ISLAND_POCKET_X_TOOLPATH" & vbNewLine
		SectionName(130) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbNewLine
		SectionName(131) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_BOSS_TOOLPATH" & vbNewLine
		SectionName(132) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_BORE_TOOLPATH" & vbNewLine
		SectionName(133) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ISLAND_BORE_TOOLPATH" & vbNewLine
		SectionName(134) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_3POINT_BOSS_TOOLPATH" & vbNewLine
		SectionName(135) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_3POINT_BORE_TOOLPATH" & vbNewLine
		SectionName(136) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbNewLine
		SectionName(137) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_SINGLE_FACE_TOOLPATH" & vbNewLine
		SectionName(138) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_X_AXIS_TOOLPATH" & vbNewLine
		SectionName(139) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_Y_AXIS_TOOLPATH" & vbNewLine
		SectionName(140) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_4TH_X_AXIS_TOOLPATH" & vbNewLine
		SectionName(141) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH" & vbNewLine
		SectionName(142) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH" & vbNewLine
		SectionName(143) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH" & vbNewLine
		SectionName(144) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_THREE_POINT_PLANE_TOOLPATH" & vbNewLine
		SectionName(145) = "*" & vbNewLine & ":SECTION" & "=" & "PROBE_ERROR" & vbNewLine
		
		' This table is the commented-out form of SectionName. It has the same first line and KEY
		' as SectionName, with "*" in front of ":SECTION". For example, index 17 gives "*", a
		' newline, "*:SECTION=RAPID_MOVE_MILL" and a newline.
		NoCodeSectionName(0) = "*------------------------------" & vbNewLine & "*:SECTION" & "=" & "START_OF_TAPE" & vbNewLine
		' Keep each KEY identical to the one at the same index in SectionName, so the active and
		' commented-out forms of a section stay matched.
		NoCodeSectionName(1) = "*" & vbNewLine & "*:SECTION" & "=" & "INIT_TOOL_CHANGE_MILL" & vbNewLine
		' For every index except 111, the full SectionName string does not occur inside the entry
		' here. Both start with "*" and a line break, but one then continues with ":" and the
		' other with "*:", so a search for the active header does not find its commented-out form.
		NoCodeSectionName(2) = "*" & vbNewLine & "*:SECTION" & "=" & "INIT_PRELOAD_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(3) = "*" & vbNewLine & "*:SECTION" & "=" & "SUB_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(4) = "*" & vbNewLine & "*:SECTION" & "=" & "SUB_PRELOAD_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(5) = "*" & vbNewLine & "*:SECTION" & "=" & "FIRST_RAPID_Z_MOVE_DOWN_MILL" & vbNewLine
		NoCodeSectionName(6) = "*" & vbNewLine & "*:SECTION" & "=" & "FIRST_RAPID_Z_PRELOAD_DOWN_MILL" & vbNewLine
		NoCodeSectionName(7) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_FIRST_RAPID_Z_DOWN" & vbNewLine
		NoCodeSectionName(8) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_Z_MOVE_DOWN_MILL" & vbNewLine
		NoCodeSectionName(9) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_RAPID_Z_MOVE_DOWN" & vbNewLine
		NoCodeSectionName(10) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_Z_MOVE_UP_MILL" & vbNewLine
		NoCodeSectionName(11) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_RAPID_Z_MOVE_UP" & vbNewLine
		NoCodeSectionName(12) = "*" & vbNewLine & "*:SECTION" & "=" & "LAST_RAPID_Z_MOVE_UP_MILL" & vbNewLine
		NoCodeSectionName(13) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_LAST_RAPID_Z_MOVE_UP" & vbNewLine
		NoCodeSectionName(14) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_FROM_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(15) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_LEADIN_FROM_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(16) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_RAPID_FROM_T_CHANGE" & vbNewLine
		' Each entry here is exactly one character longer than SectionName at the same index,
		' except 111, where the two are equal. For 17, the active form is 1 + 2 + 9 + 15 + 2 = 29
		' characters and this one is 30.
		NoCodeSectionName(17) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_MOVE_MILL" & vbNewLine
		NoCodeSectionName(18) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_LEADIN_MOVE_MILL" & vbNewLine
		NoCodeSectionName(19) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_LEADOUT_MOVE_MILL" & vbNewLine
		NoCodeSectionName(20) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_RAPID_MOVE_MILL" & vbNewLine
		NoCodeSectionName(21) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_TO_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(22) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_LEADOUT_TO_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(23) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_RAPID_TO_T_CHANGE" & vbNewLine
		NoCodeSectionName(24) = "*" & vbNewLine & "*:SECTION" & "=" & "FEED_Z_MOVE_DOWN_MILL" & vbNewLine
		NoCodeSectionName(25) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_FEED_Z_MOVE_DOWN" & vbNewLine
		NoCodeSectionName(26) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADIN_MOVE_MILL" & vbNewLine
		NoCodeSectionName(27) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_MOVE_MILL" & vbNewLine
		NoCodeSectionName(28) = "*" & vbNewLine & "*:SECTION" & "=" & "FIVE_AXIS_LINE_MOVE_MILL" & vbNewLine
		NoCodeSectionName(29) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL" & vbNewLine
		NoCodeSectionName(30) = "*" & vbNewLine & "*:SECTION" & "=" & "ARC_MOVE_MILL" & vbNewLine
		NoCodeSectionName(31) = "*" & vbNewLine & "*:SECTION" & "=" & "RADIUS_MOVE_MILL" & vbNewLine
		NoCodeSectionName(32) = "*" & vbNewLine & "*:SECTION" & "=" & "DRILL_POSITION" & vbNewLine
		NoCodeSectionName(33) = "*" & vbNewLine & "*:SECTION" & "=" & "DRILLING_CYCLE" & vbNewLine
		NoCodeSectionName(34) = "*" & vbNewLine & "*:SECTION" & "=" & "SPOT_DRILLING_CYCLE" & vbNewLine
		NoCodeSectionName(35) = "*" & vbNewLine & "*:SECTION" & "=" & "PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(36) = "*" & vbNewLine & "*:SECTION" & "=" & "VARIABLE_PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(37) = "*" & vbNewLine & "*:SECTION" & "=" & "TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(38) = "*" & vbNewLine & "*:SECTION" & "=" & "RIGID_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(39) = "*" & vbNewLine & "*:SECTION" & "=" & "REAMING_CYCLE" & vbNewLine
		NoCodeSectionName(40) = "*" & vbNewLine & "*:SECTION" & "=" & "BORING_CYCLE" & vbNewLine
		NoCodeSectionName(41) = "*" & vbNewLine & "*:SECTION" & "=" & "BACK_BORING_CYCLE" & vbNewLine
		NoCodeSectionName(42) = "*" & vbNewLine & "*:SECTION" & "=" & "BORE_DWELL_CYCLE" & vbNewLine
		NoCodeSectionName(43) = "*" & vbNewLine & "*:SECTION" & "=" & "REAM_DWELL_CYCLE" & vbNewLine
		NoCodeSectionName(44) = "*" & vbNewLine & "*:SECTION" & "=" & "HIGH_SPEED_PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(45) = "*" & vbNewLine & "*:SECTION" & "=" & "REVERSE_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(46) = "*" & vbNewLine & "*:SECTION" & "=" & "RIGID_REVERSE_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(47) = "*" & vbNewLine & "*:SECTION" & "=" & "FINE_BORING_CYCLE" & vbNewLine
		NoCodeSectionName(48) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_DRILLING_CYCLE" & vbNewLine
		NoCodeSectionName(49) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_SPOT_DRILLING_CYCLE" & vbNewLine
		NoCodeSectionName(50) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(51) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_VARIABLE_PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(52) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(53) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_RIGID_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(54) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_REAMING_CYCLE" & vbNewLine
		NoCodeSectionName(55) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_BORING_CYCLE" & vbNewLine
		NoCodeSectionName(56) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_BACK_BORING_CYCLE" & vbNewLine
		NoCodeSectionName(57) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_BORE_DWELL_CYCLE" & vbNewLine
		NoCodeSectionName(58) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_REAM_DWELL_CYCLE" & vbNewLine
		NoCodeSectionName(59) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_HIGH_SPEED_PECKING_CYCLE" & vbNewLine
		NoCodeSectionName(60) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_REVERSE_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(61) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_RIGID_REVERSE_TAPPING_CYCLE" & vbNewLine
		NoCodeSectionName(62) = "*" & vbNewLine & "*:SECTION" & "=" & "PAT_FINE_BORING_CYCLE" & vbNewLine
		NoCodeSectionName(63) = "*" & vbNewLine & "*:SECTION" & "=" & "ARC_PATTERN" & vbNewLine
		NoCodeSectionName(64) = "*" & vbNewLine & "*:SECTION" & "=" & "BOLT_HOLE_PATTERN" & vbNewLine
		NoCodeSectionName(65) = "*" & vbNewLine & "*:SECTION" & "=" & "GRID_X_PATTERN" & vbNewLine
		NoCodeSectionName(66) = "*" & vbNewLine & "*:SECTION" & "=" & "GRID_Y_PATTERN" & vbNewLine
		NoCodeSectionName(67) = "*" & vbNewLine & "*:SECTION" & "=" & "SQUARE_X_PATTERN" & vbNewLine
		NoCodeSectionName(68) = "*" & vbNewLine & "*:SECTION" & "=" & "SQUARE_Y_PATTERN" & vbNewLine
		NoCodeSectionName(69) = "*" & vbNewLine & "*:SECTION" & "=" & "CONTINUE_DRILL_CYCLE" & vbNewLine
		NoCodeSectionName(70) = "*" & vbNewLine & "*:SECTION" & "=" & "DRILL_AT_ANGLE" & vbNewLine
		NoCodeSectionName(71) = "*" & vbNewLine & "*:SECTION" & "=" & "CANCEL_DRILL_CYCLE" & vbNewLine
		NoCodeSectionName(72) = "*" & vbNewLine & "*:SECTION" & "=" & "END_DRILL_CYCLE" & vbNewLine
		NoCodeSectionName(73) = "*" & vbNewLine & "*:SECTION" & "=" & "PROGRAM_STOP" & vbNewLine
		NoCodeSectionName(74) = "*" & vbNewLine & "*:SECTION" & "=" & "ABSOLUTE_PRESET" & vbNewLine
		NoCodeSectionName(75) = "*" & vbNewLine & "*:SECTION" & "=" & "BEG_MACRO_MILL" & vbNewLine
		NoCodeSectionName(76) = "*" & vbNewLine & "*:SECTION" & "=" & "END_MACRO_MILL" & vbNewLine
		NoCodeSectionName(77) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_CALL_MILL" & vbNewLine
		NoCodeSectionName(78) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_RAPID_CALL_MILL" & vbNewLine
		NoCodeSectionName(79) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_FIRST_RAPID_CALL_MILL" & vbNewLine
		NoCodeSectionName(80) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_ROTATE_CALL_MILL" & vbNewLine
		NoCodeSectionName(81) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_ROTATE_FIRST_RAPID_CALL_MILL" & vbNewLine
		NoCodeSectionName(82) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_ROTATE_RAPID_CALL_MILL" & vbNewLine
		NoCodeSectionName(83) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_CALL_WORK_COORD_MILL" & vbNewLine
		NoCodeSectionName(84) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_CALL_WORK_COORD_FIRST_RAPID" & vbNewLine
		NoCodeSectionName(85) = "*" & vbNewLine & "*:SECTION" & "=" & "MACRO_CALL_WORK_COORD_RAPID" & vbNewLine
		NoCodeSectionName(86) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_PART" & vbNewLine
		NoCodeSectionName(87) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_ROTATE_PART" & vbNewLine
		NoCodeSectionName(88) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_X" & vbNewLine
        NoCodeSectionName(89) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_ROTATE_X" & vbNewLine
		NoCodeSectionName(90) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_Y" & vbNewLine
        NoCodeSectionName(91) = "*" & vbNewLine & "*:SECTION" & "=" & "OFFSET_ROTATE_Y" & vbNewLine
		NoCodeSectionName(92) = "*" & vbNewLine & "*:SECTION" & "=" & "ROTATE_X" & vbNewLine
		NoCodeSectionName(93) = "*" & vbNewLine & "*:SECTION" & "=" & "ROTATE_Y" & vbNewLine
		NoCodeSectionName(94) = "*" & vbNewLine & "*:SECTION" & "=" & "ROTATE_Z" & vbNewLine
		NoCodeSectionName(95) = "*" & vbNewLine & "*:SECTION" & "=" & "RESET_X" & vbNewLine
		NoCodeSectionName(96) = "*" & vbNewLine & "*:SECTION" & "=" & "RESET_Y" & vbNewLine
		NoCodeSectionName(97) = "*" & vbNewLine & "*:SECTION" & "=" & "RESET_Z" & vbNewLine
		NoCodeSectionName(98) = "*" & vbNewLine & "*:SECTION" & "=" & "END_OF_TAPE" & vbNewLine
		' This entry and the one at 98 differ only in the _PRELOAD text. Both end with the same
		' line break after the KEY.
		NoCodeSectionName(99) = "*" & vbNewLine & "*:SECTION" & "=" & "END_OF_TAPE_PRELOAD" & vbNewLine
		NoCodeSectionName(100) = "*" & vbNewLine & "*:SECTION" & "=" & "OUTPUT_TOOL" & vbNewLine
		' The commented X/Y forms from 101 to 108 follow the same _X/_Y rule as the active forms.
		' Renaming a base key at 17, 26, 27 or 29 while keeping the split forms in line therefore
		' means editing six strings across the two header tables.
		NoCodeSectionName(101) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_MOVE_MILL_X" & vbNewLine
		NoCodeSectionName(102) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_MOVE_MILL_Y" & vbNewLine
		NoCodeSectionName(103) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADIN_MOVE_MILL_X" & vbNewLine
		NoCodeSectionName(104) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADIN_MOVE_MILL_Y" & vbNewLine
		NoCodeSectionName(105) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_MOVE_MILL_X" & vbNewLine
		NoCodeSectionName(106) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_MOVE_MILL_Y" & vbNewLine
		NoCodeSectionName(107) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL_X" & vbNewLine
		NoCodeSectionName(108) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_LEADOUT_MOVE_MILL_Y" & vbNewLine
		NoCodeSectionName(109) = "*" & vbNewLine & "*:SECTION" & "=" & "OUTPUT_OPER_COMMENT" & vbNewLine
		NoCodeSectionName(110) = "*" & vbNewLine & "*:SECTION" & "=" & "FASTLINE" & vbNewLine
		' Index 111 is identical in both header tables, so its form does not change between active
		' and commented-out output.
		NoCodeSectionName(111) = "*" & vbNewLine & "*START COMMENTS" & vbNewLine
		NoCodeSectionName(112) = "*" & vbNewLine & "*:SECTION" & "=" & "LINE_MOVE_PROBE_MILL" & vbNewLine
		NoCodeSectionName(113) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_MOVE_PROBE_MILL" & vbNewLine
		' The 5AXIS_ keys at 114 and 116 match SectionName character for character after the extra
		' "*", so the digit-first spelling has to be kept in both header tables.
		NoCodeSectionName(114) = "*" & vbNewLine & "*:SECTION" & "=" & "5AXIS_RAPID_MOVE_PROBE_MILL" & vbNewLine
		NoCodeSectionName(115) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(116) = "*" & vbNewLine & "*:SECTION" & "=" & "5AXIS_RAPID_PROBE_FROM_TOOL_CHANGE_MILL" & vbNewLine
		NoCodeSectionName(117) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_Z_UP_PROBE_MILL" & vbNewLine
		NoCodeSectionName(118) = "*" & vbNewLine & "*:SECTION" & "=" & "LAST_RAPID_Z_UP_PROBE_MILL" & vbNewLine
		NoCodeSectionName(119) = "*" & vbNewLine & "*:SECTION" & "=" & "RAPID_Z_DOWN_PROBE_MILL" & vbNewLine
		NoCodeSectionName(120) = "*" & vbNewLine & "*:SECTION" & "=" & "FIRST_RAPID_Z_DOWN_PROBE_MILL" & vbNewLine
		NoCodeSectionName(121) = "*" & vbNewLine & "*:SECTION" & "=" & "FEED_Z_PROBE_MILL" & vbNewLine
		NoCodeSectionName(122) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_SURFACE_X_TOOLPATH" & vbNewLine
		NoCodeSectionName(123) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_SURFACE_Y_TOOLPATH" & vbNewLine
		NoCodeSectionName(124) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_SURFACE_Z_TOOLPATH" & vbNewLine
		NoCodeSectionName(125) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_WEB_X_TOOLPATH" & vbNewLine
		NoCodeSectionName(126) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_WEB_Y_TOOLPATH" & vbNewLine
		NoCodeSectionName(127) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_POCKET_X_TOOLPATH" & vbNewLine
		NoCodeSectionName(128) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_POCKET_Y_TOOLPATH" & vbNewLine
		NoCodeSectionName(129) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ISLAND_POCKET_X_TOOLPATH" & vbNewLine
		NoCodeSectionName(130) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbNewLine
		NoCodeSectionName(131) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_BOSS_TOOLPATH" & vbNewLine
		NoCodeSectionName(132) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_BORE_TOOLPATH" & vbNewLine
		NoCodeSectionName(133) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ISLAND_BORE_TOOLPATH" & vbNewLine
		NoCodeSectionName(134) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_3POINT_BOSS_TOOLPATH" & vbNewLine
		NoCodeSectionName(135) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_3POINT_BORE_TOOLPATH" & vbNewLine
		NoCodeSectionName(136) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbNewLine
		NoCodeSectionName(137) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_SINGLE_FACE_TOOLPATH" & vbNewLine
		NoCodeSectionName(138) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_X_AXIS_TOOLPATH" & vbNewLine
		NoCodeSectionName(139) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_Y_AXIS_TOOLPATH" & vbNewLine
		NoCodeSectionName(140) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_4TH_X_AXIS_TOOLPATH" & vbNewLine
		NoCodeSectionName(141) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH" & vbNewLine
		NoCodeSectionName(142) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH" & vbNewLine
		NoCodeSectionName(143) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH" & vbNewLine
		NoCodeSectionName(144) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_THREE_POINT_PLANE_TOOLPATH" & vbNewLine
		' After this line all three tables are filled at every index from 0 to 145, except
		' SectionList(109). An index lookup in that range therefore returns a non-empty string
		' from both header tables.
		NoCodeSectionName(145) = "*" & vbNewLine & "*:SECTION" & "=" & "PROBE_ERROR" & vbNewLine
		
	End Sub
End Class
