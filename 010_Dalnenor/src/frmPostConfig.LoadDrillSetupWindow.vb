' Turns the checkboxes and text boxes on this form into the text blocks of a post-processor
' configuration. LoadDrill fills the shared DrillOper array with one block per drilling operation
' in fixed slot ranges, and LoadSetup rebuilds the single Setup string of setup attributes; both
' append extra text held in form-level strings such as Drill, Peck or SetupQuestion. The txtWindow
' handlers copy the working text into SavedSections or SectionNumber as it changes, and switch
' edit menu and toolbar items when the box gains or loses focus. FileExists puts "True" or "False"
' into txtHeaderCode according to whether Dir finds post.exe.
Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------
    'Module level variables.
    '-----------------------------------------------------

    Public Sub LoadDrill()
        '-----------------------------------------------------
        'This sub has all the kill codes in it.
        '-----------------------------------------------------
        System.Array.Clear(DrillOper, 0, DrillOper.Length)
        DrillOper(8) = "" 'DRILLING.
        ' Most of these slots are the ones that the blocks below extend with &, so they are
        ' emptied first. Without this, a repeated call with the matching box unchecked would stack
        ' the extra text after what the previous call left. The Clear above empties every slot.
        DrillOper(29) = ""
        DrillOper(48) = ""
        DrillOper(68) = ""
        DrillOper(88) = ""
        DrillOper(108) = ""
        DrillOper(128) = ""
        DrillOper(148) = ""
        DrillOper(168) = ""
        DrillOper(189) = ""
        DrillOper(208) = ""
        DrillOper(228) = ""
        DrillOper(249) = ""
        DrillOper(267) = ""
        DrillOper(284) = ""
        ' Each operation owns a fixed range of slots: separator, OPERID, OPERSUB, one slot per
        ' checkbox, then OPEREND. An unchecked box leaves its slot empty, and the gaps between
        ' ranges are never written here.
        DrillOper(1) = "*-----------------------------------" & vbCrLf
        ' For example, with chkDrill(1) and chkDrill(3) checked and Drill empty, slots 1, 2, 3, 4,
        ' 6 and 9 hold text while 5, 7 and 8 stay empty, so the block reads separator, OPERID,
        ' OPERSUB, abs inc, coolant, OPEREND in slot order.
        DrillOper(2) = ":OPERID=MILL_DRILLING" & vbCrLf 'DRILLING.
        DrillOper(3) = ":OPERSUB=DRILLING" & vbCrLf
        ' CheckState is used directly as a condition, so any nonzero state counts: Checked (1) and
        ' Indeterminate (2) both write the line, and only Unchecked (0) skips it.
        If chkDrill(1).CheckState Then DrillOper(4) = ":OPERLIST=abs inc" & vbCrLf
        If chkDrill(2).CheckState Then DrillOper(5) = ":OPERLIST=work coord" & vbCrLf
        If chkDrill(3).CheckState Then DrillOper(6) = ":OPERLIST=coolant" & vbCrLf
        If chkDrill(4).CheckState Then DrillOper(7) = ":OPERLIST=x tool change" & vbCrLf
        If chkDrill(5).CheckState Then DrillOper(8) = ":OPERLIST=y tool change" & vbCrLf
        ' The Drill text goes into the same slot as the last checkbox line, so it always comes
        ' just before OPEREND; if box 5 is unchecked, slot 8 holds only the Drill text. The text
        ' is added as is, so it must carry its own line breaks.
        If Drill <> "" Then DrillOper(8) = DrillOper(8) & Drill
        DrillOper(9) = ":OPEREND" & vbCrLf
        DrillOper(21) = "*-----------------------------------" & vbCrLf
        DrillOper(22) = ":OPERID=MILL_DRILLING" & vbCrLf 'SPOT DRILLING.
        DrillOper(23) = ":OPERSUB=SPOT_DRILLING" & vbCrLf
        If chkSpotDrill(1).CheckState Then DrillOper(24) = ":OPERLIST=abs inc" & vbCrLf
        If chkSpotDrill(2).CheckState Then DrillOper(25) = ":OPERLIST=work coord" & vbCrLf
        If chkSpotDrill(3).CheckState Then DrillOper(26) = ":OPERLIST=coolant" & vbCrLf
        If chkSpotDrill(4).CheckState Then DrillOper(27) = ":OPERLIST=dwell" & vbCrLf
        If chkSpotDrill(5).CheckState Then DrillOper(28) = ":OPERLIST=x tool change" & vbCrLf
        If chkSpotDrill(6).CheckState Then DrillOper(29) = ":OPERLIST=y tool change" & vbCrLf
        ' Spot drilling has six boxes, so its extra text lands in slot 29, after the y tool change
        ' line and before OPEREND in slot 30.
        If Spot <> "" Then DrillOper(29) = DrillOper(29) & Spot
        DrillOper(30) = ":OPEREND" & vbCrLf
        DrillOper(41) = "*-----------------------------------" & vbCrLf
        DrillOper(42) = ":OPERID=MILL_DRILLING" & vbCrLf 'PECKING.
        DrillOper(43) = ":OPERSUB=PECKING" & vbCrLf
        If chkPeckDrill(1).CheckState Then DrillOper(44) = ":OPERLIST=abs inc" & vbCrLf
        If chkPeckDrill(2).CheckState Then DrillOper(45) = ":OPERLIST=work coord" & vbCrLf
        If chkPeckDrill(3).CheckState Then DrillOper(46) = ":OPERLIST=coolant" & vbCrLf
        If chkPeckDrill(4).CheckState Then DrillOper(47) = ":OPERLIST=x tool change" & vbCrLf
        If chkPeckDrill(5).CheckState Then DrillOper(48) = ":OPERLIST=y tool change" & vbCrLf
        ' Same pattern as drilling: Peck is joined to slot 48, the fifth box's slot, just ahead of
        ' slot 49.
        If Peck <> "" Then DrillOper(48) = DrillOper(48) & Peck
        DrillOper(49) = ":OPEREND" & vbCrLf
        DrillOper(61) = "*-----------------------------------" & vbCrLf
        DrillOper(62) = ":OPERID=MILL_DRILLING" & vbCrLf 'TAPPING.
        DrillOper(63) = ":OPERSUB=TAPPING" & vbCrLf
        ' Tapping has a sixth box, rigid tap, so the last line slot and the one that receives Tap
        ' move to 69 and OPEREND to 70.
        If chkTap(1).CheckState Then DrillOper(64) = ":OPERLIST=abs inc" & vbCrLf
        If chkTap(2).CheckState Then DrillOper(65) = ":OPERLIST=work coord" & vbCrLf
        If chkTap(3).CheckState Then DrillOper(66) = ":OPERLIST=coolant" & vbCrLf
        If chkTap(4).CheckState Then DrillOper(67) = ":OPERLIST=x tool change" & vbCrLf
        If chkTap(5).CheckState Then DrillOper(68) = ":OPERLIST=y tool change" & vbCrLf
        If chkTap(6).CheckState Then DrillOper(69) = ":OPERLIST=rigid tap" & vbCrLf
        ' If both chkTap(6) and Tap are set, slot 69 holds the rigid tap line followed directly by
        ' the Tap text.
        If Tap <> "" Then DrillOper(69) = DrillOper(69) & Tap
        DrillOper(70) = ":OPEREND" & vbCrLf
        DrillOper(81) = "*-----------------------------------" & vbCrLf
        DrillOper(82) = ":OPERID=MILL_DRILLING" & vbCrLf 'BORING.
        DrillOper(83) = ":OPERSUB=BORING" & vbCrLf
        If chkBore(1).CheckState Then DrillOper(84) = ":OPERLIST=abs inc" & vbCrLf
        If chkBore(2).CheckState Then DrillOper(85) = ":OPERLIST=work coord" & vbCrLf
        If chkBore(3).CheckState Then DrillOper(86) = ":OPERLIST=coolant" & vbCrLf
        If chkBore(4).CheckState Then DrillOper(87) = ":OPERLIST=x tool change" & vbCrLf
        If chkBore(5).CheckState Then DrillOper(88) = ":OPERLIST=y tool change" & vbCrLf
        If Bore <> "" Then DrillOper(88) = DrillOper(88) & Bore
        DrillOper(89) = ":OPEREND" & vbCrLf
        DrillOper(101) = "*-----------------------------------" & vbCrLf '8.51
        DrillOper(102) = ":OPERID=MILL_DRILLING" & vbCrLf 'EINSIDER STYLE DRILLING.
        ' This block spans slots 101 to 109. It uses the same five-box layout as pecking, with
        ' FastPeck joined to slot 108.
        DrillOper(103) = ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
        If chkSpeedPeck(1).CheckState Then DrillOper(104) = ":OPERLIST=abs inc" & vbCrLf
        If chkSpeedPeck(2).CheckState Then DrillOper(105) = ":OPERLIST=work coord" & vbCrLf
        If chkSpeedPeck(3).CheckState Then DrillOper(106) = ":OPERLIST=coolant" & vbCrLf
        If chkSpeedPeck(4).CheckState Then DrillOper(107) = ":OPERLIST=x tool change" & vbCrLf
        If chkSpeedPeck(5).CheckState Then DrillOper(108) = ":OPERLIST=y tool change" & vbCrLf
        If FastPeck <> "" Then DrillOper(108) = DrillOper(108) & FastPeck
        DrillOper(109) = ":OPEREND" & vbCrLf
        DrillOper(121) = "*-----------------------------------" & vbCrLf
        DrillOper(122) = ":OPERID=MILL_DRILLING" & vbCrLf 'ADAPTIVE DRILLING.
        DrillOper(123) = ":OPERSUB=VARIABLE_PECKING" & vbCrLf
        If chkVarPeck(1).CheckState Then DrillOper(124) = ":OPERLIST=abs inc" & vbCrLf
        If chkVarPeck(2).CheckState Then DrillOper(125) = ":OPERLIST=work coord" & vbCrLf
        If chkVarPeck(3).CheckState Then DrillOper(126) = ":OPERLIST=coolant" & vbCrLf
        If chkVarPeck(4).CheckState Then DrillOper(127) = ":OPERLIST=x tool change" & vbCrLf
        If chkVarPeck(5).CheckState Then DrillOper(128) = ":OPERLIST=y tool change" & vbCrLf
        ' The minimum increment line takes slot 129, and VarPeck is appended to it, so OPEREND
        ' moves to 130.
        If chkVarPeck(6).CheckState Then DrillOper(129) = ":OPERLIST=minimum increment" & vbCrLf
        If VarPeck <> "" Then DrillOper(129) = DrillOper(129) & VarPeck
        DrillOper(130) = ":OPEREND" & vbCrLf
        DrillOper(141) = "*-----------------------------------" & vbCrLf
        DrillOper(142) = ":OPERID=MILL_DRILLING" & vbCrLf 'REVERSE TAPPING.
        DrillOper(143) = ":OPERSUB=REVERSE_TAPPING" & vbCrLf
        If chkRevTap(1).CheckState Then DrillOper(144) = ":OPERLIST=abs inc" & vbCrLf
        If chkRevTap(2).CheckState Then DrillOper(145) = ":OPERLIST=work coord" & vbCrLf
        If chkRevTap(3).CheckState Then DrillOper(146) = ":OPERLIST=coolant" & vbCrLf
        If chkRevTap(4).CheckState Then DrillOper(147) = ":OPERLIST=x tool change" & vbCrLf
        If chkRevTap(5).CheckState Then DrillOper(148) = ":OPERLIST=y tool change" & vbCrLf
        If chkRevTap(6).CheckState Then DrillOper(149) = ":OPERLIST=rigid tap" & vbCrLf
        ' RevTap follows the rigid tap line in slot 149, mirroring the tapping block 80 slots
        ' lower.
        If RevTap <> "" Then DrillOper(149) = DrillOper(149) & RevTap
        DrillOper(150) = ":OPEREND" & vbCrLf
        DrillOper(161) = "*-----------------------------------" & vbCrLf
        DrillOper(162) = ":OPERID=MILL_DRILLING" & vbCrLf 'REAMING.
        DrillOper(163) = ":OPERSUB=REAMING" & vbCrLf
        If chkReam(1).CheckState Then DrillOper(164) = ":OPERLIST=abs inc" & vbCrLf
        If chkReam(2).CheckState Then DrillOper(165) = ":OPERLIST=work coord" & vbCrLf
        If chkReam(3).CheckState Then DrillOper(166) = ":OPERLIST=coolant" & vbCrLf
        If chkReam(4).CheckState Then DrillOper(167) = ":OPERLIST=x tool change" & vbCrLf
        If chkReam(5).CheckState Then DrillOper(168) = ":OPERLIST=y tool change" & vbCrLf
        If Ream <> "" Then DrillOper(168) = DrillOper(168) & Ream
        DrillOper(169) = ":OPEREND" & vbCrLf
        DrillOper(181) = "*-----------------------------------" & vbCrLf
        DrillOper(182) = ":OPERID=MILL_DRILLING" & vbCrLf 'REAMING DWELL.
        DrillOper(183) = ":OPERSUB=REAMING_DWELL" & vbCrLf
        If chkReamDwell(1).CheckState Then DrillOper(184) = ":OPERLIST=abs inc" & vbCrLf
        If chkReamDwell(2).CheckState Then DrillOper(185) = ":OPERLIST=work coord" & vbCrLf
        If chkReamDwell(3).CheckState Then DrillOper(186) = ":OPERLIST=coolant" & vbCrLf
        ' As in spot drilling, dwell sits before the tool change lines here, so the output order
        ' is coolant, dwell, x, then y tool change.
        If chkReamDwell(4).CheckState Then DrillOper(187) = ":OPERLIST=dwell" & vbCrLf
        If chkReamDwell(5).CheckState Then DrillOper(188) = ":OPERLIST=x tool change" & vbCrLf
        If chkReamDwell(6).CheckState Then DrillOper(189) = ":OPERLIST=y tool change" & vbCrLf
        If ReamDwell <> "" Then DrillOper(189) = DrillOper(189) & ReamDwell
        DrillOper(190) = ":OPEREND" & vbCrLf
        ' From here each block starts one slot lower in its range (200, 220, 240, 260, 280 instead
        ' of ending in 1). Any code that reads DrillOper by position has to use these exact
        ' indexes.
        DrillOper(200) = "*-----------------------------------" & vbCrLf
        DrillOper(201) = ":OPERID=MILL_DRILLING" & vbCrLf 'BORE WITH DWELL.
        DrillOper(202) = ":OPERSUB=BORE_DWELL" & vbCrLf
        If chkBoreDwell(1).CheckState Then DrillOper(203) = ":OPERLIST=abs inc" & vbCrLf
        If chkBoreDwell(2).CheckState Then DrillOper(204) = ":OPERLIST=work coord" & vbCrLf
        If chkBoreDwell(3).CheckState Then DrillOper(205) = ":OPERLIST=coolant" & vbCrLf
        If chkBoreDwell(4).CheckState Then DrillOper(206) = ":OPERLIST=dwell" & vbCrLf
        If chkBoreDwell(5).CheckState Then DrillOper(207) = ":OPERLIST=x tool change" & vbCrLf
        If chkBoreDwell(6).CheckState Then DrillOper(208) = ":OPERLIST=y tool change" & vbCrLf
        If BoreDwell <> "" Then DrillOper(208) = DrillOper(208) & BoreDwell
        DrillOper(209) = ":OPEREND" & vbCrLf
        DrillOper(220) = "*-----------------------------------" & vbCrLf
        DrillOper(221) = ":OPERID=MILL_DRILLING" & vbCrLf 'BACK BORING.
        DrillOper(222) = ":OPERSUB=BACK_BORING" & vbCrLf
        If chkBackBore(1).CheckState Then DrillOper(223) = ":OPERLIST=abs inc" & vbCrLf
        If chkBackBore(2).CheckState Then DrillOper(224) = ":OPERLIST=work coord" & vbCrLf
        If chkBackBore(3).CheckState Then DrillOper(225) = ":OPERLIST=coolant" & vbCrLf
        ' Back boring uses shift amount in the fourth box, so the tool change lines move to 227
        ' and 228, and BackBore is joined to 228.
        If chkBackBore(4).CheckState Then DrillOper(226) = ":OPERLIST=shift amount" & vbCrLf
        If chkBackBore(5).CheckState Then DrillOper(227) = ":OPERLIST=x tool change" & vbCrLf
        If chkBackBore(6).CheckState Then DrillOper(228) = ":OPERLIST=y tool change" & vbCrLf
        If BackBore <> "" Then DrillOper(228) = DrillOper(228) & BackBore
        DrillOper(229) = ":OPEREND" & vbCrLf
        DrillOper(240) = "*-----------------------------------" & vbCrLf
        DrillOper(241) = ":OPERID=MILL_DRILLING" & vbCrLf 'FINE BORING.
        DrillOper(242) = ":OPERSUB=FINE_BORING" & vbCrLf
        If chkFineBore(1).CheckState Then DrillOper(243) = ":OPERLIST=abs inc" & vbCrLf
        If chkFineBore(2).CheckState Then DrillOper(244) = ":OPERLIST=work coord" & vbCrLf
        If chkFineBore(3).CheckState Then DrillOper(245) = ":OPERLIST=coolant" & vbCrLf
        If chkFineBore(4).CheckState Then DrillOper(246) = ":OPERLIST=shift amount" & vbCrLf
        If chkFineBore(5).CheckState Then DrillOper(247) = ":OPERLIST=x tool change" & vbCrLf
        If chkFineBore(6).CheckState Then DrillOper(248) = ":OPERLIST=y tool change" & vbCrLf
        ' Fine boring has seven boxes, and its dwell is the last one. Dwell therefore prints after
        ' both tool change lines, unlike the dwell in spot drilling and reaming. FineBore follows
        ' it in slot 249, and OPEREND is in slot 250.
        If chkFineBore(7).CheckState Then DrillOper(249) = ":OPERLIST=dwell" & vbCrLf
        If FineBore <> "" Then DrillOper(249) = DrillOper(249) & FineBore
        DrillOper(250) = ":OPEREND" & vbCrLf
        ' The gun drill block is written only when at least one of these two boxes is set; the Or
        ' combines the two CheckState values, so either nonzero state passes. When neither is set,
        ' slots 260 to 268 keep the Nothing left by the Clear.
        If chkGunCannedCycle.CheckState Or chkGunLongCode.CheckState Then
            DrillOper(260) = "*-----------------------------------" & vbCrLf
            DrillOper(261) = ":OPERID=MILL_DRILLING" & vbCrLf 'GUN DRILL.
            DrillOper(262) = ":OPERSUB=GUN_DRILLING" & vbCrLf
            If chkGunAbsInc.CheckState Then DrillOper(263) = ":OPERLIST=abs inc" & vbCrLf
            If chkGunWorkCoord.CheckState Then DrillOper(264) = ":OPERLIST=work coord" & vbCrLf
            ' The nested single-line If needs both chkCoolantGunDrilling and chkGunCoolant to be
            ' set before the coolant line is written.
            If chkCoolantGunDrilling.CheckState Then If chkGunCoolant.CheckState Then DrillOper(265) = ":OPERLIST=coolant" & vbCrLf
            If chkGunXToolChangePos.CheckState Then DrillOper(266) = ":OPERLIST=x tool change" & vbCrLf
            If chkGunYToolChangePos.CheckState Then DrillOper(267) = ":OPERLIST=y tool change" & vbCrLf
            ' GunDrill joins slot 267 even if the y tool change box is unchecked, in which case
            ' the slot holds only that text.
            If GunDrill <> "" Then DrillOper(267) = DrillOper(267) & GunDrill
            DrillOper(268) = ":OPEREND" & vbCrLf
        End If
        ' This block has no OPERSUB line and reuses the gun drill abs inc, work coord and coolant
        ' boxes. Here coolant depends on chkGunCoolant alone, so the same box can give a coolant
        ' line in this block but not in the gun drill block.
        If chkMillOperSetup.CheckState Then 'Used for non-drilling operation setups.
            DrillOper(280) = "*-----------------------------------" & vbCrLf
            DrillOper(281) = ":OPERID=MILL_OPER_SETUP" & vbCrLf
            If chkGunAbsInc.CheckState Then DrillOper(282) = ":OPERLIST=abs inc" & vbCrLf
            If chkGunWorkCoord.CheckState Then DrillOper(283) = ":OPERLIST=work coord" & vbCrLf
            If chkGunCoolant.CheckState Then DrillOper(284) = ":OPERLIST=coolant" & vbCrLf
            ' MillOperSetup goes into slot 284 after the coolant line, ahead of OPEREND in 285.
            If MillOperSetup <> "" Then DrillOper(284) = DrillOper(284) & MillOperSetup
            DrillOper(285) = ":OPEREND" & vbCrLf
        End If
    End Sub
    ''' <summary>
    ''' Setup is rebuilt from scratch on each call, since its first line assigns rather than
    ''' appends, so repeated calls never accumulate text. Each checked item adds an ATTRLIST name
    ''' line and an ATTRLISTDEF line holding its text box contents as typed. For example, with only
    ''' chkSetupMat checked and SetupQuestion empty, Setup has ten lines: separator, four header
    ''' lines, the material pair, then ATTRUSED, ATTRDEFAULT and ATTREND.
    ''' </summary>
    Public Sub LoadSetup()
        '-----------------------------------------------------
        'This sub has all the kill codes in it.
        '-----------------------------------------------------
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf 'SETUP ATTRIBUTES.
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Entries appear in the order of these If blocks, not the order the boxes were checked.
        ' The text box value is inserted unchanged, so a line break typed into it would split the
        ' default across lines.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        ' chkCoord and txtCoord drive the chord length entry.
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
        End If
        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
        End If
        ' SetupQuestion is appended after every list pair and before ATTRUSED, with no line break
        ' added, so it has to end with its own vbCrLf.
        If SetupQuestion <> "" Then Setup = Setup & SetupQuestion 'This is the standard setup question.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
    End Sub
    Public Sub LoadAttributes()
    End Sub
    ''' <summary>
    ''' TextChanged also fires when code assigns txtWindow.Text, so loading a section into the
    ''' window writes the same text straight back to its storage slot.
    ''' </summary>
    Private Sub txtWindow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.TextChanged
        '-----------------------------------------------------
        'This control moves data from the working text window
        'to the section array after each character is typed.
        '-----------------------------------------------------
        Dim x As Integer
        Dim z As Short

        ' Only the second section option with a list position above 5 goes to SavedSections. Every
        ' other case, including the first six rows under that option, goes to SectionNumber.
        If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then 'This routine handles infrequently used sections.
            ' Each value from 6 to 200 is compared with the selection, so at most one pass writes,
            ' and the loop runs in full even after the match.
            For x = 6 To 200
                ' Each list position maps to a SavedSections slot six lower, past the six fixed
                ' rows; for example, list position 9 is stored in SavedSections(3). Positions past
                ' 200 match no pass of the loop and are not stored.
                z = x - 6
                If lstSectionList.SelectedIndex = x Then SavedSections(z) = txtWindow.Text
            Next x
        Else
            ' The target slot is whatever SectionCount holds at the moment, so SectionCount must
            ' already point at the section shown in the window before its text changes.
            SectionNumber(SectionCount) = txtWindow.Text 'This handles commonly used, and "once-needed" sections.
        End If
    End Sub
    ''' <summary>
    ''' The toolbar items are chosen by index (7, 8, 9 and 11), so adding or reordering toolbar
    ''' items changes which buttons get disabled here.
    ''' </summary>
    Private Sub txtWindow_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Enter
        '-----------------------------------------------------
        'This routine enables Ctrl-things when the window is 
        'selected, so this skips some of the normal routines 
        'associated with each. This is actually handled by the 
        'keydown() routine instead.
        '-----------------------------------------------------
        mnuUndo.Enabled = True 'Enable menu items.
        mnuCut.Enabled = True
        mnuCopy.Enabled = True
        mnuPaste.Enabled = True
        'Added 2/17/06 to correct bug.
        tbrToolBar.Items(7).Enabled = False 'Disable toolbar items.
        tbrToolBar.Items(8).Enabled = False
        tbrToolBar.Items(9).Enabled = False
        tbrToolBar.Items(11).Enabled = False
    End Sub
    Private Sub txtWindow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Leave
        '-----------------------------------------------------
        'This routine disables Ctrl-things when the window is 
        'not selected.
        '-----------------------------------------------------
        Dim x As Integer
        Dim n As Short
        Dim a As Boolean
        Dim z As Boolean

        ' Leave turns the four edit menu items back off, undoing Enter, but it does not touch the
        ' toolbar items that Enter disabled.
        mnuUndo.Enabled = False 'Disable menu items.
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
    End Sub

    Public Sub FileExists()
        '-----------------------------------------------------
        'This routine checks for the existence of the post 
        'template. If it is present, the user has the option
        'to use the template instead of having to start from
        'scratch.
        '-----------------------------------------------------
        Dim PathName As String 'Accomodates the program path.
        ' The name has no folder, so Dir looks for post.exe relative to the current working
        ' directory.
        PathName = "post.exe"
        txtHeaderCode.Text = "" 'Initialize button state.
        ' Dir returns an empty string when nothing matches, so IIf gives False. CStr of the boxed
        ' Boolean then stores "True" or "False" as text in the box.
        txtHeaderCode.Text = CStr(IIf(Dir(Trim(PathName), FileAttribute.Normal) <> "", True, False))
    End Sub

    Public Sub LoadPostTemplate()
    End Sub
End Class
