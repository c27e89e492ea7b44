' Fills three parallel string arrays on the form, SectionList, SectionName and NoCodeSectionName,
' so that one index names the same post section in all three. SectionList holds a readable label.
' SectionName holds the text that opens that section: an asterisk line, then ":SECTION=" and a
' key, each line ended by vbCrLf. NoCodeSectionName holds the same text with an asterisk placed
' before ":SECTION=". None of these values exist until Arrays has run, so it has to be called
' before any code reads the arrays.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form


#Region " "
    '---------------------------------------------------------------------------------------------------------------------------------
    Public Sub Arrays()
        '---------------------------------------------------------------------------------------------------------------------------------
        '  This defines the Arrays used as indexes for the code generation
        '  There are two arrays to begin with SectionList and SectionName
        '  SectionList contains the indexes used to search for individual Sections
        '  and contains a correlating value to the second array SectionName which contains
        '  the text used to search for the individual sections
        '  The values contained in SectionName are set equal to the names of the Post Config Settings

        '  Remember to increment the array size for every section added
        SectionList(0) = "Start Of Tape"
        ' A label is tied to its header only by sharing an index with SectionName and
        ' NoCodeSectionName. Renumbering an entry in one array without the other two pairs the
        ' label with a different header.
        SectionList(1) = "Start Of Tape Rear"
        SectionList(2) = "Start Of Tape Front"
        ' Labels and keys follow different naming schemes. The label "Init Tool Change" at 3 pairs
        ' with the key INIT_TOOL_CHANGE_LATHE, so a key cannot be built from its label by
        ' uppercasing it and swapping spaces for underscores. Going from one to the other has to
        ' go through the shared index.
        SectionList(3) = "Init Tool Change"
        SectionList(4) = "Init Tool Change Front"
        SectionList(5) = "Init Preload Tool Change"
        SectionList(6) = "Sub Tool Change"
        SectionList(7) = "Sub Tool Change Front"
        SectionList(8) = "Sub Preload Tool Change"
        SectionList(9) = "Change CCS"
        SectionList(10) = "Change Direct RPM"
        ' The pullout labels at 11 and 12 leave out the _MOVE_LATHE tail that their keys carry.
        ' This is one more case where a label cannot be turned into its key.
        SectionList(11) = "Rapid Pullout X"
        SectionList(12) = "Rapid Pullout Z"
        SectionList(13) = "Rapid To Tool Change"
        SectionList(14) = "Rapid Move"
        SectionList(15) = "Rapid From Tool Change"
        SectionList(16) = "End Drill Cycle"
        SectionList(17) = "Canned Rough ID OD"
        SectionList(18) = "Canned Rough Face"
        SectionList(19) = "System Threading Cycle"
        SectionList(20) = "First Multiple Thread"
        SectionList(21) = "Multiple Thread"
        SectionList(22) = "Canned Threading"
        SectionList(23) = "First System Drill Cycle"
        SectionList(24) = "System Drilling Cycle"
        SectionList(25) = "Canned Drill single"
        SectionList(26) = "Canned Drill Multiple"
        SectionList(27) = "Bar Puller"
        SectionList(28) = "Tail Stock In"
        SectionList(29) = "Tail Stock Out"
        SectionList(30) = "Cancel Tool"
        SectionList(31) = "Absolute Preset"
        SectionList(32) = "End of Tape"
        SectionList(33) = "End of Tape Front"
        ' Indexes 34 to 38 are the plain move sections, and 110 to 114 repeat the same five with a
        ' _BAXIS suffix in a different order, with line move first and lead-in second. Adding 76
        ' therefore reaches the B-axis twin only for 36 to 38. For example, 36 + 76 = 112 is Line
        ' Leadout Move Baxis, but 34 + 76 = 110 is Line Move Baxis, not the lead-in.
        SectionList(34) = "Line Leadin Move"
        SectionList(35) = "Line Move"
        SectionList(36) = "Line Leadout Move"
        SectionList(37) = "Arc Move"
        SectionList(38) = "Radius Move"
        SectionList(39) = "Canned X Position"
        SectionList(40) = "Canned Z Position"
        ' Nothing is stored in SectionList(41), although SectionName(41) and NoCodeSectionName(41)
        ' are set. Code that reads a label for every header index finds whatever that slot already
        ' held.
        SectionList(42) = "Bar Feeder"
        SectionList(43) = "Tapping cycle"
        SectionList(44) = "System Tapping cycle"
        SectionList(45) = "Canned Tapping cycle"
        ' Index 46 closes the first run. Nothing is written to 47 through 53 in any of the three
        ' arrays, so a loop over the full range has to tolerate those slots holding whatever they
        ' held before this routine.
        SectionList(46) = "Post Comments"

        ' The second run restarts at 54. The keys at 54 to 58 equal those at 41 to 45 character
        ' for character, and the label at 55 equals the one at 42. For these five sections,
        ' neither a label nor a key points to a single index.
        SectionList(54) = "Output Oper comment"
        SectionList(55) = "Bar Feeder"
        SectionList(56) = "Tapping Cycle"
        SectionList(57) = "Sys Tapping Cycle"
        SectionList(58) = "Canned Tapping Cycle"
        ' Index 59 is skipped like 47 to 53. Keys 60 and 61 extend the key at 14 with _X and _Z,
        ' and 64 and 65 extend the key at 13 the same way. Keys 62 and 63 use a _FROM_TC form
        ' instead of extending the key at 15.
        SectionList(60) = "Rapid Move Lathe X"
        SectionList(61) = "Rapid Move Lathe Z"
        SectionList(62) = "Rapid Move Lathe X From TC"
        SectionList(63) = "Rapid Move Lathe Z From TC"
        SectionList(64) = "Rapid To Tool change Lathe X"
        SectionList(65) = "Rapid To Tool change Lathe Z"
        ' Entries 66 to 85 open with Transfer Startup and close with Transfer End. The spindle,
        ' chuck, arbor, collet, feedrate, speed and reference-point outputs sit between them.
        SectionList(66) = "Transfer Startup"
        SectionList(67) = "Output Spindle State"
        SectionList(68) = "Output Chuck Open"
        SectionList(69) = "Output Chuck Close"
        SectionList(70) = "Output Arbor Open"
        SectionList(71) = "Output Arbor Close"
        SectionList(72) = "Output Collet Open"
        SectionList(73) = "Output Collet Close"
        SectionList(74) = "Output Spindle Orientation"
        SectionList(75) = "Output Spindle Comment"
        SectionList(76) = "Output Spindle Command"
        SectionList(77) = "Output Feedrate"
        SectionList(78) = "Output Speed"
        SectionList(79) = "Output Reference Point"
        SectionList(80) = "Output Rapid Spindle To Position"
        SectionList(81) = "Output Feed Spindle To Position"
        SectionList(82) = "Output Spindle Sync"
        SectionList(83) = "Output Rapid Spindle To Home"
        SectionList(84) = "Output Feed Spindle To Home"
        SectionList(85) = "Transfer End"
        ' Entries 86 to 89, 94 to 97, 98 to 101 and 102 to 105 each form a group of four, always
        ' ordered Rear1, Rear2, Front1, Front2. The offset from a group's first index gives side
        ' and number. For example, 98 is Sub Tool Change Lathe Rear1, and 98 + 3 = 101 is Front2.
        SectionList(86) = "Start Of Tape Rear1"
        SectionList(87) = "Start Of Tape Rear2"
        SectionList(88) = "Start Of Tape Front1"
        SectionList(89) = "Start Of Tape Front2"
        ' The sync-code entries pair a single form and a _MULTI form for each side, with 90 and 91
        ' for rear and 92 and 93 for front.
        SectionList(90) = "Add Rear Sync Code"
        SectionList(91) = "Add Rear Sync Code Multi"
        SectionList(92) = "Add Front Sync Code"
        SectionList(93) = "Add Front Sync Code Multi"
        SectionList(94) = "Init Tool Change Lathe Rear1"
        SectionList(95) = "Init Tool Change Lathe Rear2"
        SectionList(96) = "Init Tool Change Lathe Front1"
        SectionList(97) = "Init Tool Change Lathe Front2"
        SectionList(98) = "Sub Tool Change Lathe Rear1"
        SectionList(99) = "Sub Tool Change Lathe Rear2"
        SectionList(100) = "Sub Tool Change Lathe Front1"
        SectionList(101) = "Sub Tool Change Lathe Front2"
        SectionList(102) = "End Of Tape Rear1"
        SectionList(103) = "End Of Tape Rear2"
        SectionList(104) = "End Of Tape Front1"
        SectionList(105) = "End Of Tape Front2"
        SectionList(106) = "Output Dwell"
        ' Change Speed at 107 has its own key, separate from CHANGE_CSS at 9 and CHANGE_DIRECT_RPM
        ' at 10. Code that handles speed changes can therefore address three distinct sections.
        SectionList(107) = "Change Speed"
        SectionList(108) = "Shift Offset Primary"
        SectionList(109) = "Shift Offset Secondary"
        SectionList(110) = "Line Move Baxis"
        SectionList(111) = "Line Leadin Move Baxis"
        SectionList(112) = "Line Leadout Move Baxis"
        SectionList(113) = "Arc Move Baxis"
        ' The highest index written is 114. Each of the three arrays must be declared with an
        ' upper bound of at least 114, or an assignment here throws IndexOutOfRangeException. A
        ' section placed at 115 needs the bound raised for all three arrays and an entry added in
        ' each.
        SectionList(114) = "Radius Move Baxis"

        'if future changes need to be added to the ncoutput array, add them here with increasing numbers
        'if future changes need to be added to the priornext output, a new section will need to be created
        '-------------------------------------------------
        SectionName(0) = "*------------------------------" & vbCrLf & ":SECTION=START_OF_TAPE" & vbCrLf
        ' From index 1 on, the text opens with a lone asterisk line. Only index 0 opens with the
        ' dashed rule, so only the start-of-tape header is preceded by that separator line.
        SectionName(1) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_REAR" & vbCrLf
        SectionName(2) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_FRONT" & vbCrLf
        SectionName(3) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE" & vbCrLf
        SectionName(4) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" & vbCrLf
        SectionName(5) = "*" & vbCrLf & ":SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" & vbCrLf
        SectionName(6) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE" & vbCrLf
        SectionName(7) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" & vbCrLf
        SectionName(8) = "*" & vbCrLf & ":SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" & vbCrLf
        SectionName(9) = "*" & vbCrLf & ":SECTION=CHANGE_CSS" & vbCrLf
        SectionName(10) = "*" & vbCrLf & ":SECTION=CHANGE_DIRECT_RPM" & vbCrLf
        SectionName(11) = "*" & vbCrLf & ":SECTION=RAPID_PULLOUT_X_MOVE_LATHE" & vbCrLf
        SectionName(12) = "*" & vbCrLf & ":SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" & vbCrLf
        SectionName(13) = "*" & vbCrLf & ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE" & vbCrLf
        ' The trailing vbCrLf ends the key, so searching for this text does not match inside
        ' RAPID_MOVE_LATHE_X at 60. After "LATHE", this text has a line break and the longer one
        ' has "_X". Without it, this shorter key would also be found wherever 60, 61, 62 or 63
        ' appears.
        SectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_LATHE" & vbCrLf
        SectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" & vbCrLf
        SectionName(16) = "*" & vbCrLf & ":SECTION=END_DRILL_CYCLE" & vbCrLf
        SectionName(17) = "*" & vbCrLf & ":SECTION=CANNED_ROUGH_ID_OD" & vbCrLf
        SectionName(18) = "*" & vbCrLf & ":SECTION=CANNED_ROUGH_FACE" & vbCrLf
        ' The threading and drilling keys use SYS and MULT where the labels spell out System and
        ' Multiple. The first-pass entries at 20 and 23 add a FIRST_ prefix.
        SectionName(19) = "*" & vbCrLf & ":SECTION=SYS_THREADING" & vbCrLf
        SectionName(20) = "*" & vbCrLf & ":SECTION=FIRST_MULT_THREADING" & vbCrLf
        SectionName(21) = "*" & vbCrLf & ":SECTION=MULT_THREADING" & vbCrLf
        SectionName(22) = "*" & vbCrLf & ":SECTION=CANNED_THREADING" & vbCrLf
        SectionName(23) = "*" & vbCrLf & ":SECTION=FIRST_SYS_DRILLING" & vbCrLf
        SectionName(24) = "*" & vbCrLf & ":SECTION=SYS_DRILLING" & vbCrLf
        SectionName(25) = "*" & vbCrLf & ":SECTION=CANNED_DRILLING_SINGLE" & vbCrLf
        SectionName(26) = "*" & vbCrLf & ":SECTION=CANNED_DRILLING_MULTIPLE" & vbCrLf
        SectionName(27) = "*" & vbCrLf & ":SECTION=BAR_PULLER" & vbCrLf
        SectionName(28) = "*" & vbCrLf & ":SECTION=TAIL_STOCK_IN" & vbCrLf
        SectionName(29) = "*" & vbCrLf & ":SECTION=TAIL_STOCK_OUT" & vbCrLf
        SectionName(30) = "*" & vbCrLf & ":SECTION=CANCEL_TOOL" & vbCrLf
        SectionName(31) = "*" & vbCrLf & ":SECTION=ABSOLUTE_PRESET" & vbCrLf
        SectionName(32) = "*" & vbCrLf & ":SECTION=END_OF_TAPE" & vbCrLf
        SectionName(33) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT" & vbCrLf
        SectionName(34) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_LATHE" & vbCrLf
        SectionName(35) = "*" & vbCrLf & ":SECTION=LINE_MOVE_LATHE" & vbCrLf
        SectionName(36) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_LATHE" & vbCrLf
        SectionName(37) = "*" & vbCrLf & ":SECTION=ARC_MOVE_LATHE" & vbCrLf
        SectionName(38) = "*" & vbCrLf & ":SECTION=RADIUS_MOVE_LATHE" & vbCrLf
        SectionName(39) = "*" & vbCrLf & ":SECTION=CANNED_X_POSITION" & vbCrLf
        SectionName(40) = "*" & vbCrLf & ":SECTION=CANNED_Z_POSITION" & vbCrLf
        ' SectionName(41) and SectionName(54) hold identical text, as do 42 and 55, 43 and 56, 44
        ' and 57, and 45 and 58. A text-to-index lookup that scans upward stops at the lower index
        ' for all five.
        SectionName(41) = "*" & vbCrLf & ":SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
        SectionName(42) = "*" & vbCrLf & ":SECTION=BAR_FEEDER" & vbCrLf
        SectionName(43) = "*" & vbCrLf & ":SECTION=TAPPING_CYCLE" & vbCrLf
        SectionName(44) = "*" & vbCrLf & ":SECTION=SYS_TAPPING_CYCLE" & vbCrLf
        SectionName(45) = "*" & vbCrLf & ":SECTION=CANNED_TAPPING_CYCLE" & vbCrLf
        ' Index 46 is not a ":SECTION=" header but the comment line "*START COMMENTS". Its value
        ' here equals NoCodeSectionName(46), so at this index the two forms cannot be told apart.
        SectionName(46) = "*" & vbCrLf & "*START COMMENTS" & vbCrLf

        ' These headers repeat those at 41 to 45 exactly. Changing one of these keys means
        ' changing it at both indexes, and in NoCodeSectionName as well.
        SectionName(54) = "*" & vbCrLf & ":SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
        SectionName(55) = "*" & vbCrLf & ":SECTION=BAR_FEEDER" & vbCrLf
        SectionName(56) = "*" & vbCrLf & ":SECTION=TAPPING_CYCLE" & vbCrLf
        SectionName(57) = "*" & vbCrLf & ":SECTION=SYS_TAPPING_CYCLE" & vbCrLf
        SectionName(58) = "*" & vbCrLf & ":SECTION=CANNED_TAPPING_CYCLE" & vbCrLf
        SectionName(60) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_LATHE_X" & vbCrLf
        SectionName(61) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_LATHE_Z" & vbCrLf
        SectionName(62) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC" & vbCrLf
        SectionName(63) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_LATHE_Z_FROM_TC" & vbCrLf
        SectionName(64) = "*" & vbCrLf & ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X" & vbCrLf
        SectionName(65) = "*" & vbCrLf & ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z" & vbCrLf
        SectionName(66) = "*" & vbCrLf & ":SECTION=TRANSFER_STARTUP" & vbCrLf
        SectionName(67) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_STATE" & vbCrLf
        SectionName(68) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_OPEN" & vbCrLf
        SectionName(69) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_CLOSE" & vbCrLf
        SectionName(70) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_OPEN" & vbCrLf
        SectionName(71) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_CLOSE" & vbCrLf
        SectionName(72) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_OPEN" & vbCrLf
        SectionName(73) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_CLOSE" & vbCrLf
        SectionName(74) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_ORIENTATION" & vbCrLf
        SectionName(75) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMENT" & vbCrLf
        SectionName(76) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMAND" & vbCrLf
        SectionName(77) = "*" & vbCrLf & ":SECTION=OUTPUT_FEEDRATE" & vbCrLf
        SectionName(78) = "*" & vbCrLf & ":SECTION=OUTPUT_SPEED" & vbCrLf
        SectionName(79) = "*" & vbCrLf & ":SECTION=OUTPUT_REFERENCE_POINT" & vbCrLf
        SectionName(80) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION" & vbCrLf
        SectionName(81) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION" & vbCrLf
        SectionName(82) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_SYNC" & vbCrLf
        SectionName(83) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME" & vbCrLf
        SectionName(84) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_HOME" & vbCrLf
        SectionName(85) = "*" & vbCrLf & ":SECTION=TRANSFER_END" & vbCrLf
        ' The numbered keys append 1 or 2 to the keys at 1 and 2. The closing vbCrLf keeps
        ' START_OF_TAPE_REAR from matching inside START_OF_TAPE_REAR1, because after "REAR" one
        ' text has a line break and the other has "1".
        SectionName(86) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_REAR1" & vbCrLf
        SectionName(87) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_REAR2" & vbCrLf
        SectionName(88) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_FRONT1" & vbCrLf
        SectionName(89) = "*" & vbCrLf & ":SECTION=START_OF_TAPE_FRONT2" & vbCrLf
        SectionName(90) = "*" & vbCrLf & ":SECTION=ADD_REAR_SYNC_CODE" & vbCrLf
        SectionName(91) = "*" & vbCrLf & ":SECTION=ADD_REAR_SYNC_CODE_MULTI" & vbCrLf
        SectionName(92) = "*" & vbCrLf & ":SECTION=ADD_FRONT_SYNC_CODE" & vbCrLf
        SectionName(93) = "*" & vbCrLf & ":SECTION=ADD_FRONT_SYNC_CODE_MULTI" & vbCrLf
        SectionName(94) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR1" & vbCrLf
        SectionName(95) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR2" & vbCrLf
        SectionName(96) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1" & vbCrLf
        SectionName(97) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2" & vbCrLf
        SectionName(98) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR1" & vbCrLf
        SectionName(99) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR2" & vbCrLf
        SectionName(100) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1" & vbCrLf
        SectionName(101) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2" & vbCrLf
        SectionName(102) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR1" & vbCrLf
        SectionName(103) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR2" & vbCrLf
        SectionName(104) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT1" & vbCrLf
        SectionName(105) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT2" & vbCrLf
        SectionName(106) = "*" & vbCrLf & ":SECTION=OUTPUT_DWELL" & vbCrLf
        SectionName(107) = "*" & vbCrLf & ":SECTION=CHANGE_SPEED" & vbCrLf
        SectionName(108) = "*" & vbCrLf & ":SECTION=SHIFT_OFFSET_PRIMARY" & vbCrLf
        SectionName(109) = "*" & vbCrLf & ":SECTION=SHIFT_OFFSET_SECONDARY" & vbCrLf
        ' The B-axis keys append _BAXIS to the plain keys at 34 to 38. They follow the label order
        ' at 110 to 114, not the order of the plain run.
        SectionName(110) = "*" & vbCrLf & ":SECTION=LINE_MOVE_LATHE_BAXIS" & vbCrLf
        SectionName(111) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_LATHE_BAXIS" & vbCrLf
        SectionName(112) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_LATHE_BAXIS" & vbCrLf
        SectionName(113) = "*" & vbCrLf & ":SECTION=ARC_MOVE_LATHE_BAXIS" & vbCrLf
        ' As in SectionList, 114 is the last index. A section added at 115 must get the same
        ' number here, in SectionList and in NoCodeSectionName.
        SectionName(114) = "*" & vbCrLf & ":SECTION=RADIUS_MOVE_LATHE_BAXIS" & vbCrLf

        ' NoCodeSectionName is set at exactly the same indexes as SectionName: 0 to 46, 54 to 58
        ' and 60 to 114. Each entry differs from its partner only by the asterisk before
        ' ":SECTION=", apart from 46.
        NoCodeSectionName(0) = "*------------------------------" & vbCrLf & "*:SECTION=START_OF_TAPE" & vbCrLf
        ' Compare index 1. SectionName is "*", vbCrLf, ":SECTION=START_OF_TAPE_REAR", vbCrLf,
        ' while this entry has "*:SECTION=START_OF_TAPE_REAR" as its second line. The character
        ' after the first line break is ":" in one and "*" in the other, so neither text occurs
        ' inside the other, and a search finds only the form actually present.
        NoCodeSectionName(1) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_REAR" & vbCrLf
        NoCodeSectionName(2) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_FRONT" & vbCrLf
        NoCodeSectionName(3) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(4) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" & vbCrLf
        NoCodeSectionName(5) = "*" & vbCrLf & "*:SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(6) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(7) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" & vbCrLf
        NoCodeSectionName(8) = "*" & vbCrLf & "*:SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(9) = "*" & vbCrLf & "*:SECTION=CHANGE_CSS" & vbCrLf
        NoCodeSectionName(10) = "*" & vbCrLf & "*:SECTION=CHANGE_DIRECT_RPM" & vbCrLf
        NoCodeSectionName(11) = "*" & vbCrLf & "*:SECTION=RAPID_PULLOUT_X_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(12) = "*" & vbCrLf & "*:SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(13) = "*" & vbCrLf & "*:SECTION=RAPID_TO_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(14) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(15) = "*" & vbCrLf & "*:SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" & vbCrLf
        NoCodeSectionName(16) = "*" & vbCrLf & "*:SECTION=END_DRILL_CYCLE" & vbCrLf
        NoCodeSectionName(17) = "*" & vbCrLf & "*:SECTION=CANNED_ROUGH_ID_OD" & vbCrLf
        NoCodeSectionName(18) = "*" & vbCrLf & "*:SECTION=CANNED_ROUGH_FACE" & vbCrLf
        NoCodeSectionName(19) = "*" & vbCrLf & "*:SECTION=SYS_THREADING" & vbCrLf
        NoCodeSectionName(20) = "*" & vbCrLf & "*:SECTION=FIRST_MULT_THREADING" & vbCrLf
        NoCodeSectionName(21) = "*" & vbCrLf & "*:SECTION=MULT_THREADING" & vbCrLf
        NoCodeSectionName(22) = "*" & vbCrLf & "*:SECTION=CANNED_THREADING" & vbCrLf
        NoCodeSectionName(23) = "*" & vbCrLf & "*:SECTION=FIRST_SYS_DRILLING" & vbCrLf
        NoCodeSectionName(24) = "*" & vbCrLf & "*:SECTION=SYS_DRILLING" & vbCrLf
        NoCodeSectionName(25) = "*" & vbCrLf & "*:SECTION=CANNED_DRILLING_SINGLE" & vbCrLf
        NoCodeSectionName(26) = "*" & vbCrLf & "*:SECTION=CANNED_DRILLING_MULTIPLE" & vbCrLf
        NoCodeSectionName(27) = "*" & vbCrLf & "*:SECTION=BAR_PULLER" & vbCrLf
        NoCodeSectionName(28) = "*" & vbCrLf & "*:SECTION=TAIL_STOCK_IN" & vbCrLf
        NoCodeSectionName(29) = "*" & vbCrLf & "*:SECTION=TAIL_STOCK_OUT" & vbCrLf
        NoCodeSectionName(30) = "*" & vbCrLf & "*:SECTION=CANCEL_TOOL" & vbCrLf
        NoCodeSectionName(31) = "*" & vbCrLf & "*:SECTION=ABSOLUTE_PRESET" & vbCrLf
        NoCodeSectionName(32) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE" & vbCrLf
        NoCodeSectionName(33) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_FRONT" & vbCrLf
        NoCodeSectionName(34) = "*" & vbCrLf & "*:SECTION=LINE_LEADIN_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(35) = "*" & vbCrLf & "*:SECTION=LINE_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(36) = "*" & vbCrLf & "*:SECTION=LINE_LEADOUT_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(37) = "*" & vbCrLf & "*:SECTION=ARC_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(38) = "*" & vbCrLf & "*:SECTION=RADIUS_MOVE_LATHE" & vbCrLf
        NoCodeSectionName(39) = "*" & vbCrLf & "*:SECTION=CANNED_X_POSITION" & vbCrLf
        NoCodeSectionName(40) = "*" & vbCrLf & "*:SECTION=CANNED_Z_POSITION" & vbCrLf
        NoCodeSectionName(41) = "*" & vbCrLf & "*:SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
        NoCodeSectionName(42) = "*" & vbCrLf & "*:SECTION=BAR_FEEDER" & vbCrLf
        NoCodeSectionName(43) = "*" & vbCrLf & "*:SECTION=TAPPING_CYCLE" & vbCrLf
        NoCodeSectionName(44) = "*" & vbCrLf & "*:SECTION=SYS_TAPPING_CYCLE" & vbCrLf
        NoCodeSectionName(45) = "*" & vbCrLf & "*:SECTION=CANNED_TAPPING_CYCLE" & vbCrLf
        ' Index 46 keeps the plain "*START COMMENTS" text with no extra asterisk, identical to
        ' SectionName(46), unlike every other entry in this array.
        NoCodeSectionName(46) = "*" & vbCrLf & "*START COMMENTS" & vbCrLf

        ' The duplicates at 54 to 58 mirror those in SectionName. The pairs 41 and 54 through 45
        ' and 58 hold identical text here as well.
        NoCodeSectionName(54) = "*" & vbCrLf & "*:SECTION=OUTPUT_OPER_COMMENT" & vbCrLf
        NoCodeSectionName(55) = "*" & vbCrLf & "*:SECTION=BAR_FEEDER" & vbCrLf
        NoCodeSectionName(56) = "*" & vbCrLf & "*:SECTION=TAPPING_CYCLE" & vbCrLf
        NoCodeSectionName(57) = "*" & vbCrLf & "*:SECTION=SYS_TAPPING_CYCLE" & vbCrLf
        NoCodeSectionName(58) = "*" & vbCrLf & "*:SECTION=CANNED_TAPPING_CYCLE" & vbCrLf
        NoCodeSectionName(60) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_LATHE_X" & vbCrLf
        NoCodeSectionName(61) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_LATHE_Z" & vbCrLf
        NoCodeSectionName(62) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_LATHE_X_FROM_TC" & vbCrLf
        NoCodeSectionName(63) = "*" & vbCrLf & "*:SECTION=RAPID_MOVE_LATHE_Z_FROM_TC" & vbCrLf
        NoCodeSectionName(64) = "*" & vbCrLf & "*:SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X" & vbCrLf
        NoCodeSectionName(65) = "*" & vbCrLf & "*:SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z" & vbCrLf
        NoCodeSectionName(66) = "*" & vbCrLf & "*:SECTION=TRANSFER_STARTUP" & vbCrLf
        NoCodeSectionName(67) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPINDLE_STATE" & vbCrLf
        NoCodeSectionName(68) = "*" & vbCrLf & "*:SECTION=OUTPUT_CHUCK_OPEN" & vbCrLf
        NoCodeSectionName(69) = "*" & vbCrLf & "*:SECTION=OUTPUT_CHUCK_CLOSE" & vbCrLf
        NoCodeSectionName(70) = "*" & vbCrLf & "*:SECTION=OUTPUT_ARBOR_OPEN" & vbCrLf
        NoCodeSectionName(71) = "*" & vbCrLf & "*:SECTION=OUTPUT_ARBOR_CLOSE" & vbCrLf
        NoCodeSectionName(72) = "*" & vbCrLf & "*:SECTION=OUTPUT_COLLET_OPEN" & vbCrLf
        NoCodeSectionName(73) = "*" & vbCrLf & "*:SECTION=OUTPUT_COLLET_CLOSE" & vbCrLf
        NoCodeSectionName(74) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPINDLE_ORIENTATION" & vbCrLf
        NoCodeSectionName(75) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPINDLE_COMMENT" & vbCrLf
        NoCodeSectionName(76) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPINDLE_COMMAND" & vbCrLf
        NoCodeSectionName(77) = "*" & vbCrLf & "*:SECTION=OUTPUT_FEEDRATE" & vbCrLf
        NoCodeSectionName(78) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPEED" & vbCrLf
        NoCodeSectionName(79) = "*" & vbCrLf & "*:SECTION=OUTPUT_REFERENCE_POINT" & vbCrLf
        NoCodeSectionName(80) = "*" & vbCrLf & "*:SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION" & vbCrLf
        NoCodeSectionName(81) = "*" & vbCrLf & "*:SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION" & vbCrLf
        NoCodeSectionName(82) = "*" & vbCrLf & "*:SECTION=OUTPUT_SPINDLE_SYNC" & vbCrLf
        NoCodeSectionName(83) = "*" & vbCrLf & "*:SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME" & vbCrLf
        NoCodeSectionName(84) = "*" & vbCrLf & "*:SECTION=OUTPUT_FEED_SPINDLE_TO_HOME" & vbCrLf
        NoCodeSectionName(85) = "*" & vbCrLf & "*:SECTION=TRANSFER_END" & vbCrLf
        NoCodeSectionName(86) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_REAR1" & vbCrLf
        NoCodeSectionName(87) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_REAR2" & vbCrLf
        NoCodeSectionName(88) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_FRONT1" & vbCrLf
        NoCodeSectionName(89) = "*" & vbCrLf & "*:SECTION=START_OF_TAPE_FRONT2" & vbCrLf
        NoCodeSectionName(90) = "*" & vbCrLf & "*:SECTION=ADD_REAR_SYNC_CODE" & vbCrLf
        NoCodeSectionName(91) = "*" & vbCrLf & "*:SECTION=ADD_REAR_SYNC_CODE_MULTI" & vbCrLf
        NoCodeSectionName(92) = "*" & vbCrLf & "*:SECTION=ADD_FRONT_SYNC_CODE" & vbCrLf
        NoCodeSectionName(93) = "*" & vbCrLf & "*:SECTION=ADD_FRONT_SYNC_CODE_MULTI" & vbCrLf
        NoCodeSectionName(94) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE_REAR1" & vbCrLf
        NoCodeSectionName(95) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE_REAR2" & vbCrLf
        NoCodeSectionName(96) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1" & vbCrLf
        NoCodeSectionName(97) = "*" & vbCrLf & "*:SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2" & vbCrLf
        NoCodeSectionName(98) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE_REAR1" & vbCrLf
        NoCodeSectionName(99) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE_REAR2" & vbCrLf
        NoCodeSectionName(100) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1" & vbCrLf
        NoCodeSectionName(101) = "*" & vbCrLf & "*:SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2" & vbCrLf
        NoCodeSectionName(102) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_REAR1" & vbCrLf
        NoCodeSectionName(103) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_REAR2" & vbCrLf
        NoCodeSectionName(104) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_FRONT1" & vbCrLf
        NoCodeSectionName(105) = "*" & vbCrLf & "*:SECTION=END_OF_TAPE_FRONT2" & vbCrLf
        NoCodeSectionName(106) = "*" & vbCrLf & "*:SECTION=OUTPUT_DWELL" & vbCrLf
        NoCodeSectionName(107) = "*" & vbCrLf & "*:SECTION=CHANGE_SPEED" & vbCrLf
        NoCodeSectionName(108) = "*" & vbCrLf & "*:SECTION=SHIFT_OFFSET_PRIMARY" & vbCrLf
        NoCodeSectionName(109) = "*" & vbCrLf & "*:SECTION=SHIFT_OFFSET_SECONDARY" & vbCrLf
        NoCodeSectionName(110) = "*" & vbCrLf & "*:SECTION=LINE_MOVE_LATHE_BAXIS" & vbCrLf
        NoCodeSectionName(111) = "*" & vbCrLf & "*:SECTION=LINE_LEADIN_MOVE_LATHE_BAXIS" & vbCrLf
        NoCodeSectionName(112) = "*" & vbCrLf & "*:SECTION=LINE_LEADOUT_MOVE_LATHE_BAXIS" & vbCrLf
        NoCodeSectionName(113) = "*" & vbCrLf & "*:SECTION=ARC_MOVE_LATHE_BAXIS" & vbCrLf
        ' This is the last entry. The two header arrays must stay aligned index for index, because
        ' the shared index is the only link between a header and its asterisk-prefixed form.
        NoCodeSectionName(114) = "*" & vbCrLf & "*:SECTION=RADIUS_MOVE_LATHE_BAXIS" & vbCrLf
    End Sub

#End Region

End Class
