Partial Public Class frmPostConfig
    Inherits Form

#Region "Mill Section Arrays"

    ''' <summary>
    ''' Fills eight families of mill section tables: tool change, rapid move, feed move, rapid
    ''' drill, canned cycle, misc, sub-spindle and probe. Each family has four parallel arrays:
    ''' display text (…SectionList), a full header block (…SectionName), a second header block
    ''' (…NoCodeSectionName) and the bare ":SECTION=" line (…SectionActual). Within a family, one
    ''' index names the same section in all four arrays. Adding, removing or reordering an entry
    ''' means editing all four at the same index and shifting every later index in each of them.
    ''' Otherwise the label a user picks and the header that is written refer to different sections.
    ''' Every call overwrites these arrays with the defaults below, so values placed in them earlier
    ''' are lost.
    ''' </summary>
    Sub MillSectionArrays()
        ' Only the clearing loop uses X. Every assignment after it writes a literal index, so the
        ' formulas in these comments, such as block start = 33 + 7 * (mode - 1), describe where
        ' the literals sit, not code that computes them. The List, Name, NoCode and Actual arrays
        ' of a family stay in step only because the same literal appears in all four. Moving one
        ' entry means editing four literals by hand. For the tool-change family the two
        ' start-program arrays also mirror the same twelve positions.
        Dim X As Integer
        ' The loop writes indices 1 through 200 of the 32 List, Name, NoCode and Actual arrays.
        ' Each of those arrays therefore needs an upper bound of at least 200, or the first
        ' out-of-range write throws IndexOutOfRangeException before any default is set. Index 0 is
        ' never written, so all of these tables are used 1-based. Clearing first means every slot
        ' past a family's last filled index reads "" rather than Nothing or text left from an
        ' earlier call. For tool changes that is slots 13 to 200; for rapid moves, the largest
        ' family, it is 138 to 200.
        For X = 1 To 200
            ' The List arrays are cleared in the order tool change, rapid move, feed move, canned
            ' cycle, rapid drill, misc, sub-spindle, probe. The filling code below handles rapid
            ' drill before canned cycle. Order inside one pass has no effect on the result,
            ' because each statement writes a different array at the same X. If any of these
            ' arrays is declared with an upper bound above 200, its slots past 200 lie outside the
            ' loop and keep whatever they held before the call.
            MillToolChangeSectionList(X) = ""
            ' Each family is filled without gaps from index 1, so its first "" slot sits at its
            ' count plus one. That is 13 for tool changes, 138 for rapid moves, 37 for feed moves,
            ' 78 for canned cycles, 72 for rapid drill, 12 for misc, 24 for sub-spindle and 70 for
            ' probe. Walking a List array upward from 1 until the first "" therefore visits
            ' exactly the entries this routine writes, in index order.
            MillRapidMoveSectionList(X) = ""
            MillFeedMoveSectionList(X) = ""
            MillCannedCycleSectionList(X) = ""
            MillRapidDrillSectionList(X) = ""
            MillMiscSectionList(X) = ""
            MillSubSpindleSectionList(X) = ""
            MillProbeSectionList(X) = ""

            ' The Name and NoCode header arrays of all eight families are cleared in the same
            ' pass, so after this loop a slot holds either a full header block or "".
            MillToolChangeSectionName(X) = ""
            ' The Name arrays are cleared in the same family order as the List arrays. Each slot
            ' that is refilled below is written twice per call, once here and once with its
            ' header. Because of that, slots 1 to 200 end every call with the same contents,
            ' including a second or later call, whatever other code stored in them between calls.
            MillRapidMoveSectionName(X) = ""
            MillFeedMoveSectionName(X) = ""
            MillCannedCycleSectionName(X) = ""
            MillRapidDrillSectionName(X) = ""
            MillMiscSectionName(X) = ""
            MillSubSpindleSectionName(X) = ""
            MillProbeSectionName(X) = ""

            ' The NoCode arrays are cleared over the same range as the Name arrays and then
            ' receive the same literals. After the whole routine each NoCode slot therefore equals
            ' the Name slot at the same index in the same family. That holds both for the filled
            ' indices and for the "" tail this loop leaves behind.
            MillToolChangeNoCodeSectionName(X) = ""
            MillRapidMoveNoCodeSectionName(X) = ""
            MillFeedMoveNoCodeSectionName(X) = ""
            MillCannedCycleNoCodeSectionName(X) = ""
            MillRapidDrillNoCodeSectionName(X) = ""
            MillMiscNoCodeSectionName(X) = ""
            MillSubSpindleNoCodeSectionName(X) = ""
            MillProbeNoCodeSectionName(X) = ""

            ' The Actual arrays are cleared with the rest. A family's Actual entries therefore end
            ' at the same index as its List and Name entries; nothing past that index survives
            ' from an earlier call.
            MillToolChangeSectionActual(X) = ""
            ' Across the eight families the routine fills 12, 137, 36, 77, 71, 11, 23 and 69
            ' slots. The order is tool change, rapid move, feed move, canned cycle, rapid drill,
            ' misc, sub-spindle and probe, 436 per array kind in all. The List, Name, NoCode and
            ' Actual arrays of any one family share that count, so one family's four arrays always
            ' have their last filled slot at the same index.
            MillRapidMoveSectionActual(X) = ""
            MillFeedMoveSectionActual(X) = ""
            MillCannedCycleSectionActual(X) = ""
            MillRapidDrillSectionActual(X) = ""
            MillMiscSectionActual(X) = ""
            MillSubSpindleSectionActual(X) = ""
            MillProbeSectionActual(X) = ""

        Next

        ' Tool changes use six positions: Mill, Rear1, Rear2, Front1, Front2, Baxis. Init changes
        ' take 1 to 6 and Sub changes 7 to 12, so Sub index = Init index + 6, e.g. 4 Init Front1
        ' pairs with 10 Sub Front1. The B-axis headings drop MILL (INIT_TOOL_CHANGE_BAXIS), unlike
        ' the five others.
        MillToolChangeSectionList(1) = "Init Tool Change Mill"
        ' For indices 1 to 5 and 7 to 11 the heading is this label in upper case, with each space
        ' turned into an underscore. For example, "Init Tool Change Mill Rear1" gives
        ' INIT_TOOL_CHANGE_MILL_REAR1. Indices 6 and 12 do not follow that rule. A tool-change
        ' heading is therefore read from the Name or Actual array at the same index rather than
        ' derived from the label text.
        MillToolChangeSectionList(2) = "Init Tool Change Mill Rear1"
        MillToolChangeSectionList(3) = "Init Tool Change Mill Rear2"
        MillToolChangeSectionList(4) = "Init Tool Change Mill Front1"
        ' Front1 and Front2 are tool-change indices 4 and 5. The misc end-of-tape block puts
        ' Front1 at 8 and Front2 at 9, after a plain Front entry at 7 that has no tool-change
        ' counterpart. A turret position chosen in one family cannot be reused as an index into
        ' the other without translating it, e.g. Front2 moves from 5 to 9.
        MillToolChangeSectionList(5) = "Init Tool Change Mill Front2"
        MillToolChangeSectionList(6) = "Init Tool Change Mill Baxis"
        MillToolChangeSectionList(7) = "Sub Tool Change Mill"
        MillToolChangeSectionList(8) = "Sub Tool Change Mill Rear1"
        MillToolChangeSectionList(9) = "Sub Tool Change Mill Rear2"
        MillToolChangeSectionList(10) = "Sub Tool Change Mill Front1"
        MillToolChangeSectionList(11) = "Sub Tool Change Mill Front2"
        MillToolChangeSectionList(12) = "Sub Tool Change Mill Baxis"

        ' Indices 1 to 32 of the rapid family form four groups of eight in one fixed order. That
        ' order is X down OD fixed, OD free, OD cylindrical, Z down face fixed, face free, face
        ' polar, B-axis, then 5-axis. Group starts are down 1, first down 9, up 17 and last up 25.
        ' First down = down + 8, up = down + 16 and last up = up + 8. Example: 4
        ' RAPID_Z_DOWN_FACE_FIXED pairs with 12 FIRST_RAPID_Z_DOWN_FACE_FIXED, 20
        ' RAPID_Z_UP_FACE_FIXED and 28 LAST_RAPID_Z_UP_FACE_FIXED.
        MillRapidMoveSectionList(1) = "Rapid X Down OD Fixed"
        ' The first seven modes of each eight-entry group, OD fixed through B-axis, are the same
        ' seven modes in the same order as the combined-rapid blocks from 33. A down index m from
        ' 1 to 7 therefore names the mode whose block starts at 33 + 7 * (m - 1). Example: down
        ' index 5 is face free, and 33 + 28 = 61 holds RAPID_FACE_FREE.
        MillRapidMoveSectionList(2) = "Rapid X Down OD Free"
        MillRapidMoveSectionList(3) = "Rapid X Down OD Cylindrical"
        MillRapidMoveSectionList(4) = "Rapid Z Down Face Fixed"
        MillRapidMoveSectionList(5) = "Rapid Z Down Face Free"
        MillRapidMoveSectionList(6) = "Rapid Z Down Face Polar"
        MillRapidMoveSectionList(7) = "Rapid Down Baxis"
        ' Index 8 is the 5-axis member of the down group. Putting m = 8 into 33 + 7 * (m - 1)
        ' gives 82, which holds the single 5AXIS_RAPID_MOVE_MILL entry rather than the start of a
        ' seven-entry block. For m = 8 the block formula therefore lands on the lone 5-axis rapid
        ' and not on a group of axis variants.
        MillRapidMoveSectionList(8) = "5axis Rapid Down Mill"
        ' Every first-down heading is the down heading 8 places lower with FIRST_ put in front.
        ' Examples are 9 FIRST_RAPID_X_DOWN_OD_FIXED from 1, 15 FIRST_RAPID_DOWN_BAXIS from 7, and
        ' 16 FIRST_5AXIS_RAPID_DOWN_MILL from 8. At the heading level the rule holds for all eight
        ' modes, the 5-axis one included.
        MillRapidMoveSectionList(9) = "First Rapid X Down OD Fixed"
        MillRapidMoveSectionList(10) = "First Rapid X Down OD Free"
        MillRapidMoveSectionList(11) = "First Rapid X Down OD Cylindrical"
        MillRapidMoveSectionList(12) = "First Rapid Z Down Face Fixed"
        MillRapidMoveSectionList(13) = "First Rapid Z Down Face Free"
        MillRapidMoveSectionList(14) = "First Rapid Z Down Face Polar"
        ' This label contains Z, but the heading at 15 is FIRST_RAPID_DOWN_BAXIS with no axis
        ' letter, like the plain down B-axis heading at 7. The B-axis labels at 7, 23 and 31 carry
        ' no axis letter either. Upper-casing this label does not reproduce its heading, so index
        ' 15 joins 75 as a rapid entry whose label and heading match only by position.
        MillRapidMoveSectionList(15) = "First Rapid Z Down Baxis"
        MillRapidMoveSectionList(16) = "First 5axis Rapid Down Mill"
        ' Up headings replace DOWN with UP at the same place in the name, e.g. 17
        ' RAPID_X_UP_OD_FIXED against 1 RAPID_X_DOWN_OD_FIXED. In the down and up headings, OD
        ' modes (group positions 1 to 3) name the X axis and face modes (positions 4 to 6) name Z.
        ' The B-axis and 5-axis members, positions 7 and 8, name no axis at all.
        MillRapidMoveSectionList(17) = "Rapid X Up OD Fixed"
        MillRapidMoveSectionList(18) = "Rapid X Up OD Free"
        MillRapidMoveSectionList(19) = "Rapid X Up OD Cylindrical"
        MillRapidMoveSectionList(20) = "Rapid Z Up Face Fixed"
        MillRapidMoveSectionList(21) = "Rapid Z Up Face Free"
        MillRapidMoveSectionList(22) = "Rapid Z Up Face Polar"
        MillRapidMoveSectionList(23) = "Rapid Up Baxis"
        MillRapidMoveSectionList(24) = "5axis Rapid Up Mill"
        ' Last-up headings for 25 to 31 are the up headings 8 places lower with LAST_ put in
        ' front. For example, 30 LAST_RAPID_Z_UP_FACE_POLAR comes from 22 RAPID_Z_UP_FACE_POLAR,
        ' and 31 LAST_RAPID_UP_BAXIS from 23. The same prefix rule gives every first-down heading
        ' from a down heading. Index 32 is the one up/down entry where the prefix word sits after
        ' the start.
        MillRapidMoveSectionList(25) = "Last Rapid X Up OD Fixed"
        MillRapidMoveSectionList(26) = "Last Rapid X Up OD Free"
        MillRapidMoveSectionList(27) = "Last Rapid X Up OD Cylindrical"
        MillRapidMoveSectionList(28) = "Last Rapid Z Up Face Fixed"
        MillRapidMoveSectionList(29) = "Last Rapid Z Up Face Free"
        MillRapidMoveSectionList(30) = "Last Rapid Z Up Face Polar"
        MillRapidMoveSectionList(31) = "Last Rapid Up Baxis"
        ' The 5-axis last-up heading puts LAST_ after 5AXIS_, while index 16 puts FIRST_ before
        ' 5AXIS_. A rule that looks only at the start of the heading for FIRST_ or LAST_ misses
        ' this entry.
        MillRapidMoveSectionList(32) = "5axis last Rapid Up Mill"
        ' From index 33 come seven blocks of seven: a combined rapid header followed by six
        ' single-axis or two-axis variants. The modes run OD fixed 33, OD free 40, OD cylindrical
        ' 47, face fixed 54, face free 61, face polar 68 and B-axis 75, so block start = 33 + 7 *
        ' (mode - 1). Example: face polar is mode 6, so 33 + 35 = 68. The single 5-axis entry at
        ' 82 closes the plain rapid moves.
        MillRapidMoveSectionList(33) = "Rapid OD Fixed"
        ' Inside each combined-rapid block the six axis variants sit at start + 1 to start + 6. In
        ' this OD fixed block the order is Z, X, Y, XZ, XY, YZ, so the Y variant is 33 + 3 = 36
        ' and the YZ variant 33 + 6 = 39. The same offsets name the same axes in the face fixed
        ' block: 54 + 3 = 57 is RAPID_Y_FACE_FIXED_MILL.
        MillRapidMoveSectionList(34) = "Rapid Z OD Fixed Mill"
        MillRapidMoveSectionList(35) = "Rapid X OD Fixed Mill"
        MillRapidMoveSectionList(36) = "Rapid Y OD Fixed Mill"
        MillRapidMoveSectionList(37) = "Rapid XZ OD Fixed Mill"
        MillRapidMoveSectionList(38) = "Rapid XY OD Fixed Mill"
        MillRapidMoveSectionList(39) = "Rapid YZ OD Fixed Mill"
        ' OD free swaps the Y axis for C, giving Z, X, C, XZ, XC, CZ. OD fixed uses Z, X, Y, XZ,
        ' XY, YZ. The same position in two blocks therefore does not always name the same axis;
        ' fourth-from-start is XZ in both, but sixth is YZ in one and CZ in the other.
        MillRapidMoveSectionList(40) = "Rapid OD Free"
        ' Start + 1 and start + 2 are Z and X here, as in OD fixed. Start + 3 is C where OD fixed
        ' has Y, and start + 5 is XC where OD fixed has XY. Example: 40 + 3 = 43 is
        ' RAPID_C_OD_FREE_MILL against 33 + 3 = 36 RAPID_Y_OD_FIXED_MILL. An offset taken from one
        ' block therefore picks a different axis in the other.
        MillRapidMoveSectionList(41) = "Rapid Z OD Free Mill"
        MillRapidMoveSectionList(42) = "Rapid X OD Free Mill"
        MillRapidMoveSectionList(43) = "Rapid C OD Free Mill"
        MillRapidMoveSectionList(44) = "Rapid XZ OD Free Mill"
        MillRapidMoveSectionList(45) = "Rapid XC OD Free Mill"
        MillRapidMoveSectionList(46) = "Rapid CZ OD Free Mill"
        ' The OD cylindrical headings carry no _MILL suffix: RAPID_Z_OD_CYLINDRICAL against
        ' RAPID_Z_OD_FIXED_MILL at 34. Their axis set Z, X, C, XZ, XY, YZ matches neither the
        ' fixed block nor the free block. Headings cannot be built by adding one suffix to a mode
        ' name; read them from the Name or Actual arrays by index.
        MillRapidMoveSectionList(47) = "Rapid OD Cylindrical"
        ' Labels in the cylindrical block still become headings when upper-cased with spaces
        ' swapped for underscores. For example, "Rapid XZ OD Cylindrical" gives
        ' RAPID_XZ_OD_CYLINDRICAL. Only the missing Mill word, in label and heading alike, sets
        ' these seven apart from the fixed and free blocks, whose variant labels and headings both
        ' end in Mill.
        MillRapidMoveSectionList(48) = "Rapid Z OD Cylindrical"
        MillRapidMoveSectionList(49) = "Rapid X OD Cylindrical"
        MillRapidMoveSectionList(50) = "Rapid C OD Cylindrical"
        MillRapidMoveSectionList(51) = "Rapid XZ OD Cylindrical"
        MillRapidMoveSectionList(52) = "Rapid XY OD Cylindrical"
        MillRapidMoveSectionList(53) = "Rapid YZ OD Cylindrical"
        ' Face fixed sits 21 above OD fixed: 34 RAPID_Z_OD_FIXED_MILL pairs with 55
        ' RAPID_Z_FACE_FIXED_MILL. Both use the same Z, X, Y, XZ, XY, YZ order.
        MillRapidMoveSectionList(54) = "Rapid Face Fixed"
        ' The first label of each block, such as "Rapid Face Fixed" at 54, has no axis letters and
        ' no Mill word, and it maps to RAPID_FACE_FIXED. The six variant labels after it keep Mill
        ' and map the same way. For example, "Rapid XY Face Fixed Mill" at 59 gives
        ' RAPID_XY_FACE_FIXED_MILL.
        MillRapidMoveSectionList(55) = "Rapid Z Face Fixed Mill"
        MillRapidMoveSectionList(56) = "Rapid X Face Fixed Mill"
        MillRapidMoveSectionList(57) = "Rapid Y Face Fixed Mill"
        MillRapidMoveSectionList(58) = "Rapid XZ Face Fixed Mill"
        MillRapidMoveSectionList(59) = "Rapid XY Face Fixed Mill"
        MillRapidMoveSectionList(60) = "Rapid YZ Face Fixed Mill"
        ' Face free sits 21 above OD free and uses the same C-axis set: 43 RAPID_C_OD_FREE_MILL
        ' pairs with 64 RAPID_C_FACE_FREE_MILL.
        MillRapidMoveSectionList(61) = "Rapid Face Free"
        ' Face free is mode 5, and every rapid position it has follows from that number. Down is
        ' 5, RAPID_Z_DOWN_FACE_FREE. First-down is 5 + 8 = 13, up is 5 + 16 = 21 and last-up is 21
        ' + 8 = 29. The block starts at 33 + 7 * 4 = 61, and its from-TC block at 61 + 50 = 111.
        MillRapidMoveSectionList(62) = "Rapid Z Face Free Mill"
        MillRapidMoveSectionList(63) = "Rapid X Face Free Mill"
        MillRapidMoveSectionList(64) = "Rapid C Face Free Mill"
        MillRapidMoveSectionList(65) = "Rapid XZ Face Free Mill"
        MillRapidMoveSectionList(66) = "Rapid XC Face Free Mill"
        MillRapidMoveSectionList(67) = "Rapid CZ Face Free Mill"
        ' Face polar lists X before Z (69 X, 70 Z), unlike the fixed, free and cylindrical blocks,
        ' which start with Z. Like the cylindrical block it has no _MILL suffix.
        MillRapidMoveSectionList(68) = "Rapid Face Polar"
        ' With X and Z swapped, the Z variant is start + 2 = 70 in this block. In the fixed, free
        ' and cylindrical blocks it is start + 1, e.g. 55 in face fixed and 48 in OD cylindrical.
        ' Code that picks a variant by one fixed offset from the block start gets X and Z crossed
        ' for face polar and B-axis unless it treats those two modes apart.
        MillRapidMoveSectionList(69) = "Rapid X Face Polar"
        MillRapidMoveSectionList(70) = "Rapid Z Face Polar"
        MillRapidMoveSectionList(71) = "Rapid Y Face Polar"
        MillRapidMoveSectionList(72) = "Rapid XZ Face Polar"
        MillRapidMoveSectionList(73) = "Rapid XY Face Polar"
        MillRapidMoveSectionList(74) = "Rapid YZ Face Polar"
        ' The B-axis block uses the polar order X, Z, Y but does carry the _MILL suffix. The
        ' display text at 75 reads "Rapid Face Baxis" while its heading is RAPID_MOVE_BAXIS, so
        ' display text and heading are paired only by index, never by transforming one string into
        ' the other.
        MillRapidMoveSectionList(75) = "Rapid Face Baxis"
        ' B-axis is mode 7. Its down entry is 7 RAPID_DOWN_BAXIS, first-down 15, up 23
        ' RAPID_UP_BAXIS and last-up 31. Its block starts at 33 + 7 * 6 = 75 and its from-TC block
        ' at 125. Its Z variant is 77, start + 2, as in face polar.
        MillRapidMoveSectionList(76) = "Rapid X Baxis Mill"
        MillRapidMoveSectionList(77) = "Rapid Z Baxis Mill"
        MillRapidMoveSectionList(78) = "Rapid Y Baxis Mill"
        MillRapidMoveSectionList(79) = "Rapid XZ Baxis Mill"
        MillRapidMoveSectionList(80) = "Rapid XY Baxis Mill"
        MillRapidMoveSectionList(81) = "Rapid YZ Baxis Mill"
        ' The plain 5-axis rapid is the only entry between the B-axis block and the from-TC
        ' blocks. Its from-TC partner is 132, 50 places up, and that heading drops the MILL
        ' suffix: 5AXIS_RAPID_FROM_TC.
        MillRapidMoveSectionList(82) = "5axis Rapid Move Mill"
        ' From index 83 the plain rapid layout of 33 to 82 repeats for moves leaving the tool
        ' change: from-TC index = plain index + 50. Examples: 33 becomes 83, the B-axis block
        ' start 75 becomes 125, and the 5-axis entry 82 becomes 132. In each heading FROM_TC goes
        ' after the axis letters, so RAPID_Z_OD_FIXED_MILL becomes RAPID_Z_FROM_TC_OD_FIXED_MILL.
        ' Inserting an entry anywhere in 33 to 82 breaks the +50 pairing unless a matching entry
        ' is added at the same spot in 83 to 132.
        MillRapidMoveSectionList(83) = "Rapid From TC OD Fixed"
        ' The from-TC block header at 83 has no axis letters, so FROM_TC_ follows RAPID_ directly:
        ' RAPID_FROM_TC_OD_FIXED from 33 RAPID_OD_FIXED. In the variants it comes after the axis
        ' part, e.g. 85 RAPID_X_FROM_TC_OD_FIXED_MILL from 35 RAPID_X_OD_FIXED_MILL. The labels
        ' place the words From TC at the same point, e.g. "Rapid X From TC OD Fixed Mill".
        MillRapidMoveSectionList(84) = "Rapid Z From TC OD Fixed Mill"
        MillRapidMoveSectionList(85) = "Rapid X From TC OD Fixed Mill"
        MillRapidMoveSectionList(86) = "Rapid Y From TC OD Fixed Mill"
        MillRapidMoveSectionList(87) = "Rapid XZ From TC OD Fixed Mill"
        MillRapidMoveSectionList(88) = "Rapid XY From TC OD Fixed Mill"
        MillRapidMoveSectionList(89) = "Rapid YZ From TC OD Fixed Mill"
        ' From-TC OD free, 90 to 96, is plain OD free (40 to 46) + 50, with the same C-axis set.
        MillRapidMoveSectionList(90) = "Rapid From TC OD Free"
        MillRapidMoveSectionList(91) = "Rapid Z From TC OD Free Mill"
        MillRapidMoveSectionList(92) = "Rapid X From TC OD Free Mill"
        MillRapidMoveSectionList(93) = "Rapid C From TC OD Free Mill"
        MillRapidMoveSectionList(94) = "Rapid XZ From TC OD Free Mill"
        MillRapidMoveSectionList(95) = "Rapid XC From TC OD Free Mill"
        MillRapidMoveSectionList(96) = "Rapid CZ From TC OD Free Mill"
        ' From-TC OD cylindrical, 97 to 103, is 47 to 53 + 50 and, like its plain block, has no
        ' _MILL suffix.
        MillRapidMoveSectionList(97) = "Rapid From TC OD Cylindrical"
        MillRapidMoveSectionList(98) = "Rapid Z From TC OD Cylindrical"
        MillRapidMoveSectionList(99) = "Rapid X From TC OD Cylindrical"
        MillRapidMoveSectionList(100) = "Rapid C From TC OD Cylindrical"
        MillRapidMoveSectionList(101) = "Rapid XZ From TC OD Cylindrical"
        MillRapidMoveSectionList(102) = "Rapid XY From TC OD Cylindrical"
        MillRapidMoveSectionList(103) = "Rapid YZ From TC OD Cylindrical"
        ' From-TC face fixed, 104 to 110, is plain face fixed 54 to 60 + 50. Its start 104 also
        ' equals 83 + 21. That is the same 21-place gap that separates plain OD fixed at 33 from
        ' plain face fixed at 54, so the from-TC layout keeps both the block spacing and the fixed
        ' +50 offset.
        MillRapidMoveSectionList(104) = "Rapid From TC Face Fixed"
        MillRapidMoveSectionList(105) = "Rapid Z From TC Face Fixed Mill"
        MillRapidMoveSectionList(106) = "Rapid X From TC Face Fixed Mill"
        MillRapidMoveSectionList(107) = "Rapid Y From TC Face Fixed Mill"
        MillRapidMoveSectionList(108) = "Rapid XZ From TC Face Fixed Mill"
        MillRapidMoveSectionList(109) = "Rapid XY From TC Face Fixed Mill"
        MillRapidMoveSectionList(110) = "Rapid YZ From TC Face Fixed Mill"
        ' From-TC face free, 111 to 117, is 61 to 67 + 50 and keeps the C-axis set. For example,
        ' 114 RAPID_C_FROM_TC_FACE_FREE_MILL pairs with 64 RAPID_C_FACE_FREE_MILL, and both are
        ' start + 3 within their blocks.
        MillRapidMoveSectionList(111) = "Rapid From TC Face Free"
        MillRapidMoveSectionList(112) = "Rapid Z From TC Face Free Mill"
        MillRapidMoveSectionList(113) = "Rapid X From TC Face Free Mill"
        MillRapidMoveSectionList(114) = "Rapid C From TC Face Free Mill"
        MillRapidMoveSectionList(115) = "Rapid XZ From TC Face Free Mill"
        MillRapidMoveSectionList(116) = "Rapid XC From TC Face Free Mill"
        MillRapidMoveSectionList(117) = "Rapid CZ From TC Face Free Mill"
        ' From-TC face polar, 118 to 124, keeps the X-before-Z order of plain face polar (68 to
        ' 74).
        MillRapidMoveSectionList(118) = "Rapid From TC Face Polar"
        MillRapidMoveSectionList(119) = "Rapid X From TC Face Polar"
        MillRapidMoveSectionList(120) = "Rapid Z From TC Face Polar"
        MillRapidMoveSectionList(121) = "Rapid Y From TC Face Polar"
        MillRapidMoveSectionList(122) = "Rapid XZ From TC Face Polar"
        MillRapidMoveSectionList(123) = "Rapid XY From TC Face Polar"
        MillRapidMoveSectionList(124) = "Rapid YZ From TC Face Polar"
        ' From-TC B-axis, 125 to 131, is 75 to 81 + 50. Its block header is RAPID_FROM_TC_BAXIS,
        ' while the plain B-axis header at 75 is RAPID_MOVE_BAXIS.
        MillRapidMoveSectionList(125) = "Rapid From TC Baxis"
        ' The from-TC B-axis variants keep the X, Z, Y order and the _MILL suffix of the plain
        ' B-axis block. For example, 127 RAPID_Z_FROM_TC_BAXIS_MILL pairs with 77
        ' RAPID_Z_BAXIS_MILL, and both are start + 2.
        MillRapidMoveSectionList(126) = "Rapid X From TC Baxis Mill"
        MillRapidMoveSectionList(127) = "Rapid Z From TC Baxis Mill"
        MillRapidMoveSectionList(128) = "Rapid Y From TC Baxis Mill"
        MillRapidMoveSectionList(129) = "Rapid XZ From TC Baxis Mill"
        MillRapidMoveSectionList(130) = "Rapid XY From TC Baxis Mill"
        MillRapidMoveSectionList(131) = "Rapid YZ From TC Baxis Mill"
        ' Index 132 = 82 + 50 is the from-TC partner of the plain 5-axis rapid. Its heading
        ' 5AXIS_RAPID_FROM_TC puts FROM_TC at the very end. It has neither the MOVE word nor the
        ' suffix of 82's 5AXIS_RAPID_MOVE_MILL, so inserting FROM_TC into 82's heading does not
        ' produce it.
        MillRapidMoveSectionList(132) = "5axis Rapid From TC"
        ' The to-TC moves, 133 to 137, have five entries and no axis variants, and include no
        ' cylindrical or polar mode. The last, RAPID_TO_TC_BAXIS, is also the heading at rapid
        ' drill index 1, so a search by heading text across families finds two matches with
        ' different indices.
        MillRapidMoveSectionList(133) = "Rapid To TC OD Fixed"
        ' The to-TC order OD fixed, OD free, face fixed, face free, B-axis is the five-variant
        ' order also used by the canned cycle and rapid drill families. To-TC index = 132 + v for
        ' variant v from 1 to 5. So v = 3, face fixed, gives 135 RAPID_TO_TC_FACE_FIXED, and v = 5
        ' gives 137.
        MillRapidMoveSectionList(134) = "Rapid To TC OD Free"
        MillRapidMoveSectionList(135) = "Rapid To TC Face Fixed"
        MillRapidMoveSectionList(136) = "Rapid To TC Face Free"
        MillRapidMoveSectionList(137) = "Rapid To TC Baxis"

        MillFeedMoveSectionList(1) = "Feed X OD Fixed"
        MillFeedMoveSectionList(2) = "Feed X OD Free"
        MillFeedMoveSectionList(3) = "Feed X OD Cylindrical"
        MillFeedMoveSectionList(4) = "Feed Z Face Fixed"
        MillFeedMoveSectionList(5) = "Feed Z Face Free"
        MillFeedMoveSectionList(6) = "Feed Z Face Polar"
        ' Feed Down Baxis at 7 becomes FEED_DOWN_BAXIS with no axis letter, as rapid 7 becomes
        ' RAPID_DOWN_BAXIS. OD feeds at 1 to 3 name X and face feeds at 4 to 6 name Z. That is the
        ' same split the rapid down headings use.
        MillFeedMoveSectionList(7) = "Feed Down Baxis"
        ' Only the line group has a five-axis member, at 15. That single extra entry is why
        ' lead-in is line + 8 rather than line + 7.
        MillFeedMoveSectionList(8) = "Line OD Fixed"
        ' Line headings drop both the axis letter and the word DOWN, so 8 is LINE_OD_FIXED against
        ' 1 FEED_X_OD_FIXED. Line index = 7 + m for mode m from 1 to 7. So face polar, m = 6, is
        ' 13 LINE_FACE_POLAR, and B-axis, m = 7, is 14.
        MillFeedMoveSectionList(9) = "Line OD Free"
        MillFeedMoveSectionList(10) = "Line OD Cylindrical"
        MillFeedMoveSectionList(11) = "Line Face Fixed"
        MillFeedMoveSectionList(12) = "Line Face Free"
        MillFeedMoveSectionList(13) = "Line Face Polar"
        ' From here on the B-axis member of each group carries a MOVE word. They are
        ' LINE_MOVE_BAXIS at 14, LINE_LEADIN_MOVE_BAXIS at 22, LINE_LEADOUT_MOVE_BAXIS at 29 and
        ' ARC_MOVE_BAXIS at 36. The first group's B-axis entry at 7 is FEED_DOWN_BAXIS instead.
        MillFeedMoveSectionList(14) = "Line Move Baxis"
        ' This heading spells FIVE_AXIS out, while the rapid family uses a 5AXIS prefix. A text
        ' search for "5AXIS" across the tables does not find it.
        MillFeedMoveSectionList(15) = "Five Axis Line Move Mill"
        ' Lead-in, lead-out and arc each have exactly seven entries, so from 16 onward every group
        ' is the previous one + 7.
        MillFeedMoveSectionList(16) = "Line Leadin OD Fixed"
        ' Lead-in index = 15 + m, lead-out = 22 + m and arc = 29 + m for mode m from 1 to 7.
        ' Example: face free is m = 5. That gives lead-in 20 LINE_LEADIN_FACE_FREE, lead-out 27
        ' LINE_LEADOUT_FACE_FREE and arc 34 ARC_FACE_FREE.
        MillFeedMoveSectionList(17) = "Line Leadin OD Free"
        MillFeedMoveSectionList(18) = "Line Leadin OD Cylindrical"
        MillFeedMoveSectionList(19) = "Line Leadin Face Fixed"
        MillFeedMoveSectionList(20) = "Line Leadin Face Free"
        MillFeedMoveSectionList(21) = "Line Leadin Face Polar"
        MillFeedMoveSectionList(22) = "Line Leadin Move Baxis"
        ' Lead-out headings put LEADOUT where lead-in headings put LEADIN, right after LINE_. So
        ' 23 LINE_LEADOUT_OD_FIXED is 16 LINE_LEADIN_OD_FIXED with one word changed, seven places
        ' on. Every feed label from 1 to 36 becomes its heading by upper-casing and replacing
        ' spaces with underscores; this family has no exceptions.
        MillFeedMoveSectionList(23) = "Line Leadout OD Fixed"
        MillFeedMoveSectionList(24) = "Line Leadout OD Free"
        MillFeedMoveSectionList(25) = "Line Leadout OD Cylindrical"
        MillFeedMoveSectionList(26) = "Line Leadout Face Fixed"
        MillFeedMoveSectionList(27) = "Line Leadout Face Free"
        MillFeedMoveSectionList(28) = "Line Leadout Face Polar"
        MillFeedMoveSectionList(29) = "Line Leadout Move Baxis"
        ' Arc moves end the feed family at 36; entries 37 to 200 of the feed arrays stay "" from
        ' the loop.
        MillFeedMoveSectionList(30) = "Arc OD Fixed"
        ' Arc headings start with ARC_ instead of LINE_ and have no lead-in or lead-out forms. Arc
        ' index = lead-out index + 7, e.g. 32 ARC_OD_CYLINDRICAL against 25
        ' LINE_LEADOUT_OD_CYLINDRICAL.
        MillFeedMoveSectionList(31) = "Arc OD Free"
        MillFeedMoveSectionList(32) = "Arc OD Cylindrical"
        MillFeedMoveSectionList(33) = "Arc Face Fixed"
        MillFeedMoveSectionList(34) = "Arc Face Free"
        MillFeedMoveSectionList(35) = "Arc Face Polar"
        MillFeedMoveSectionList(36) = "Arc Move Baxis"

        ' Drill positioning layout. Index 1 stands alone, and from index 2 come blocks of seven: a
        ' drill-position header then six axis variants. The modes run OD fixed 2, OD free 9, face
        ' fixed 16, face free 23 and B-axis 30, so block start = 2 + 7 * (mode - 1). Indices 37 to
        ' 71 repeat 2 to 36 for moves from the tool change: from-TC index = plain index + 35, e.g.
        ' 23 DRILL_POSITION_FACE_FREE becomes 58. There are no cylindrical or polar blocks, so no
        ' constant offset links a drill index to a rapid move index. OD fixed starts 31 lower than
        ' in the rapid family (2 against 33), but face fixed starts 38 lower (16 against 54).
        MillRapidDrillSectionList(1) = "Rapid To TC Baxis"
        ' Drill block headers use DRILL_POSITION_ where the rapid family uses RAPID_, e.g. 2
        ' DRILL_POSITION_OD_FIXED against rapid 33 RAPID_OD_FIXED. Inside a block the variants
        ' follow the rapid axis order, so variant k sits at start + k. For example, 5
        ' RAPID_Y_OD_FIXED_DRILL is 2 + 3, just as rapid 36 is 33 + 3.
        MillRapidDrillSectionList(2) = "Drill Position OD Fixed"
        ' Every drill label from 1 to 71 becomes its heading by upper-casing and turning spaces
        ' into underscores. For example, "Rapid Z OD Fixed Drill" gives RAPID_Z_OD_FIXED_DRILL,
        ' and "Drill Position From TC Baxis" gives DRILL_POSITION_FROM_TC_BAXIS. This family has
        ' none of the label-to-heading exceptions found at rapid 15 and 75.
        MillRapidDrillSectionList(3) = "Rapid Z OD Fixed Drill"
        ' Drill variants end in _DRILL where the matching rapid move variants end in _MILL, e.g.
        ' RAPID_X_OD_FIXED_DRILL against RAPID_X_OD_FIXED_MILL at rapid index 35. That suffix is
        ' the only difference between the two headings.
        MillRapidDrillSectionList(4) = "Rapid X OD Fixed Drill"
        ' To go from a drill variant to its rapid variant, add 31 for OD fixed and OD free (5 Y to
        ' 36, 12 C to 43). Add 38 for face fixed and face free (19 Y to 57), and 45 for B-axis (33
        ' Y to 78). The offset grows by 7 for each rapid block the drill family lacks: cylindrical
        ' before face fixed, and polar before B-axis.
        MillRapidDrillSectionList(5) = "Rapid Y OD Fixed Drill"
        MillRapidDrillSectionList(6) = "Rapid XZ OD Fixed Drill"
        MillRapidDrillSectionList(7) = "Rapid XY OD Fixed Drill"
        MillRapidDrillSectionList(8) = "Rapid YZ OD Fixed Drill"
        ' The OD free drill block uses the C-axis set Z, X, C, XZ, XC, CZ, like the rapid OD free
        ' block, although it sits at 9 here and at 40 there.
        MillRapidDrillSectionList(9) = "Drill Position OD Free"
        ' OD free is drill mode 2, so its block starts at 2 + 7 = 9. Its C variant at 12 has its
        ' from-TC partner at 12 + 35 = 47, RAPID_C_FROM_TC_OD_FREE_DRILL.
        MillRapidDrillSectionList(10) = "Rapid Z OD Free Drill"
        MillRapidDrillSectionList(11) = "Rapid X OD Free Drill"
        MillRapidDrillSectionList(12) = "Rapid C OD Free Drill"
        MillRapidDrillSectionList(13) = "Rapid XZ OD Free Drill"
        MillRapidDrillSectionList(14) = "Rapid XC OD Free Drill"
        MillRapidDrillSectionList(15) = "Rapid CZ OD Free Drill"
        ' Face fixed is drill mode 3, so its block starts at 2 + 14 = 16, and its from-TC block
        ' starts at 16 + 35 = 51. Face fixed is also canned-cycle variant 3 and to-TC index 132 +
        ' 3 = 135, because those families use the same five-mode order.
        MillRapidDrillSectionList(16) = "Drill Position Face Fixed"
        MillRapidDrillSectionList(17) = "Rapid Z Face Fixed Drill"
        MillRapidDrillSectionList(18) = "Rapid X Face Fixed Drill"
        MillRapidDrillSectionList(19) = "Rapid Y Face Fixed Drill"
        MillRapidDrillSectionList(20) = "Rapid XZ Face Fixed Drill"
        MillRapidDrillSectionList(21) = "Rapid XY Face Fixed Drill"
        MillRapidDrillSectionList(22) = "Rapid YZ Face Fixed Drill"
        ' Face free is drill mode 4, so its block starts at 2 + 21 = 23. Its headings use the
        ' C-axis set of OD free: 26 RAPID_C_FACE_FREE_DRILL at start + 3, 28 for XC and 29 for CZ.
        MillRapidDrillSectionList(23) = "Drill Position Face Free"
        MillRapidDrillSectionList(24) = "Rapid Z Face Free Drill"
        MillRapidDrillSectionList(25) = "Rapid X Face Free Drill"
        MillRapidDrillSectionList(26) = "Rapid C Face Free Drill"
        MillRapidDrillSectionList(27) = "Rapid XZ Face Free Drill"
        MillRapidDrillSectionList(28) = "Rapid XC Face Free Drill"
        MillRapidDrillSectionList(29) = "Rapid CZ Face Free Drill"
        ' The B-axis drill block, 30 to 36, uses the X, Z, Y order of the rapid B-axis block and
        ' ends the plain drill entries.
        MillRapidDrillSectionList(30) = "Drill Position Baxis"
        MillRapidDrillSectionList(31) = "Rapid X Baxis Drill"
        MillRapidDrillSectionList(32) = "Rapid Z Baxis Drill"
        MillRapidDrillSectionList(33) = "Rapid Y Baxis Drill"
        MillRapidDrillSectionList(34) = "Rapid XZ Baxis Drill"
        MillRapidDrillSectionList(35) = "Rapid XY Baxis Drill"
        MillRapidDrillSectionList(36) = "Rapid YZ Baxis Drill"
        ' The from-TC drill blocks, 37 to 71, are the plain blocks 2 to 36 + 35, with FROM_TC
        ' inserted after the axis letters as in the rapid family.
        MillRapidDrillSectionList(37) = "Drill Position From TC OD Fixed"
        ' The from-TC drill variants sit below the from-TC rapid variants by 46 for OD modes, e.g.
        ' 38 to 84 RAPID_Z_FROM_TC_OD_FIXED_MILL. The gap is 53 for face modes (52 to 105) and 60
        ' for B-axis (66 to 126). These are the plain offsets 31, 38 and 45 plus 15, which is the
        ' difference between the rapid from-TC step of 50 and the drill step of 35.
        MillRapidDrillSectionList(38) = "Rapid Z From TC OD Fixed Drill"
        MillRapidDrillSectionList(39) = "Rapid X From TC OD Fixed Drill"
        MillRapidDrillSectionList(40) = "Rapid Y From TC OD Fixed Drill"
        MillRapidDrillSectionList(41) = "Rapid XZ From TC OD Fixed Drill"
        MillRapidDrillSectionList(42) = "Rapid XY From TC OD Fixed Drill"
        MillRapidDrillSectionList(43) = "Rapid YZ From TC OD Fixed Drill"
        MillRapidDrillSectionList(44) = "Drill Position From TC OD Free"
        MillRapidDrillSectionList(45) = "Rapid Z From TC OD Free Drill"
        MillRapidDrillSectionList(46) = "Rapid X From TC OD Free Drill"
        MillRapidDrillSectionList(47) = "Rapid C From TC OD Free Drill"
        MillRapidDrillSectionList(48) = "Rapid XZ From TC OD Free Drill"
        MillRapidDrillSectionList(49) = "Rapid XC From TC OD Free Drill"
        MillRapidDrillSectionList(50) = "Rapid CZ From TC OD Free Drill"
        MillRapidDrillSectionList(51) = "Drill Position From TC Face Fixed"
        MillRapidDrillSectionList(52) = "Rapid Z From TC Face Fixed Drill"
        MillRapidDrillSectionList(53) = "Rapid X From TC Face Fixed Drill"
        MillRapidDrillSectionList(54) = "Rapid Y From TC Face Fixed Drill"
        MillRapidDrillSectionList(55) = "Rapid XZ From TC Face Fixed Drill"
        MillRapidDrillSectionList(56) = "Rapid XY From TC Face Fixed Drill"
        MillRapidDrillSectionList(57) = "Rapid YZ From TC Face Fixed Drill"
        MillRapidDrillSectionList(58) = "Drill Position From TC Face Free"
        MillRapidDrillSectionList(59) = "Rapid Z From TC Face Free Drill"
        MillRapidDrillSectionList(60) = "Rapid X From TC Face Free Drill"
        MillRapidDrillSectionList(61) = "Rapid C From TC Face Free Drill"
        MillRapidDrillSectionList(62) = "Rapid XZ From TC Face Free Drill"
        MillRapidDrillSectionList(63) = "Rapid XC From TC Face Free Drill"
        MillRapidDrillSectionList(64) = "Rapid CZ From TC Face Free Drill"
        ' From-TC B-axis drill, 65 to 71, is 30 to 36 + 35 and ends the drill family at 71.
        MillRapidDrillSectionList(65) = "Drill Position From TC Baxis"
        MillRapidDrillSectionList(66) = "Rapid X From TC Baxis Drill"
        MillRapidDrillSectionList(67) = "Rapid Z From TC Baxis Drill"
        MillRapidDrillSectionList(68) = "Rapid Y From TC Baxis Drill"
        MillRapidDrillSectionList(69) = "Rapid XZ From TC Baxis Drill"
        MillRapidDrillSectionList(70) = "Rapid XY From TC Baxis Drill"
        MillRapidDrillSectionList(71) = "Rapid YZ From TC Baxis Drill"

        ' Fifteen cycle types with five variants each, always in the order OD fixed, OD free, face
        ' fixed, face free, B-axis. Index = (type - 1) * 5 + variant. The types in order are
        ' drilling, spot drilling, pecking, high speed pecking, tapping, reaming, boring, back
        ' boring, bore dwell, ream dwell, reverse tapping, fine boring, continue drill, end drill
        ' and gun drilling. Example: tapping is type 5, so its OD fixed entry is (5 - 1) * 5 + 1 =
        ' 21 and its B-axis entry is 25. Fifteen types fill 1 to 75 exactly; a new cycle type
        ' inserted mid-list shifts every later type by five.
        MillCannedCycleSectionList(1) = "Drilling OD Fixed"
        ' The face variants are 3 and 4. For cycle type t, the face fixed entry is therefore 5t -
        ' 2, face free is 5t - 1 and B-axis is 5t. Example: pecking, t = 3, has face fixed 13,
        ' face free 14 and B-axis 15.
        MillCannedCycleSectionList(2) = "Drilling OD Free"
        MillCannedCycleSectionList(3) = "Drilling Face Fixed"
        MillCannedCycleSectionList(4) = "Drilling Face Free"
        ' The display text reads "Drill Baxis" while the heading is DRILLING_BAXIS. Here too the
        ' label and the heading are paired by index.
        MillCannedCycleSectionList(5) = "Drill Baxis"
        ' From an index i in 1 to 75, the type is (i - 1) \ 5 + 1 and the variant is (i - 1) Mod 5
        ' + 1, using integer division. For i = 8 that gives type 2, variant 3, which is spot
        ' drilling face fixed. For i = 76 or 77 the same arithmetic gives type 16 with variant 1
        ' or 2, a type the fifteen-type list does not have.
        MillCannedCycleSectionList(6) = "Spot Drilling OD Fixed"
        MillCannedCycleSectionList(7) = "Spot Drilling OD Free"
        MillCannedCycleSectionList(8) = "Spot Drilling Face Fixed"
        MillCannedCycleSectionList(9) = "Spot Drilling Face Free"
        MillCannedCycleSectionList(10) = "Spot Drilling Baxis"
        ' High speed pecking, type 4, puts HIGH_SPEED_ in front of the pecking headings five
        ' places lower. For example, 18 HIGH_SPEED_PECKING_FACE_FIXED pairs with 13
        ' PECKING_FACE_FIXED. The two types are neighbours, so each high speed entry is its
        ' pecking entry + 5.
        MillCannedCycleSectionList(11) = "Pecking OD Fixed"
        MillCannedCycleSectionList(12) = "Pecking OD Free"
        MillCannedCycleSectionList(13) = "Pecking Face Fixed"
        MillCannedCycleSectionList(14) = "Pecking Face Free"
        MillCannedCycleSectionList(15) = "Pecking Baxis"
        MillCannedCycleSectionList(16) = "High Speed Pecking OD Fixed"
        MillCannedCycleSectionList(17) = "High Speed Pecking OD Free"
        MillCannedCycleSectionList(18) = "High Speed Pecking Face Fixed"
        MillCannedCycleSectionList(19) = "High Speed Pecking Face Free"
        MillCannedCycleSectionList(20) = "High Speed Pecking Baxis"
        MillCannedCycleSectionList(21) = "Tapping OD Fixed"
        MillCannedCycleSectionList(22) = "Tapping OD Free"
        MillCannedCycleSectionList(23) = "Tapping Face Fixed"
        MillCannedCycleSectionList(24) = "Tapping Face Free"
        MillCannedCycleSectionList(25) = "Tapping Baxis"
        ' Reaming is type 6, 26 to 30. Its B-axis entry is 5 * 6 = 30, an instance of the rule
        ' that for types 1 to 15 the B-axis entry is the type number times five.
        MillCannedCycleSectionList(26) = "Reaming OD Fixed"
        MillCannedCycleSectionList(27) = "Reaming OD Free"
        MillCannedCycleSectionList(28) = "Reaming Face Fixed"
        MillCannedCycleSectionList(29) = "Reaming Face Free"
        MillCannedCycleSectionList(30) = "Reaming Baxis"
        ' Boring is type 7: (7 - 1) * 5 + 1 = 31 for OD fixed through 35 for B-axis.
        MillCannedCycleSectionList(31) = "Boring OD Fixed"
        MillCannedCycleSectionList(32) = "Boring OD Free"
        MillCannedCycleSectionList(33) = "Boring Face Fixed"
        MillCannedCycleSectionList(34) = "Boring Face Free"
        MillCannedCycleSectionList(35) = "Boring Baxis"
        ' Back boring, type 8 (36 to 40), and fine boring, type 12 (56 to 60), both put a prefix
        ' in front of the type 7 boring headings. They sit 5 and 25 places above boring. For
        ' example, 38 BACK_BORING_FACE_FIXED and 58 FINE_BORING_FACE_FIXED pair with 33
        ' BORING_FACE_FIXED.
        MillCannedCycleSectionList(36) = "Back Boring OD Fixed"
        MillCannedCycleSectionList(37) = "Back Boring OD Free"
        MillCannedCycleSectionList(38) = "Back Boring Face Fixed"
        MillCannedCycleSectionList(39) = "Back Boring Face Free"
        MillCannedCycleSectionList(40) = "Back Boring Baxis"
        ' Bore dwell, type 9 (41 to 45), and ream dwell, type 10 (46 to 50), use the words BORE
        ' and REAM. The text BORING does not occur in their headings, nor does REAMING. A search
        ' for BORING therefore finds 31 to 40 and 56 to 60, twenty entries, and leaves out 41
        ' BORE_DWELL_OD_FIXED.
        MillCannedCycleSectionList(41) = "Bore Dwell OD Fixed"
        MillCannedCycleSectionList(42) = "Bore Dwell OD Free"
        MillCannedCycleSectionList(43) = "Bore Dwell Face Fixed"
        MillCannedCycleSectionList(44) = "Bore Dwell Face Free"
        MillCannedCycleSectionList(45) = "Bore Dwell Baxis"
        MillCannedCycleSectionList(46) = "Ream Dwell OD Fixed"
        MillCannedCycleSectionList(47) = "Ream Dwell OD Free"
        MillCannedCycleSectionList(48) = "Ream Dwell Face Fixed"
        ' Upper-casing this label gives REAM_DWELL_FACE_FREE, the heading at 49. Apart from index
        ' 5, every canned-cycle label becomes its heading that way, so the rule holds for 76 of
        ' the 77 entries.
        MillCannedCycleSectionList(49) = "Ream Dwell Face free"
        MillCannedCycleSectionList(50) = "Ream Dwell Baxis"
        ' Reverse tapping is type 11, (11 - 1) * 5 + 1 = 51 to 55. Its headings put REVERSE_ in
        ' front of the tapping headings 30 places lower. For example, 53
        ' REVERSE_TAPPING_FACE_FIXED pairs with 23 TAPPING_FACE_FIXED.
        MillCannedCycleSectionList(51) = "Reverse Tapping OD Fixed"
        MillCannedCycleSectionList(52) = "Reverse Tapping OD Free"
        MillCannedCycleSectionList(53) = "Reverse Tapping Face Fixed"
        MillCannedCycleSectionList(54) = "Reverse Tapping Face Free"
        MillCannedCycleSectionList(55) = "Reverse Tapping Baxis"
        MillCannedCycleSectionList(56) = "Fine Boring OD Fixed"
        MillCannedCycleSectionList(57) = "Fine Boring OD Free"
        MillCannedCycleSectionList(58) = "Fine Boring Face Fixed"
        MillCannedCycleSectionList(59) = "Fine Boring Face Free"
        MillCannedCycleSectionList(60) = "Fine Boring Baxis"
        ' Continue drill is type 13 (61 to 65) and end drill is type 14 (66 to 70). They follow
        ' the same five-variant pattern.
        MillCannedCycleSectionList(61) = "Continue Drill OD Fixed"
        MillCannedCycleSectionList(62) = "Continue Drill OD Free"
        MillCannedCycleSectionList(63) = "Continue Drill Face Fixed"
        MillCannedCycleSectionList(64) = "Continue Drill Face Free"
        MillCannedCycleSectionList(65) = "Continue Drill Baxis"
        ' End drill headings swap CONTINUE_ for END_ five places above continue drill. For
        ' example, 68 END_DRILL_FACE_FIXED pairs with 63 CONTINUE_DRILL_FACE_FIXED, and 70
        ' END_DRILL_BAXIS with 65.
        MillCannedCycleSectionList(66) = "End Drill OD Fixed"
        MillCannedCycleSectionList(67) = "End Drill OD Free"
        MillCannedCycleSectionList(68) = "End Drill Face Fixed"
        MillCannedCycleSectionList(69) = "End Drill Face Free"
        MillCannedCycleSectionList(70) = "End Drill Baxis"
        ' Gun drilling is type 15, 71 to 75, the last type that fits (type - 1) * 5 + variant.
        MillCannedCycleSectionList(71) = "Gun Drilling OD Fixed"
        MillCannedCycleSectionList(72) = "Gun Drilling OD Free"
        MillCannedCycleSectionList(73) = "Gun Drilling Face Fixed"
        MillCannedCycleSectionList(74) = "Gun Drilling Face Free"
        MillCannedCycleSectionList(75) = "Gun Drilling Baxis"
        ' Continue and end gun drilling have no OD, face or B-axis variants. Indices 76 and 77
        ' therefore fall outside the five-per-type formula, and anything appended after 77 cannot
        ' be located by it either.
        MillCannedCycleSectionList(76) = "Continue Gun Drilling"
        ' End Gun Drilling at 77 is the family's last entry, one after Continue Gun Drilling.
        ' Their headings, CONTINUE_GUN_DRILLING and END_GUN_DRILLING, carry no OD, face or B-axis
        ' suffix. Reading a variant from the heading suffix therefore finds none for them.
        MillCannedCycleSectionList(77) = "End Gun Drilling"

        ' Entries 1 to 5 stand alone. End of tape takes 6 to 11: a plain entry, then Front,
        ' Front1, Front2, Rear1, Rear2. The tool-change family orders turrets Rear1, Rear2,
        ' Front1, Front2, so the same turret sits at a different offset in each family. Rear1 is
        ' tool-change index 2 but end-of-tape index 10.
        MillMiscSectionList(1) = "Output Error Code"
        MillMiscSectionList(2) = "Absolute Preset Mill"
        ' Entries 3 and 4 form a pair. The heading at 4 is the heading at 3 with CANCEL_ inserted
        ' after OUTPUT_: OUTPUT_POLAR_SPINDLE_ORIENTATION against
        ' OUTPUT_CANCEL_POLAR_SPINDLE_ORIENTATION.
        MillMiscSectionList(3) = "Output Polar Spindle Orientation"
        MillMiscSectionList(4) = "Output Cancel Polar Spindle Orientation"
        MillMiscSectionList(5) = "RPM Cap"
        ' End-of-tape index = 6 + k, with k = 0 for plain, 1 Front, 2 Front1, 3 Front2, 4 Rear1
        ' and 5 Rear2. Example: Rear2 is 6 + 5 = 11, the last misc entry.
        MillMiscSectionList(6) = "End Of Tape"
        MillMiscSectionList(7) = "End Of Tape Front"
        MillMiscSectionList(8) = "End Of Tape Front1"
        MillMiscSectionList(9) = "End Of Tape Front2"
        MillMiscSectionList(10) = "End Of Tape Rear1"
        MillMiscSectionList(11) = "End Of Tape Rear2"

        ' Sub-spindle transfer entries run from TRANSFER_STARTUP at 1 to the closing transfer
        ' entry at 23. The label at 23 reads "End Transfer" while the heading is TRANSFER_END, so
        ' this pair too is matched by index only.
        MillSubSpindleSectionList(1) = "Transfer Startup"
        ' Headings 2 to 21 all begin with OUTPUT_. Entries 1, 22 and 23 do not: TRANSFER_STARTUP,
        ' CHANGE_MILL_SPEED and TRANSFER_END. A prefix test for OUTPUT_ therefore selects 20 of
        ' the 23 sub-spindle sections. Apart from index 23, each label becomes its heading by
        ' upper-casing and replacing spaces with underscores.
        MillSubSpindleSectionList(2) = "Output Spindle State"
        MillSubSpindleSectionList(3) = "Output Chuck Open"
        ' Open and close entries come in pairs with close = open + 1: chuck 3 and 4, arbor 5 and
        ' 6, collet 7 and 8. The headings follow the same pattern, e.g. OUTPUT_COLLET_OPEN at 7
        ' and OUTPUT_COLLET_CLOSE at 8.
        MillSubSpindleSectionList(4) = "Output Chuck Close"
        MillSubSpindleSectionList(5) = "Output Arbor Open"
        MillSubSpindleSectionList(6) = "Output Arbor close"
        MillSubSpindleSectionList(7) = "Output Collet Open"
        MillSubSpindleSectionList(8) = "Output Collet Close"
        MillSubSpindleSectionList(9) = "Output Spindle Orientation"
        MillSubSpindleSectionList(10) = "Output Spindle Comment"
        MillSubSpindleSectionList(11) = "Output Spindle Command"
        MillSubSpindleSectionList(12) = "Output Feedrate"
        MillSubSpindleSectionList(13) = "Output Speed"
        MillSubSpindleSectionList(14) = "Output Reference Point"
        ' Moves to position and moves to home form two rapid/feed pairs with feed = rapid + 1: 15
        ' and 16, then 18 and 19. Spindle sync at 17 sits between the pairs, so the home pair
        ' starts three places after the position pair, not two.
        MillSubSpindleSectionList(15) = "Output Rapid Spindle To Position"
        MillSubSpindleSectionList(16) = "Output Feed Spindle To Position"
        MillSubSpindleSectionList(17) = "Output Spindle Sync"
        MillSubSpindleSectionList(18) = "Output Rapid Spindle To Home"
        MillSubSpindleSectionList(19) = "Output Feed Spindle To Home"
        MillSubSpindleSectionList(20) = "Output Dwell"
        MillSubSpindleSectionList(21) = "Output Coolant"
        MillSubSpindleSectionList(22) = "Change Mill Speed"
        MillSubSpindleSectionList(23) = "End Transfer"

        MillProbeSectionList(1) = "Rapid From TC Baxis Probe"
        ' For indices 1 to 35 and 42 to 45, each probe heading is a rapid move or feed move
        ' heading with _PROBE appended. This from-TC group takes rapid 125, 83, 90, 104 and 111,
        ' the from-TC block headers other than cylindrical and polar. For example, 2
        ' RAPID_FROM_TC_OD_FIXED_PROBE is the heading at 83 plus _PROBE.
        MillProbeSectionList(2) = "Rapid From TC OD Fixed Probe"
        ' A canned-cycle or drill variant v maps to probe position (v Mod 5) + 1, because probe
        ' groups put B-axis first. Example: face free, v = 4, is probe position 5, so in the rapid
        ' probe group that starts at 6 it sits at 10. B-axis, v = 5, is position 1, the first slot
        ' of each group.
        MillProbeSectionList(3) = "Rapid From TC OD Free Probe"
        MillProbeSectionList(4) = "Rapid From TC Face Fixed Probe"
        MillProbeSectionList(5) = "Rapid From TC Face Free Probe"
        ' Rapid probe moves, 6 to 10, follow the group order B-axis, OD fixed, OD free, face
        ' fixed, face free. Their B-axis heading is RAPID_MOVE_BAXIS_PROBE.
        MillProbeSectionList(6) = "Rapid Move Baxis Probe"
        ' The rapid probe group takes its headings from the combined-rapid block headers with
        ' _PROBE appended. Index 7 RAPID_OD_FIXED_PROBE comes from 33, 8 from 40, 9
        ' RAPID_FACE_FIXED_PROBE from 54 and 10 from 61. The cylindrical and polar headers at 47
        ' and 68 have no probe partner.
        MillProbeSectionList(7) = "Rapid OD Fixed Probe"
        MillProbeSectionList(8) = "Rapid OD Free Probe"
        MillProbeSectionList(9) = "Rapid Face Fixed Probe"
        MillProbeSectionList(10) = "Rapid Face Free Probe"
        ' In the probe family the up groups (11, 16) come before the down groups (21, 26). In the
        ' rapid move family the order is reversed: down 1, first down 9, up 17, last up 25. An up
        ' or down offset worked out in one family therefore does not apply to the other.
        MillProbeSectionList(11) = "Rapid Up Baxis Probe"
        ' Rapid up probe entries 12 to 15 pair with rapid up 17, 18, 20 and 21, and 11 pairs with
        ' 23. Rapid 19 (OD cylindrical), 22 (face polar) and 24 (5-axis) have no probe partner,
        ' because probe groups carry only five modes.
        MillProbeSectionList(12) = "Rapid X Up OD Fixed Probe"
        MillProbeSectionList(13) = "Rapid X Up OD Free Probe"
        MillProbeSectionList(14) = "Rapid Z Up Face Fixed Probe"
        MillProbeSectionList(15) = "Rapid Z Up Face Free Probe"
        MillProbeSectionList(16) = "Last Rapid Up Baxis Probe"
        ' The last rapid up probe entries pair as 16 with 31, 17 with 25, 18 with 26, 19 with 28
        ' and 20 with 29. The offset changes inside the group because the rapid family puts B-axis
        ' seventh in each group of eight, while the probe family puts it first.
        MillProbeSectionList(17) = "Last Rapid X Up OD Fixed Probe"
        MillProbeSectionList(18) = "Last Rapid X Up OD Free Probe"
        MillProbeSectionList(19) = "Last Rapid Z Up Face Fixed Probe"
        MillProbeSectionList(20) = "Last Rapid Z Up Face Free Probe"
        ' First rapid down is group 5 (21 to 25) and rapid down is group 6 (26 to 30). The
        ' first-down group comes before the plain one, the reverse of the rapid family, where
        ' plain down at 1 precedes first down at 9.
        MillProbeSectionList(21) = "First Rapid Down Baxis Probe"
        ' First rapid down probe entries 21 to 25 take rapid headings 15, 9, 10, 12 and 13, in
        ' that order, with _PROBE appended. The B-axis one, FIRST_RAPID_DOWN_BAXIS_PROBE, follows
        ' rapid 15's heading, which has no Z, and not rapid 15's label.
        MillProbeSectionList(22) = "First Rapid X Down OD Fixed Probe"
        MillProbeSectionList(23) = "First Rapid X Down OD Free Probe"
        MillProbeSectionList(24) = "First Rapid Z Down Face Fixed Probe"
        MillProbeSectionList(25) = "First Rapid Z Down Face Free Probe"
        MillProbeSectionList(26) = "Rapid Down Baxis Probe"
        ' Rapid down probe entries 26 to 30 take rapid headings 7, 1, 2, 4 and 5 with _PROBE
        ' appended. For example, 29 RAPID_Z_DOWN_FACE_FIXED_PROBE comes from rapid 4
        ' RAPID_Z_DOWN_FACE_FIXED.
        MillProbeSectionList(27) = "Rapid X Down OD Fixed Probe"
        MillProbeSectionList(28) = "Rapid X Down OD Free Probe"
        MillProbeSectionList(29) = "Rapid Z Down Face Fixed Probe"
        MillProbeSectionList(30) = "Rapid Z Down Face Free Probe"
        ' Feed down takes 31 to 35 and feed up 36 to 40. The B-axis heading of each group does not
        ' follow the X or Z pattern of the others: FEED_DOWN_BAXIS_PROBE and
        ' FEED_Z_PROBE_UP_BAXIS.
        MillProbeSectionList(31) = "Feed Down Baxis Probe"
        ' These labels leave out Down on the OD and face entries ("Feed X OD Fixed Probe") and
        ' keep it on the B-axis entry. The feed family's own labels at 1 to 7 follow the same
        ' pattern, with "Feed Down Baxis" as the only one that says Down.
        MillProbeSectionList(32) = "Feed X OD Fixed Probe"
        MillProbeSectionList(33) = "Feed X OD Free Probe"
        MillProbeSectionList(34) = "Feed Z Face Fixed Probe"
        MillProbeSectionList(35) = "Feed Z Face Free Probe"
        ' In this heading _PROBE sits in the middle; the same holds for LINE_MOVE_PROBE_MILL_BAXIS
        ' at 41. A match on headings that end in "_PROBE" misses both, as well as the toolpath
        ' entries from 46 and PROBE_ERROR at 69.
        MillProbeSectionList(36) = "Feed Z Probe Up Baxis"
        ' The feed up OD entries at 37 and 38 put UP after the axis letter, as in
        ' FEED_X_UP_OD_FIXED_PROBE. That is the same place UP takes in rapid up headings such as
        ' 17 RAPID_X_UP_OD_FIXED. The feed family has no up group, so 36 to 40 have no feed
        ' counterpart to pair with.
        MillProbeSectionList(37) = "Feed X Up OD Fixed Probe"
        MillProbeSectionList(38) = "Feed X Up OD Free Probe"
        MillProbeSectionList(39) = "Feed Z Up Face Fixed Probe"
        MillProbeSectionList(40) = "Feed Z Up Face Free Probe"
        ' The line group, 41 to 45, is the last five-entry group. From 46 on, each index is a
        ' single probing cycle with no OD, face or B-axis variants.
        MillProbeSectionList(41) = "Line Move Probe Mill Baxis"
        MillProbeSectionList(42) = "Line OD Fixed Probe"
        MillProbeSectionList(43) = "Line OD Free Probe"
        MillProbeSectionList(44) = "Line Face Fixed Probe"
        MillProbeSectionList(45) = "Line Face Free Probe"
        ' Probing cycle headings 46 to 68 all end in _TOOLPATH. Index 69, PROBE_ERROR, closes the
        ' probe family, so 70 to 200 stay "".
        MillProbeSectionList(46) = "Probe Surface X Toolpath"
        ' The probing cycles become headings by upper-casing the label and replacing spaces with
        ' underscores, e.g. "Probe Web X Toolpath" at 49 gives PROBE_WEB_X_TOOLPATH. In every X/Y
        ' pair, Y = X + 1: surface 46/47 (with Z at 48), web 49/50, pocket 51/52 and island pocket
        ' 53/54. The same holds for angle 62/63, 4th-axis angle 64/65 and 4th-axis with Z 66/67.
        MillProbeSectionList(47) = "Probe Surface Y Toolpath"
        MillProbeSectionList(48) = "Probe Surface Z Toolpath"
        MillProbeSectionList(49) = "Probe Web X Toolpath"
        MillProbeSectionList(50) = "Probe Web Y Toolpath"
        MillProbeSectionList(51) = "Probe Pocket X Toolpath"
        MillProbeSectionList(52) = "Probe Pocket Y Toolpath"
        MillProbeSectionList(53) = "Probe Island Pocket X Toolpath"
        MillProbeSectionList(54) = "Probe Island Pocket Y Toolpath"
        MillProbeSectionList(55) = "Probe Boss Toolpath"
        MillProbeSectionList(56) = "Probe Bore Toolpath"
        MillProbeSectionList(57) = "Probe Island Bore Toolpath"
        ' The three-point cycles 58 to 60 spell 3POINT in their headings, while 68 spells
        ' THREE_POINT. A search for "3POINT" therefore finds 58 to 60 but not 68, and a search for
        ' "THREE_POINT" finds only 68.
        MillProbeSectionList(58) = "Probe 3Point Boss Toolpath"
        MillProbeSectionList(59) = "Probe 3Point Bore Toolpath"
        MillProbeSectionList(60) = "Probe 3Point Island Bore Toolpath"
        MillProbeSectionList(61) = "Probe Angle Single Face Toolpath"
        MillProbeSectionList(62) = "Probe Angle X Axis Toolpath"
        MillProbeSectionList(63) = "Probe Angle Y Axis Toolpath"
        MillProbeSectionList(64) = "Probe Angle 4th X Axis Toolpath"
        MillProbeSectionList(65) = "Probe Angle 4th Y Axis Toolpath"
        MillProbeSectionList(66) = "Probe Angle 4th X Axis Z Toolpath"
        MillProbeSectionList(67) = "Probe Angle 4th Y Axis Z Toolpath"
        MillProbeSectionList(68) = "Probe Three Point Plane Toolpath"
        ' PROBE_ERROR at 69 ends in neither _PROBE nor _TOOLPATH. It is a separate section from
        ' the misc family's OUTPUT_ERROR_CODE at misc index 1; the two share no index and no
        ' heading text.
        MillProbeSectionList(69) = "Probe Error"

        ' The start-program headers name the same twelve sections as the tool-change headers at
        ' the same indices. Only element 1 differs: its first line is an asterisk followed by a
        ' run of dashes instead of a lone asterisk. Neither start-program array is in the clearing
        ' loop, and only indices 1 to 12 are written here, so any higher slots keep whatever they
        ' held before this call.
        MillStartProgramSectionName(1) = "*------------------------------" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
        ' This routine writes no start-program List or Actual array, only Name and NoCode. A label
        ' or bare section line for these twelve entries comes from the tool-change arrays at the
        ' same index. For example, MillToolChangeSectionActual(2) holds the line for
        ' INIT_TOOL_CHANGE_MILL_REAR1.
        MillStartProgramSectionName(2) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillStartProgramSectionName(3) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillStartProgramSectionName(4) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillStartProgramSectionName(5) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillStartProgramSectionName(6) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_BAXIS" & vbCrLf
        MillStartProgramSectionName(7) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
        MillStartProgramSectionName(8) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillStartProgramSectionName(9) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillStartProgramSectionName(10) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillStartProgramSectionName(11) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillStartProgramSectionName(12) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_BAXIS" & vbCrLf

        ' Each header block is a line holding only "*", then the ":SECTION=" line, each followed
        ' by vbCrLf, which is CR then LF. Example: index 1 is "*" (1 char), CR LF (2),
        ' ":SECTION=INIT_TOOL_CHANGE_MILL" (30), CR LF (2), 35 characters in all. Every entry ends
        ' in CR LF, so any text appended after it starts on a new line. Indices 1 to 12 match
        ' MillToolChangeSectionList by position: Init entries at 1 to 6, Sub entries at 7 to 12.
        MillToolChangeSectionName(1) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
        ' The Sub blocks 7 to 12 repeat the Init headings with INIT_ replaced by SUB_. For
        ' example, 10 SUB_TOOL_CHANGE_MILL_FRONT1 pairs with 4 INIT_TOOL_CHANGE_MILL_FRONT1.
        MillToolChangeSectionName(2) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillToolChangeSectionName(3) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillToolChangeSectionName(4) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillToolChangeSectionName(5) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        ' Index 6's block is 1 + 2 + 31 + 2 = 36 characters, since
        ' ":SECTION=INIT_TOOL_CHANGE_BAXIS" is 9 + 22 = 31. Although it has no MILL word, it is
        ' one character longer than the 35-character block at 1, because BAXIS has five letters
        ' and MILL four.
        MillToolChangeSectionName(6) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_BAXIS" & vbCrLf
        MillToolChangeSectionName(7) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
        MillToolChangeSectionName(8) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillToolChangeSectionName(9) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillToolChangeSectionName(10) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillToolChangeSectionName(11) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillToolChangeSectionName(12) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_BAXIS" & vbCrLf


        ' The rapid move headings line up with MillRapidMoveSectionList at every index from 1 to
        ' 137. The +8 and +16 up/down offsets and the +50 from-TC offset hold here as well.
        MillRapidMoveSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FIXED" & vbCrLf
        ' Every rapid Name block is built the same way, so its length is the length of the
        ' matching Actual line plus 5. Example: ":SECTION=RAPID_TO_TC_BAXIS" at 137 is 9 + 17 = 26
        ' characters, and its Name block is 31.
        MillRapidMoveSectionName(2) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_DOWN_BAXIS" & vbCrLf
        ' Six rapid headings contain 5AXIS: 8, 16, 24, 32, 82 and 132. All except 16, which starts
        ' with FIRST_, begin with the digit 5. An ordinal sort of the headings therefore puts
        ' those five ahead of every heading that starts with a letter, away from their mode
        ' neighbours.
        MillRapidMoveSectionName(8) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_DOWN_MILL" & vbCrLf
        MillRapidMoveSectionName(9) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(10) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(11) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(12) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(13) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(14) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(15) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_DOWN_BAXIS" & vbCrLf
        MillRapidMoveSectionName(16) = "*" & vbCrLf & ":SECTION=FIRST_5AXIS_RAPID_DOWN_MILL" & vbCrLf
        MillRapidMoveSectionName(17) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(18) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(19) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(20) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(21) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(22) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(23) = "*" & vbCrLf & ":SECTION=RAPID_UP_BAXIS" & vbCrLf
        MillRapidMoveSectionName(24) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_UP_MILL" & vbCrLf
        MillRapidMoveSectionName(25) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(26) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(27) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(28) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(29) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(30) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(31) = "*" & vbCrLf & ":SECTION=LAST_RAPID_UP_BAXIS" & vbCrLf
        MillRapidMoveSectionName(32) = "*" & vbCrLf & ":SECTION=5AXIS_LAST_RAPID_UP_MILL" & vbCrLf
        MillRapidMoveSectionName(33) = "*" & vbCrLf & ":SECTION=RAPID_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(34) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(35) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(36) = "*" & vbCrLf & ":SECTION=RAPID_Y_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(37) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(38) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(39) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(40) = "*" & vbCrLf & ":SECTION=RAPID_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(41) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(42) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(43) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(44) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(45) = "*" & vbCrLf & ":SECTION=RAPID_XC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(46) = "*" & vbCrLf & ":SECTION=RAPID_CZ_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(47) = "*" & vbCrLf & ":SECTION=RAPID_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(48) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(49) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(50) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(51) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(52) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(53) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(54) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(55) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(56) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(57) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(58) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(59) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(60) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(61) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(62) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(63) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(64) = "*" & vbCrLf & ":SECTION=RAPID_C_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(65) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(66) = "*" & vbCrLf & ":SECTION=RAPID_XC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(67) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(68) = "*" & vbCrLf & ":SECTION=RAPID_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(69) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(70) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(71) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(72) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(73) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(74) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_POLAR" & vbCrLf
        ' RAPID_MOVE_BAXIS at 75 is the only block header from 33 to 81 with a MOVE word. The
        ' other six headers are RAPID_ plus the mode name, e.g. 68 RAPID_FACE_POLAR and 61
        ' RAPID_FACE_FREE.
        MillRapidMoveSectionName(75) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_BAXIS" & vbCrLf
        MillRapidMoveSectionName(76) = "*" & vbCrLf & ":SECTION=RAPID_X_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(77) = "*" & vbCrLf & ":SECTION=RAPID_Z_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(78) = "*" & vbCrLf & ":SECTION=RAPID_Y_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(79) = "*" & vbCrLf & ":SECTION=RAPID_XZ_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(80) = "*" & vbCrLf & ":SECTION=RAPID_XY_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(81) = "*" & vbCrLf & ":SECTION=RAPID_YZ_BAXIS_MILL" & vbCrLf
        ' 5AXIS_RAPID_MOVE_MILL at 82 sits between the B-axis block and the from-TC blocks, and it
        ' fills the slot that makes 83 = 33 + 50. Every from-TC index in 83 to 132 depends on this
        ' entry staying at 82.
        MillRapidMoveSectionName(82) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_MOVE_MILL" & vbCrLf
        ' The up and down groups at 1 to 32 have no from-TC copies, so the +50 rule applies only
        ' to 33 to 82. The lowest plain index it reaches is 83 - 50 = 33, and the highest is 132 -
        ' 50 = 82.
        MillRapidMoveSectionName(83) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(84) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(85) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(86) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(87) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(88) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(89) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(90) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(91) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(92) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(93) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(94) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(95) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(96) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(97) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(98) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(99) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(100) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(101) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(102) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(103) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveSectionName(104) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(105) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(106) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(107) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(108) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(109) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(110) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveSectionName(111) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(112) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(113) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(114) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(115) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(116) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(117) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveSectionName(118) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(119) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(120) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(121) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(122) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(123) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(124) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveSectionName(125) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_BAXIS" & vbCrLf
        MillRapidMoveSectionName(126) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(127) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(128) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(129) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(130) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(131) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveSectionName(132) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_FROM_TC" & vbCrLf
        ' The to-TC headers put TO_TC right after RAPID_, just as the from-TC block headers put
        ' FROM_TC. So 133 RAPID_TO_TC_OD_FIXED and 83 RAPID_FROM_TC_OD_FIXED differ only in TO
        ' against FROM. To-TC B-axis at 137 has no MOVE word, like from-TC B-axis at 125.
        MillRapidMoveSectionName(133) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_OD_FIXED" & vbCrLf
        MillRapidMoveSectionName(134) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_OD_FREE" & vbCrLf
        MillRapidMoveSectionName(135) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_FACE_FIXED" & vbCrLf
        MillRapidMoveSectionName(136) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_FACE_FREE" & vbCrLf
        MillRapidMoveSectionName(137) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_BAXIS" & vbCrLf

        ' The feed headings line up with MillFeedMoveSectionList at 1 to 36. Lead-in = line + 8
        ' and arc = line + 22 hold here too.
        MillFeedMoveSectionName(1) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FIXED" & vbCrLf
        ' FEED_X_OD_FREE at 2 reappears with _PROBE appended as probe heading 33, and
        ' FEED_Z_FACE_FREE at 5 as probe 35. FEED_DOWN_BAXIS at 7 becomes probe 31. Feed headings
        ' 3 and 6, cylindrical and polar, have no probe counterpart.
        MillFeedMoveSectionName(2) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FREE" & vbCrLf
        MillFeedMoveSectionName(3) = "*" & vbCrLf & ":SECTION=FEED_X_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveSectionName(4) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FIXED" & vbCrLf
        MillFeedMoveSectionName(5) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FREE" & vbCrLf
        MillFeedMoveSectionName(6) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_POLAR" & vbCrLf
        MillFeedMoveSectionName(7) = "*" & vbCrLf & ":SECTION=FEED_DOWN_BAXIS" & vbCrLf
        MillFeedMoveSectionName(8) = "*" & vbCrLf & ":SECTION=LINE_OD_FIXED" & vbCrLf
        MillFeedMoveSectionName(9) = "*" & vbCrLf & ":SECTION=LINE_OD_FREE" & vbCrLf
        MillFeedMoveSectionName(10) = "*" & vbCrLf & ":SECTION=LINE_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveSectionName(11) = "*" & vbCrLf & ":SECTION=LINE_FACE_FIXED" & vbCrLf
        MillFeedMoveSectionName(12) = "*" & vbCrLf & ":SECTION=LINE_FACE_FREE" & vbCrLf
        MillFeedMoveSectionName(13) = "*" & vbCrLf & ":SECTION=LINE_FACE_POLAR" & vbCrLf
        MillFeedMoveSectionName(14) = "*" & vbCrLf & ":SECTION=LINE_MOVE_BAXIS" & vbCrLf
        MillFeedMoveSectionName(15) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_LINE_MOVE_MILL" & vbCrLf
        MillFeedMoveSectionName(16) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_FIXED" & vbCrLf
        MillFeedMoveSectionName(17) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_FREE" & vbCrLf
        MillFeedMoveSectionName(18) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveSectionName(19) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_FIXED" & vbCrLf
        MillFeedMoveSectionName(20) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_FREE" & vbCrLf
        MillFeedMoveSectionName(21) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_POLAR" & vbCrLf
        MillFeedMoveSectionName(22) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_BAXIS" & vbCrLf
        MillFeedMoveSectionName(23) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_FIXED" & vbCrLf
        MillFeedMoveSectionName(24) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_FREE" & vbCrLf
        MillFeedMoveSectionName(25) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveSectionName(26) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_FIXED" & vbCrLf
        MillFeedMoveSectionName(27) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_FREE" & vbCrLf
        MillFeedMoveSectionName(28) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_POLAR" & vbCrLf
        MillFeedMoveSectionName(29) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_BAXIS" & vbCrLf
        MillFeedMoveSectionName(30) = "*" & vbCrLf & ":SECTION=ARC_OD_FIXED" & vbCrLf
        MillFeedMoveSectionName(31) = "*" & vbCrLf & ":SECTION=ARC_OD_FREE" & vbCrLf
        MillFeedMoveSectionName(32) = "*" & vbCrLf & ":SECTION=ARC_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveSectionName(33) = "*" & vbCrLf & ":SECTION=ARC_FACE_FIXED" & vbCrLf
        MillFeedMoveSectionName(34) = "*" & vbCrLf & ":SECTION=ARC_FACE_FREE" & vbCrLf
        MillFeedMoveSectionName(35) = "*" & vbCrLf & ":SECTION=ARC_FACE_POLAR" & vbCrLf
        MillFeedMoveSectionName(36) = "*" & vbCrLf & ":SECTION=ARC_MOVE_BAXIS" & vbCrLf

        ' The drill headings cover 1 to 71. Entry 1 has the same text as
        ' MillRapidMoveSectionName(137), so the two families share one header block for that
        ' section.
        MillRapidDrillSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_BAXIS" & vbCrLf
        ' No rapid heading starts with DRILL_POSITION_ or ends in _DRILL. From index 2 on, no
        ' drill Name block equals any rapid Name block, so index 1 is the only text the two
        ' families share.
        MillRapidDrillSectionName(2) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_OD_FIXED" & vbCrLf
        MillRapidDrillSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_Y_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(8) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(9) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_OD_FREE" & vbCrLf
        MillRapidDrillSectionName(10) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(11) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(12) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(13) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_XC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_CZ_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(16) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FACE_FIXED" & vbCrLf
        MillRapidDrillSectionName(17) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(18) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(19) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(20) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(21) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(22) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(23) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FACE_FREE" & vbCrLf
        MillRapidDrillSectionName(24) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(25) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(26) = "*" & vbCrLf & ":SECTION=RAPID_C_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(27) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(28) = "*" & vbCrLf & ":SECTION=RAPID_XC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(29) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(30) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_BAXIS" & vbCrLf
        MillRapidDrillSectionName(31) = "*" & vbCrLf & ":SECTION=RAPID_X_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(32) = "*" & vbCrLf & ":SECTION=RAPID_Z_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(33) = "*" & vbCrLf & ":SECTION=RAPID_Y_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(34) = "*" & vbCrLf & ":SECTION=RAPID_XZ_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(35) = "*" & vbCrLf & ":SECTION=RAPID_XY_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(36) = "*" & vbCrLf & ":SECTION=RAPID_YZ_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(37) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_OD_FIXED" & vbCrLf
        MillRapidDrillSectionName(38) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(39) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(40) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(41) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(42) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(43) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(44) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_OD_FREE" & vbCrLf
        MillRapidDrillSectionName(45) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(46) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(47) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(48) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(49) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(50) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(51) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_FACE_FIXED" & vbCrLf
        MillRapidDrillSectionName(52) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(53) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(54) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(55) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(56) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(57) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillSectionName(58) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_FACE_FREE" & vbCrLf
        MillRapidDrillSectionName(59) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(60) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(61) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(62) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(63) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillSectionName(64) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        ' DRILL_POSITION_FROM_TC_BAXIS at 65 is the heading at 30, DRILL_POSITION_BAXIS, with
        ' FROM_TC_ inserted. The drill B-axis header thus follows the same insertion rule as every
        ' other drill header. The rapid from-TC B-axis header at 125 is not built from 75 that
        ' way.
        MillRapidDrillSectionName(65) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_BAXIS" & vbCrLf
        MillRapidDrillSectionName(66) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(67) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(68) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(69) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(70) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillSectionName(71) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_BAXIS_DRILL" & vbCrLf

        ' The canned cycle headings follow the (type - 1) * 5 + variant layout for 1 to 75.
        ' Entries 76 and 77 stand alone.
        MillCannedCycleSectionName(1) = "*" & vbCrLf & ":SECTION=DRILLING_OD_FIXED" & vbCrLf
        ' Every heading from 1 to 75 ends in _OD_FIXED, _OD_FREE, _FACE_FIXED, _FACE_FREE or
        ' _BAXIS, in that order within each type. The variant can therefore be read from the
        ' suffix as well as from (i - 1) Mod 5 + 1. A test on _FREE alone matches two variants, so
        ' the OD or FACE part is needed too.
        MillCannedCycleSectionName(2) = "*" & vbCrLf & ":SECTION=DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(3) = "*" & vbCrLf & ":SECTION=DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(4) = "*" & vbCrLf & ":SECTION=DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(5) = "*" & vbCrLf & ":SECTION=DRILLING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(6) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(7) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(8) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(9) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(10) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(11) = "*" & vbCrLf & ":SECTION=PECKING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(12) = "*" & vbCrLf & ":SECTION=PECKING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(13) = "*" & vbCrLf & ":SECTION=PECKING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(14) = "*" & vbCrLf & ":SECTION=PECKING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(15) = "*" & vbCrLf & ":SECTION=PECKING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(16) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(17) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(18) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(19) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(20) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(21) = "*" & vbCrLf & ":SECTION=TAPPING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(22) = "*" & vbCrLf & ":SECTION=TAPPING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(23) = "*" & vbCrLf & ":SECTION=TAPPING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(24) = "*" & vbCrLf & ":SECTION=TAPPING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(25) = "*" & vbCrLf & ":SECTION=TAPPING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(26) = "*" & vbCrLf & ":SECTION=REAMING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(27) = "*" & vbCrLf & ":SECTION=REAMING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(28) = "*" & vbCrLf & ":SECTION=REAMING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(29) = "*" & vbCrLf & ":SECTION=REAMING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(30) = "*" & vbCrLf & ":SECTION=REAMING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(31) = "*" & vbCrLf & ":SECTION=BORING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(32) = "*" & vbCrLf & ":SECTION=BORING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(33) = "*" & vbCrLf & ":SECTION=BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(34) = "*" & vbCrLf & ":SECTION=BORING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(35) = "*" & vbCrLf & ":SECTION=BORING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(36) = "*" & vbCrLf & ":SECTION=BACK_BORING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(37) = "*" & vbCrLf & ":SECTION=BACK_BORING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(38) = "*" & vbCrLf & ":SECTION=BACK_BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(39) = "*" & vbCrLf & ":SECTION=BACK_BORING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(40) = "*" & vbCrLf & ":SECTION=BACK_BORING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(41) = "*" & vbCrLf & ":SECTION=BORE_DWELL_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(42) = "*" & vbCrLf & ":SECTION=BORE_DWELL_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(43) = "*" & vbCrLf & ":SECTION=BORE_DWELL_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(44) = "*" & vbCrLf & ":SECTION=BORE_DWELL_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(45) = "*" & vbCrLf & ":SECTION=BORE_DWELL_BAXIS" & vbCrLf
        MillCannedCycleSectionName(46) = "*" & vbCrLf & ":SECTION=REAM_DWELL_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(47) = "*" & vbCrLf & ":SECTION=REAM_DWELL_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(48) = "*" & vbCrLf & ":SECTION=REAM_DWELL_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(49) = "*" & vbCrLf & ":SECTION=REAM_DWELL_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(50) = "*" & vbCrLf & ":SECTION=REAM_DWELL_BAXIS" & vbCrLf
        MillCannedCycleSectionName(51) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(52) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(53) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(54) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(55) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(56) = "*" & vbCrLf & ":SECTION=FINE_BORING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(57) = "*" & vbCrLf & ":SECTION=FINE_BORING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(58) = "*" & vbCrLf & ":SECTION=FINE_BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(59) = "*" & vbCrLf & ":SECTION=FINE_BORING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(60) = "*" & vbCrLf & ":SECTION=FINE_BORING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(61) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(62) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(63) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(64) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(65) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_BAXIS" & vbCrLf
        MillCannedCycleSectionName(66) = "*" & vbCrLf & ":SECTION=END_DRILL_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(67) = "*" & vbCrLf & ":SECTION=END_DRILL_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(68) = "*" & vbCrLf & ":SECTION=END_DRILL_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(69) = "*" & vbCrLf & ":SECTION=END_DRILL_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(70) = "*" & vbCrLf & ":SECTION=END_DRILL_BAXIS" & vbCrLf
        ' A search for GUN_DRILLING in the heading text matches seven blocks, 71 to 77. It finds
        ' the five gun drilling variants plus CONTINUE_GUN_DRILLING and END_GUN_DRILLING, and no
        ' other canned-cycle heading contains that text.
        MillCannedCycleSectionName(71) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_OD_FIXED" & vbCrLf
        MillCannedCycleSectionName(72) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleSectionName(73) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleSectionName(74) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleSectionName(75) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_BAXIS" & vbCrLf
        MillCannedCycleSectionName(76) = "*" & vbCrLf & ":SECTION=CONTINUE_GUN_DRILLING" & vbCrLf
        MillCannedCycleSectionName(77) = "*" & vbCrLf & ":SECTION=END_GUN_DRILLING" & vbCrLf

        ' The misc headings run 1 to 11, with the end-of-tape block at 6 to 11 in the order plain,
        ' FRONT, FRONT1, FRONT2, REAR1, REAR2.
        MillMiscSectionName(1) = "*" & vbCrLf & ":SECTION=OUTPUT_ERROR_CODE" & vbCrLf
        ' ":SECTION=RPM_CAP" at 5 is 9 + 7 = 16 characters, the shortest misc heading line, so its
        ' Name block is 21 characters. ":SECTION=OUTPUT_CANCEL_POLAR_SPINDLE_ORIENTATION" at 4 is
        ' 9 + 39 = 48, the longest misc line, with a 53-character block.
        MillMiscSectionName(2) = "*" & vbCrLf & ":SECTION=ABSOLUTE_PRESET_MILL" & vbCrLf
        MillMiscSectionName(3) = "*" & vbCrLf & ":SECTION=OUTPUT_POLAR_SPINDLE_ORIENTATION" & vbCrLf
        MillMiscSectionName(4) = "*" & vbCrLf & ":SECTION=OUTPUT_CANCEL_POLAR_SPINDLE_ORIENTATION" & vbCrLf
        MillMiscSectionName(5) = "*" & vbCrLf & ":SECTION=RPM_CAP" & vbCrLf
        ' The end-of-tape headings at 7 to 11 are END_OF_TAPE from 6 with _FRONT, _FRONT1,
        ' _FRONT2, _REAR1 or _REAR2 appended, in that order.
        MillMiscSectionName(6) = "*" & vbCrLf & ":SECTION=END_OF_TAPE" & vbCrLf
        MillMiscSectionName(7) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT" & vbCrLf
        MillMiscSectionName(8) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT1" & vbCrLf
        MillMiscSectionName(9) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT2" & vbCrLf
        MillMiscSectionName(10) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR1" & vbCrLf
        MillMiscSectionName(11) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR2" & vbCrLf

        ' The sub-spindle headings run 1 to 23, at the same indices as the labels above.
        MillSubSpindleSectionName(1) = "*" & vbCrLf & ":SECTION=TRANSFER_STARTUP" & vbCrLf
        ' OUTPUT_SPINDLE_STATE, OUTPUT_SPINDLE_ORIENTATION, OUTPUT_SPINDLE_COMMENT,
        ' OUTPUT_SPINDLE_COMMAND and OUTPUT_SPINDLE_SYNC, at 2, 9, 10, 11 and 17, share the
        ' OUTPUT_SPINDLE_ prefix. OUTPUT_POLAR_SPINDLE_ORIENTATION at misc index 3 is a different
        ' heading from OUTPUT_SPINDLE_ORIENTATION here at 9.
        MillSubSpindleSectionName(2) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_STATE" & vbCrLf
        MillSubSpindleSectionName(3) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_OPEN" & vbCrLf
        MillSubSpindleSectionName(4) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_CLOSE" & vbCrLf
        MillSubSpindleSectionName(5) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_OPEN" & vbCrLf
        MillSubSpindleSectionName(6) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_CLOSE" & vbCrLf
        MillSubSpindleSectionName(7) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_OPEN" & vbCrLf
        MillSubSpindleSectionName(8) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_CLOSE" & vbCrLf
        MillSubSpindleSectionName(9) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_ORIENTATION" & vbCrLf
        MillSubSpindleSectionName(10) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMENT" & vbCrLf
        MillSubSpindleSectionName(11) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMAND" & vbCrLf
        MillSubSpindleSectionName(12) = "*" & vbCrLf & ":SECTION=OUTPUT_FEEDRATE" & vbCrLf
        MillSubSpindleSectionName(13) = "*" & vbCrLf & ":SECTION=OUTPUT_SPEED" & vbCrLf
        MillSubSpindleSectionName(14) = "*" & vbCrLf & ":SECTION=OUTPUT_REFERENCE_POINT" & vbCrLf
        MillSubSpindleSectionName(15) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION" & vbCrLf
        MillSubSpindleSectionName(16) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION" & vbCrLf
        MillSubSpindleSectionName(17) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_SYNC" & vbCrLf
        MillSubSpindleSectionName(18) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME" & vbCrLf
        MillSubSpindleSectionName(19) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_HOME" & vbCrLf
        MillSubSpindleSectionName(20) = "*" & vbCrLf & ":SECTION=OUTPUT_DWELL" & vbCrLf
        MillSubSpindleSectionName(21) = "*" & vbCrLf & ":SECTION=OUTPUT_COOLANT" & vbCrLf
        MillSubSpindleSectionName(22) = "*" & vbCrLf & ":SECTION=CHANGE_MILL_SPEED" & vbCrLf
        MillSubSpindleSectionName(23) = "*" & vbCrLf & ":SECTION=TRANSFER_END" & vbCrLf

        ' The probe headings run 1 to 69, with the groups of five in the order B-axis, OD fixed,
        ' OD free, face fixed, face free at 1 to 45.
        MillProbeSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(2) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(8) = "*" & vbCrLf & ":SECTION=RAPID_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(9) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(10) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FREE_PROBE" & vbCrLf
        ' The nine group starts 1, 6, 11, 16, 21, 26, 31, 36 and 41 each hold a B-axis heading, at
        ' 5g - 4 for group g. Every one of them contains BAXIS, and no other probe heading does. A
        ' test for BAXIS therefore picks exactly those nine blocks.
        MillProbeSectionName(11) = "*" & vbCrLf & ":SECTION=RAPID_UP_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(12) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(13) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(16) = "*" & vbCrLf & ":SECTION=LAST_RAPID_UP_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(17) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(18) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(19) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(20) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(21) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(22) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(23) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(24) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(25) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(26) = "*" & vbCrLf & ":SECTION=RAPID_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(27) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(28) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(29) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(30) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(31) = "*" & vbCrLf & ":SECTION=FEED_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeSectionName(32) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(33) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(34) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(35) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(36) = "*" & vbCrLf & ":SECTION=FEED_Z_PROBE_UP_BAXIS" & vbCrLf
        MillProbeSectionName(37) = "*" & vbCrLf & ":SECTION=FEED_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(38) = "*" & vbCrLf & ":SECTION=FEED_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(39) = "*" & vbCrLf & ":SECTION=FEED_X_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(40) = "*" & vbCrLf & ":SECTION=FEED_X_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(41) = "*" & vbCrLf & ":SECTION=LINE_MOVE_PROBE_MILL_BAXIS" & vbCrLf
        MillProbeSectionName(42) = "*" & vbCrLf & ":SECTION=LINE_OD_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(43) = "*" & vbCrLf & ":SECTION=LINE_OD_FREE_PROBE" & vbCrLf
        MillProbeSectionName(44) = "*" & vbCrLf & ":SECTION=LINE_FACE_FIXED_PROBE" & vbCrLf
        MillProbeSectionName(45) = "*" & vbCrLf & ":SECTION=LINE_FACE_FREE_PROBE" & vbCrLf
        MillProbeSectionName(46) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_X_TOOLPATH" & vbCrLf
        MillProbeSectionName(47) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Y_TOOLPATH" & vbCrLf
        MillProbeSectionName(48) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Z_TOOLPATH" & vbCrLf
        MillProbeSectionName(49) = "*" & vbCrLf & ":SECTION=PROBE_WEB_X_TOOLPATH" & vbCrLf
        MillProbeSectionName(50) = "*" & vbCrLf & ":SECTION=PROBE_WEB_Y_TOOLPATH" & vbCrLf
        MillProbeSectionName(51) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_X_TOOLPATH" & vbCrLf
        MillProbeSectionName(52) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_Y_TOOLPATH" & vbCrLf
        MillProbeSectionName(53) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH" & vbCrLf
        MillProbeSectionName(54) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbCrLf
        MillProbeSectionName(55) = "*" & vbCrLf & ":SECTION=PROBE_BOSS_TOOLPATH" & vbCrLf
        MillProbeSectionName(56) = "*" & vbCrLf & ":SECTION=PROBE_BORE_TOOLPATH" & vbCrLf
        MillProbeSectionName(57) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_BORE_TOOLPATH" & vbCrLf
        MillProbeSectionName(58) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BOSS_TOOLPATH" & vbCrLf
        MillProbeSectionName(59) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BORE_TOOLPATH" & vbCrLf
        MillProbeSectionName(60) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbCrLf
        MillProbeSectionName(61) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_SINGLE_FACE_TOOLPATH" & vbCrLf
        MillProbeSectionName(62) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_X_AXIS_TOOLPATH" & vbCrLf
        MillProbeSectionName(63) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_Y_AXIS_TOOLPATH" & vbCrLf
        MillProbeSectionName(64) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_X_AXIS_TOOLPATH" & vbCrLf
        MillProbeSectionName(65) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH" & vbCrLf
        MillProbeSectionName(66) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH" & vbCrLf
        MillProbeSectionName(67) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH" & vbCrLf
        MillProbeSectionName(68) = "*" & vbCrLf & ":SECTION=PROBE_THREE_POINT_PLANE_TOOLPATH" & vbCrLf
        MillProbeSectionName(69) = "*" & vbCrLf & ":SECTION=PROBE_ERROR" & vbCrLf

        ' From here on, every NoCode header is character for character the same as the Name header
        ' at the same index in the same family. The start-program pair matches too, including the
        ' dashed first line at index 1. The two sets are separate arrays, so editing a header text
        ' in one leaves the other unchanged.
        MillStartProgramNoCodeSectionName(1) = "*------------------------------" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
        ' MillStartProgramNoCodeSectionName(1) is the one NoCode block whose first line is more
        ' than a lone "*". Taking its text from character 3 for Length - 5 characters yields the
        ' ":SECTION=" line for every other NoCode block, but not for this one.
        MillStartProgramNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillStartProgramNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillStartProgramNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillStartProgramNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillStartProgramNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_BAXIS" & vbCrLf
        MillStartProgramNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
        MillStartProgramNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillStartProgramNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillStartProgramNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillStartProgramNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillStartProgramNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_BAXIS" & vbCrLf

        ' The tool-change NoCode headers match MillToolChangeSectionName at 1 to 12. Index 1 here
        ' begins with a lone "*", while MillStartProgramNoCodeSectionName(1) begins with the
        ' dashed line.
        MillToolChangeNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf
        MillToolChangeNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillToolChangeNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillToolChangeNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillToolChangeNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillToolChangeNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=INIT_TOOL_CHANGE_BAXIS" & vbCrLf
        MillToolChangeNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL" & vbCrLf
        MillToolChangeNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR1" & vbCrLf
        MillToolChangeNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_REAR2" & vbCrLf
        MillToolChangeNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT1" & vbCrLf
        MillToolChangeNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT2" & vbCrLf
        MillToolChangeNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=SUB_TOOL_CHANGE_BAXIS" & vbCrLf


        ' The rapid NoCode headers cover the same 137 indices as MillRapidMoveSectionName, so the
        ' from-TC +50 pairing applies here too.
        MillRapidMoveNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FIXED" & vbCrLf
        ' The rapid NoCode ranges are the same as in the List. Indices 1 to 32 hold the down,
        ' first-down, up and last-up groups. Indices 33 to 82 hold the plain combined blocks and
        ' the 5-axis move, 83 to 132 their from-TC copies, and 133 to 137 the to-TC moves.
        MillRapidMoveNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_DOWN_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_DOWN_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_DOWN_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=FIRST_5AXIS_RAPID_DOWN_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=RAPID_UP_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(24) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_UP_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(25) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(26) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(27) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(28) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(29) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(30) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(31) = "*" & vbCrLf & ":SECTION=LAST_RAPID_UP_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(32) = "*" & vbCrLf & ":SECTION=5AXIS_LAST_RAPID_UP_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(33) = "*" & vbCrLf & ":SECTION=RAPID_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(34) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(35) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(36) = "*" & vbCrLf & ":SECTION=RAPID_Y_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(37) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(38) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(39) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(40) = "*" & vbCrLf & ":SECTION=RAPID_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(41) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(42) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(43) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(44) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(45) = "*" & vbCrLf & ":SECTION=RAPID_XC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(46) = "*" & vbCrLf & ":SECTION=RAPID_CZ_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(47) = "*" & vbCrLf & ":SECTION=RAPID_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(48) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(49) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(50) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(51) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(52) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(53) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(54) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(55) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(56) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(57) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(58) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(59) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(60) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(61) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(62) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(63) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(64) = "*" & vbCrLf & ":SECTION=RAPID_C_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(65) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(66) = "*" & vbCrLf & ":SECTION=RAPID_XC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(67) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(68) = "*" & vbCrLf & ":SECTION=RAPID_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(69) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(70) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(71) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(72) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(73) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(74) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(75) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(76) = "*" & vbCrLf & ":SECTION=RAPID_X_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(77) = "*" & vbCrLf & ":SECTION=RAPID_Z_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(78) = "*" & vbCrLf & ":SECTION=RAPID_Y_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(79) = "*" & vbCrLf & ":SECTION=RAPID_XZ_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(80) = "*" & vbCrLf & ":SECTION=RAPID_XY_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(81) = "*" & vbCrLf & ":SECTION=RAPID_YZ_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(82) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_MOVE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(83) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(84) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(85) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(86) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(87) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(88) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(89) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(90) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(91) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(92) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(93) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(94) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(95) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(96) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(97) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(98) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(99) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(100) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(101) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(102) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(103) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_CYLINDRICAL" & vbCrLf
        MillRapidMoveNoCodeSectionName(104) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(105) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(106) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(107) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(108) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(109) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(110) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(111) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(112) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(113) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(114) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(115) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(116) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(117) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(118) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(119) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(120) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(121) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(122) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(123) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(124) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_POLAR" & vbCrLf
        MillRapidMoveNoCodeSectionName(125) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_BAXIS" & vbCrLf
        MillRapidMoveNoCodeSectionName(126) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(127) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(128) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(129) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(130) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(131) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_BAXIS_MILL" & vbCrLf
        MillRapidMoveNoCodeSectionName(132) = "*" & vbCrLf & ":SECTION=5AXIS_RAPID_FROM_TC" & vbCrLf
        MillRapidMoveNoCodeSectionName(133) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_OD_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(134) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_OD_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(135) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_FACE_FIXED" & vbCrLf
        MillRapidMoveNoCodeSectionName(136) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_FACE_FREE" & vbCrLf
        MillRapidMoveNoCodeSectionName(137) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_BAXIS" & vbCrLf

        ' The feed NoCode blocks keep the group starts 1, 8, 16, 23 and 30. So index = group start
        ' + m - 1 for mode m from 1 to 7 in every group, and the line group holds one more entry,
        ' the 5-axis line at 15.
        MillFeedMoveNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=FEED_X_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_POLAR" & vbCrLf
        MillFeedMoveNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=FEED_DOWN_BAXIS" & vbCrLf
        MillFeedMoveNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=LINE_OD_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=LINE_OD_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=LINE_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=LINE_FACE_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=LINE_FACE_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=LINE_FACE_POLAR" & vbCrLf
        MillFeedMoveNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=LINE_MOVE_BAXIS" & vbCrLf
        MillFeedMoveNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=FIVE_AXIS_LINE_MOVE_MILL" & vbCrLf
        MillFeedMoveNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_FACE_POLAR" & vbCrLf
        MillFeedMoveNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=LINE_LEADIN_MOVE_BAXIS" & vbCrLf
        MillFeedMoveNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(24) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(25) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveNoCodeSectionName(26) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(27) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(28) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_FACE_POLAR" & vbCrLf
        MillFeedMoveNoCodeSectionName(29) = "*" & vbCrLf & ":SECTION=LINE_LEADOUT_MOVE_BAXIS" & vbCrLf
        MillFeedMoveNoCodeSectionName(30) = "*" & vbCrLf & ":SECTION=ARC_OD_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(31) = "*" & vbCrLf & ":SECTION=ARC_OD_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(32) = "*" & vbCrLf & ":SECTION=ARC_OD_CYLINDRICAL" & vbCrLf
        MillFeedMoveNoCodeSectionName(33) = "*" & vbCrLf & ":SECTION=ARC_FACE_FIXED" & vbCrLf
        MillFeedMoveNoCodeSectionName(34) = "*" & vbCrLf & ":SECTION=ARC_FACE_FREE" & vbCrLf
        MillFeedMoveNoCodeSectionName(35) = "*" & vbCrLf & ":SECTION=ARC_FACE_POLAR" & vbCrLf
        MillFeedMoveNoCodeSectionName(36) = "*" & vbCrLf & ":SECTION=ARC_MOVE_BAXIS" & vbCrLf

        ' Drill NoCode index 1 repeats the RAPID_TO_TC_BAXIS header that rapid NoCode index 137
        ' also holds.
        MillRapidDrillNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_TO_TC_BAXIS" & vbCrLf
        MillRapidDrillNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_OD_FIXED" & vbCrLf
        MillRapidDrillNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_Y_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_XY_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=RAPID_YZ_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_OD_FREE" & vbCrLf
        MillRapidDrillNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=RAPID_Z_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=RAPID_X_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=RAPID_C_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=RAPID_XZ_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_XC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_CZ_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FACE_FIXED" & vbCrLf
        MillRapidDrillNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=RAPID_Y_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=RAPID_XY_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FACE_FREE" & vbCrLf
        MillRapidDrillNoCodeSectionName(24) = "*" & vbCrLf & ":SECTION=RAPID_Z_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(25) = "*" & vbCrLf & ":SECTION=RAPID_X_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(26) = "*" & vbCrLf & ":SECTION=RAPID_C_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(27) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(28) = "*" & vbCrLf & ":SECTION=RAPID_XC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(29) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(30) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_BAXIS" & vbCrLf
        MillRapidDrillNoCodeSectionName(31) = "*" & vbCrLf & ":SECTION=RAPID_X_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(32) = "*" & vbCrLf & ":SECTION=RAPID_Z_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(33) = "*" & vbCrLf & ":SECTION=RAPID_Y_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(34) = "*" & vbCrLf & ":SECTION=RAPID_XZ_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(35) = "*" & vbCrLf & ":SECTION=RAPID_XY_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(36) = "*" & vbCrLf & ":SECTION=RAPID_YZ_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(37) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_OD_FIXED" & vbCrLf
        MillRapidDrillNoCodeSectionName(38) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(39) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(40) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(41) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(42) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(43) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(44) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_OD_FREE" & vbCrLf
        MillRapidDrillNoCodeSectionName(45) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(46) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(47) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(48) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(49) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(50) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(51) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_FACE_FIXED" & vbCrLf
        MillRapidDrillNoCodeSectionName(52) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(53) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(54) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(55) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(56) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(57) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(58) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_FACE_FREE" & vbCrLf
        MillRapidDrillNoCodeSectionName(59) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(60) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(61) = "*" & vbCrLf & ":SECTION=RAPID_C_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(62) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(63) = "*" & vbCrLf & ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(64) = "*" & vbCrLf & ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(65) = "*" & vbCrLf & ":SECTION=DRILL_POSITION_FROM_TC_BAXIS" & vbCrLf
        MillRapidDrillNoCodeSectionName(66) = "*" & vbCrLf & ":SECTION=RAPID_X_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(67) = "*" & vbCrLf & ":SECTION=RAPID_Z_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(68) = "*" & vbCrLf & ":SECTION=RAPID_Y_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(69) = "*" & vbCrLf & ":SECTION=RAPID_XZ_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(70) = "*" & vbCrLf & ":SECTION=RAPID_XY_FROM_TC_BAXIS_DRILL" & vbCrLf
        MillRapidDrillNoCodeSectionName(71) = "*" & vbCrLf & ":SECTION=RAPID_YZ_FROM_TC_BAXIS_DRILL" & vbCrLf

        ' The canned cycle NoCode headers keep the five-variant layout for 1 to 75, with 76 and 77
        ' outside it.
        MillCannedCycleNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=DRILLING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=DRILLING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=SPOT_DRILLING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=PECKING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=PECKING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=PECKING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=PECKING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=PECKING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=HIGH_SPEED_PECKING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=TAPPING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=TAPPING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=TAPPING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(24) = "*" & vbCrLf & ":SECTION=TAPPING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(25) = "*" & vbCrLf & ":SECTION=TAPPING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(26) = "*" & vbCrLf & ":SECTION=REAMING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(27) = "*" & vbCrLf & ":SECTION=REAMING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(28) = "*" & vbCrLf & ":SECTION=REAMING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(29) = "*" & vbCrLf & ":SECTION=REAMING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(30) = "*" & vbCrLf & ":SECTION=REAMING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(31) = "*" & vbCrLf & ":SECTION=BORING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(32) = "*" & vbCrLf & ":SECTION=BORING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(33) = "*" & vbCrLf & ":SECTION=BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(34) = "*" & vbCrLf & ":SECTION=BORING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(35) = "*" & vbCrLf & ":SECTION=BORING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(36) = "*" & vbCrLf & ":SECTION=BACK_BORING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(37) = "*" & vbCrLf & ":SECTION=BACK_BORING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(38) = "*" & vbCrLf & ":SECTION=BACK_BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(39) = "*" & vbCrLf & ":SECTION=BACK_BORING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(40) = "*" & vbCrLf & ":SECTION=BACK_BORING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(41) = "*" & vbCrLf & ":SECTION=BORE_DWELL_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(42) = "*" & vbCrLf & ":SECTION=BORE_DWELL_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(43) = "*" & vbCrLf & ":SECTION=BORE_DWELL_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(44) = "*" & vbCrLf & ":SECTION=BORE_DWELL_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(45) = "*" & vbCrLf & ":SECTION=BORE_DWELL_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(46) = "*" & vbCrLf & ":SECTION=REAM_DWELL_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(47) = "*" & vbCrLf & ":SECTION=REAM_DWELL_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(48) = "*" & vbCrLf & ":SECTION=REAM_DWELL_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(49) = "*" & vbCrLf & ":SECTION=REAM_DWELL_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(50) = "*" & vbCrLf & ":SECTION=REAM_DWELL_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(51) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(52) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(53) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(54) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(55) = "*" & vbCrLf & ":SECTION=REVERSE_TAPPING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(56) = "*" & vbCrLf & ":SECTION=FINE_BORING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(57) = "*" & vbCrLf & ":SECTION=FINE_BORING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(58) = "*" & vbCrLf & ":SECTION=FINE_BORING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(59) = "*" & vbCrLf & ":SECTION=FINE_BORING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(60) = "*" & vbCrLf & ":SECTION=FINE_BORING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(61) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(62) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(63) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(64) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(65) = "*" & vbCrLf & ":SECTION=CONTINUE_DRILL_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(66) = "*" & vbCrLf & ":SECTION=END_DRILL_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(67) = "*" & vbCrLf & ":SECTION=END_DRILL_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(68) = "*" & vbCrLf & ":SECTION=END_DRILL_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(69) = "*" & vbCrLf & ":SECTION=END_DRILL_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(70) = "*" & vbCrLf & ":SECTION=END_DRILL_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(71) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_OD_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(72) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_OD_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(73) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_FACE_FIXED" & vbCrLf
        MillCannedCycleNoCodeSectionName(74) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_FACE_FREE" & vbCrLf
        MillCannedCycleNoCodeSectionName(75) = "*" & vbCrLf & ":SECTION=GUN_DRILLING_BAXIS" & vbCrLf
        MillCannedCycleNoCodeSectionName(76) = "*" & vbCrLf & ":SECTION=CONTINUE_GUN_DRILLING" & vbCrLf
        MillCannedCycleNoCodeSectionName(77) = "*" & vbCrLf & ":SECTION=END_GUN_DRILLING" & vbCrLf

        MillMiscNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=OUTPUT_ERROR_CODE" & vbCrLf
        MillMiscNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=ABSOLUTE_PRESET_MILL" & vbCrLf
        MillMiscNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=OUTPUT_POLAR_SPINDLE_ORIENTATION" & vbCrLf
        MillMiscNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=OUTPUT_CANCEL_POLAR_SPINDLE_ORIENTATION" & vbCrLf
        MillMiscNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=RPM_CAP" & vbCrLf
        MillMiscNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=END_OF_TAPE" & vbCrLf
        MillMiscNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT" & vbCrLf
        MillMiscNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT1" & vbCrLf
        MillMiscNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_FRONT2" & vbCrLf
        MillMiscNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR1" & vbCrLf
        MillMiscNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=END_OF_TAPE_REAR2" & vbCrLf

        ' TRANSFER_STARTUP at 1 and TRANSFER_END at 23 are the first and last sub-spindle NoCode
        ' blocks. The other 21 sections sit between them, in the same order as in the sub-spindle
        ' List, Name and Actual arrays.
        MillSubSpindleNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=TRANSFER_STARTUP" & vbCrLf
        MillSubSpindleNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_STATE" & vbCrLf
        MillSubSpindleNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_OPEN" & vbCrLf
        MillSubSpindleNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=OUTPUT_CHUCK_CLOSE" & vbCrLf
        MillSubSpindleNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_OPEN" & vbCrLf
        MillSubSpindleNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=OUTPUT_ARBOR_CLOSE" & vbCrLf
        MillSubSpindleNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_OPEN" & vbCrLf
        MillSubSpindleNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=OUTPUT_COLLET_CLOSE" & vbCrLf
        MillSubSpindleNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_ORIENTATION" & vbCrLf
        MillSubSpindleNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMENT" & vbCrLf
        MillSubSpindleNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_COMMAND" & vbCrLf
        MillSubSpindleNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=OUTPUT_FEEDRATE" & vbCrLf
        MillSubSpindleNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=OUTPUT_SPEED" & vbCrLf
        MillSubSpindleNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=OUTPUT_REFERENCE_POINT" & vbCrLf
        MillSubSpindleNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION" & vbCrLf
        MillSubSpindleNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION" & vbCrLf
        MillSubSpindleNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=OUTPUT_SPINDLE_SYNC" & vbCrLf
        MillSubSpindleNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME" & vbCrLf
        MillSubSpindleNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=OUTPUT_FEED_SPINDLE_TO_HOME" & vbCrLf
        MillSubSpindleNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=OUTPUT_DWELL" & vbCrLf
        MillSubSpindleNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=OUTPUT_COOLANT" & vbCrLf
        MillSubSpindleNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=CHANGE_MILL_SPEED" & vbCrLf
        MillSubSpindleNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=TRANSFER_END" & vbCrLf

        ' The probe NoCode headers keep the B-axis-first groups of five for 1 to 45, followed by
        ' the single probing cycles 46 to 69.
        MillProbeNoCodeSectionName(1) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_BAXIS_PROBE" & vbCrLf
        ' The 69 probe NoCode blocks split into 45 grouped blocks, nine groups of five at 1 to 45,
        ' and 24 single blocks at 46 to 69. The single blocks are the 23 toolpath cycles and
        ' PROBE_ERROR.
        MillProbeNoCodeSectionName(2) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(3) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(4) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(5) = "*" & vbCrLf & ":SECTION=RAPID_FROM_TC_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(6) = "*" & vbCrLf & ":SECTION=RAPID_MOVE_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(7) = "*" & vbCrLf & ":SECTION=RAPID_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(8) = "*" & vbCrLf & ":SECTION=RAPID_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(9) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(10) = "*" & vbCrLf & ":SECTION=RAPID_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(11) = "*" & vbCrLf & ":SECTION=RAPID_UP_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(12) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(13) = "*" & vbCrLf & ":SECTION=RAPID_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(14) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(15) = "*" & vbCrLf & ":SECTION=RAPID_Z_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(16) = "*" & vbCrLf & ":SECTION=LAST_RAPID_UP_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(17) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(18) = "*" & vbCrLf & ":SECTION=LAST_RAPID_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(19) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(20) = "*" & vbCrLf & ":SECTION=LAST_RAPID_Z_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(21) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(22) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(23) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(24) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(25) = "*" & vbCrLf & ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(26) = "*" & vbCrLf & ":SECTION=RAPID_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(27) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(28) = "*" & vbCrLf & ":SECTION=RAPID_X_DOWN_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(29) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(30) = "*" & vbCrLf & ":SECTION=RAPID_Z_DOWN_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(31) = "*" & vbCrLf & ":SECTION=FEED_DOWN_BAXIS_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(32) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(33) = "*" & vbCrLf & ":SECTION=FEED_X_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(34) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(35) = "*" & vbCrLf & ":SECTION=FEED_Z_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(36) = "*" & vbCrLf & ":SECTION=FEED_Z_PROBE_UP_BAXIS" & vbCrLf
        MillProbeNoCodeSectionName(37) = "*" & vbCrLf & ":SECTION=FEED_X_UP_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(38) = "*" & vbCrLf & ":SECTION=FEED_X_UP_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(39) = "*" & vbCrLf & ":SECTION=FEED_X_UP_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(40) = "*" & vbCrLf & ":SECTION=FEED_X_UP_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(41) = "*" & vbCrLf & ":SECTION=LINE_MOVE_PROBE_MILL_BAXIS" & vbCrLf
        MillProbeNoCodeSectionName(42) = "*" & vbCrLf & ":SECTION=LINE_OD_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(43) = "*" & vbCrLf & ":SECTION=LINE_OD_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(44) = "*" & vbCrLf & ":SECTION=LINE_FACE_FIXED_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(45) = "*" & vbCrLf & ":SECTION=LINE_FACE_FREE_PROBE" & vbCrLf
        MillProbeNoCodeSectionName(46) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_X_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(47) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Y_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(48) = "*" & vbCrLf & ":SECTION=PROBE_SURFACE_Z_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(49) = "*" & vbCrLf & ":SECTION=PROBE_WEB_X_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(50) = "*" & vbCrLf & ":SECTION=PROBE_WEB_Y_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(51) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_X_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(52) = "*" & vbCrLf & ":SECTION=PROBE_POCKET_Y_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(53) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(54) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(55) = "*" & vbCrLf & ":SECTION=PROBE_BOSS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(56) = "*" & vbCrLf & ":SECTION=PROBE_BORE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(57) = "*" & vbCrLf & ":SECTION=PROBE_ISLAND_BORE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(58) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BOSS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(59) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_BORE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(60) = "*" & vbCrLf & ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(61) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_SINGLE_FACE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(62) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_X_AXIS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(63) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_Y_AXIS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(64) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_X_AXIS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(65) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(66) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(67) = "*" & vbCrLf & ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(68) = "*" & vbCrLf & ":SECTION=PROBE_THREE_POINT_PLANE_TOOLPATH" & vbCrLf
        MillProbeNoCodeSectionName(69) = "*" & vbCrLf & ":SECTION=PROBE_ERROR" & vbCrLf

        ' An Actual entry is the bare ":SECTION=" line, with no asterisk line and no CR or LF. At
        ' each index the matching Name entry equals "*" & vbCrLf & Actual & vbCrLf. For example,
        ' Actual(1) here is 30 characters, while MillToolChangeSectionName(1) is 1 + 2 + 30 + 2 =
        ' 35 characters. Because it holds no line break, an Actual entry can equal a single line
        ' of text but never a whole Name entry.
        MillToolChangeSectionActual(1) = ":SECTION=INIT_TOOL_CHANGE_MILL"
        ' Actual(i) equals Name(i).Substring(3, Name(i).Length - 5) for every family that has an
        ' Actual array. The three skipped characters are "*" and CR LF, and the trailing CR LF
        ' makes up the rest of the five. Example: the 35-character Name(1) gives Substring(3, 30).
        MillToolChangeSectionActual(2) = ":SECTION=INIT_TOOL_CHANGE_MILL_REAR1"
        MillToolChangeSectionActual(3) = ":SECTION=INIT_TOOL_CHANGE_MILL_REAR2"
        MillToolChangeSectionActual(4) = ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT1"
        MillToolChangeSectionActual(5) = ":SECTION=INIT_TOOL_CHANGE_MILL_FRONT2"
        MillToolChangeSectionActual(6) = ":SECTION=INIT_TOOL_CHANGE_BAXIS"
        MillToolChangeSectionActual(7) = ":SECTION=SUB_TOOL_CHANGE_MILL"
        MillToolChangeSectionActual(8) = ":SECTION=SUB_TOOL_CHANGE_MILL_REAR1"
        MillToolChangeSectionActual(9) = ":SECTION=SUB_TOOL_CHANGE_MILL_REAR2"
        MillToolChangeSectionActual(10) = ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT1"
        MillToolChangeSectionActual(11) = ":SECTION=SUB_TOOL_CHANGE_MILL_FRONT2"
        MillToolChangeSectionActual(12) = ":SECTION=SUB_TOOL_CHANGE_BAXIS"

        ' The rapid Actual lines run 1 to 137. Example: ":SECTION=RAPID_X_DOWN_OD_FIXED" is 9
        ' characters for ":SECTION=" plus 21 for the section name, 30 in all, and the matching
        ' Name entry is 35.
        MillRapidMoveSectionActual(1) = ":SECTION=RAPID_X_DOWN_OD_FIXED"
        MillRapidMoveSectionActual(2) = ":SECTION=RAPID_X_DOWN_OD_FREE"
        MillRapidMoveSectionActual(3) = ":SECTION=RAPID_X_DOWN_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(4) = ":SECTION=RAPID_Z_DOWN_FACE_FIXED"
        MillRapidMoveSectionActual(5) = ":SECTION=RAPID_Z_DOWN_FACE_FREE"
        MillRapidMoveSectionActual(6) = ":SECTION=RAPID_Z_DOWN_FACE_POLAR"
        MillRapidMoveSectionActual(7) = ":SECTION=RAPID_DOWN_BAXIS"
        MillRapidMoveSectionActual(8) = ":SECTION=5AXIS_RAPID_DOWN_MILL"
        MillRapidMoveSectionActual(9) = ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED"
        MillRapidMoveSectionActual(10) = ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE"
        MillRapidMoveSectionActual(11) = ":SECTION=FIRST_RAPID_X_DOWN_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(12) = ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED"
        MillRapidMoveSectionActual(13) = ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE"
        MillRapidMoveSectionActual(14) = ":SECTION=FIRST_RAPID_Z_DOWN_FACE_POLAR"
        MillRapidMoveSectionActual(15) = ":SECTION=FIRST_RAPID_DOWN_BAXIS"
        MillRapidMoveSectionActual(16) = ":SECTION=FIRST_5AXIS_RAPID_DOWN_MILL"
        MillRapidMoveSectionActual(17) = ":SECTION=RAPID_X_UP_OD_FIXED"
        MillRapidMoveSectionActual(18) = ":SECTION=RAPID_X_UP_OD_FREE"
        MillRapidMoveSectionActual(19) = ":SECTION=RAPID_X_UP_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(20) = ":SECTION=RAPID_Z_UP_FACE_FIXED"
        MillRapidMoveSectionActual(21) = ":SECTION=RAPID_Z_UP_FACE_FREE"
        MillRapidMoveSectionActual(22) = ":SECTION=RAPID_Z_UP_FACE_POLAR"
        MillRapidMoveSectionActual(23) = ":SECTION=RAPID_UP_BAXIS"
        MillRapidMoveSectionActual(24) = ":SECTION=5AXIS_RAPID_UP_MILL"
        MillRapidMoveSectionActual(25) = ":SECTION=LAST_RAPID_X_UP_OD_FIXED"
        MillRapidMoveSectionActual(26) = ":SECTION=LAST_RAPID_X_UP_OD_FREE"
        MillRapidMoveSectionActual(27) = ":SECTION=LAST_RAPID_X_UP_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(28) = ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED"
        MillRapidMoveSectionActual(29) = ":SECTION=LAST_RAPID_Z_UP_FACE_FREE"
        MillRapidMoveSectionActual(30) = ":SECTION=LAST_RAPID_Z_UP_FACE_POLAR"
        MillRapidMoveSectionActual(31) = ":SECTION=LAST_RAPID_UP_BAXIS"
        MillRapidMoveSectionActual(32) = ":SECTION=5AXIS_LAST_RAPID_UP_MILL"
        ' In the rapid Actual lines a block header is not a prefix of its variants, because the
        ' axis letters follow RAPID_ directly. For example, ":SECTION=RAPID_OD_FIXED" at 33 sits
        ' beside ":SECTION=RAPID_Z_OD_FIXED_MILL" at 34. Among the rapid lines, a
        ' StartsWith(":SECTION=RAPID_") test matches all but those that begin FIRST_, LAST_ or
        ' 5AXIS_.
        MillRapidMoveSectionActual(33) = ":SECTION=RAPID_OD_FIXED"
        MillRapidMoveSectionActual(34) = ":SECTION=RAPID_Z_OD_FIXED_MILL"
        MillRapidMoveSectionActual(35) = ":SECTION=RAPID_X_OD_FIXED_MILL"
        MillRapidMoveSectionActual(36) = ":SECTION=RAPID_Y_OD_FIXED_MILL"
        MillRapidMoveSectionActual(37) = ":SECTION=RAPID_XZ_OD_FIXED_MILL"
        MillRapidMoveSectionActual(38) = ":SECTION=RAPID_XY_OD_FIXED_MILL"
        MillRapidMoveSectionActual(39) = ":SECTION=RAPID_YZ_OD_FIXED_MILL"
        MillRapidMoveSectionActual(40) = ":SECTION=RAPID_OD_FREE"
        MillRapidMoveSectionActual(41) = ":SECTION=RAPID_Z_OD_FREE_MILL"
        MillRapidMoveSectionActual(42) = ":SECTION=RAPID_X_OD_FREE_MILL"
        MillRapidMoveSectionActual(43) = ":SECTION=RAPID_C_OD_FREE_MILL"
        MillRapidMoveSectionActual(44) = ":SECTION=RAPID_XZ_OD_FREE_MILL"
        MillRapidMoveSectionActual(45) = ":SECTION=RAPID_XC_OD_FREE_MILL"
        MillRapidMoveSectionActual(46) = ":SECTION=RAPID_CZ_OD_FREE_MILL"
        MillRapidMoveSectionActual(47) = ":SECTION=RAPID_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(48) = ":SECTION=RAPID_Z_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(49) = ":SECTION=RAPID_X_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(50) = ":SECTION=RAPID_C_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(51) = ":SECTION=RAPID_XZ_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(52) = ":SECTION=RAPID_XY_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(53) = ":SECTION=RAPID_YZ_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(54) = ":SECTION=RAPID_FACE_FIXED"
        MillRapidMoveSectionActual(55) = ":SECTION=RAPID_Z_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(56) = ":SECTION=RAPID_X_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(57) = ":SECTION=RAPID_Y_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(58) = ":SECTION=RAPID_XZ_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(59) = ":SECTION=RAPID_XY_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(60) = ":SECTION=RAPID_YZ_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(61) = ":SECTION=RAPID_FACE_FREE"
        MillRapidMoveSectionActual(62) = ":SECTION=RAPID_Z_FACE_FREE_MILL"
        MillRapidMoveSectionActual(63) = ":SECTION=RAPID_X_FACE_FREE_MILL"
        MillRapidMoveSectionActual(64) = ":SECTION=RAPID_C_FACE_FREE_MILL"
        MillRapidMoveSectionActual(65) = ":SECTION=RAPID_XZ_FACE_FREE_MILL"
        MillRapidMoveSectionActual(66) = ":SECTION=RAPID_XC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(67) = ":SECTION=RAPID_CZ_FACE_FREE_MILL"
        MillRapidMoveSectionActual(68) = ":SECTION=RAPID_FACE_POLAR"
        MillRapidMoveSectionActual(69) = ":SECTION=RAPID_X_FACE_POLAR"
        MillRapidMoveSectionActual(70) = ":SECTION=RAPID_Z_FACE_POLAR"
        MillRapidMoveSectionActual(71) = ":SECTION=RAPID_Y_FACE_POLAR"
        MillRapidMoveSectionActual(72) = ":SECTION=RAPID_XZ_FACE_POLAR"
        MillRapidMoveSectionActual(73) = ":SECTION=RAPID_XY_FACE_POLAR"
        MillRapidMoveSectionActual(74) = ":SECTION=RAPID_YZ_FACE_POLAR"
        ' RAPID_MOVE_BAXIS at 75 is the only rapid Actual line that contains MOVE_BAXIS.
        ' 5AXIS_RAPID_MOVE_MILL at 82 also contains MOVE, so a test for MOVE alone picks both 75
        ' and 82.
        MillRapidMoveSectionActual(75) = ":SECTION=RAPID_MOVE_BAXIS"
        MillRapidMoveSectionActual(76) = ":SECTION=RAPID_X_BAXIS_MILL"
        MillRapidMoveSectionActual(77) = ":SECTION=RAPID_Z_BAXIS_MILL"
        MillRapidMoveSectionActual(78) = ":SECTION=RAPID_Y_BAXIS_MILL"
        MillRapidMoveSectionActual(79) = ":SECTION=RAPID_XZ_BAXIS_MILL"
        MillRapidMoveSectionActual(80) = ":SECTION=RAPID_XY_BAXIS_MILL"
        MillRapidMoveSectionActual(81) = ":SECTION=RAPID_YZ_BAXIS_MILL"
        MillRapidMoveSectionActual(82) = ":SECTION=5AXIS_RAPID_MOVE_MILL"
        ' Among the rapid Actual lines the text FROM_TC occurs in exactly 83 to 132, and TO_TC in
        ' exactly 133 to 137. FROM_TC does not contain TO_TC, so the two tests never overlap.
        MillRapidMoveSectionActual(83) = ":SECTION=RAPID_FROM_TC_OD_FIXED"
        MillRapidMoveSectionActual(84) = ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(85) = ":SECTION=RAPID_X_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(86) = ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(87) = ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(88) = ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(89) = ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_MILL"
        MillRapidMoveSectionActual(90) = ":SECTION=RAPID_FROM_TC_OD_FREE"
        MillRapidMoveSectionActual(91) = ":SECTION=RAPID_Z_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(92) = ":SECTION=RAPID_X_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(93) = ":SECTION=RAPID_C_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(94) = ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(95) = ":SECTION=RAPID_XC_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(96) = ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_MILL"
        MillRapidMoveSectionActual(97) = ":SECTION=RAPID_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(98) = ":SECTION=RAPID_Z_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(99) = ":SECTION=RAPID_X_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(100) = ":SECTION=RAPID_C_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(101) = ":SECTION=RAPID_XZ_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(102) = ":SECTION=RAPID_XY_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(103) = ":SECTION=RAPID_YZ_FROM_TC_OD_CYLINDRICAL"
        MillRapidMoveSectionActual(104) = ":SECTION=RAPID_FROM_TC_FACE_FIXED"
        MillRapidMoveSectionActual(105) = ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(106) = ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(107) = ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(108) = ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(109) = ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(110) = ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_MILL"
        MillRapidMoveSectionActual(111) = ":SECTION=RAPID_FROM_TC_FACE_FREE"
        MillRapidMoveSectionActual(112) = ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(113) = ":SECTION=RAPID_X_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(114) = ":SECTION=RAPID_C_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(115) = ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(116) = ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(117) = ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_MILL"
        MillRapidMoveSectionActual(118) = ":SECTION=RAPID_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(119) = ":SECTION=RAPID_X_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(120) = ":SECTION=RAPID_Z_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(121) = ":SECTION=RAPID_Y_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(122) = ":SECTION=RAPID_XZ_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(123) = ":SECTION=RAPID_XY_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(124) = ":SECTION=RAPID_YZ_FROM_TC_FACE_POLAR"
        MillRapidMoveSectionActual(125) = ":SECTION=RAPID_FROM_TC_BAXIS"
        MillRapidMoveSectionActual(126) = ":SECTION=RAPID_X_FROM_TC_BAXIS_MILL"
        MillRapidMoveSectionActual(127) = ":SECTION=RAPID_Z_FROM_TC_BAXIS_MILL"
        MillRapidMoveSectionActual(128) = ":SECTION=RAPID_Y_FROM_TC_BAXIS_MILL"
        MillRapidMoveSectionActual(129) = ":SECTION=RAPID_XZ_FROM_TC_BAXIS_MILL"
        MillRapidMoveSectionActual(130) = ":SECTION=RAPID_XY_FROM_TC_BAXIS_MILL"
        MillRapidMoveSectionActual(131) = ":SECTION=RAPID_YZ_FROM_TC_BAXIS_MILL"
        ' 5AXIS_RAPID_FROM_TC at 132 is the only rapid line that ends with FROM_TC. Every other
        ' from-TC line has FROM_TC in the middle, followed by a mode or axis part.
        MillRapidMoveSectionActual(132) = ":SECTION=5AXIS_RAPID_FROM_TC"
        MillRapidMoveSectionActual(133) = ":SECTION=RAPID_TO_TC_OD_FIXED"
        MillRapidMoveSectionActual(134) = ":SECTION=RAPID_TO_TC_OD_FREE"
        MillRapidMoveSectionActual(135) = ":SECTION=RAPID_TO_TC_FACE_FIXED"
        MillRapidMoveSectionActual(136) = ":SECTION=RAPID_TO_TC_FACE_FREE"
        MillRapidMoveSectionActual(137) = ":SECTION=RAPID_TO_TC_BAXIS"

        ' The feed Actual lines stop at 36, the same last index as the feed labels and headers.
        MillFeedMoveSectionActual(1) = ":SECTION=FEED_X_OD_FIXED"
        ' The feed Actual lines split by prefix after ":SECTION=". FEED_ covers 1 to 7, FIVE_AXIS_
        ' covers 15 and ARC_ covers 30 to 36. LINE_ is shared by 8 to 14 and 16 to 29, so line,
        ' lead-in and lead-out need the next word, LEADIN or LEADOUT, to tell them apart.
        MillFeedMoveSectionActual(2) = ":SECTION=FEED_X_OD_FREE"
        MillFeedMoveSectionActual(3) = ":SECTION=FEED_X_OD_CYLINDRICAL"
        MillFeedMoveSectionActual(4) = ":SECTION=FEED_Z_FACE_FIXED"
        MillFeedMoveSectionActual(5) = ":SECTION=FEED_Z_FACE_FREE"
        MillFeedMoveSectionActual(6) = ":SECTION=FEED_Z_FACE_POLAR"
        MillFeedMoveSectionActual(7) = ":SECTION=FEED_DOWN_BAXIS"
        MillFeedMoveSectionActual(8) = ":SECTION=LINE_OD_FIXED"
        MillFeedMoveSectionActual(9) = ":SECTION=LINE_OD_FREE"
        MillFeedMoveSectionActual(10) = ":SECTION=LINE_OD_CYLINDRICAL"
        MillFeedMoveSectionActual(11) = ":SECTION=LINE_FACE_FIXED"
        MillFeedMoveSectionActual(12) = ":SECTION=LINE_FACE_FREE"
        MillFeedMoveSectionActual(13) = ":SECTION=LINE_FACE_POLAR"
        MillFeedMoveSectionActual(14) = ":SECTION=LINE_MOVE_BAXIS"
        MillFeedMoveSectionActual(15) = ":SECTION=FIVE_AXIS_LINE_MOVE_MILL"
        MillFeedMoveSectionActual(16) = ":SECTION=LINE_LEADIN_OD_FIXED"
        MillFeedMoveSectionActual(17) = ":SECTION=LINE_LEADIN_OD_FREE"
        MillFeedMoveSectionActual(18) = ":SECTION=LINE_LEADIN_OD_CYLINDRICAL"
        MillFeedMoveSectionActual(19) = ":SECTION=LINE_LEADIN_FACE_FIXED"
        MillFeedMoveSectionActual(20) = ":SECTION=LINE_LEADIN_FACE_FREE"
        MillFeedMoveSectionActual(21) = ":SECTION=LINE_LEADIN_FACE_POLAR"
        MillFeedMoveSectionActual(22) = ":SECTION=LINE_LEADIN_MOVE_BAXIS"
        MillFeedMoveSectionActual(23) = ":SECTION=LINE_LEADOUT_OD_FIXED"
        MillFeedMoveSectionActual(24) = ":SECTION=LINE_LEADOUT_OD_FREE"
        MillFeedMoveSectionActual(25) = ":SECTION=LINE_LEADOUT_OD_CYLINDRICAL"
        MillFeedMoveSectionActual(26) = ":SECTION=LINE_LEADOUT_FACE_FIXED"
        MillFeedMoveSectionActual(27) = ":SECTION=LINE_LEADOUT_FACE_FREE"
        MillFeedMoveSectionActual(28) = ":SECTION=LINE_LEADOUT_FACE_POLAR"
        MillFeedMoveSectionActual(29) = ":SECTION=LINE_LEADOUT_MOVE_BAXIS"
        MillFeedMoveSectionActual(30) = ":SECTION=ARC_OD_FIXED"
        MillFeedMoveSectionActual(31) = ":SECTION=ARC_OD_FREE"
        MillFeedMoveSectionActual(32) = ":SECTION=ARC_OD_CYLINDRICAL"
        MillFeedMoveSectionActual(33) = ":SECTION=ARC_FACE_FIXED"
        MillFeedMoveSectionActual(34) = ":SECTION=ARC_FACE_FREE"
        MillFeedMoveSectionActual(35) = ":SECTION=ARC_FACE_POLAR"
        MillFeedMoveSectionActual(36) = ":SECTION=ARC_MOVE_BAXIS"

        ' Drill Actual(1) equals MillRapidMoveSectionActual(137). A lookup by Actual text alone
        ' cannot tell which family the section belongs to.
        MillRapidDrillSectionActual(1) = ":SECTION=RAPID_TO_TC_BAXIS"
        MillRapidDrillSectionActual(2) = ":SECTION=DRILL_POSITION_OD_FIXED"
        MillRapidDrillSectionActual(3) = ":SECTION=RAPID_Z_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(4) = ":SECTION=RAPID_X_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(5) = ":SECTION=RAPID_Y_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(6) = ":SECTION=RAPID_XZ_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(7) = ":SECTION=RAPID_XY_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(8) = ":SECTION=RAPID_YZ_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(9) = ":SECTION=DRILL_POSITION_OD_FREE"
        MillRapidDrillSectionActual(10) = ":SECTION=RAPID_Z_OD_FREE_DRILL"
        MillRapidDrillSectionActual(11) = ":SECTION=RAPID_X_OD_FREE_DRILL"
        MillRapidDrillSectionActual(12) = ":SECTION=RAPID_C_OD_FREE_DRILL"
        MillRapidDrillSectionActual(13) = ":SECTION=RAPID_XZ_OD_FREE_DRILL"
        MillRapidDrillSectionActual(14) = ":SECTION=RAPID_XC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(15) = ":SECTION=RAPID_CZ_OD_FREE_DRILL"
        MillRapidDrillSectionActual(16) = ":SECTION=DRILL_POSITION_FACE_FIXED"
        MillRapidDrillSectionActual(17) = ":SECTION=RAPID_Z_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(18) = ":SECTION=RAPID_X_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(19) = ":SECTION=RAPID_Y_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(20) = ":SECTION=RAPID_XZ_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(21) = ":SECTION=RAPID_XY_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(22) = ":SECTION=RAPID_YZ_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(23) = ":SECTION=DRILL_POSITION_FACE_FREE"
        MillRapidDrillSectionActual(24) = ":SECTION=RAPID_Z_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(25) = ":SECTION=RAPID_X_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(26) = ":SECTION=RAPID_C_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(27) = ":SECTION=RAPID_XZ_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(28) = ":SECTION=RAPID_XC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(29) = ":SECTION=RAPID_CZ_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(30) = ":SECTION=DRILL_POSITION_BAXIS"
        MillRapidDrillSectionActual(31) = ":SECTION=RAPID_X_BAXIS_DRILL"
        MillRapidDrillSectionActual(32) = ":SECTION=RAPID_Z_BAXIS_DRILL"
        MillRapidDrillSectionActual(33) = ":SECTION=RAPID_Y_BAXIS_DRILL"
        MillRapidDrillSectionActual(34) = ":SECTION=RAPID_XZ_BAXIS_DRILL"
        MillRapidDrillSectionActual(35) = ":SECTION=RAPID_XY_BAXIS_DRILL"
        MillRapidDrillSectionActual(36) = ":SECTION=RAPID_YZ_BAXIS_DRILL"
        MillRapidDrillSectionActual(37) = ":SECTION=DRILL_POSITION_FROM_TC_OD_FIXED"
        MillRapidDrillSectionActual(38) = ":SECTION=RAPID_Z_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(39) = ":SECTION=RAPID_X_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(40) = ":SECTION=RAPID_Y_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(41) = ":SECTION=RAPID_XZ_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(42) = ":SECTION=RAPID_XY_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(43) = ":SECTION=RAPID_YZ_FROM_TC_OD_FIXED_DRILL"
        MillRapidDrillSectionActual(44) = ":SECTION=DRILL_POSITION_FROM_TC_OD_FREE"
        MillRapidDrillSectionActual(45) = ":SECTION=RAPID_Z_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(46) = ":SECTION=RAPID_X_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(47) = ":SECTION=RAPID_C_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(48) = ":SECTION=RAPID_XZ_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(49) = ":SECTION=RAPID_XC_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(50) = ":SECTION=RAPID_CZ_FROM_TC_OD_FREE_DRILL"
        MillRapidDrillSectionActual(51) = ":SECTION=DRILL_POSITION_FROM_TC_FACE_FIXED"
        MillRapidDrillSectionActual(52) = ":SECTION=RAPID_Z_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(53) = ":SECTION=RAPID_X_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(54) = ":SECTION=RAPID_Y_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(55) = ":SECTION=RAPID_XZ_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(56) = ":SECTION=RAPID_XY_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(57) = ":SECTION=RAPID_YZ_FROM_TC_FACE_FIXED_DRILL"
        MillRapidDrillSectionActual(58) = ":SECTION=DRILL_POSITION_FROM_TC_FACE_FREE"
        MillRapidDrillSectionActual(59) = ":SECTION=RAPID_Z_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(60) = ":SECTION=RAPID_X_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(61) = ":SECTION=RAPID_C_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(62) = ":SECTION=RAPID_XZ_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(63) = ":SECTION=RAPID_XC_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(64) = ":SECTION=RAPID_CZ_FROM_TC_FACE_FREE_DRILL"
        MillRapidDrillSectionActual(65) = ":SECTION=DRILL_POSITION_FROM_TC_BAXIS"
        MillRapidDrillSectionActual(66) = ":SECTION=RAPID_X_FROM_TC_BAXIS_DRILL"
        MillRapidDrillSectionActual(67) = ":SECTION=RAPID_Z_FROM_TC_BAXIS_DRILL"
        MillRapidDrillSectionActual(68) = ":SECTION=RAPID_Y_FROM_TC_BAXIS_DRILL"
        MillRapidDrillSectionActual(69) = ":SECTION=RAPID_XZ_FROM_TC_BAXIS_DRILL"
        MillRapidDrillSectionActual(70) = ":SECTION=RAPID_XY_FROM_TC_BAXIS_DRILL"
        MillRapidDrillSectionActual(71) = ":SECTION=RAPID_YZ_FROM_TC_BAXIS_DRILL"

        ' The canned cycle Actual lines run 1 to 77, with 1 to 75 in groups of five per cycle
        ' type.
        MillCannedCycleSectionActual(1) = ":SECTION=DRILLING_OD_FIXED"
        ' A Contains test on these lines can match more than one type. "DRILLING_OD_FIXED" occurs
        ' in 1, 6 and 71, "PECKING_OD_FIXED" in 11 and 16, and "TAPPING_FACE_FIXED" in 23 and 53.
        ' A whole-line comparison, or a StartsWith test that includes ":SECTION=", selects one
        ' entry each.
        MillCannedCycleSectionActual(2) = ":SECTION=DRILLING_OD_FREE"
        MillCannedCycleSectionActual(3) = ":SECTION=DRILLING_FACE_FIXED"
        MillCannedCycleSectionActual(4) = ":SECTION=DRILLING_FACE_FREE"
        MillCannedCycleSectionActual(5) = ":SECTION=DRILLING_BAXIS"
        MillCannedCycleSectionActual(6) = ":SECTION=SPOT_DRILLING_OD_FIXED"
        MillCannedCycleSectionActual(7) = ":SECTION=SPOT_DRILLING_OD_FREE"
        MillCannedCycleSectionActual(8) = ":SECTION=SPOT_DRILLING_FACE_FIXED"
        MillCannedCycleSectionActual(9) = ":SECTION=SPOT_DRILLING_FACE_FREE"
        MillCannedCycleSectionActual(10) = ":SECTION=SPOT_DRILLING_BAXIS"
        MillCannedCycleSectionActual(11) = ":SECTION=PECKING_OD_FIXED"
        MillCannedCycleSectionActual(12) = ":SECTION=PECKING_OD_FREE"
        MillCannedCycleSectionActual(13) = ":SECTION=PECKING_FACE_FIXED"
        MillCannedCycleSectionActual(14) = ":SECTION=PECKING_FACE_FREE"
        MillCannedCycleSectionActual(15) = ":SECTION=PECKING_BAXIS"
        MillCannedCycleSectionActual(16) = ":SECTION=HIGH_SPEED_PECKING_OD_FIXED"
        MillCannedCycleSectionActual(17) = ":SECTION=HIGH_SPEED_PECKING_OD_FREE"
        MillCannedCycleSectionActual(18) = ":SECTION=HIGH_SPEED_PECKING_FACE_FIXED"
        MillCannedCycleSectionActual(19) = ":SECTION=HIGH_SPEED_PECKING_FACE_FREE"
        MillCannedCycleSectionActual(20) = ":SECTION=HIGH_SPEED_PECKING_BAXIS"
        MillCannedCycleSectionActual(21) = ":SECTION=TAPPING_OD_FIXED"
        MillCannedCycleSectionActual(22) = ":SECTION=TAPPING_OD_FREE"
        MillCannedCycleSectionActual(23) = ":SECTION=TAPPING_FACE_FIXED"
        MillCannedCycleSectionActual(24) = ":SECTION=TAPPING_FACE_FREE"
        MillCannedCycleSectionActual(25) = ":SECTION=TAPPING_BAXIS"
        MillCannedCycleSectionActual(26) = ":SECTION=REAMING_OD_FIXED"
        MillCannedCycleSectionActual(27) = ":SECTION=REAMING_OD_FREE"
        MillCannedCycleSectionActual(28) = ":SECTION=REAMING_FACE_FIXED"
        MillCannedCycleSectionActual(29) = ":SECTION=REAMING_FACE_FREE"
        MillCannedCycleSectionActual(30) = ":SECTION=REAMING_BAXIS"
        ' ":SECTION=BORING_OD_FIXED" at 31 is also contained in the lines at 36 and 56,
        ' BACK_BORING_OD_FIXED and FINE_BORING_OD_FIXED. Of the three, only 31 starts with it
        ' right after ":SECTION=".
        MillCannedCycleSectionActual(31) = ":SECTION=BORING_OD_FIXED"
        MillCannedCycleSectionActual(32) = ":SECTION=BORING_OD_FREE"
        MillCannedCycleSectionActual(33) = ":SECTION=BORING_FACE_FIXED"
        MillCannedCycleSectionActual(34) = ":SECTION=BORING_FACE_FREE"
        MillCannedCycleSectionActual(35) = ":SECTION=BORING_BAXIS"
        MillCannedCycleSectionActual(36) = ":SECTION=BACK_BORING_OD_FIXED"
        MillCannedCycleSectionActual(37) = ":SECTION=BACK_BORING_OD_FREE"
        MillCannedCycleSectionActual(38) = ":SECTION=BACK_BORING_FACE_FIXED"
        MillCannedCycleSectionActual(39) = ":SECTION=BACK_BORING_FACE_FREE"
        MillCannedCycleSectionActual(40) = ":SECTION=BACK_BORING_BAXIS"
        MillCannedCycleSectionActual(41) = ":SECTION=BORE_DWELL_OD_FIXED"
        MillCannedCycleSectionActual(42) = ":SECTION=BORE_DWELL_OD_FREE"
        MillCannedCycleSectionActual(43) = ":SECTION=BORE_DWELL_FACE_FIXED"
        MillCannedCycleSectionActual(44) = ":SECTION=BORE_DWELL_FACE_FREE"
        MillCannedCycleSectionActual(45) = ":SECTION=BORE_DWELL_BAXIS"
        MillCannedCycleSectionActual(46) = ":SECTION=REAM_DWELL_OD_FIXED"
        MillCannedCycleSectionActual(47) = ":SECTION=REAM_DWELL_OD_FREE"
        MillCannedCycleSectionActual(48) = ":SECTION=REAM_DWELL_FACE_FIXED"
        MillCannedCycleSectionActual(49) = ":SECTION=REAM_DWELL_FACE_FREE"
        MillCannedCycleSectionActual(50) = ":SECTION=REAM_DWELL_BAXIS"
        MillCannedCycleSectionActual(51) = ":SECTION=REVERSE_TAPPING_OD_FIXED"
        MillCannedCycleSectionActual(52) = ":SECTION=REVERSE_TAPPING_OD_FREE"
        MillCannedCycleSectionActual(53) = ":SECTION=REVERSE_TAPPING_FACE_FIXED"
        MillCannedCycleSectionActual(54) = ":SECTION=REVERSE_TAPPING_FACE_FREE"
        MillCannedCycleSectionActual(55) = ":SECTION=REVERSE_TAPPING_BAXIS"
        MillCannedCycleSectionActual(56) = ":SECTION=FINE_BORING_OD_FIXED"
        MillCannedCycleSectionActual(57) = ":SECTION=FINE_BORING_OD_FREE"
        MillCannedCycleSectionActual(58) = ":SECTION=FINE_BORING_FACE_FIXED"
        MillCannedCycleSectionActual(59) = ":SECTION=FINE_BORING_FACE_FREE"
        MillCannedCycleSectionActual(60) = ":SECTION=FINE_BORING_BAXIS"
        MillCannedCycleSectionActual(61) = ":SECTION=CONTINUE_DRILL_OD_FIXED"
        MillCannedCycleSectionActual(62) = ":SECTION=CONTINUE_DRILL_OD_FREE"
        MillCannedCycleSectionActual(63) = ":SECTION=CONTINUE_DRILL_FACE_FIXED"
        MillCannedCycleSectionActual(64) = ":SECTION=CONTINUE_DRILL_FACE_FREE"
        MillCannedCycleSectionActual(65) = ":SECTION=CONTINUE_DRILL_BAXIS"
        MillCannedCycleSectionActual(66) = ":SECTION=END_DRILL_OD_FIXED"
        MillCannedCycleSectionActual(67) = ":SECTION=END_DRILL_OD_FREE"
        MillCannedCycleSectionActual(68) = ":SECTION=END_DRILL_FACE_FIXED"
        MillCannedCycleSectionActual(69) = ":SECTION=END_DRILL_FACE_FREE"
        MillCannedCycleSectionActual(70) = ":SECTION=END_DRILL_BAXIS"
        MillCannedCycleSectionActual(71) = ":SECTION=GUN_DRILLING_OD_FIXED"
        MillCannedCycleSectionActual(72) = ":SECTION=GUN_DRILLING_OD_FREE"
        MillCannedCycleSectionActual(73) = ":SECTION=GUN_DRILLING_FACE_FIXED"
        MillCannedCycleSectionActual(74) = ":SECTION=GUN_DRILLING_FACE_FREE"
        MillCannedCycleSectionActual(75) = ":SECTION=GUN_DRILLING_BAXIS"
        MillCannedCycleSectionActual(76) = ":SECTION=CONTINUE_GUN_DRILLING"
        MillCannedCycleSectionActual(77) = ":SECTION=END_GUN_DRILLING"

        ' The misc Actual lines run 1 to 11.
        MillMiscSectionActual(1) = ":SECTION=OUTPUT_ERROR_CODE"
        ' ":SECTION=END_OF_TAPE" at 6 is a prefix of all six end-of-tape lines, and
        ' ":SECTION=END_OF_TAPE_FRONT" at 7 is a prefix of 8 and 9 as well. Only a whole-line
        ' comparison singles out 6 or 7.
        MillMiscSectionActual(2) = ":SECTION=ABSOLUTE_PRESET_MILL"
        MillMiscSectionActual(3) = ":SECTION=OUTPUT_POLAR_SPINDLE_ORIENTATION"
        MillMiscSectionActual(4) = ":SECTION=OUTPUT_CANCEL_POLAR_SPINDLE_ORIENTATION"
        MillMiscSectionActual(5) = ":SECTION=RPM_CAP"
        MillMiscSectionActual(6) = ":SECTION=END_OF_TAPE"
        MillMiscSectionActual(7) = ":SECTION=END_OF_TAPE_FRONT"
        MillMiscSectionActual(8) = ":SECTION=END_OF_TAPE_FRONT1"
        MillMiscSectionActual(9) = ":SECTION=END_OF_TAPE_FRONT2"
        MillMiscSectionActual(10) = ":SECTION=END_OF_TAPE_REAR1"
        MillMiscSectionActual(11) = ":SECTION=END_OF_TAPE_REAR2"

        ' The sub-spindle Actual lines run 1 to 23, ending with ":SECTION=TRANSFER_END".
        MillSubSpindleSectionActual(1) = ":SECTION=TRANSFER_STARTUP"
        ' ":SECTION=OUTPUT_FEED" begins the lines at 12, 16 and 19: OUTPUT_FEEDRATE,
        ' OUTPUT_FEED_SPINDLE_TO_POSITION and OUTPUT_FEED_SPINDLE_TO_HOME. A prefix test on that
        ' text does not separate the feedrate section from the two feed moves.
        MillSubSpindleSectionActual(2) = ":SECTION=OUTPUT_SPINDLE_STATE"
        MillSubSpindleSectionActual(3) = ":SECTION=OUTPUT_CHUCK_OPEN"
        MillSubSpindleSectionActual(4) = ":SECTION=OUTPUT_CHUCK_CLOSE"
        MillSubSpindleSectionActual(5) = ":SECTION=OUTPUT_ARBOR_OPEN"
        MillSubSpindleSectionActual(6) = ":SECTION=OUTPUT_ARBOR_CLOSE"
        MillSubSpindleSectionActual(7) = ":SECTION=OUTPUT_COLLET_OPEN"
        MillSubSpindleSectionActual(8) = ":SECTION=OUTPUT_COLLET_CLOSE"
        MillSubSpindleSectionActual(9) = ":SECTION=OUTPUT_SPINDLE_ORIENTATION"
        MillSubSpindleSectionActual(10) = ":SECTION=OUTPUT_SPINDLE_COMMENT"
        MillSubSpindleSectionActual(11) = ":SECTION=OUTPUT_SPINDLE_COMMAND"
        MillSubSpindleSectionActual(12) = ":SECTION=OUTPUT_FEEDRATE"
        MillSubSpindleSectionActual(13) = ":SECTION=OUTPUT_SPEED"
        MillSubSpindleSectionActual(14) = ":SECTION=OUTPUT_REFERENCE_POINT"
        MillSubSpindleSectionActual(15) = ":SECTION=OUTPUT_RAPID_SPINDLE_TO_POSITION"
        MillSubSpindleSectionActual(16) = ":SECTION=OUTPUT_FEED_SPINDLE_TO_POSITION"
        MillSubSpindleSectionActual(17) = ":SECTION=OUTPUT_SPINDLE_SYNC"
        MillSubSpindleSectionActual(18) = ":SECTION=OUTPUT_RAPID_SPINDLE_TO_HOME"
        MillSubSpindleSectionActual(19) = ":SECTION=OUTPUT_FEED_SPINDLE_TO_HOME"
        MillSubSpindleSectionActual(20) = ":SECTION=OUTPUT_DWELL"
        MillSubSpindleSectionActual(21) = ":SECTION=OUTPUT_COOLANT"
        MillSubSpindleSectionActual(22) = ":SECTION=CHANGE_MILL_SPEED"
        MillSubSpindleSectionActual(23) = ":SECTION=TRANSFER_END"

        ' The probe Actual lines run 1 to 69, the last family filled by this routine.
        MillProbeSectionActual(1) = ":SECTION=RAPID_FROM_TC_BAXIS_PROBE"
        ' Many rapid and feed lines are prefixes of probe lines, because the probe line is that
        ' text plus _PROBE. For example, ":SECTION=RAPID_OD_FIXED" (rapid 33) begins probe 7,
        ' ":SECTION=FEED_X_OD_FIXED" (feed 1) begins probe 32, and ":SECTION=LINE_OD_FIXED" (feed
        ' 8) begins probe 42. Whole-line comparison keeps the families apart.
        MillProbeSectionActual(2) = ":SECTION=RAPID_FROM_TC_OD_FIXED_PROBE"
        MillProbeSectionActual(3) = ":SECTION=RAPID_FROM_TC_OD_FREE_PROBE"
        MillProbeSectionActual(4) = ":SECTION=RAPID_FROM_TC_FACE_FIXED_PROBE"
        MillProbeSectionActual(5) = ":SECTION=RAPID_FROM_TC_FACE_FREE_PROBE"
        MillProbeSectionActual(6) = ":SECTION=RAPID_MOVE_BAXIS_PROBE"
        MillProbeSectionActual(7) = ":SECTION=RAPID_OD_FIXED_PROBE"
        MillProbeSectionActual(8) = ":SECTION=RAPID_OD_FREE_PROBE"
        MillProbeSectionActual(9) = ":SECTION=RAPID_FACE_FIXED_PROBE"
        MillProbeSectionActual(10) = ":SECTION=RAPID_FACE_FREE_PROBE"
        MillProbeSectionActual(11) = ":SECTION=RAPID_UP_BAXIS_PROBE"
        MillProbeSectionActual(12) = ":SECTION=RAPID_X_UP_OD_FIXED_PROBE"
        MillProbeSectionActual(13) = ":SECTION=RAPID_X_UP_OD_FREE_PROBE"
        MillProbeSectionActual(14) = ":SECTION=RAPID_Z_UP_FACE_FIXED_PROBE"
        MillProbeSectionActual(15) = ":SECTION=RAPID_Z_UP_FACE_FREE_PROBE"
        MillProbeSectionActual(16) = ":SECTION=LAST_RAPID_UP_BAXIS_PROBE"
        MillProbeSectionActual(17) = ":SECTION=LAST_RAPID_X_UP_OD_FIXED_PROBE"
        MillProbeSectionActual(18) = ":SECTION=LAST_RAPID_X_UP_OD_FREE_PROBE"
        MillProbeSectionActual(19) = ":SECTION=LAST_RAPID_Z_UP_FACE_FIXED_PROBE"
        MillProbeSectionActual(20) = ":SECTION=LAST_RAPID_Z_UP_FACE_FREE_PROBE"
        MillProbeSectionActual(21) = ":SECTION=FIRST_RAPID_DOWN_BAXIS_PROBE"
        MillProbeSectionActual(22) = ":SECTION=FIRST_RAPID_X_DOWN_OD_FIXED_PROBE"
        MillProbeSectionActual(23) = ":SECTION=FIRST_RAPID_X_DOWN_OD_FREE_PROBE"
        MillProbeSectionActual(24) = ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FIXED_PROBE"
        MillProbeSectionActual(25) = ":SECTION=FIRST_RAPID_Z_DOWN_FACE_FREE_PROBE"
        MillProbeSectionActual(26) = ":SECTION=RAPID_DOWN_BAXIS_PROBE"
        MillProbeSectionActual(27) = ":SECTION=RAPID_X_DOWN_OD_FIXED_PROBE"
        MillProbeSectionActual(28) = ":SECTION=RAPID_X_DOWN_OD_FREE_PROBE"
        MillProbeSectionActual(29) = ":SECTION=RAPID_Z_DOWN_FACE_FIXED_PROBE"
        MillProbeSectionActual(30) = ":SECTION=RAPID_Z_DOWN_FACE_FREE_PROBE"
        MillProbeSectionActual(31) = ":SECTION=FEED_DOWN_BAXIS_PROBE"
        MillProbeSectionActual(32) = ":SECTION=FEED_X_OD_FIXED_PROBE"
        MillProbeSectionActual(33) = ":SECTION=FEED_X_OD_FREE_PROBE"
        MillProbeSectionActual(34) = ":SECTION=FEED_Z_FACE_FIXED_PROBE"
        MillProbeSectionActual(35) = ":SECTION=FEED_Z_FACE_FREE_PROBE"
        MillProbeSectionActual(36) = ":SECTION=FEED_Z_PROBE_UP_BAXIS"
        MillProbeSectionActual(37) = ":SECTION=FEED_X_UP_OD_FIXED_PROBE"
        MillProbeSectionActual(38) = ":SECTION=FEED_X_UP_OD_FREE_PROBE"
        MillProbeSectionActual(39) = ":SECTION=FEED_X_UP_FACE_FIXED_PROBE"
        MillProbeSectionActual(40) = ":SECTION=FEED_X_UP_FACE_FREE_PROBE"
        MillProbeSectionActual(41) = ":SECTION=LINE_MOVE_PROBE_MILL_BAXIS"
        MillProbeSectionActual(42) = ":SECTION=LINE_OD_FIXED_PROBE"
        MillProbeSectionActual(43) = ":SECTION=LINE_OD_FREE_PROBE"
        MillProbeSectionActual(44) = ":SECTION=LINE_FACE_FIXED_PROBE"
        MillProbeSectionActual(45) = ":SECTION=LINE_FACE_FREE_PROBE"
        ' The lines at 46 to 68 start with ":SECTION=PROBE_" and end in _TOOLPATH. PROBE_ERROR at
        ' 69 also starts with PROBE_, so a StartsWith(":SECTION=PROBE_") test picks 46 to 69, 24
        ' lines, and no grouped probe line from 1 to 45.
        MillProbeSectionActual(46) = ":SECTION=PROBE_SURFACE_X_TOOLPATH"
        MillProbeSectionActual(47) = ":SECTION=PROBE_SURFACE_Y_TOOLPATH"
        MillProbeSectionActual(48) = ":SECTION=PROBE_SURFACE_Z_TOOLPATH"
        MillProbeSectionActual(49) = ":SECTION=PROBE_WEB_X_TOOLPATH"
        MillProbeSectionActual(50) = ":SECTION=PROBE_WEB_Y_TOOLPATH"
        MillProbeSectionActual(51) = ":SECTION=PROBE_POCKET_X_TOOLPATH"
        MillProbeSectionActual(52) = ":SECTION=PROBE_POCKET_Y_TOOLPATH"
        MillProbeSectionActual(53) = ":SECTION=PROBE_ISLAND_POCKET_X_TOOLPATH"
        MillProbeSectionActual(54) = ":SECTION=PROBE_ISLAND_POCKET_Y_TOOLPATH"
        MillProbeSectionActual(55) = ":SECTION=PROBE_BOSS_TOOLPATH"
        MillProbeSectionActual(56) = ":SECTION=PROBE_BORE_TOOLPATH"
        MillProbeSectionActual(57) = ":SECTION=PROBE_ISLAND_BORE_TOOLPATH"
        MillProbeSectionActual(58) = ":SECTION=PROBE_3POINT_BOSS_TOOLPATH"
        MillProbeSectionActual(59) = ":SECTION=PROBE_3POINT_BORE_TOOLPATH"
        MillProbeSectionActual(60) = ":SECTION=PROBE_3POINT_ISLAND_BORE_TOOLPATH"
        MillProbeSectionActual(61) = ":SECTION=PROBE_ANGLE_SINGLE_FACE_TOOLPATH"
        MillProbeSectionActual(62) = ":SECTION=PROBE_ANGLE_X_AXIS_TOOLPATH"
        MillProbeSectionActual(63) = ":SECTION=PROBE_ANGLE_Y_AXIS_TOOLPATH"
        MillProbeSectionActual(64) = ":SECTION=PROBE_ANGLE_4TH_X_AXIS_TOOLPATH"
        MillProbeSectionActual(65) = ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_TOOLPATH"
        MillProbeSectionActual(66) = ":SECTION=PROBE_ANGLE_4TH_X_AXIS_Z_TOOLPATH"
        MillProbeSectionActual(67) = ":SECTION=PROBE_ANGLE_4TH_Y_AXIS_Z_TOOLPATH"
        MillProbeSectionActual(68) = ":SECTION=PROBE_THREE_POINT_PLANE_TOOLPATH"
        MillProbeSectionActual(69) = ":SECTION=PROBE_ERROR"

    End Sub

#End Region
End Class
