' Rebuilds the MillOper string array from the mill checkbox groups on this form, one block of
' lines per operation type: a dashed separator, an :OPERID line, an :OPERLIST line for each ticked
' box, then :OPEREND. Each block sits at a fixed range of indexes, starting at 1, 20, 40 and so on
' up to 200, and the gaps between blocks are left empty, so index order is line order. The
' form-level strings Lace, Pocket, Profile and the others are appended to the last list slot of
' their block. Two more blocks, a program stop and probing, are written only when their boxes are
' ticked.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Sub LoadMill()
		' A slot that an earlier call filled from a box now unticked is emptied with the rest.
		System.Array.Clear(MillOper, 0, MillOper.Length)
		
		' The last list slot of each block is set to an empty string because the block's extra
		' text is appended to it later, whether or not the box for that slot is ticked.
		MillOper(7) = ""
		
		MillOper(26) = ""
		
		MillOper(48) = ""
		
		MillOper(66) = ""
		
		MillOper(86) = ""
		
		MillOper(106) = ""
		
		MillOper(126) = ""
		
		MillOper(146) = ""
		
		MillOper(166) = ""
		
		MillOper(186) = ""
		
		MillOper(206) = ""
		
		MillOper(223) = ""
		
		MillOper(225) = ""
		
		MillOper(226) = ""
		
		MillOper(227) = ""
		
		MillOper(228) = ""
		
		
		' This is the Lace block, in slots 1 to 8. With Option Strict Off, a CheckState used in an
		' If is converted to Boolean, so any nonzero state, Checked or Indeterminate, writes the
		' line.
		MillOper(1) = "*-----------------------------------" & vbCrLf
		
		MillOper(2) = ":OPERID=MILL_LACE" & vbCrLf
		
		If chkLace(1).CheckState Then MillOper(3) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkLace(2).CheckState Then MillOper(4) = ":OPERLIST=work coord" & vbCrLf
		
		If chkLace(3).CheckState Then MillOper(5) = ":OPERLIST=coolant" & vbCrLf
		
		If chkLace(4).CheckState Then MillOper(6) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkLace(5).CheckState Then MillOper(7) = ":OPERLIST=y tool change" & vbCrLf
		
		' For example, if chkLace(5) is unticked and Lace is "X", slot 7 becomes "" & "X", which
		' is just "X". If the box is ticked, slot 7 holds the y tool change line followed by "X".
		If Lace <> "" Then MillOper(7) = MillOper(7) & Lace
		
		' :OPEREND always fills the block's closing slot. A block with no boxes ticked and empty
		' extra text is still written as a separator, an :OPERID line and :OPEREND.
		MillOper(8) = ":OPEREND" & vbCrLf
		
		MillOper(20) = "*-----------------------------------" & vbCrLf
		
		MillOper(21) = ":OPERID=MILL_POCKET" & vbCrLf
		
		If chkPocket(1).CheckState Then MillOper(22) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkPocket(2).CheckState Then MillOper(23) = ":OPERLIST=work coord" & vbCrLf
		
		If chkPocket(3).CheckState Then MillOper(24) = ":OPERLIST=coolant" & vbCrLf
		
		If chkPocket(4).CheckState Then MillOper(25) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkPocket(5).CheckState Then MillOper(26) = ":OPERLIST=y tool change" & vbCrLf
		
		If Pocket <> "" Then MillOper(26) = MillOper(26) & Pocket
		
		MillOper(27) = ":OPEREND" & vbCrLf
		
		MillOper(40) = "*-----------------------------------" & vbCrLf
		
		MillOper(41) = ":OPERID=MILL_PROFILING" & vbCrLf
		
		' Profiling has seven boxes instead of five. Machine compensation and display tool offset
		' come before the common list, so its slots run from 42 to 48 and Profile is appended at
		' 48, the seventh list slot.
		If chkProfile(1).CheckState Then MillOper(42) = ":OPERLIST=machine compensation" & vbCrLf
		
		If chkProfile(2).CheckState Then MillOper(43) = ":OPERLIST=display tool offset" & vbCrLf
		
		If chkProfile(3).CheckState Then MillOper(44) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkProfile(4).CheckState Then MillOper(45) = ":OPERLIST=work coord" & vbCrLf
		
		If chkProfile(5).CheckState Then MillOper(46) = ":OPERLIST=coolant" & vbCrLf
		
		If chkProfile(6).CheckState Then MillOper(47) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkProfile(7).CheckState Then MillOper(48) = ":OPERLIST=y tool change" & vbCrLf
		
		If Profile <> "" Then MillOper(48) = MillOper(48) & Profile
		
		MillOper(49) = ":OPEREND" & vbCrLf
		
		MillOper(60) = "*-----------------------------------" & vbCrLf
		
		MillOper(61) = ":OPERID=MILL_MISC" & vbCrLf
		
		If chkMisc(1).CheckState Then MillOper(62) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkMisc(2).CheckState Then MillOper(63) = ":OPERLIST=work coord" & vbCrLf
		
		If chkMisc(3).CheckState Then MillOper(64) = ":OPERLIST=coolant" & vbCrLf
		
		If chkMisc(4).CheckState Then MillOper(65) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkMisc(5).CheckState Then MillOper(66) = ":OPERLIST=y tool change" & vbCrLf
		
		If Misc <> "" Then MillOper(66) = MillOper(66) & Misc
		
		MillOper(67) = ":OPEREND" & vbCrLf
		
		MillOper(80) = "*-----------------------------------" & vbCrLf
		
		MillOper(81) = ":OPERID=MILL_UV_CUT" & vbCrLf
		
		If chkUV(1).CheckState Then MillOper(82) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkUV(2).CheckState Then MillOper(83) = ":OPERLIST=work coord" & vbCrLf
		
		If chkUV(3).CheckState Then MillOper(84) = ":OPERLIST=coolant" & vbCrLf
		
		If chkUV(4).CheckState Then MillOper(85) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkUV(5).CheckState Then MillOper(86) = ":OPERLIST=y tool change" & vbCrLf
		
		If UVcut <> "" Then MillOper(86) = MillOper(86) & UVcut
		
		MillOper(87) = ":OPEREND" & vbCrLf
		
		' The blocks from here repeat the Lace layout at a base 20 higher each time. The five
		' boxes fill base+2 to base+6, the extra text is appended at base+6, and :OPEREND goes at
		' base+7.
		MillOper(100) = "*-----------------------------------" & vbCrLf
		
		MillOper(101) = ":OPERID=MILL_SLICE_CUT" & vbCrLf
		
		If chkSlice(1).CheckState Then MillOper(102) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkSlice(2).CheckState Then MillOper(103) = ":OPERLIST=work coord" & vbCrLf
		
		If chkSlice(3).CheckState Then MillOper(104) = ":OPERLIST=coolant" & vbCrLf
		
		If chkSlice(4).CheckState Then MillOper(105) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkSlice(5).CheckState Then MillOper(106) = ":OPERLIST=y tool change" & vbCrLf
		
		If Slice <> "" Then MillOper(106) = MillOper(106) & Slice
		
		MillOper(107) = ":OPEREND" & vbCrLf
		
		MillOper(120) = "*-----------------------------------" & vbCrLf
		
		MillOper(121) = ":OPERID=MILL_ROUGH_CUT" & vbCrLf
		
		If chkRough(1).CheckState Then MillOper(122) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkRough(2).CheckState Then MillOper(123) = ":OPERLIST=work coord" & vbCrLf
		
		If chkRough(3).CheckState Then MillOper(124) = ":OPERLIST=coolant" & vbCrLf
		
		If chkRough(4).CheckState Then MillOper(125) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkRough(5).CheckState Then MillOper(126) = ":OPERLIST=y tool change" & vbCrLf
		
		If Rough <> "" Then MillOper(126) = MillOper(126) & Rough
		
		MillOper(127) = ":OPEREND" & vbCrLf
		
		MillOper(140) = "*-----------------------------------" & vbCrLf
		
		MillOper(141) = ":OPERID=MILL_CURVE_CUT" & vbCrLf
		
		If chkCurve(1).CheckState Then MillOper(142) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkCurve(2).CheckState Then MillOper(143) = ":OPERLIST=work coord" & vbCrLf
		
		If chkCurve(3).CheckState Then MillOper(144) = ":OPERLIST=coolant" & vbCrLf
		
		If chkCurve(4).CheckState Then MillOper(145) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkCurve(5).CheckState Then MillOper(146) = ":OPERLIST=y tool change" & vbCrLf
		
		If Curve <> "" Then MillOper(146) = MillOper(146) & Curve
		
		MillOper(147) = ":OPEREND" & vbCrLf
		
		MillOper(160) = "*-----------------------------------" & vbCrLf
		
		MillOper(161) = ":OPERID=MILL_TOPO_CUT" & vbCrLf
		
		If chkTopo(1).CheckState Then MillOper(162) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkTopo(2).CheckState Then MillOper(163) = ":OPERLIST=work coord" & vbCrLf
		
		If chkTopo(3).CheckState Then MillOper(164) = ":OPERLIST=coolant" & vbCrLf
		
		If chkTopo(4).CheckState Then MillOper(165) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkTopo(5).CheckState Then MillOper(166) = ":OPERLIST=y tool change" & vbCrLf
		
		If Topo <> "" Then MillOper(166) = MillOper(166) & Topo
		
		MillOper(167) = ":OPEREND" & vbCrLf
		
		MillOper(180) = "*-----------------------------------" & vbCrLf
		
		MillOper(181) = ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
		
		If chkFree(1).CheckState Then MillOper(182) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkFree(2).CheckState Then MillOper(183) = ":OPERLIST=work coord" & vbCrLf
		
		If chkFree(3).CheckState Then MillOper(184) = ":OPERLIST=coolant" & vbCrLf
		
		If chkFree(4).CheckState Then MillOper(185) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkFree(5).CheckState Then MillOper(186) = ":OPERLIST=y tool change" & vbCrLf
		
		If Freeform <> "" Then MillOper(186) = MillOper(186) & Freeform
		
		MillOper(187) = ":OPEREND" & vbCrLf
		
		MillOper(200) = "*-----------------------------------" & vbCrLf
		
		MillOper(201) = ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		
		If chkPencil(1).CheckState Then MillOper(202) = ":OPERLIST=abs inc" & vbCrLf
		
		If chkPencil(2).CheckState Then MillOper(203) = ":OPERLIST=work coord" & vbCrLf
		
		If chkPencil(3).CheckState Then MillOper(204) = ":OPERLIST=coolant" & vbCrLf
		
		If chkPencil(4).CheckState Then MillOper(205) = ":OPERLIST=x tool change" & vbCrLf
		
		If chkPencil(5).CheckState Then MillOper(206) = ":OPERLIST=y tool change" & vbCrLf
		
		If Pencil <> "" Then MillOper(206) = MillOper(206) & Pencil
		
		MillOper(207) = ":OPEREND" & vbCrLf
		
		'Program Stop AFTER CW
		If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then 'If CW selected
			' This test compares against Checked explicitly, so an Indeterminate CW box does not
			' add the stop block. Ticking either of the two CW boxes writes the block once, and
			' its single tape output line gets no appended text.
			MillOper(225) = "*-----------------------------------" & vbCrLf
			MillOper(226) = ":OPERID=Post Program Stop" & vbCrLf
			MillOper(227) = ":OPERLIST=tape output" & vbCrLf
			MillOper(228) = ":OPEREND" & vbCrLf
		End If
		
		' The probing block uses slots 240 to 243 only when chkProbe is ticked. Otherwise those
		' slots stay Nothing after the Clear at the top.
		If chkProbe.Checked Then
			MillOper(240) = "*-----------------------------------" & vbCrLf
			MillOper(241) = ":OPERID=MILL_PROBING" & vbCrLf
			If chkProbeWorkCoord.CheckState Then MillOper(242) = ":OPERLIST=work coord" & vbCrLf
			' Slot 242 is not preset to an empty string, but VB string concatenation treats
			' Nothing as empty. So with the work coord box unticked, the slot holds just the Probe
			' text.
			If Probe <> "" Then MillOper(242) = MillOper(242) & Probe
			MillOper(243) = ":OPEREND" & vbCrLf
		End If
		
	End Sub
End Class
