' Fills six fixed string tables with post-processor directive text: the lathe PostActual table,
' the mill MillPostActual table, and four ignore lists for setup attributes, lathe operation
' questions, mill operation questions and section names. None of the routines reads any input or
' any other table, so they can run in any order among themselves. Any code that reads a table must
' run after that table's loader. LoadMillPostActual and IgnoreSections first blank a fixed index
' range. The other four overwrite only the slots they name and leave every other slot as it was.
' Entries in the ignore lists use the same prefixed form as the PostActual entries; for example,
' ":OPERLIST=coolant" appears in both.
Partial Public Class frmPostConfig
    Inherits Form

    Private _cachedPostText As String

    ''' <summary>
    ''' Writes indices 3 through 202 only and does not blank the array first, so indices 0 to 2 and
    ''' anything above 202 keep whatever they held before. The array must reach index 202. If it is
    ''' shorter, the first out-of-range assignment throws, and the earlier assignments stay in
    ''' place.
    ''' </summary>
    Public Sub LoadPostActual()
        ' Index 3 is the only entry in this routine that carries both a key and a value; the
        ' system type is fixed to lathe here.
        PostActual(3) = ":SYSTEM=LATHE"

        ' Indices 4 through 16 hold bare keys ending in "=" with nothing after the equals sign.
        PostActual(4) = ":LEADING="
        PostActual(5) = ":TRAILING="
        PostActual(6) = ":DECIMAL="
        PostActual(7) = ":QUAD="
        PostActual(8) = ":SPACE="
        PostActual(9) = ":ARCS="
        PostActual(10) = ":METRIC_SHIFT="
        ' The "None" entries at 17 to 19, 22 to 24 and 27 occupy their slots with a fixed text, so
        ' every later entry keeps its index.
        PostActual(11) = ":G_LEFT_PLACES="
        PostActual(12) = ":G_RIGHT_PLACES="
        PostActual(13) = ":G_INT_LEFT_PLACES="
        PostActual(14) = ":INT_LEADING="
        PostActual(15) = ":INT_TRAILING="
        PostActual(16) = ":DUAL_SPINDLE="
        PostActual(17) = "None"
        PostActual(18) = "None"
        ' ATTRNAME entries sit at 25, 26 and 28, with a "None" at 27 between them.
        PostActual(19) = "None"
        PostActual(20) = ":MAXIMUM_LINE="
        PostActual(21) = ":SINGLE_MACROS="
        PostActual(22) = "None"
        PostActual(23) = "None"
        ' Program stop and optional stop take consecutive slots 30 and 31. From 32 to 49, each
        ' ATTRLIST name sits at an even index and is followed by "None" at the next odd index; for
        ' example, 38 is z preset and 39 is None.
        PostActual(24) = "None"
        PostActual(25) = ":ATTRNAME=MACHINE NAME"
        PostActual(26) = ":ATTRNAME=CONTROLLER TYPE"
        PostActual(27) = "None"
        PostActual(28) = ":ATTRNAME=TRAVERSE RATE"
        PostActual(29) = ":LIBRARY="
        PostActual(30) = ":ATTRLIST=program stop"
        PostActual(31) = ":ATTRLIST=optional stop"
        PostActual(32) = ":ATTRLIST=program number"
        PostActual(33) = "None"
        PostActual(34) = ":ATTRLIST=program id"
        PostActual(35) = "None"
        PostActual(36) = ":ATTRLIST=material"
        PostActual(37) = "None"
        PostActual(38) = ":ATTRLIST=z preset"
        PostActual(39) = "None"
        PostActual(40) = ":ATTRLIST=x preset"
        PostActual(41) = "None"
        PostActual(42) = ":ATTRLIST=w preset"
        PostActual(43) = "None"
        ' First OPERLIST block, 50 to 65, sixteen entries. It is the only block that includes
        ' tapping cycle, at 58.
        PostActual(44) = ":ATTRLIST=u preset"
        PostActual(45) = "None"
        PostActual(46) = ":ATTRLIST=maximum rpm"
        PostActual(47) = "None"
        PostActual(48) = ":ATTRLIST=starting sync number"
        PostActual(49) = "None"
        PostActual(50) = ":OPERLIST=tool tip center"
        PostActual(51) = ":OPERLIST=abs inc"
        PostActual(52) = ":OPERLIST=coolant"
        PostActual(53) = ":OPERLIST=spindle range"
        PostActual(54) = ":OPERLIST=direct rpm"
        PostActual(55) = ":OPERLIST=tool offset"
        PostActual(56) = ":OPERLIST=turret rotation"
        PostActual(57) = ":OPERLIST=chuck pressure"
        PostActual(58) = ":OPERLIST=tapping cycle"
        PostActual(59) = ":OPERLIST=parts catcher"
        ' Second block, 66 to 81, sixteen entries. It inserts machine compensation after tool tip
        ' center and has no tapping cycle.
        PostActual(60) = ":OPERLIST=work coord"
        PostActual(61) = ":OPERLIST=sub work coord"
        PostActual(62) = ":OPERLIST=z tool change"
        PostActual(63) = ":OPERLIST=x tool change"
        PostActual(64) = ":OPERLIST=z gauge Length"
        PostActual(65) = ":OPERLIST=x gauge Length"
        PostActual(66) = ":OPERLIST=tool tip center"
        PostActual(67) = ":OPERLIST=machine compensation"
        PostActual(68) = ":OPERLIST=abs inc"
        PostActual(69) = ":OPERLIST=coolant"
        PostActual(70) = ":OPERLIST=spindle range"
        PostActual(71) = ":OPERLIST=direct rpm"
        PostActual(72) = ":OPERLIST=tool offset"
        PostActual(73) = ":OPERLIST=turret rotation"
        PostActual(74) = ":OPERLIST=chuck pressure"
        PostActual(75) = ":OPERLIST=parts catcher"
        ' Third block, 82 to 98, seventeen entries. It adds machine path type after machine
        ' compensation, so its coolant lands at 86 rather than 85.
        PostActual(76) = ":OPERLIST=work coord"
        PostActual(77) = ":OPERLIST=sub work coord"
        PostActual(78) = ":OPERLIST=z tool change"
        PostActual(79) = ":OPERLIST=x tool change"
        PostActual(80) = ":OPERLIST=z gauge Length"
        PostActual(81) = ":OPERLIST=x gauge Length"
        PostActual(82) = ":OPERLIST=tool tip center"
        PostActual(83) = ":OPERLIST=machine compensation"
        PostActual(84) = ":OPERLIST=machine path type"
        PostActual(85) = ":OPERLIST=abs inc"
        PostActual(86) = ":OPERLIST=coolant"
        PostActual(87) = ":OPERLIST=spindle range"
        PostActual(88) = ":OPERLIST=direct rpm"
        PostActual(89) = ":OPERLIST=tool offset"
        PostActual(90) = ":OPERLIST=turret rotation"
        PostActual(91) = ":OPERLIST=chuck pressure"
        PostActual(92) = ":OPERLIST=parts catcher"
        ' From 99 on, blocks of fifteen entries repeat the same order without machine
        ' compensation: 99 to 113, 114 to 128 and 129 to 143.
        PostActual(93) = ":OPERLIST=work coord"
        PostActual(94) = ":OPERLIST=sub work coord"
        PostActual(95) = ":OPERLIST=z tool change"
        PostActual(96) = ":OPERLIST=x tool change"
        PostActual(97) = ":OPERLIST=z gauge Length"
        PostActual(98) = ":OPERLIST=x gauge Length"
        PostActual(99) = ":OPERLIST=tool tip center"
        PostActual(100) = ":OPERLIST=abs inc"
        PostActual(101) = ":OPERLIST=coolant"
        PostActual(102) = ":OPERLIST=spindle range"
        PostActual(103) = ":OPERLIST=direct rpm"
        PostActual(104) = ":OPERLIST=tool offset"
        PostActual(105) = ":OPERLIST=turret rotation"
        PostActual(106) = ":OPERLIST=chuck pressure"
        PostActual(107) = ":OPERLIST=parts catcher"
        PostActual(108) = ":OPERLIST=work coord"
        PostActual(109) = ":OPERLIST=sub work coord"
        PostActual(110) = ":OPERLIST=z tool change"
        PostActual(111) = ":OPERLIST=x tool change"
        PostActual(112) = ":OPERLIST=z gauge Length"
        PostActual(113) = ":OPERLIST=x gauge Length"
        PostActual(114) = ":OPERLIST=tool tip center"
        PostActual(115) = ":OPERLIST=abs inc"
        PostActual(116) = ":OPERLIST=coolant"
        PostActual(117) = ":OPERLIST=spindle range"
        PostActual(118) = ":OPERLIST=direct rpm"
        PostActual(119) = ":OPERLIST=tool offset"
        PostActual(120) = ":OPERLIST=turret rotation"
        PostActual(121) = ":OPERLIST=chuck pressure"
        PostActual(122) = ":OPERLIST=parts catcher"
        PostActual(123) = ":OPERLIST=work coord"
        PostActual(124) = ":OPERLIST=sub work coord"
        PostActual(125) = ":OPERLIST=z tool change"
        PostActual(126) = ":OPERLIST=x tool change"
        PostActual(127) = ":OPERLIST=z gauge Length"
        PostActual(128) = ":OPERLIST=x gauge Length"
        PostActual(129) = ":OPERLIST=tool tip center"
        PostActual(130) = ":OPERLIST=abs inc"
        PostActual(131) = ":OPERLIST=coolant"
        PostActual(132) = ":OPERLIST=spindle range"
        PostActual(133) = ":OPERLIST=direct rpm"
        PostActual(134) = ":OPERLIST=tool offset"
        PostActual(135) = ":OPERLIST=turret rotation"
        PostActual(136) = ":OPERLIST=chuck pressure"
        PostActual(137) = ":OPERLIST=parts catcher"
        PostActual(138) = ":OPERLIST=work coord"
        PostActual(139) = ":OPERLIST=sub work coord"
        PostActual(140) = ":OPERLIST=z tool change"
        PostActual(141) = ":OPERLIST=x tool change"
        PostActual(142) = ":OPERLIST=z gauge Length"
        PostActual(143) = ":OPERLIST=x gauge Length"
        ' Index 144 is set to an empty string, not "None". It separates the last fifteen-entry
        ' block, 145 to 159, from the previous one.
        PostActual(144) = ""
        PostActual(145) = ":OPERLIST=tool tip center"
        PostActual(146) = ":OPERLIST=abs inc"
        PostActual(147) = ":OPERLIST=coolant"
        PostActual(148) = ":OPERLIST=spindle range"
        PostActual(149) = ":OPERLIST=direct rpm"
        PostActual(150) = ":OPERLIST=tool offset"
        PostActual(151) = ":OPERLIST=turret rotation"
        PostActual(152) = ":OPERLIST=chuck pressure"
        PostActual(153) = ":OPERLIST=parts catcher"
        PostActual(154) = ":OPERLIST=work coord"
        PostActual(155) = ":OPERLIST=sub work coord"
        PostActual(156) = ":OPERLIST=z tool change"
        PostActual(157) = ":OPERLIST=x tool change"
        PostActual(158) = ":OPERLIST=z gauge Length"
        PostActual(159) = ":OPERLIST=x gauge Length"

        ' The bar entries run consecutively from 160 to 168, in the same order as
        ' IgnoredOperQuestions 18 to 26. Turret rotation through tail stock follow at 169 to 175.
        PostActual(160) = ":OPERLIST=bar x rapid"
        PostActual(161) = ":OPERLIST=bar x depth"
        PostActual(162) = ":OPERLIST=bar z rapid"
        PostActual(163) = ":OPERLIST=bar z depth"
        PostActual(164) = ":OPERLIST=bar z pullout"
        PostActual(165) = ":OPERLIST=bar feed"
        PostActual(166) = ":OPERLIST=bar tool"
        PostActual(167) = ":OPERLIST=bar dwell"
        PostActual(168) = ":OPERLIST=bar type"
        PostActual(169) = ":OPERLIST=turret rotation"
        PostActual(170) = ":OPERLIST=chuck pressure"
        PostActual(171) = ":OPERLIST=z tool change"
        PostActual(172) = ":OPERLIST=x tool change"
        PostActual(173) = ":OPERLIST=z gauge Length"
        PostActual(174) = ":OPERLIST=x gauge Length"
        PostActual(175) = ":OPERLIST=tail stock"


        ' Visual Basic string literals have no escape sequences, so each backslash here is stored
        ' as a single literal backslash character.
        PostActual(176) = ":INCLUDE\LATHE\TOOLS\"
        ' These two entries spell "length" in lower case, as in IgnoredOperQuestions 16 and 17,
        ' while the earlier blocks use "Length". The text is stored exactly as written.
        PostActual(177) = ":OPERLIST=z gauge length"
        PostActual(178) = ":OPERLIST=x gauge length"

        ' Indices 179 to 186 repeat the pattern of 38 to 45 for the sub presets: the attribute
        ' name at the odd index and "None" at the next even index.
        PostActual(179) = ":ATTRLIST=sub z preset"
        PostActual(180) = "None"
        PostActual(181) = ":ATTRLIST=sub x preset"
        PostActual(182) = "None"
        PostActual(183) = ":ATTRLIST=sub w preset"
        PostActual(184) = "None"
        PostActual(185) = ":ATTRLIST=sub u preset"
        PostActual(186) = "None"
        ' The rear2 and front2 non-sub presets fill 187 to 194 with the same name-then-None
        ' pairing.
        PostActual(187) = ":ATTRLIST=rear2 z preset"
        PostActual(188) = "None"
        PostActual(189) = ":ATTRLIST=rear2 x preset"
        PostActual(190) = "None"
        PostActual(191) = ":ATTRLIST=front2 w preset"
        PostActual(192) = "None"
        PostActual(193) = ":ATTRLIST=front2 u preset"
        PostActual(194) = "None"

        ' The rear2 sub and front2 sub presets fill 195 to 202. Index 202 is the highest one
        ' written by this routine.
        PostActual(195) = ":ATTRLIST=rear2 sub z preset"
        PostActual(196) = "None"
        PostActual(197) = ":ATTRLIST=rear2 sub x preset"
        PostActual(198) = "None"
        PostActual(199) = ":ATTRLIST=front2 sub w preset"
        PostActual(200) = "None"
        PostActual(201) = ":ATTRLIST=front2 sub u preset"
        PostActual(202) = "None"
    End Sub

    ''' <summary>
    ''' Blanks indices 1 to 250 before filling, so every slot in that range ends as either a listed
    ''' directive or an empty string. Index 0 is never touched. The array must reach index 250, or
    ''' the clearing loop throws before any directive is written.
    ''' </summary>
    Public Sub LoadMillPostActual()
        Dim x As Integer
        For x = 1 To 250
            MillPostActual(x) = ""
        Next x
        ' Entries are laid out in 25 groups spaced ten apart. Group n, counting from 0, starts at
        ' 10n+1; for example, group 13 starts at 131. The slots after a group's last entry, up to
        ' the next group's start, keep the empty string from the clearing loop.
        MillPostActual(1) = ":OPERLIST=abs inc"
        MillPostActual(2) = ":OPERLIST=work coord"
        MillPostActual(3) = ":OPERLIST=sub work coord"
        MillPostActual(4) = ":OPERLIST=coolant"
        MillPostActual(5) = ":OPERLIST=x tool change"
        MillPostActual(6) = ":OPERLIST=y tool change"

        ' Most groups hold the same six entries in the same order at offsets 1 to 6: abs inc, work
        ' coord, sub work coord, coolant, x tool change, y tool change.
        MillPostActual(11) = ":OPERLIST=abs inc"
        MillPostActual(12) = ":OPERLIST=work coord"
        MillPostActual(13) = ":OPERLIST=sub work coord"
        MillPostActual(14) = ":OPERLIST=coolant"
        MillPostActual(15) = ":OPERLIST=x tool change"
        MillPostActual(16) = ":OPERLIST=y tool change"

        ' The group at 21 is the only one that opens with machine compensation and display tool
        ' offset. These push its usual six entries to 23 through 28, eight entries in all.
        MillPostActual(21) = ":OPERLIST=machine compensation"
        MillPostActual(22) = ":OPERLIST=display tool offset"
        MillPostActual(23) = ":OPERLIST=abs inc"
        MillPostActual(24) = ":OPERLIST=work coord"
        MillPostActual(25) = ":OPERLIST=sub work coord"
        MillPostActual(26) = ":OPERLIST=coolant"
        MillPostActual(27) = ":OPERLIST=x tool change"
        MillPostActual(28) = ":OPERLIST=y tool change"

        MillPostActual(31) = ":OPERLIST=abs inc"
        MillPostActual(32) = ":OPERLIST=work coord"
        MillPostActual(33) = ":OPERLIST=sub work coord"
        MillPostActual(34) = ":OPERLIST=coolant"
        MillPostActual(35) = ":OPERLIST=x tool change"
        MillPostActual(36) = ":OPERLIST=y tool change"

        MillPostActual(41) = ":OPERLIST=abs inc"
        MillPostActual(42) = ":OPERLIST=work coord"
        MillPostActual(43) = ":OPERLIST=sub work coord"
        MillPostActual(44) = ":OPERLIST=coolant"
        MillPostActual(45) = ":OPERLIST=x tool change"
        MillPostActual(46) = ":OPERLIST=y tool change"

        MillPostActual(51) = ":OPERLIST=abs inc"
        MillPostActual(52) = ":OPERLIST=work coord"
        MillPostActual(53) = ":OPERLIST=sub work coord"
        MillPostActual(54) = ":OPERLIST=coolant"
        MillPostActual(55) = ":OPERLIST=x tool change"
        MillPostActual(56) = ":OPERLIST=y tool change"

        MillPostActual(61) = ":OPERLIST=abs inc"
        MillPostActual(62) = ":OPERLIST=work coord"
        MillPostActual(63) = ":OPERLIST=sub work coord"
        MillPostActual(64) = ":OPERLIST=coolant"
        MillPostActual(65) = ":OPERLIST=x tool change"
        MillPostActual(66) = ":OPERLIST=y tool change"

        MillPostActual(71) = ":OPERLIST=abs inc"
        MillPostActual(72) = ":OPERLIST=work coord"
        MillPostActual(73) = ":OPERLIST=sub work coord"
        MillPostActual(74) = ":OPERLIST=coolant"
        MillPostActual(75) = ":OPERLIST=x tool change"
        MillPostActual(76) = ":OPERLIST=y tool change"

        MillPostActual(81) = ":OPERLIST=abs inc"
        MillPostActual(82) = ":OPERLIST=work coord"
        MillPostActual(83) = ":OPERLIST=sub work coord"
        MillPostActual(84) = ":OPERLIST=coolant"
        MillPostActual(85) = ":OPERLIST=x tool change"
        MillPostActual(86) = ":OPERLIST=y tool change"

        MillPostActual(91) = ":OPERLIST=abs inc"
        MillPostActual(92) = ":OPERLIST=work coord"
        MillPostActual(93) = ":OPERLIST=sub work coord"
        MillPostActual(94) = ":OPERLIST=coolant"
        MillPostActual(95) = ":OPERLIST=x tool change"
        MillPostActual(96) = ":OPERLIST=y tool change"

        MillPostActual(101) = ":OPERLIST=abs inc"
        MillPostActual(102) = ":OPERLIST=work coord"
        MillPostActual(103) = ":OPERLIST=sub work coord"
        MillPostActual(104) = ":OPERLIST=coolant"
        MillPostActual(105) = ":OPERLIST=x tool change"
        MillPostActual(106) = ":OPERLIST=y tool change"

        MillPostActual(111) = ":OPERLIST=abs inc"
        MillPostActual(112) = ":OPERLIST=work coord"
        MillPostActual(113) = ":OPERLIST=sub work coord"
        MillPostActual(114) = ":OPERLIST=coolant"
        MillPostActual(115) = ":OPERLIST=x tool change"
        MillPostActual(116) = ":OPERLIST=y tool change"

        MillPostActual(121) = ":OPERLIST=abs inc"
        MillPostActual(122) = ":OPERLIST=work coord"
        MillPostActual(123) = ":OPERLIST=sub work coord"
        MillPostActual(124) = ":OPERLIST=coolant"
        ' A dwell entry at offset 5 shifts x and y tool change to 126 and 127. The groups at 201
        ' and 231 use the same layout.
        MillPostActual(125) = ":OPERLIST=dwell"
        MillPostActual(126) = ":OPERLIST=x tool change"
        MillPostActual(127) = ":OPERLIST=y tool change"

        MillPostActual(131) = ":OPERLIST=abs inc"
        MillPostActual(132) = ":OPERLIST=work coord"
        MillPostActual(133) = ":OPERLIST=sub work coord"
        MillPostActual(134) = ":OPERLIST=coolant"
        MillPostActual(135) = ":OPERLIST=x tool change"
        MillPostActual(136) = ":OPERLIST=y tool change"
        ' Rigid tap is appended at offset 7, after y tool change, in the groups at 131 and 141.
        ' Their tool change entries therefore stay at offsets 5 and 6.
        MillPostActual(137) = ":OPERLIST=rigid tap"

        MillPostActual(141) = ":OPERLIST=abs inc"
        MillPostActual(142) = ":OPERLIST=work coord"
        MillPostActual(143) = ":OPERLIST=sub work coord"
        MillPostActual(144) = ":OPERLIST=coolant"
        MillPostActual(145) = ":OPERLIST=x tool change"
        MillPostActual(146) = ":OPERLIST=y tool change"
        MillPostActual(147) = ":OPERLIST=rigid tap"

        MillPostActual(151) = ":OPERLIST=abs inc"
        MillPostActual(152) = ":OPERLIST=work coord"
        MillPostActual(153) = ":OPERLIST=sub work coord"
        MillPostActual(154) = ":OPERLIST=coolant"
        MillPostActual(155) = ":OPERLIST=x tool change"
        MillPostActual(156) = ":OPERLIST=y tool change"

        MillPostActual(161) = ":OPERLIST=abs inc"
        MillPostActual(162) = ":OPERLIST=work coord"
        MillPostActual(163) = ":OPERLIST=sub work coord"
        MillPostActual(164) = ":OPERLIST=coolant"
        MillPostActual(165) = ":OPERLIST=x tool change"
        MillPostActual(166) = ":OPERLIST=y tool change"

        MillPostActual(171) = ":OPERLIST=abs inc"
        MillPostActual(172) = ":OPERLIST=work coord"
        MillPostActual(173) = ":OPERLIST=sub work coord"
        MillPostActual(174) = ":OPERLIST=coolant"
        MillPostActual(175) = ":OPERLIST=x tool change"
        MillPostActual(176) = ":OPERLIST=y tool change"

        MillPostActual(181) = ":OPERLIST=abs inc"
        MillPostActual(182) = ":OPERLIST=work coord"
        MillPostActual(183) = ":OPERLIST=sub work coord"
        MillPostActual(184) = ":OPERLIST=coolant"
        MillPostActual(185) = ":OPERLIST=x tool change"
        MillPostActual(186) = ":OPERLIST=y tool change"

        MillPostActual(191) = ":OPERLIST=abs inc"
        MillPostActual(192) = ":OPERLIST=work coord"
        MillPostActual(193) = ":OPERLIST=sub work coord"
        MillPostActual(194) = ":OPERLIST=coolant"
        ' Shift amount takes the offset-5 slot, in the same position as dwell, in the groups at
        ' 191 and 211. Their tool changes move to 196/197 and 216/217.
        MillPostActual(195) = ":OPERLIST=shift amount"
        MillPostActual(196) = ":OPERLIST=x tool change"
        MillPostActual(197) = ":OPERLIST=y tool change"

        MillPostActual(201) = ":OPERLIST=abs inc"
        MillPostActual(202) = ":OPERLIST=work coord"
        MillPostActual(203) = ":OPERLIST=sub work coord"
        MillPostActual(204) = ":OPERLIST=coolant"
        MillPostActual(205) = ":OPERLIST=dwell"
        MillPostActual(206) = ":OPERLIST=x tool change"
        MillPostActual(207) = ":OPERLIST=y tool change"

        MillPostActual(211) = ":OPERLIST=abs inc"
        MillPostActual(212) = ":OPERLIST=work coord"
        MillPostActual(213) = ":OPERLIST=sub work coord"
        MillPostActual(214) = ":OPERLIST=coolant"
        MillPostActual(215) = ":OPERLIST=shift amount"
        MillPostActual(216) = ":OPERLIST=x tool change"
        MillPostActual(217) = ":OPERLIST=y tool change"

        MillPostActual(221) = ":OPERLIST=abs inc"
        MillPostActual(222) = ":OPERLIST=work coord"
        MillPostActual(223) = ":OPERLIST=sub work coord"
        MillPostActual(224) = ":OPERLIST=coolant"
        MillPostActual(225) = ":OPERLIST=x tool change"
        MillPostActual(226) = ":OPERLIST=y tool change"

        MillPostActual(231) = ":OPERLIST=abs inc"
        MillPostActual(232) = ":OPERLIST=work coord"
        MillPostActual(233) = ":OPERLIST=sub work coord"
        MillPostActual(234) = ":OPERLIST=coolant"
        MillPostActual(235) = ":OPERLIST=dwell"
        MillPostActual(236) = ":OPERLIST=x tool change"
        MillPostActual(237) = ":OPERLIST=y tool change"

        MillPostActual(241) = ":OPERLIST=abs inc"
        MillPostActual(242) = ":OPERLIST=work coord"
        MillPostActual(243) = ":OPERLIST=sub work coord"
        MillPostActual(244) = ":OPERLIST=coolant"
        MillPostActual(245) = ":OPERLIST=x tool change"
        ' Index 246 is the highest one written. Indices 247 to 250 remain empty strings from the
        ' clearing loop.
        MillPostActual(246) = ":OPERLIST=y tool change"
    End Sub

    ''' <summary>
    ''' Writes indices 0 through 26, 27 entries, without clearing first, and starts at 0 unlike the
    ''' mill tables. It covers every preset, maximum rpm, program number, program id and material
    ''' attribute that LoadPostActual writes. It does not include program stop, optional stop or
    ''' starting sync number.
    ''' </summary>
    Public Sub Ignored_Setup()
        IgnoredSetup(0) = ":ATTRLIST=program number"
        IgnoredSetup(1) = ":ATTRLIST=program id"
        IgnoredSetup(2) = ":ATTRLIST=material"
        ' Indices 3 to 9 name attributes that LoadPostActual never writes.
        IgnoredSetup(3) = ":ATTRLIST=chord length"
        IgnoredSetup(4) = ":ATTRLIST=part number"
        IgnoredSetup(5) = ":ATTRLIST=job name"
        IgnoredSetup(6) = ":ATTRLIST=company name"
        IgnoredSetup(7) = ":ATTRLIST=programmer"
        IgnoredSetup(8) = ":ATTRLIST=operation description"
        IgnoredSetup(9) = ":ATTRLIST=date"

        ' Indices 10 to 14 carry the same texts as PostActual 38, 40, 42, 44 and 46.
        IgnoredSetup(10) = ":ATTRLIST=z preset"
        IgnoredSetup(11) = ":ATTRLIST=x preset"
        IgnoredSetup(12) = ":ATTRLIST=w preset"
        IgnoredSetup(13) = ":ATTRLIST=u preset"
        IgnoredSetup(14) = ":ATTRLIST=maximum rpm"

        ' Indices 15 to 26 carry the same texts as PostActual 179 to 201. The order differs,
        ' though: here each rear2 and front2 pair is followed directly by its sub pair, while
        ' PostActual lists all non-sub presets before the sub ones.
        IgnoredSetup(15) = ":ATTRLIST=sub z preset"
        IgnoredSetup(16) = ":ATTRLIST=sub x preset"
        IgnoredSetup(17) = ":ATTRLIST=sub w preset"
        IgnoredSetup(18) = ":ATTRLIST=sub u preset"

        IgnoredSetup(19) = ":ATTRLIST=rear2 z preset"
        IgnoredSetup(20) = ":ATTRLIST=rear2 x preset"
        IgnoredSetup(21) = ":ATTRLIST=rear2 sub z preset"
        IgnoredSetup(22) = ":ATTRLIST=rear2 sub x preset"

        IgnoredSetup(23) = ":ATTRLIST=front2 w preset"
        IgnoredSetup(24) = ":ATTRLIST=front2 u preset"
        IgnoredSetup(25) = ":ATTRLIST=front2 sub w preset"
        IgnoredSetup(26) = ":ATTRLIST=front2 sub u preset"

    End Sub
    ''' <summary>
    ''' Writes indices 0 through 28, 29 entries, without clearing first. Every OPERLIST name written
    ''' by LoadPostActual appears here, in the lower-case "length" form for the two gauge entries.
    ''' Spindle code, at 28, appears only in this list.
    ''' </summary>
    Public Sub Ignored_Oper_Questions()
        IgnoredOperQuestions(0) = ":OPERLIST=abs inc"
        IgnoredOperQuestions(1) = ":OPERLIST=coolant"
        IgnoredOperQuestions(2) = ":OPERLIST=machine compensation"
        IgnoredOperQuestions(3) = ":OPERLIST=spindle range"
        IgnoredOperQuestions(4) = ":OPERLIST=direct rpm"
        IgnoredOperQuestions(5) = ":OPERLIST=tool offset"
        IgnoredOperQuestions(6) = ":OPERLIST=tool tip center"
        IgnoredOperQuestions(7) = ":OPERLIST=turret rotation"
        IgnoredOperQuestions(8) = ":OPERLIST=chuck pressure"
        IgnoredOperQuestions(9) = ":OPERLIST=tapping cycle"
        IgnoredOperQuestions(10) = ":OPERLIST=parts catcher"
        IgnoredOperQuestions(11) = ":OPERLIST=machine path type"
        IgnoredOperQuestions(12) = ":OPERLIST=work coord"
        IgnoredOperQuestions(13) = ":OPERLIST=sub work coord"
        IgnoredOperQuestions(14) = ":OPERLIST=z tool change"
        IgnoredOperQuestions(15) = ":OPERLIST=x tool change"
        ' These two texts match PostActual 177 and 178 character for character. They differ in
        ' case from the "Length" entries in the repeated blocks from 64 to 159.
        IgnoredOperQuestions(16) = ":OPERLIST=z gauge length"
        IgnoredOperQuestions(17) = ":OPERLIST=x gauge length"
        ' The nine bar entries follow the same order as PostActual 160 to 168.
        IgnoredOperQuestions(18) = ":OPERLIST=bar x rapid"
        IgnoredOperQuestions(19) = ":OPERLIST=bar x depth"
        IgnoredOperQuestions(20) = ":OPERLIST=bar z rapid"
        IgnoredOperQuestions(21) = ":OPERLIST=bar z depth"
        IgnoredOperQuestions(22) = ":OPERLIST=bar z pullout"
        IgnoredOperQuestions(23) = ":OPERLIST=bar feed"
        IgnoredOperQuestions(24) = ":OPERLIST=bar tool"
        IgnoredOperQuestions(25) = ":OPERLIST=bar dwell"
        IgnoredOperQuestions(26) = ":OPERLIST=bar type"
        IgnoredOperQuestions(27) = ":OPERLIST=tail stock"
        IgnoredOperQuestions(28) = ":OPERLIST=spindle code"
    End Sub

    ''' <summary>
    ''' Fills indices 1 through 12 and leaves index 0 untouched, matching MillPostActual's start at
    ''' 1. Every OPERLIST name that LoadMillPostActual writes appears here. Using work coord, at 8,
    ''' appears only in this list.
    ''' </summary>
    Public Sub Ignored_Mill_Oper_Questions()
        IgnoredMillOperQuestions(1) = ":OPERLIST=abs inc"
        IgnoredMillOperQuestions(2) = ":OPERLIST=work coord"
        IgnoredMillOperQuestions(3) = ":OPERLIST=sub work coord"
        IgnoredMillOperQuestions(4) = ":OPERLIST=coolant"
        ' Dwell, shift amount and rigid tap are the three names that appear in only some of the
        ' mill groups.
        IgnoredMillOperQuestions(5) = ":OPERLIST=dwell"
        IgnoredMillOperQuestions(6) = ":OPERLIST=shift amount"
        IgnoredMillOperQuestions(7) = ":OPERLIST=rigid tap"
        IgnoredMillOperQuestions(8) = ":OPERLIST=using work coord"
        IgnoredMillOperQuestions(9) = ":OPERLIST=machine compensation"
        IgnoredMillOperQuestions(10) = ":OPERLIST=display tool offset"
        IgnoredMillOperQuestions(11) = ":OPERLIST=x tool change"
        IgnoredMillOperQuestions(12) = ":OPERLIST=y tool change"
    End Sub

    ''' <summary>
    ''' Blanks indices 1 to 50, then writes 1 to 27, so 28 to 50 end as empty strings and index 0 is
    ''' never touched. The array must reach index 50.
    ''' </summary>
    Public Sub IgnoreSections()
        Dim x As Integer
        For x = 1 To 50
            IgnoredSections(x) = ""
        Next x
        ' Indices 1 to 5 name comment, setup sheet, estimated time and attribute sections.
        IgnoredSections(1) = ":SECTION=OUTPUT_OPER_COMMENT"
        IgnoredSections(2) = ":SECTION=SETUP_SHEET_MILL"
        IgnoredSections(3) = ":SECTION=OUTPUT_ESTIMATED_TIME"
        IgnoredSections(4) = ":SECTION=BEFORE_ATTRIBUTES"
        IgnoredSections(5) = ":SECTION=AFTER_ATTRIBUTES"
        ' Program stop and optional stop each appear in both lower and upper case, as four
        ' separate strings. An exact text comparison matches each entry only against its own
        ' spelling.
        IgnoredSections(6) = ":SECTION=program_stop"
        IgnoredSections(7) = ":SECTION=optional_stop"
        IgnoredSections(8) = ":SECTION=PROGRAM_STOP"
        IgnoredSections(9) = ":SECTION=OPTIONAL_STOP"
        ' Indices 10 to 16 hold CALC sections. Further CALC entries appear at 23, 25 and 26.
        IgnoredSections(10) = ":SECTION=CALC_INITIALIZE"
        IgnoredSections(11) = ":SECTION=CALC_INIT_CODES"
        IgnoredSections(12) = ":SECTION=CALC_RESET_REGISTERS"
        IgnoredSections(13) = ":SECTION=CALC_INIT_GCODES"
        IgnoredSections(14) = ":SECTION=CALC_INIT_MCODES"
        IgnoredSections(15) = ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN"
        IgnoredSections(16) = ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN"
        IgnoredSections(17) = ":SECTION=SETUP_SHEET_LATHE"
        IgnoredSections(18) = ":SECTION=DEBUG"
        ' Four file-name query sections follow, one for each of the suffixes T1A, T2A, T1B and
        ' T2B.
        IgnoredSections(19) = ":SECTION=QUERY_FILE_NAME_T1A"
        IgnoredSections(20) = ":SECTION=QUERY_FILE_NAME_T2A"
        IgnoredSections(21) = ":SECTION=QUERY_FILE_NAME_T1B"
        IgnoredSections(22) = ":SECTION=QUERY_FILE_NAME_T2B"
        IgnoredSections(23) = ":SECTION=CALC_CONFIGURE_TURRETS"
        IgnoredSections(24) = ":SECTION=OUTPUT_ERROR_CODE"
        IgnoredSections(25) = ":SECTION=CALC_REAR"
        IgnoredSections(26) = ":SECTION=CALC_FRONT"
        ' Index 27 is the last entry written.
        IgnoredSections(27) = ":SECTION=END_MULTIPLE_PROGRAMS"

    End Sub
End Class
