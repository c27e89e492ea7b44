' Builds the text blocks of a configuration from the form's checkboxes and text boxes, as keyword
' lines such as :OPERID, :OPERLIST and :ATTRLIST. LoadDrill fills fixed slots of the DrillOper
' array with thirteen drilling-operation blocks. LoadSetup builds the setup attribute block into
' Setup, and LoadAttributes builds the attachable block into Attach. Each load method also appends
' extra text held in fields (Drill, Spot, SetupQuestion, AttachQuestion and others), so those
' fields must be set before the call. The edit-window handlers switch edit menu items on and off
' and copy every change in txtWindow into SavedSections or SectionNumber.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	'Post Templates
	
#Region "Upgrade Support "
#End Region 
	
	''' <summary>
	''' Each block sits in its own run of slots: 1–9, 21–30, 41–49, 61–70, 81–89, 101–109, 121–129,
	''' 141–150, 161–169, 181–190, 200–209, 220–229 and 240–249. The indices between runs stay empty
	''' after the clear. DrillOper must hold at least 250 elements, or the last assignments throw.
	''' </summary>
	Public Sub LoadDrill()
		' A slot that an earlier call filled from a box now unticked is emptied with the rest.
		System.Array.Clear(DrillOper, 0, DrillOper.Length)
		DrillOper(8) = ""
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
		DrillOper(248) = ""
		' Every block has the same shape: a separator line, :OPERID, :OPERSUB, one :OPERLIST per
		' ticked box, then :OPEREND. Each option owns a fixed slot, so an unticked box leaves that
		' slot empty instead of shifting the later lines.
		DrillOper(1) = "*-----------------------------------" & vbCrLf
		DrillOper(2) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(3) = ":OPERSUB=DRILLING" & vbCrLf
		' With Option Strict Off, CheckState converts to Boolean. Unchecked (0) is False, and both
		' Checked and Indeterminate count as ticked.
		If chkDrill(1).CheckState Then  ' ABS/INC
			DrillOper(4) = ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkDrill(2).CheckState Then  'PLANE
			DrillOper(5) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkDrill(3).CheckState Then  'Coolant
			DrillOper(6) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkDrill(4).CheckState Then  'X Change
			DrillOper(7) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkDrill(5).CheckState Then  'Y Change
			DrillOper(8) = ":OPERLIST=y tool change" & vbCrLf
		End If
		
		' The extra text rides on the y tool change slot, so it lands after that line and before
		' :OPEREND. Example: if box 5 is ticked and Drill holds two lines, slot 8 becomes
		' ":OPERLIST=y tool change" & CRLF followed by those two lines. If box 5 is unticked, slot
		' 8 holds only Drill's text. If Drill lacks a trailing line break, :OPEREND ends up on its
		' last line.
		If Drill <> "" Then
			DrillOper(8) = DrillOper(8) & Drill
		End If
		
		
		DrillOper(9) = ":OPEREND" & vbCrLf
		
		DrillOper(21) = "*-----------------------------------" & vbCrLf
		DrillOper(22) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(23) = ":OPERSUB=SPOT_DRILLING" & vbCrLf
		' Spot drilling adds a dwell option at slot 27, which pushes its x and y change lines to
		' 28 and 29; Spot's text is appended to 29.
		If chkSpotDrill(1).CheckState Then
			DrillOper(24) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkSpotDrill(2).CheckState Then  'PLANE
			DrillOper(25) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkSpotDrill(3).CheckState Then  'Coolant
			DrillOper(26) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSpotDrill(4).CheckState Then  'Dwell
			DrillOper(27) = ":OPERLIST=dwell" & vbCrLf
		End If
		If chkSpotDrill(5).CheckState Then  'X Change
			DrillOper(28) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSpotDrill(6).CheckState Then  'Y Change
			DrillOper(29) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If Spot <> "" Then
			DrillOper(29) = DrillOper(29) & Spot
		End If
		
		DrillOper(30) = ":OPEREND" & vbCrLf
		
		DrillOper(41) = "*-----------------------------------" & vbCrLf
		DrillOper(42) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(43) = ":OPERSUB=PECKING" & vbCrLf
		If chkPeckDrill(1).CheckState Then
			DrillOper(44) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkPeckDrill(2).CheckState Then  'PLANE
			DrillOper(45) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkPeckDrill(3).CheckState Then  'Coolant
			DrillOper(46) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPeckDrill(4).CheckState Then  'X change
			DrillOper(47) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPeckDrill(5).CheckState Then  'Y CHange
			DrillOper(48) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If Peck <> "" Then
			DrillOper(48) = DrillOper(48) & Peck
		End If
		DrillOper(49) = ":OPEREND" & vbCrLf
		
		DrillOper(61) = "*-----------------------------------" & vbCrLf
		DrillOper(62) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(63) = ":OPERSUB=TAPPING" & vbCrLf
		' Tapping has a sixth box, rigid tap, at slot 69. Tap's text is appended there, after the
		' rigid tap line. When box 6 is unticked, slot 69 holds only Tap's text.
		If chkTap(1).CheckState Then
			DrillOper(64) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkTap(2).CheckState Then  'PLANE
			DrillOper(65) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkTap(3).CheckState Then  'Coolant
			DrillOper(66) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkTap(4).CheckState Then  'X change
			DrillOper(67) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkTap(5).CheckState Then  'Y CHange
			DrillOper(68) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkTap(6).CheckState Then  'Rigid Tap
			DrillOper(69) = ":OPERLIST=rigid tap" & vbCrLf
		End If
		If Tap <> "" Then
			DrillOper(69) = DrillOper(69) & Tap
		End If
		DrillOper(70) = ":OPEREND" & vbCrLf
		
		DrillOper(81) = "*-----------------------------------" & vbCrLf
		DrillOper(82) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(83) = ":OPERSUB=BORING" & vbCrLf
		If chkBore(1).CheckState Then
			DrillOper(84) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkBore(2).CheckState Then  'PLANE
			DrillOper(85) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkBore(3).CheckState Then  'Coolant
			DrillOper(86) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBore(4).CheckState Then  'X change
			DrillOper(87) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBore(5).CheckState Then  'Y CHange
			DrillOper(88) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If Bore <> "" Then
			DrillOper(88) = DrillOper(88) & Bore
		End If
		DrillOper(89) = ":OPEREND" & vbCrLf
		
		DrillOper(101) = "*-----------------------------------" & vbCrLf
		DrillOper(102) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(103) = ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
		If chkSpeedPeck(1).CheckState Then
			DrillOper(104) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkSpeedPeck(2).CheckState Then  'PLANE
			DrillOper(105) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkSpeedPeck(3).CheckState Then  'Coolant
			DrillOper(106) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSpeedPeck(4).CheckState Then  'X change
			DrillOper(107) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSpeedPeck(5).CheckState Then  'Y CHange
			DrillOper(108) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If FastPeck <> "" Then
			DrillOper(108) = DrillOper(108) & FastPeck
		End If
		DrillOper(109) = ":OPEREND" & vbCrLf
		
		DrillOper(121) = "*-----------------------------------" & vbCrLf
		DrillOper(122) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(123) = ":OPERSUB=VARIABLE_PECKING" & vbCrLf
		If chkVarPeck(1).CheckState Then
			DrillOper(124) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkVarPeck(2).CheckState Then  'PLANE
			DrillOper(125) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkVarPeck(3).CheckState Then  'Coolant
			DrillOper(126) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkVarPeck(4).CheckState Then  'X change
			DrillOper(127) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkVarPeck(5).CheckState Then  'Y CHange
			DrillOper(128) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If VarPeck <> "" Then
			DrillOper(128) = DrillOper(128) & VarPeck
		End If
		DrillOper(129) = ":OPEREND" & vbCrLf
		
		DrillOper(141) = "*-----------------------------------" & vbCrLf
		DrillOper(142) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(143) = ":OPERSUB=REVERSE_TAPPING" & vbCrLf
		' Like tapping, reverse tapping appends its extra text to the rigid tap slot, here 149,
		' not to the y tool change slot.
		If chkRevTap(1).CheckState Then
			DrillOper(144) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkRevTap(2).CheckState Then  'PLANE
			DrillOper(145) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkRevTap(3).CheckState Then  'Coolant
			DrillOper(146) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkRevTap(4).CheckState Then  'X change
			DrillOper(147) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkRevTap(5).CheckState Then  'Y CHange
			DrillOper(148) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkRevTap(6).CheckState Then  'Rigid Tap
			DrillOper(149) = ":OPERLIST=rigid tap" & vbCrLf
		End If
		If RevTap <> "" Then
			DrillOper(149) = DrillOper(149) & RevTap
		End If
		DrillOper(150) = ":OPEREND" & vbCrLf
		
		DrillOper(161) = "*-----------------------------------" & vbCrLf
		DrillOper(162) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(163) = ":OPERSUB=REAMING" & vbCrLf
		If chkReam(1).CheckState Then
			DrillOper(164) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkReam(2).CheckState Then  'PLANE
			DrillOper(165) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkReam(3).CheckState Then  'Coolant
			DrillOper(166) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkReam(4).CheckState Then  'X change
			DrillOper(167) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkReam(5).CheckState Then  'Y CHange
			DrillOper(168) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If Ream <> "" Then
			DrillOper(168) = DrillOper(168) & Ream
		End If
		DrillOper(169) = ":OPEREND" & vbCrLf
		
		DrillOper(181) = "*-----------------------------------" & vbCrLf
		DrillOper(182) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(183) = ":OPERSUB=REAMING_DWELL" & vbCrLf
		' Reaming with dwell puts dwell at 187 and the x and y change lines at 188 and 189, and
		' ReamDwell's text follows on 189.
		If chkReamDwell(1).CheckState Then
			DrillOper(184) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkReamDwell(2).CheckState Then  'PLANE
			DrillOper(185) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkReamDwell(3).CheckState Then  'Coolant
			DrillOper(186) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkReamDwell(4).CheckState Then  'dwell
			DrillOper(187) = ":OPERLIST=dwell" & vbCrLf
		End If
		If chkReamDwell(5).CheckState Then  'X change
			DrillOper(188) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkReamDwell(6).CheckState Then  'Y CHange
			DrillOper(189) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If ReamDwell <> "" Then
			DrillOper(189) = DrillOper(189) & ReamDwell
		End If
		DrillOper(190) = ":OPEREND" & vbCrLf
		
		' From here the blocks start at 200, 220 and 240 instead of at one past a multiple of
		' twenty, so their :OPEREND lines fall on 209, 229 and 249.
		DrillOper(200) = "*-----------------------------------" & vbCrLf
		DrillOper(201) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(202) = ":OPERSUB=BORE_DWELL" & vbCrLf
		If chkBoreDwell(1).CheckState Then
			DrillOper(203) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkBoreDwell(2).CheckState Then  'PLANE
			DrillOper(204) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkBoreDwell(3).CheckState Then  'Coolant
			DrillOper(205) = ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBoreDwell(4).CheckState Then  'dwell
			DrillOper(206) = ":OPERLIST=dwell" & vbCrLf
		End If
		If chkBoreDwell(5).CheckState Then  'X change
			DrillOper(207) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBoreDwell(6).CheckState Then  'Y CHange
			DrillOper(208) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If BoreDwell <> "" Then
			DrillOper(208) = DrillOper(208) & BoreDwell
		End If
		DrillOper(209) = ":OPEREND" & vbCrLf
		
		DrillOper(220) = "*-----------------------------------" & vbCrLf
		DrillOper(221) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(222) = ":OPERSUB=BACK_BORING" & vbCrLf
		' Back boring reads boxes 1, 2, 3, 5 and 6 only. Slot 226 is never written and stays empty
		' after the clear, while x and y change still use 227 and 228.
		If chkBackBore(1).CheckState Then
			DrillOper(223) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkBackBore(2).CheckState Then  'PLANE
			DrillOper(224) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkBackBore(3).CheckState Then  'Coolant
			DrillOper(225) = ":OPERLIST=coolant" & vbCrLf
		End If

		If chkBackBore(5).CheckState Then  'X change
			DrillOper(227) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBackBore(6).CheckState Then  'Y CHange
			DrillOper(228) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If BackBore <> "" Then
			DrillOper(228) = DrillOper(228) & BackBore
		End If
		DrillOper(229) = ":OPEREND" & vbCrLf
		
		DrillOper(240) = "*-----------------------------------" & vbCrLf
		DrillOper(241) = ":OPERID=MILL_DRILLING" & vbCrLf
		DrillOper(242) = ":OPERSUB=FINE_BORING" & vbCrLf
		' Fine boring follows the same pattern as back boring: box 4 is not read, and slot 246
		' stays empty.
		If chkFineBore(1).CheckState Then
			DrillOper(243) = ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkFineBore(2).CheckState Then  'PLANE
			DrillOper(244) = ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkFineBore(3).CheckState Then  'Coolant
			DrillOper(245) = ":OPERLIST=coolant" & vbCrLf
		End If

		If chkFineBore(5).CheckState Then  'X change
			DrillOper(247) = ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkFineBore(6).CheckState Then  'Y CHange
			DrillOper(248) = ":OPERLIST=y tool change" & vbCrLf
		End If
		If FineBore <> "" Then
			DrillOper(248) = DrillOper(248) & FineBore
		End If
		DrillOper(249) = ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' The first line assigns rather than appends, so each call rebuilds Setup from scratch. Each
	''' ticked box adds an :ATTRLIST name followed by an :ATTRLISTDEF default copied from its paired
	''' text box, in the fixed order below. Example: with only program number ticked and "1000" in
	''' its box, the block is the five header lines, ":ATTRLIST=program number",
	''' ":ATTRLISTDEF=1000", then the three closing lines.
	''' </summary>
	Public Sub LoadSetup()
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' Text box contents go in unchanged. An empty box gives a bare ":ATTRLISTDEF=" line, and a
		' line break typed into a box splits the value across extra lines.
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
		
		' chkMinMax indices 1 to 6 give x min, x max, y min, y max, z min and z max, in that
		' order, each with its own text box.
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		
		' SetupQuestion is inserted raw after the list entries and before the closing lines, so it
		' has to carry its own line breaks.
		If SetupQuestion <> "" Then
			Setup = Setup & SetupQuestion
		End If
		' The closing lines are written on every call. With no box ticked and no question, Setup
		' is just the header and the closing lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Attach ends up in one of three states. It is empty only when neither stop box is ticked and
	''' AttachQuestion is empty. With no box ticked but a question present, it is a block holding
	''' only AttachQuestion. Otherwise it is the full block, with the stop entries first and then
	''' the question. The test ORs the two CheckState values, so any nonzero state in either box
	''' takes the first branch.
	''' </summary>
	Public Sub LoadAttributes()
		'Write the attachment question
		
		If chkProStop.CheckState Or chkOptStop.CheckState Then
			'Create the question
			Attach = ""
			Attach = "*-----------------------------------" & vbCrLf
			Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
			Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
			Attach = Attach & ":ATTRSEL=N" & vbCrLf
			Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
			' Each stop entry's default is fixed at 1, unlike the setup entries, whose defaults
			' come from text boxes.
			If chkProStop.CheckState Then
				Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			If chkOptStop.CheckState Then
				Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			
			If AttachQuestion <> "" Then
				Attach = Attach & AttachQuestion
			End If
			
			Attach = Attach & ":ATTRUSED=1" & vbCrLf
			Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
			Attach = Attach & ":ATTREND" & vbCrLf
			
		Else
			If AttachQuestion = "" Then
				Attach = ""
			Else
				Attach = ""
				Attach = "*-----------------------------------" & vbCrLf
				Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
				Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
				Attach = Attach & ":ATTRSEL=N" & vbCrLf
				Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
				Attach = Attach & AttachQuestion
				
				Attach = Attach & ":ATTRUSED=1" & vbCrLf
				Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
				Attach = Attach & ":ATTREND" & vbCrLf
			End If
		End If
	End Sub
	
	
	''' <summary>
	''' Entering the edit box enables the four edit menu items and disables toolbar items 7, 8, 9
	''' and 11. The Leave handler below turns the menu items off again but does not touch these
	''' toolbar items.
	''' </summary>
	Private Sub txtWindow_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Enter
		mnuUndo.Enabled = True
		mnuCut.Enabled = True
		mnuCopy.Enabled = True
		mnuPaste.Enabled = True
		tbrToolBar.Items.Item(7).Enabled = False
		tbrToolBar.Items.Item(8).Enabled = False
		tbrToolBar.Items.Item(9).Enabled = False
		tbrToolBar.Items.Item(11).Enabled = False
	End Sub
	
	Private Sub txtWindow_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.Leave
		mnuUndo.Enabled = False
		mnuCut.Enabled = False
		mnuCopy.Enabled = False
		mnuPaste.Enabled = False
	End Sub
	
	''' <summary>
	''' The result goes into txtHeaderCode rather than a return value, replacing whatever that box
	''' held. Dir returns "" when nothing matches, IIf yields a Boolean, and assigning it to Text
	''' gives the string "True" or "False".
	''' </summary>
	Public Sub FileExists()
		' The name is relative, so Dir searches the process's current directory, which need not be
		' the application's folder.
		Dim PostEXE As String = "post.exe"
		
		'fresh start
		txtHeaderCode.Text = ""
		
		'Test to make sure it exists
		txtHeaderCode.Text = IIf(Dir(Trim(PostEXE)) <> "", True, False)
	End Sub
	
	Public Sub LoadPostTemplate()
	End Sub
	
	''' <summary>
	''' Every change to txtWindow is written straight back to storage, so the stored copy follows
	''' the editor keystroke by keystroke. Setting Text from code also raises this event, so loading
	''' text into the box overwrites the target slot as well.
	''' </summary>
	Private Sub txtWindow_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtWindow.TextChanged
		' And evaluates both sides. When optSection(2) is checked and the list row is past 5, the
		' row maps to SavedSections(row − 6); for example, row 9 goes to SavedSections(3). Rows
		' above 200 match no loop value, so their text is not stored. Every other case, including
		' no selection (SelectedIndex −1), writes to SectionNumber(SectionCount).
		If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
			Dim s As Short
			Dim im As Integer
			' The loop visits all 195 values, but at most one can equal the selected row. s = im −
			' 6 never exceeds 194, so it fits in a Short.
			For im = 6 To 200
				s = im - 6
				If lstSectionList.SelectedIndex = im Then
					SavedSections(s) = txtWindow.Text
				End If
			Next im
		Else
			SectionNumber(SectionCount) = txtWindow.Text
		End If
	End Sub
End Class
