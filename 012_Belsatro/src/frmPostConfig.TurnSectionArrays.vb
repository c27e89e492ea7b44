' Sets up the fixed catalogue of turning (lathe) post sections, in seven categories: start of
' program, tool change, rapid moves, feed moves, canned cycles, system cycles and miscellaneous.
' Each category is kept in four parallel 1-based string arrays that share one index per section: a
' display label, a header block with a comment line and a :SECTION= line, a NoCode header block
' with the same text, and the bare :SECTION= tag. TurnSectionArrays first blanks slots 1 to 50 of
' all 28 arrays and then fills the slots in use, so it must run before anything reads these
' arrays. Any later call puts every slot back to these defaults. The arrays live outside this
' method as shared state, and each must reach index 50.
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Code from frmPostConfig"


    ''' <summary>
    ''' Resets and fills the section catalogue in two phases, and the order matters. First every
    ''' slot from 1 to 50 is set to the empty string, so no array is left holding Nothing and no
    ''' entry from an earlier run stays past the new end of a list. Then each category gets its
    ''' entries at indexes 1 to N, where N is 16, 14, 11, 10, 11, 7 and 14 in category order, 83
    ''' sections in all. Index 0 is never written. Slots after N stay empty, so the first empty slot
    ''' marks where each list ends.
    ''' </summary>
    Public Sub TurnSectionArrays()

        ' Shared loop counter for the clearing pass only; the fill phase uses literal indexes.
        Dim I As Integer

        ' Clears the full 1 to 50 range of every array, not just the slots filled below, so the
        ' blank tail is the same whatever the arrays held before. If any of these arrays has an
        ' upper bound under 50, this loop throws IndexOutOfRangeException before any defaults are
        ' written.
        For I = 1 To 50
            ' List arrays hold the human-readable labels, one per section, at the same index as
            ' the header text and tag for that section.
            TurnStartProgramSectionList(I) = ""
            TurnToolChangeSectionList(I) = ""
            TurnRapidMoveSectionList(I) = ""
            TurnFeedMoveSectionList(I) = ""
            TurnCannedCycleSectionList(I) = ""
            TurnSystemCycleSectionList(I) = ""
            TurnMiscSectionList(I) = ""

            ' Name arrays hold the full header block for each section: a comment line, a line
            ' break, the :SECTION= line and a closing line break.
            TurnStartProgramSectionName(I) = ""
            TurnToolChangeSectionName(I) = ""
            TurnRapidMoveSectionName(I) = ""
            TurnFeedMoveSectionName(I) = ""
            TurnCannedCycleSectionName(I) = ""
            TurnSystemCycleSectionName(I) = ""
            TurnMiscSectionName(I) = ""

            ' NoCode arrays are cleared and filled exactly like the Name arrays and end up with
            ' identical text, index for index.
            TurnStartProgramNoCodeSectionName(I) = ""
            TurnToolChangeNoCodeSectionName(I) = ""
            TurnRapidMoveNoCodeSectionName(I) = ""
            TurnFeedMoveNoCodeSectionName(I) = ""
            TurnCannedCycleNoCodeSectionName(I) = ""
            TurnSystemCycleNoCodeSectionName(I) = ""
            TurnMiscNoCodeSectionName(I) = ""

            ' Actual arrays hold only the :SECTION= tag, with no comment line and no line breaks,
            ' so a caller can compare it with a single line of text.
            TurnStartProgramSectionActual(I) = ""
            TurnToolChangeSectionActual(I) = ""
            TurnRapidMoveSectionActual(I) = ""
            TurnFeedMoveSectionActual(I) = ""
            TurnCannedCycleSectionActual(I) = ""
            TurnSystemCycleSectionActual(I) = ""
            TurnMiscSectionActual(I) = ""
        Next I

        ' Start-of-program labels fill indexes 1 to 16, so index 17 is the first empty slot for
        ' this category. Each label's position must stay in step with the Name, NoCode and Actual
        ' entries of the same index below, because nothing in this method links them except the
        ' shared index.
        TurnStartProgramSectionList(1) = "Start Of Tape"
        TurnStartProgramSectionList(2) = "Start Of Tape Rear"
        TurnStartProgramSectionList(3) = "Start Of Tape Front"
        TurnStartProgramSectionList(4) = "Start Of Tape Rear1"
        TurnStartProgramSectionList(5) = "Start Of Tape Rear2"
        TurnStartProgramSectionList(6) = "Start Of Tape Front1"
        TurnStartProgramSectionList(7) = "Start Of Tape Front2"
        TurnStartProgramSectionList(8) = "Start Multiple Programs"
        ' Labels are not always a mechanical form of their tags, so a lookup must go by index, not
        ' by rewriting text. "Blank Line" upper-cased with underscores does give BLANK_LINE.
        TurnStartProgramSectionList(9) = "Blank Line"
        ' A counter-example to that rule: "Oper Name" upper-cased becomes OPER_NAME, but the tag
        ' at index 10 is OPR_NAME. Turning the label into a tag by text rules would miss this
        ' section.
        TurnStartProgramSectionList(10) = "Oper Name"
        TurnStartProgramSectionList(11) = "Rear Error"
        TurnStartProgramSectionList(12) = "Front Error"
        ' The sync-code entries come in pairs, plain and Multi. The plain tag is a prefix of the
        ' Multi one, so ":SECTION=ADD_REAR_SYNC_CODE" is also found by a substring search inside
        ' ":SECTION=ADD_REAR_SYNC_CODE_MULTI".
        TurnStartProgramSectionList(13) = "Add Rear Sync Code"
        TurnStartProgramSectionList(14) = "Add Rear Sync Code Multi"
        TurnStartProgramSectionList(15) = "Add Front Sync Code"
        TurnStartProgramSectionList(16) = "Add Front Sync Code Multi"

        ' Fourteen tool-change labels in two groups of seven. Indexes 1 to 7 are the Init forms
        ' and 8 to 14 the Sub forms, with the variants in the same order in both groups, so Sub
        ' index = Init index + 7. For example, 2 "Front" maps to 9 "Sub Tool Change Lathe Front".
        TurnToolChangeSectionList(1) = "Init Tool Change Lathe"
        TurnToolChangeSectionList(2) = "Init Tool Change Lathe Front"
        TurnToolChangeSectionList(3) = "Init Preload Tool Change Lathe"
        TurnToolChangeSectionList(4) = "Init Tool Change Lathe Rear1"
        TurnToolChangeSectionList(5) = "Init Tool Change Lathe Rear2"
        TurnToolChangeSectionList(6) = "Init Tool Change Lathe Front1"
        TurnToolChangeSectionList(7) = "Init Tool Change Lathe Front2"
        TurnToolChangeSectionList(8) = "Sub Tool Change Lathe"
        TurnToolChangeSectionList(9) = "Sub Tool Change Lathe Front"
        TurnToolChangeSectionList(10) = "Sub Preload Tool Change Lathe"
        TurnToolChangeSectionList(11) = "Sub Tool Change Lathe Rear1"
        TurnToolChangeSectionList(12) = "Sub Tool Change Lathe Rear2"
        TurnToolChangeSectionList(13) = "Sub Tool Change Lathe Front1"
        TurnToolChangeSectionList(14) = "Sub Tool Change Lathe Front2"

        ' Eleven rapid-move labels. Their order is not grouped by axis: the X and Z forms of
        ' "Rapid Move Lathe" sit at 6 and 7, the From TC forms at 8 and 9, and the To Tool Change
        ' X and Z forms at 10 and 11.
        TurnRapidMoveSectionList(1) = "Rapid Pullout X Move Lathe"
        TurnRapidMoveSectionList(2) = "Rapid Pullout Z Move Lathe"
        TurnRapidMoveSectionList(3) = "Rapid To Tool Change Lathe"
        ' The tag for this entry, ":SECTION=RAPID_MOVE_LATHE", is a prefix of the tags at indexes
        ' 6, 7, 8 and 9. A StartsWith or Contains test against a line such as
        ' ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC" would also match index 4, so only a whole-line
        ' comparison tells them apart.
        TurnRapidMoveSectionList(4) = "Rapid Move Lathe"
        TurnRapidMoveSectionList(5) = "Rapid From Tool Change Lathe"
        TurnRapidMoveSectionList(6) = "Rapid Move Lathe X"
        TurnRapidMoveSectionList(7) = "Rapid Move Lathe Z"
        TurnRapidMoveSectionList(8) = "Rapid Move Lathe X From TC"
        TurnRapidMoveSectionList(9) = "Rapid Move Lathe Z From TC"
        TurnRapidMoveSectionList(10) = "Rapid To Tool Change Lathe X"
        TurnRapidMoveSectionList(11) = "Rapid To Tool Change Lathe Z"

        ' Ten feed-move labels in five pairs. Each odd index is a move and the next even index is
        ' its Baxis form, e.g. 3 "Line Move Lathe" and 4 "Line Move Lathe Baxis", so Baxis index =
        ' plain index + 1.
        TurnFeedMoveSectionList(1) = "Line Leadin Move Lathe"
        TurnFeedMoveSectionList(2) = "Line Leadin Move Lathe Baxis"
        TurnFeedMoveSectionList(3) = "Line Move Lathe"
        TurnFeedMoveSectionList(4) = "Line Move Lathe Baxis"
        TurnFeedMoveSectionList(5) = "Line Leadout Move Lathe"
        TurnFeedMoveSectionList(6) = "Line Leadout Move Lathe Baxis"
        TurnFeedMoveSectionList(7) = "Arc Move Lathe"
        TurnFeedMoveSectionList(8) = "Arc Move Lathe Baxis"
        TurnFeedMoveSectionList(9) = "Radius Move Lathe"
        TurnFeedMoveSectionList(10) = "Radius Move Lathe Baxis"

        ' Eleven canned-cycle labels. "End Boundary" at index 3 has no Canned prefix in its label
        ' or its tag, END_BOUNDARY, but belongs to this category by position.
        TurnCannedCycleSectionList(1) = "Canned Rough ID OD"
        TurnCannedCycleSectionList(2) = "Canned Rough Face"
        TurnCannedCycleSectionList(3) = "End Boundary"
        TurnCannedCycleSectionList(4) = "Canned X Position"
        TurnCannedCycleSectionList(5) = "Canned Z Position"
        TurnCannedCycleSectionList(6) = "Canned Threading"
        TurnCannedCycleSectionList(7) = "Canned Drilling Single"
        TurnCannedCycleSectionList(8) = "Canned Drilling Multiple"
        TurnCannedCycleSectionList(9) = "Canned Pecking Multiple Pullout"
        TurnCannedCycleSectionList(10) = "Canned Drilling Cycle"
        TurnCannedCycleSectionList(11) = "Canned Tapping Cycle"

        ' Seven system-cycle labels. Several tags are shortened from their labels: "System
        ' Threading" becomes SYS_THREADING and "First Multiple Threading" becomes
        ' FIRST_MULT_THREADING, again showing that only the index links a label to its tag.
        TurnSystemCycleSectionList(1) = "System Threading"
        TurnSystemCycleSectionList(2) = "First Multiple Threading"
        TurnSystemCycleSectionList(3) = "Multiple Threading"
        TurnSystemCycleSectionList(4) = "First System Drilling"
        TurnSystemCycleSectionList(5) = "System Drilling"
        ' This system-cycle entry's tag, TAPPING_CYCLE, is a tail of both CANNED_TAPPING_CYCLE in
        ' the canned list and SYS_TAPPING_CYCLE at index 7. A Contains search for
        ' ":SECTION=TAPPING_CYCLE" will not match those, because of the prefix, but a search for
        ' "TAPPING_CYCLE" alone matches all three.
        TurnSystemCycleSectionList(6) = "Tapping Cycle"
        TurnSystemCycleSectionList(7) = "System Tapping Cycle"

        ' Fourteen miscellaneous labels, the same count as the tool-change list but with no
        ' pairing rule. Each index stands alone.
        TurnMiscSectionList(1) = "Bar Feeder"
        TurnMiscSectionList(2) = "Bar Puller"
        TurnMiscSectionList(3) = "Tail Stock In"
        TurnMiscSectionList(4) = "Tail Stock Out"
        TurnMiscSectionList(5) = "Cancel Tool"
        TurnMiscSectionList(6) = "Absolute Preset"
        TurnMiscSectionList(7) = "Cancel Lathe"
        TurnMiscSectionList(8) = "Return From Lathe"
        TurnMiscSectionList(9) = "Change CSS"
        TurnMiscSectionList(10) = "Change Direct RPM"
        TurnMiscSectionList(11) = "Shift Offset Primary"
        TurnMiscSectionList(12) = "Shift Offset Secondary"
        TurnMiscSectionList(13) = "Output Dwell"
        TurnMiscSectionList(14) = "Change Speed"

        ' Only the first header of the whole catalogue opens with a comment line of dashes. Every
        ' other header opens with a bare "*", so START_OF_TAPE stands out as the start of the
        ' section listing. The result is two CRLF-terminated lines: the dashed comment, then
        ' ":SECTION=START_OF_TAPE".
        TurnStartProgramSectionName(1) = "*------------------------------" & vbCrLf & _
            ":SECTION=START_OF_TAPE" _
            & vbCrLf
        ' Standard header shape used from here on: "*" & vbCrLf & tag & vbCrLf, where tag is the
        ' matching Actual entry. For example, with the 27-character ":SECTION=START_OF_TAPE_REAR"
        ' the block is 1 + 2 + 27 + 2 = 32 characters long.
        TurnStartProgramSectionName(2) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR" _
            & vbCrLf
        TurnStartProgramSectionName(3) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT" _
            & vbCrLf
        TurnStartProgramSectionName(4) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR1" _
            & vbCrLf
        TurnStartProgramSectionName(5) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR2" _
            & vbCrLf
        TurnStartProgramSectionName(6) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT1" _
            & vbCrLf
        TurnStartProgramSectionName(7) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT2" _
            & vbCrLf
        TurnStartProgramSectionName(8) = "*" & vbCrLf & _
            ":SECTION=START_MULTIPLE_PROGRAMS" _
            & vbCrLf
        TurnStartProgramSectionName(9) = "*" & vbCrLf & _
            ":SECTION=BLANK_LINE" _
            & vbCrLf
        TurnStartProgramSectionName(10) = "*" & vbCrLf & _
            ":SECTION=OPR_NAME" _
            & vbCrLf
        TurnStartProgramSectionName(11) = "*" & vbCrLf & _
            ":SECTION=REAR_ERROR" _
            & vbCrLf
        TurnStartProgramSectionName(12) = "*" & vbCrLf & _
            ":SECTION=FRONT_ERROR" _
            & vbCrLf
        TurnStartProgramSectionName(13) = "*" & vbCrLf & _
            ":SECTION=ADD_REAR_SYNC_CODE" _
            & vbCrLf
        TurnStartProgramSectionName(14) = "*" & vbCrLf & _
            ":SECTION=ADD_REAR_SYNC_CODE_MULTI" _
            & vbCrLf
        TurnStartProgramSectionName(15) = "*" & vbCrLf & _
            ":SECTION=ADD_FRONT_SYNC_CODE" _
            & vbCrLf
        TurnStartProgramSectionName(16) = "*" & vbCrLf & _
            ":SECTION=ADD_FRONT_SYNC_CODE_MULTI" _
            & vbCrLf

        ' Tool-change headers follow the same Init block 1 to 7, Sub block 8 to 14 layout as their
        ' labels, so each index points at the same section in all four arrays.
        TurnToolChangeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" _
            & vbCrLf
        TurnToolChangeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR1" _
            & vbCrLf
        TurnToolChangeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR2" _
            & vbCrLf
        TurnToolChangeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1" _
            & vbCrLf
        TurnToolChangeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2" _
            & vbCrLf
        TurnToolChangeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeSectionName(9) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" _
            & vbCrLf
        TurnToolChangeSectionName(10) = "*" & vbCrLf & _
            ":SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeSectionName(11) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR1" _
            & vbCrLf
        TurnToolChangeSectionName(12) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR2" _
            & vbCrLf
        TurnToolChangeSectionName(13) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1" _
            & vbCrLf
        TurnToolChangeSectionName(14) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2" _
            & vbCrLf

        ' Rapid-move headers. The X_FROM_TC and Z_FROM_TC tags at 8 and 9 keep the TC short form
        ' used in the labels.
        TurnRapidMoveSectionName(1) = "*" & vbCrLf & _
            ":SECTION=RAPID_PULLOUT_X_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveSectionName(2) = "*" & vbCrLf & _
            ":SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveSectionName(3) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnRapidMoveSectionName(4) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveSectionName(5) = "*" & vbCrLf & _
            ":SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnRapidMoveSectionName(6) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_X" _
            & vbCrLf
        TurnRapidMoveSectionName(7) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_Z" _
            & vbCrLf
        TurnRapidMoveSectionName(8) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC" _
            & vbCrLf
        TurnRapidMoveSectionName(9) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_Z_FROM_TC" _
            & vbCrLf
        TurnRapidMoveSectionName(10) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X" _
            & vbCrLf
        TurnRapidMoveSectionName(11) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z" _
            & vbCrLf

        ' Feed-move headers, keeping the odd plain and even BAXIS pairing of the labels.
        TurnFeedMoveSectionName(1) = "*" & vbCrLf & _
            ":SECTION=LINE_LEADIN_MOVE_LATHE" _
            & vbCrLf
        TurnFeedMoveSectionName(2) = "*" & vbCrLf & _
            ":SECTION=LINE_LEADIN_MOVE_LATHE_BAXIS" _
            & vbCrLf
        TurnFeedMoveSectionName(3) = "*" & vbCrLf & _
            ":SECTION=LINE_MOVE_LATHE" _
            & vbCrLf
        TurnFeedMoveSectionName(4) = "*" & vbCrLf & _
            ":SECTION=LINE_MOVE_LATHE_BAXIS" _
            & vbCrLf
        ' The wider indentation and the differing line-continuation splits in this block change
        ' only the source layout. Each string still joins to "*", CRLF, the tag and CRLF.
        TurnFeedMoveSectionName(5) = "*" & vbCrLf & _
             ":SECTION=LINE_LEADOUT_MOVE_LATHE" _
             & vbCrLf
        TurnFeedMoveSectionName(6) = "*" & vbCrLf & _
         ":SECTION=LINE_LEADOUT_MOVE_LATHE_BAXIS" _
         & vbCrLf
        ' Written as one continued statement instead of three lines, but built the same way as the
        ' entries above, with the trailing vbCrLf on the tag line.
        TurnFeedMoveSectionName(7) = "*" & vbCrLf & _
            ":SECTION=ARC_MOVE_LATHE" & vbCrLf
        TurnFeedMoveSectionName(8) = "*" & vbCrLf & _
             ":SECTION=ARC_MOVE_LATHE_BAXIS" & vbCrLf
        TurnFeedMoveSectionName(9) = "*" & vbCrLf & _
             ":SECTION=RADIUS_MOVE_LATHE" _
             & vbCrLf
        TurnFeedMoveSectionName(10) = "*" & vbCrLf & _
             ":SECTION=RADIUS_MOVE_LATHE_BAXIS" _
             & vbCrLf

        ' Canned-cycle headers, indexes 1 to 11 matching the canned labels, including END_BOUNDARY
        ' at 3.
        TurnCannedCycleSectionName(1) = "*" & vbCrLf & _
            ":SECTION=CANNED_ROUGH_ID_OD" & vbCrLf
        TurnCannedCycleSectionName(2) = "*" & vbCrLf & _
            ":SECTION=CANNED_ROUGH_FACE" & vbCrLf
        TurnCannedCycleSectionName(3) = "*" & vbCrLf & _
            ":SECTION=END_BOUNDARY" & vbCrLf
        TurnCannedCycleSectionName(4) = "*" & vbCrLf & _
            ":SECTION=CANNED_X_POSITION" & vbCrLf
        TurnCannedCycleSectionName(5) = "*" & vbCrLf & _
            ":SECTION=CANNED_Z_POSITION" & vbCrLf
        TurnCannedCycleSectionName(6) = "*" & vbCrLf & _
            ":SECTION=CANNED_THREADING" & vbCrLf
        TurnCannedCycleSectionName(7) = "*" & vbCrLf & _
            ":SECTION=CANNED_DRILLING_SINGLE" & vbCrLf
        TurnCannedCycleSectionName(8) = "*" & vbCrLf & _
            ":SECTION=CANNED_DRILLING_MULTIPLE" & vbCrLf
        TurnCannedCycleSectionName(9) = "*" & vbCrLf & _
             ":SECTION=CANNED_PECKING_MULTIPLE_PULLOUT" _
             & vbCrLf
        TurnCannedCycleSectionName(10) = "*" & vbCrLf & _
             ":SECTION=CANNED_DRILLING_CYCLE" & vbCrLf
        TurnCannedCycleSectionName(11) = "*" & vbCrLf & _
             ":SECTION=CANNED_TAPPING_CYCLE" & vbCrLf

        ' System-cycle headers use the shortened SYS_ and MULT_ forms. The tag text here must
        ' match the Actual entries character for character, since both arrays are filled
        ' independently with literals.
        TurnSystemCycleSectionName(1) = "*" & vbCrLf & _
            ":SECTION=SYS_THREADING" & vbCrLf
        TurnSystemCycleSectionName(2) = "*" & vbCrLf & _
            ":SECTION=FIRST_MULT_THREADING" & vbCrLf
        TurnSystemCycleSectionName(3) = "*" & vbCrLf & _
            ":SECTION=MULT_THREADING" & vbCrLf
        TurnSystemCycleSectionName(4) = "*" & vbCrLf & _
             ":SECTION=FIRST_SYS_DRILLING" & vbCrLf
        TurnSystemCycleSectionName(5) = "*" & vbCrLf & _
             ":SECTION=SYS_DRILLING" & vbCrLf
        TurnSystemCycleSectionName(6) = "*" & vbCrLf & _
             ":SECTION=TAPPING_CYCLE" & vbCrLf
        TurnSystemCycleSectionName(7) = "*" & vbCrLf & _
             ":SECTION=SYS_TAPPING_CYCLE" & vbCrLf

        ' Miscellaneous headers. As with every category, any change to a tag here has to be
        ' repeated in the NoCode and Actual entries of the same index.
        TurnMiscSectionName(1) = "*" & vbCrLf & _
             ":SECTION=BAR_FEEDER" & vbCrLf
        TurnMiscSectionName(2) = "*" & vbCrLf & _
            ":SECTION=BAR_PULLER" & vbCrLf
        TurnMiscSectionName(3) = "*" & vbCrLf & _
            ":SECTION=TAIL_STOCK_IN" & vbCrLf
        TurnMiscSectionName(4) = "*" & vbCrLf & _
            ":SECTION=TAIL_STOCK_OUT" & vbCrLf
        TurnMiscSectionName(5) = "*" & vbCrLf & _
            ":SECTION=CANCEL_TOOL" & vbCrLf
        TurnMiscSectionName(6) = "*" & vbCrLf & _
            ":SECTION=ABSOLUTE_PRESET" & vbCrLf
        TurnMiscSectionName(7) = "*" & vbCrLf & _
            ":SECTION=CANCEL_LATHE" & vbCrLf
        TurnMiscSectionName(8) = "*" & vbCrLf & _
            ":SECTION=RETURN_FROM_LATHE" & vbCrLf
        TurnMiscSectionName(9) = "*" & vbCrLf & _
            ":SECTION=CHANGE_CSS" & vbCrLf
        TurnMiscSectionName(10) = "*" & vbCrLf & _
            ":SECTION=CHANGE_DIRECT_RPM" & vbCrLf
        TurnMiscSectionName(11) = "*" & vbCrLf & _
             ":SECTION=SHIFT_OFFSET_PRIMARY" & vbCrLf
        TurnMiscSectionName(12) = "*" & vbCrLf & _
             ":SECTION=SHIFT_OFFSET_SECONDARY" & vbCrLf
        TurnMiscSectionName(13) = "*" & vbCrLf & _
             ":SECTION=OUTPUT_DWELL" & vbCrLf
        TurnMiscSectionName(14) = "*" & vbCrLf & _
             ":SECTION=CHANGE_SPEED" & vbCrLf

        ' NoCode start-of-program headers copy the Name headers exactly, dashed first line
        ' included, so for every category and index the NoCode entry equals the Name entry.
        ' Changing one of them without the other makes the two arrays differ.
        TurnStartProgramNoCodeSectionName(1) = "*------------------------------" & vbCrLf & _
            ":SECTION=START_OF_TAPE" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR1" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_REAR2" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT1" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=START_OF_TAPE_FRONT2" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=START_MULTIPLE_PROGRAMS" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(9) = "*" & vbCrLf & _
            ":SECTION=BLANK_LINE" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(10) = "*" & vbCrLf & _
            ":SECTION=OPR_NAME" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(11) = "*" & vbCrLf & _
            ":SECTION=REAR_ERROR" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(12) = "*" & vbCrLf & _
            ":SECTION=FRONT_ERROR" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(13) = "*" & vbCrLf & _
            ":SECTION=ADD_REAR_SYNC_CODE" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(14) = "*" & vbCrLf & _
            ":SECTION=ADD_REAR_SYNC_CODE_MULTI" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(15) = "*" & vbCrLf & _
            ":SECTION=ADD_FRONT_SYNC_CODE" _
            & vbCrLf
        TurnStartProgramNoCodeSectionName(16) = "*" & vbCrLf & _
            ":SECTION=ADD_FRONT_SYNC_CODE_MULTI" _
            & vbCrLf

        ' NoCode tool-change headers, identical to the Name entries at the same indexes 1 to 14.
        TurnToolChangeNoCodeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR1" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR2" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(9) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(10) = "*" & vbCrLf & _
            ":SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(11) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR1" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(12) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR2" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(13) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1" _
            & vbCrLf
        TurnToolChangeNoCodeSectionName(14) = "*" & vbCrLf & _
            ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2" _
            & vbCrLf

        ' NoCode rapid-move headers, identical to the Name entries at indexes 1 to 11.
        TurnRapidMoveNoCodeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=RAPID_PULLOUT_X_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_X" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_Z" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(9) = "*" & vbCrLf & _
            ":SECTION=RAPID_MOVE_LATHE_Z_FROM_TC" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(10) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X" _
            & vbCrLf
        TurnRapidMoveNoCodeSectionName(11) = "*" & vbCrLf & _
            ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z" _
            & vbCrLf

        ' NoCode feed-move headers, identical to the Name entries at indexes 1 to 10.
        TurnFeedMoveNoCodeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=LINE_LEADIN_MOVE_LATHE" _
            & vbCrLf
        TurnFeedMoveNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=LINE_LEADIN_MOVE_LATHE_BAXIS" _
            & vbCrLf
        TurnFeedMoveNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=LINE_MOVE_LATHE" _
            & vbCrLf
        TurnFeedMoveNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=LINE_MOVE_LATHE_BAXIS" _
            & vbCrLf
        ' Same values as the Name entries for these indexes. The uneven indentation here affects
        ' only the source layout, not the strings.
        TurnFeedMoveNoCodeSectionName(5) = "*" & vbCrLf & _
             ":SECTION=LINE_LEADOUT_MOVE_LATHE" _
             & vbCrLf
        TurnFeedMoveNoCodeSectionName(6) = "*" & vbCrLf & _
         ":SECTION=LINE_LEADOUT_MOVE_LATHE_BAXIS" _
         & vbCrLf
        TurnFeedMoveNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=ARC_MOVE_LATHE" & vbCrLf
        TurnFeedMoveNoCodeSectionName(8) = "*" & vbCrLf & _
             ":SECTION=ARC_MOVE_LATHE_BAXIS" & vbCrLf
        TurnFeedMoveNoCodeSectionName(9) = "*" & vbCrLf & _
             ":SECTION=RADIUS_MOVE_LATHE" _
             & vbCrLf
        TurnFeedMoveNoCodeSectionName(10) = "*" & vbCrLf & _
             ":SECTION=RADIUS_MOVE_LATHE_BAXIS" _
             & vbCrLf

        ' NoCode canned-cycle headers, identical to the Name entries at indexes 1 to 11.
        TurnCannedCycleNoCodeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=CANNED_ROUGH_ID_OD" & vbCrLf
        TurnCannedCycleNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=CANNED_ROUGH_FACE" & vbCrLf
        TurnCannedCycleNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=END_BOUNDARY" & vbCrLf
        TurnCannedCycleNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=CANNED_X_POSITION" & vbCrLf
        TurnCannedCycleNoCodeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=CANNED_Z_POSITION" & vbCrLf
        TurnCannedCycleNoCodeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=CANNED_THREADING" & vbCrLf
        TurnCannedCycleNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=CANNED_DRILLING_SINGLE" & vbCrLf
        TurnCannedCycleNoCodeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=CANNED_DRILLING_MULTIPLE" & vbCrLf
        TurnCannedCycleNoCodeSectionName(9) = "*" & vbCrLf & _
             ":SECTION=CANNED_PECKING_MULTIPLE_PULLOUT" _
             & vbCrLf
        TurnCannedCycleNoCodeSectionName(10) = "*" & vbCrLf & _
             ":SECTION=CANNED_DRILLING_CYCLE" & vbCrLf
        TurnCannedCycleNoCodeSectionName(11) = "*" & vbCrLf & _
             ":SECTION=CANNED_TAPPING_CYCLE" & vbCrLf

        ' NoCode system-cycle headers, identical to the Name entries at indexes 1 to 7.
        TurnSystemCycleNoCodeSectionName(1) = "*" & vbCrLf & _
            ":SECTION=SYS_THREADING" & vbCrLf
        TurnSystemCycleNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=FIRST_MULT_THREADING" & vbCrLf
        TurnSystemCycleNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=MULT_THREADING" & vbCrLf
        TurnSystemCycleNoCodeSectionName(4) = "*" & vbCrLf & _
             ":SECTION=FIRST_SYS_DRILLING" & vbCrLf
        TurnSystemCycleNoCodeSectionName(5) = "*" & vbCrLf & _
             ":SECTION=SYS_DRILLING" & vbCrLf
        TurnSystemCycleNoCodeSectionName(6) = "*" & vbCrLf & _
             ":SECTION=TAPPING_CYCLE" & vbCrLf
        TurnSystemCycleNoCodeSectionName(7) = "*" & vbCrLf & _
             ":SECTION=SYS_TAPPING_CYCLE" & vbCrLf

        ' NoCode miscellaneous headers, identical to the Name entries at indexes 1 to 14.
        TurnMiscNoCodeSectionName(1) = "*" & vbCrLf & _
             ":SECTION=BAR_FEEDER" & vbCrLf
        TurnMiscNoCodeSectionName(2) = "*" & vbCrLf & _
            ":SECTION=BAR_PULLER" & vbCrLf
        TurnMiscNoCodeSectionName(3) = "*" & vbCrLf & _
            ":SECTION=TAIL_STOCK_IN" & vbCrLf
        TurnMiscNoCodeSectionName(4) = "*" & vbCrLf & _
            ":SECTION=TAIL_STOCK_OUT" & vbCrLf
        TurnMiscNoCodeSectionName(5) = "*" & vbCrLf & _
            ":SECTION=CANCEL_TOOL" & vbCrLf
        TurnMiscNoCodeSectionName(6) = "*" & vbCrLf & _
            ":SECTION=ABSOLUTE_PRESET" & vbCrLf
        TurnMiscNoCodeSectionName(7) = "*" & vbCrLf & _
            ":SECTION=CANCEL_LATHE" & vbCrLf
        TurnMiscNoCodeSectionName(8) = "*" & vbCrLf & _
            ":SECTION=RETURN_FROM_LATHE" & vbCrLf
        TurnMiscNoCodeSectionName(9) = "*" & vbCrLf & _
            ":SECTION=CHANGE_CSS" & vbCrLf
        TurnMiscNoCodeSectionName(10) = "*" & vbCrLf & _
            ":SECTION=CHANGE_DIRECT_RPM" & vbCrLf
        TurnMiscNoCodeSectionName(11) = "*" & vbCrLf & _
             ":SECTION=SHIFT_OFFSET_PRIMARY" & vbCrLf
        TurnMiscNoCodeSectionName(12) = "*" & vbCrLf & _
             ":SECTION=SHIFT_OFFSET_SECONDARY" & vbCrLf
        TurnMiscNoCodeSectionName(13) = "*" & vbCrLf & _
             ":SECTION=OUTPUT_DWELL" & vbCrLf
        TurnMiscNoCodeSectionName(14) = "*" & vbCrLf & _
             ":SECTION=CHANGE_SPEED" & vbCrLf

        ' Actual tags are the second line of each Name block with no line breaks. For every index,
        ' Name equals "*" & vbCrLf & Actual & vbCrLf, with the one exception of index 1 here,
        ' whose first line is the dashed comment. The bare START_OF_TAPE tag is also a prefix of
        ' the six REAR and FRONT tags that follow it.
        TurnStartProgramSectionActual(1) = ":SECTION=START_OF_TAPE"
        TurnStartProgramSectionActual(2) = ":SECTION=START_OF_TAPE_REAR"
        TurnStartProgramSectionActual(3) = ":SECTION=START_OF_TAPE_FRONT"
        TurnStartProgramSectionActual(4) = ":SECTION=START_OF_TAPE_REAR1"
        TurnStartProgramSectionActual(5) = ":SECTION=START_OF_TAPE_REAR2"
        TurnStartProgramSectionActual(6) = ":SECTION=START_OF_TAPE_FRONT1"
        TurnStartProgramSectionActual(7) = ":SECTION=START_OF_TAPE_FRONT2"
        TurnStartProgramSectionActual(8) = ":SECTION=START_MULTIPLE_PROGRAMS"
        TurnStartProgramSectionActual(9) = ":SECTION=BLANK_LINE"
        TurnStartProgramSectionActual(10) = ":SECTION=OPR_NAME"
        TurnStartProgramSectionActual(11) = ":SECTION=REAR_ERROR"
        TurnStartProgramSectionActual(12) = ":SECTION=FRONT_ERROR"
        TurnStartProgramSectionActual(13) = ":SECTION=ADD_REAR_SYNC_CODE"
        TurnStartProgramSectionActual(14) = ":SECTION=ADD_REAR_SYNC_CODE_MULTI"
        TurnStartProgramSectionActual(15) = ":SECTION=ADD_FRONT_SYNC_CODE"
        TurnStartProgramSectionActual(16) = ":SECTION=ADD_FRONT_SYNC_CODE_MULTI"

        ' Tool-change tags. INIT_TOOL_CHANGE_LATHE at 1 is a prefix of the tags at 2, 4, 5, 6 and
        ' 7, and SUB_TOOL_CHANGE_LATHE at 8 is a prefix of those at 9, 11, 12, 13 and 14. A match
        ' on these needs whole-line equality.
        TurnToolChangeSectionActual(1) = ":SECTION=INIT_TOOL_CHANGE_LATHE"
        TurnToolChangeSectionActual(2) = ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT"
        TurnToolChangeSectionActual(3) = ":SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE"
        TurnToolChangeSectionActual(4) = ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR1"
        TurnToolChangeSectionActual(5) = ":SECTION=INIT_TOOL_CHANGE_LATHE_REAR2"
        TurnToolChangeSectionActual(6) = ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT1"
        TurnToolChangeSectionActual(7) = ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT2"
        TurnToolChangeSectionActual(8) = ":SECTION=SUB_TOOL_CHANGE_LATHE"
        TurnToolChangeSectionActual(9) = ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT"
        TurnToolChangeSectionActual(10) = ":SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE"
        TurnToolChangeSectionActual(11) = ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR1"
        TurnToolChangeSectionActual(12) = ":SECTION=SUB_TOOL_CHANGE_LATHE_REAR2"
        TurnToolChangeSectionActual(13) = ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT1"
        TurnToolChangeSectionActual(14) = ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT2"

        ' Rapid-move tags, in the same order as the labels and headers. Index 4 is the shared
        ' prefix noted above, and RAPID_TO_TOOL_CHANGE_LATHE at 3 is likewise a prefix of the X
        ' and Z forms at 10 and 11.
        TurnRapidMoveSectionActual(1) = ":SECTION=RAPID_PULLOUT_X_MOVE_LATHE"
        TurnRapidMoveSectionActual(2) = ":SECTION=RAPID_PULLOUT_Z_MOVE_LATHE"
        TurnRapidMoveSectionActual(3) = ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE"
        TurnRapidMoveSectionActual(4) = ":SECTION=RAPID_MOVE_LATHE"
        TurnRapidMoveSectionActual(5) = ":SECTION=RAPID_FROM_TOOL_CHANGE_LATHE"
        TurnRapidMoveSectionActual(6) = ":SECTION=RAPID_MOVE_LATHE_X"
        TurnRapidMoveSectionActual(7) = ":SECTION=RAPID_MOVE_LATHE_Z"
        TurnRapidMoveSectionActual(8) = ":SECTION=RAPID_MOVE_LATHE_X_FROM_TC"
        TurnRapidMoveSectionActual(9) = ":SECTION=RAPID_MOVE_LATHE_Z_FROM_TC"
        TurnRapidMoveSectionActual(10) = ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_X"
        TurnRapidMoveSectionActual(11) = ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE_Z"

        ' Feed-move tags. Each plain tag at an odd index is a prefix of the BAXIS tag at the next
        ' index, e.g. ":SECTION=ARC_MOVE_LATHE" at 7 and ":SECTION=ARC_MOVE_LATHE_BAXIS" at 8.
        TurnFeedMoveSectionActual(1) = ":SECTION=LINE_LEADIN_MOVE_LATHE"
        TurnFeedMoveSectionActual(2) = ":SECTION=LINE_LEADIN_MOVE_LATHE_BAXIS"
        TurnFeedMoveSectionActual(3) = ":SECTION=LINE_MOVE_LATHE"
        TurnFeedMoveSectionActual(4) = ":SECTION=LINE_MOVE_LATHE_BAXIS"
        TurnFeedMoveSectionActual(5) = ":SECTION=LINE_LEADOUT_MOVE_LATHE"
        TurnFeedMoveSectionActual(6) = ":SECTION=LINE_LEADOUT_MOVE_LATHE_BAXIS"
        TurnFeedMoveSectionActual(7) = ":SECTION=ARC_MOVE_LATHE"
        TurnFeedMoveSectionActual(8) = ":SECTION=ARC_MOVE_LATHE_BAXIS"
        TurnFeedMoveSectionActual(9) = ":SECTION=RADIUS_MOVE_LATHE"
        TurnFeedMoveSectionActual(10) = ":SECTION=RADIUS_MOVE_LATHE_BAXIS"

        ' Canned-cycle tags, matching the labels and headers by index 1 to 11.
        TurnCannedCycleSectionActual(1) = ":SECTION=CANNED_ROUGH_ID_OD"
        TurnCannedCycleSectionActual(2) = ":SECTION=CANNED_ROUGH_FACE"
        TurnCannedCycleSectionActual(3) = ":SECTION=END_BOUNDARY"
        TurnCannedCycleSectionActual(4) = ":SECTION=CANNED_X_POSITION"
        TurnCannedCycleSectionActual(5) = ":SECTION=CANNED_Z_POSITION"
        TurnCannedCycleSectionActual(6) = ":SECTION=CANNED_THREADING"
        TurnCannedCycleSectionActual(7) = ":SECTION=CANNED_DRILLING_SINGLE"
        TurnCannedCycleSectionActual(8) = ":SECTION=CANNED_DRILLING_MULTIPLE"
        TurnCannedCycleSectionActual(9) = ":SECTION=CANNED_PECKING_MULTIPLE_PULLOUT"
        TurnCannedCycleSectionActual(10) = ":SECTION=CANNED_DRILLING_CYCLE"
        TurnCannedCycleSectionActual(11) = ":SECTION=CANNED_TAPPING_CYCLE"

        ' System-cycle tags. SYS_DRILLING at 5 is the tail of FIRST_SYS_DRILLING at 4, and
        ' MULT_THREADING at 3 the tail of FIRST_MULT_THREADING at 2. With the ":SECTION=" prefix
        ' in place these do not match each other by Contains.
        TurnSystemCycleSectionActual(1) = ":SECTION=SYS_THREADING"
        TurnSystemCycleSectionActual(2) = ":SECTION=FIRST_MULT_THREADING"
        TurnSystemCycleSectionActual(3) = ":SECTION=MULT_THREADING"
        TurnSystemCycleSectionActual(4) = ":SECTION=FIRST_SYS_DRILLING"
        TurnSystemCycleSectionActual(5) = ":SECTION=SYS_DRILLING"
        TurnSystemCycleSectionActual(6) = ":SECTION=TAPPING_CYCLE"
        TurnSystemCycleSectionActual(7) = ":SECTION=SYS_TAPPING_CYCLE"

        ' Miscellaneous tags, indexes 1 to 14. Here no tag is a prefix of another, so index 15
        ' onward stays empty from the clearing pass, as does every slot past each category's last
        ' entry.
        TurnMiscSectionActual(1) = ":SECTION=BAR_FEEDER"
        TurnMiscSectionActual(2) = ":SECTION=BAR_PULLER"
        TurnMiscSectionActual(3) = ":SECTION=TAIL_STOCK_IN"
        TurnMiscSectionActual(4) = ":SECTION=TAIL_STOCK_OUT"
        TurnMiscSectionActual(5) = ":SECTION=CANCEL_TOOL"
        TurnMiscSectionActual(6) = ":SECTION=ABSOLUTE_PRESET"
        TurnMiscSectionActual(7) = ":SECTION=CANCEL_LATHE"
        TurnMiscSectionActual(8) = ":SECTION=RETURN_FROM_LATHE"
        TurnMiscSectionActual(9) = ":SECTION=CHANGE_CSS"
        TurnMiscSectionActual(10) = ":SECTION=CHANGE_DIRECT_RPM"
        TurnMiscSectionActual(11) = ":SECTION=SHIFT_OFFSET_PRIMARY"
        TurnMiscSectionActual(12) = ":SECTION=SHIFT_OFFSET_SECONDARY"
        TurnMiscSectionActual(13) = ":SECTION=OUTPUT_DWELL"
        ' Last entry filled. After this line all 28 arrays hold their defaults, and slots from
        ' each category's count plus one up to 50 hold the empty string.
        TurnMiscSectionActual(14) = ":SECTION=CHANGE_SPEED"

    End Sub

#End Region
End Class
