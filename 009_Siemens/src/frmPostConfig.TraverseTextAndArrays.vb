' Builds the attribute text for the machine name, controller type and traverse rate, and fills the
' three section lookup tables. Whenever the traverse box changes, is clicked or gains focus, the
' form-level Machine string is rebuilt from scratch out of the current text of txtMachineName,
' txtController and txtTraverse. At the same time, txtMachCode is refilled with the traverse block
' alone. The key handlers send focus back to txtMachineName. Arrays fills SectionList, SectionName
' and NoCodeSectionName at the same indexes 0 to 46, so entry i in each array describes the same
' section.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	'UPGRADE_NOTE: Declaration of 'n' was changed from Sub n() to string var n. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Post' was changed from Sub Post() to string var Post. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Drill' was changed from Sub Drill() to string var Drill. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Rough' was changed from Sub Rough() to string var Rough. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Thread' was changed from Sub Thread() to string var Thread. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Bar' was changed from Sub Bar() to string var Bar. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	'UPGRADE_NOTE: Declaration of 'Tail' was changed from Sub Tail() to string var Tail. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	
	
	Private Sub txtTraverse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.TextChanged
		' Machine is cleared first because every line below appends to it. Without this reset,
		' each event would add another full copy of the three blocks to whatever Machine already
		' held.
		Machine = ""
		' Every attribute block has the same frame. It opens with this dashed separator and a
		' ":ATTRNAME=" line, carries one ":KEY=value" line per setting, and closes with
		' ":ATTREND". Any block added here must keep that frame.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
		' The box text is pasted after "=" exactly as typed, with no trimming or escaping. If
		' txtMachineName holds "LATHE1", the line is ":ATTRDEFAULT=LATHE1". If the box is empty,
		' the line ends right after the "=".
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		' The WORD_ADDRESS_BEF and WORD_ADDRESS_AFT values are fixed literals copied unchanged.
		' Only the ATTRDEFAULT line in this block depends on user input.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine

		' The controller block has the same shape and the same fixed settings as the machine-name
		' block. Only the name, the short label, the default taken from txtController and the
		' "CONTROLLER=" word address differ.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
		' The traverse-rate block is shorter than the other two. It is typed DECIMAL with an input
		' length of 10, and it has no CODETYPE, word address, place count, UNITFLAG or ATTRUSED
		' lines.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=10" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
		' In TextChanged, txtTraverse.Text already holds the edited value, so every keystroke
		' rewrites the block. Typing "0" after "15" yields ":ATTRDEFAULT=150".
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine

        ' txtMachCode is emptied and then rebuilt with only the traverse block, so it shows one
        ' copy of that block and none of the machine or controller lines that Machine holds.
        txtMachCode.Text = ""
        ' Each of these assignments reads the box's whole current text and writes it back one line
        ' longer. The box therefore passes through nine states on the way to its final content.
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine
    End Sub
	
	''' <summary>
	''' The Click handler produces exactly the same Machine and txtMachCode text as the TextChanged
	''' handler for the same three inputs. A change to the block layout in one of the three handlers
	''' has to be repeated in the other two to keep their output identical.
	''' </summary>
	Private Sub txtTraverse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Click
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
		' Because Click runs after the other boxes may have been edited, this line picks up the
		' latest machine name even when txtTraverse itself has not changed.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine

		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
		' The controller default is read fresh on every call. An edit to txtController shows up in
		' Machine the next time any of these three txtTraverse events fires.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=10" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
		' The traverse default is whatever the box holds at the moment of the click, possibly an
		' unfinished or non-numeric entry, because nothing here checks the text against the
		' DECIMAL type.
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
        ' As in the other two handlers, txtMachCode is rebuilt rather than appended to, so
        ' repeated clicks leave one traverse block in it.
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine
	End Sub
	
	''' <summary>
	''' Enter fires when txtTraverse gains focus by mouse or keyboard. Machine and txtMachCode are
	''' therefore already built from the current box contents before the user types anything.
	''' </summary>
	Private Sub txtTraverse_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Enter
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
		' When focus arrives straight from txtMachineName, this picks up the name the user has
		' just entered there.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine

		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=10" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
		' On Enter, the traverse default is the value the box held before this visit, because no
		' typing has happened yet.
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine

        ' Same rebuild of txtMachCode as in the TextChanged and Click handlers, so all three entry
        ' paths leave the box in the same state for the same input.
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine
	End Sub
	
	''' <summary>
	''' KeyAscii holds the character code of the pressed key, taken from KeyChar with Asc.
	''' </summary>
	Private Sub txtTraverse_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTraverse.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Pressing Enter produces carriage return, code 13, which equals the value of Keys.Return.
		' That key moves focus to txtMachineName, while every other key stays in this box.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtMachineName.Focus()
		End If
		' The character is written back unchanged, because nothing in this handler alters KeyAscii
		' before this line.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Handled is set only when the character code itself is 0, so Return and every other key
		' still reach the text box as normal input.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Whichever control the user tabs or clicks to, this handler requests focus for txtMachineName
	''' as txtTraverse loses it.
	''' </summary>
	Private Sub txtTraverse_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Leave
		txtMachineName.Focus()
	End Sub
	
	''' <summary>
	''' Fills three parallel arrays by fixed index from 0 through 46. Each array needs room for at
	''' least 47 entries, or the highest index assignment throws IndexOutOfRangeException. Until
	''' this runs, the arrays hold nothing set by this file.
	''' </summary>
	Public Sub Arrays()
        ' SectionList holds the readable labels. Their spelling does not always match the section
        ' token at the same index, so the three arrays are tied together by index position, not by
        ' text.
        SectionList(0) = "Start Of Tape"
        SectionList(1) = "Start Of Tape Rear"
        SectionList(2) = "Start Of Tape Front"
        SectionList(3) = "Init Tool Change"
        SectionList(4) = "Init Tool Change Front"
        SectionList(5) = "Init Preload Tool Change"
        SectionList(6) = "Sub Tool Change"
        SectionList(7) = "Sub Tool Change Front"
        SectionList(8) = "Sub Preload Tool Change"
        ' Worked example for index 9: the label is "Change CCS", SectionName(9) is "*", a newline,
        ' ":SECTION=CHANGE_CSS" and a newline, and NoCodeSectionName(9) has the same two lines
        ' with "*" placed before ":SECTION".
        SectionList(9) = "Change CCS"
        SectionList(10) = "Change Direct RPM"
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
        SectionList(34) = "Line Leadin Move"
        SectionList(35) = "Line Move"
        SectionList(36) = "Line Leadout Move"
        SectionList(37) = "Arc Move"
        SectionList(38) = "Radius Move"
        SectionList(39) = "Canned X Position"
        SectionList(40) = "Canned Z Position"
        SectionList(41) = "Output Oper Comment"
        SectionList(42) = "Bar Feeder"
        SectionList(43) = "Tapping cycle"
        SectionList(44) = "System Tapping cycle"
        SectionList(45) = "Canned Tapping cycle"
        ' Index 46 is the last entry. A new section placed before it would shift every later index
        ' in all three arrays at once.
        SectionList(46) = "Post Comments"

        ' Each SectionName entry is a complete two-line header ending in a newline, so it can be
        ' concatenated directly ahead of a section body. Only index 0 opens with the long dashed
        ' rule, and the rest open with a single "*" line.
        SectionName(0) = "*------------------------------" & vbNewLine & ":SECTION=START_OF_TAPE" & vbNewLine
        SectionName(1) = "*" & vbNewLine & ":SECTION=START_OF_TAPE_REAR" & vbNewLine
        SectionName(2) = "*" & vbNewLine & ":SECTION=START_OF_TAPE_FRONT" & vbNewLine
        SectionName(3) = "*" & vbNewLine & ":SECTION=INIT_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(4) = "*" & vbNewLine & ":SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" & vbNewLine
        SectionName(5) = "*" & vbNewLine & ":SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(6) = "*" & vbNewLine & ":SECTION=SUB_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(7) = "*" & vbNewLine & ":SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" & vbNewLine
        SectionName(8) = "*" & vbNewLine & ":SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(9) = "*" & vbNewLine & ":SECTION=CHANGE_CSS" & vbNewLine
        SectionName(10) = "*" & vbNewLine & ":SECTION=CHANGE_DIRECT_RPM" & vbNewLine
        SectionName(11) = "*" & vbNewLine & ":SECTION=RAPID_PULLOUT_X_MOVE_LATHE" & vbNewLine
        SectionName(12) = "*" & vbNewLine & ":SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" & vbNewLine
        SectionName(13) = "*" & vbNewLine & ":SECTION=RAPID_TO_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(14) = "*" & vbNewLine & ":SECTION=RAPID_MOVE_LATHE" & vbNewLine
        SectionName(15) = "*" & vbNewLine & ":SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" & vbNewLine
        SectionName(16) = "*" & vbNewLine & ":SECTION=END_DRILL_CYCLE" & vbNewLine
        SectionName(17) = "*" & vbNewLine & ":SECTION=CANNED_ROUGH_ID_OD" & vbNewLine
        SectionName(18) = "*" & vbNewLine & ":SECTION=CANNED_ROUGH_FACE" & vbNewLine
        SectionName(19) = "*" & vbNewLine & ":SECTION=SYS_THREADING" & vbNewLine
        SectionName(20) = "*" & vbNewLine & ":SECTION=FIRST_MULT_THREADING" & vbNewLine
        SectionName(21) = "*" & vbNewLine & ":SECTION=MULT_THREADING" & vbNewLine
        SectionName(22) = "*" & vbNewLine & ":SECTION=CANNED_THREADING" & vbNewLine
        SectionName(23) = "*" & vbNewLine & ":SECTION=FIRST_SYS_DRILLING" & vbNewLine
        SectionName(24) = "*" & vbNewLine & ":SECTION=SYS_DRILLING" & vbNewLine
        SectionName(25) = "*" & vbNewLine & ":SECTION=CANNED_DRILLING_SINGLE" & vbNewLine
        SectionName(26) = "*" & vbNewLine & ":SECTION=CANNED_DRILLING_MULTIPLE" & vbNewLine
        SectionName(27) = "*" & vbNewLine & ":SECTION=BAR_PULLER" & vbNewLine
        SectionName(28) = "*" & vbNewLine & ":SECTION=TAIL_STOCK_IN" & vbNewLine
        SectionName(29) = "*" & vbNewLine & ":SECTION=TAIL_STOCK_OUT" & vbNewLine
        SectionName(30) = "*" & vbNewLine & ":SECTION=CANCEL_TOOL" & vbNewLine
        SectionName(31) = "*" & vbNewLine & ":SECTION=ABSOLUTE_PRESET" & vbNewLine
        SectionName(32) = "*" & vbNewLine & ":SECTION=END_OF_TAPE" & vbNewLine
        SectionName(33) = "*" & vbNewLine & ":SECTION=END_OF_TAPE_FRONT" & vbNewLine
        SectionName(34) = "*" & vbNewLine & ":SECTION=LINE_LEADIN_MOVE_LATHE" & vbNewLine
        SectionName(35) = "*" & vbNewLine & ":SECTION=LINE_MOVE_LATHE" & vbNewLine
        SectionName(36) = "*" & vbNewLine & ":SECTION=LINE_LEADOUT_MOVE_LATHE" & vbNewLine
        SectionName(37) = "*" & vbNewLine & ":SECTION=ARC_MOVE_LATHE" & vbNewLine
        SectionName(38) = "*" & vbNewLine & ":SECTION=RADIUS_MOVE_LATHE" & vbNewLine
        SectionName(39) = "*" & vbNewLine & ":SECTION=CANNED_X_POSITION" & vbNewLine
        SectionName(40) = "*" & vbNewLine & ":SECTION=CANNED_Z_POSITION" & vbNewLine
        SectionName(41) = "*" & vbNewLine & ":SECTION=OUTPUT_OPER_COMMENT" & vbNewLine
        SectionName(42) = "*" & vbNewLine & ":SECTION=BAR_FEEDER" & vbNewLine
        SectionName(43) = "*" & vbNewLine & ":SECTION=TAPPING_CYCLE" & vbNewLine
        SectionName(44) = "*" & vbNewLine & ":SECTION=SYS_TAPPING_CYCLE" & vbNewLine
        SectionName(45) = "*" & vbNewLine & ":SECTION=CANNED_TAPPING_CYCLE" & vbNewLine
        ' The last entry has no ":SECTION=" line. It is a "*START COMMENTS" line instead, and the
        ' same text appears at index 46 of NoCodeSectionName.
        SectionName(46) = "*" & vbNewLine & "*START COMMENTS" & vbNewLine

        ' NoCodeSectionName mirrors SectionName line for line, except that each ":SECTION=" line
        ' gains a leading "*". Index 14, for example, gives "*:SECTION=RAPID_MOVE_LATHE" instead
        ' of ":SECTION=RAPID_MOVE_LATHE".
        NoCodeSectionName(0) = "*------------------------------" & vbNewLine & "*:SECTION=START_OF_TAPE" & vbNewLine
        NoCodeSectionName(1) = "*" & vbNewLine & "*:SECTION=START_OF_TAPE_REAR" & vbNewLine
        NoCodeSectionName(2) = "*" & vbNewLine & "*:SECTION=START_OF_TAPE_FRONT" & vbNewLine
        NoCodeSectionName(3) = "*" & vbNewLine & "*:SECTION=INIT_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(4) = "*" & vbNewLine & "*:SECTION=INIT_TOOL_CHANGE_LATHE_FRONT" & vbNewLine
        NoCodeSectionName(5) = "*" & vbNewLine & "*:SECTION=INIT_PRELOAD_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(6) = "*" & vbNewLine & "*:SECTION=SUB_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(7) = "*" & vbNewLine & "*:SECTION=SUB_TOOL_CHANGE_LATHE_FRONT" & vbNewLine
        NoCodeSectionName(8) = "*" & vbNewLine & "*:SECTION=SUB_PRELOAD_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(9) = "*" & vbNewLine & "*:SECTION=CHANGE_CSS" & vbNewLine
        NoCodeSectionName(10) = "*" & vbNewLine & "*:SECTION=CHANGE_DIRECT_RPM" & vbNewLine
        NoCodeSectionName(11) = "*" & vbNewLine & "*:SECTION=RAPID_PULLOUT_X_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(12) = "*" & vbNewLine & "*:SECTION=RAPID_PULLOUT_Z_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(13) = "*" & vbNewLine & "*:SECTION=RAPID_TO_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(14) = "*" & vbNewLine & "*:SECTION=RAPID_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(15) = "*" & vbNewLine & "*:SECTION=RAPID_FROM_TOOL_CHANGE_LATHE" & vbNewLine
        NoCodeSectionName(16) = "*" & vbNewLine & "*:SECTION=END_DRILL_CYCLE" & vbNewLine
        NoCodeSectionName(17) = "*" & vbNewLine & "*:SECTION=CANNED_ROUGH_ID_OD" & vbNewLine
        NoCodeSectionName(18) = "*" & vbNewLine & "*:SECTION=CANNED_ROUGH_FACE" & vbNewLine
        NoCodeSectionName(19) = "*" & vbNewLine & "*:SECTION=SYS_THREADING" & vbNewLine
        NoCodeSectionName(20) = "*" & vbNewLine & "*:SECTION=FIRST_MULT_THREADING" & vbNewLine
        NoCodeSectionName(21) = "*" & vbNewLine & "*:SECTION=MULT_THREADING" & vbNewLine
        NoCodeSectionName(22) = "*" & vbNewLine & "*:SECTION=CANNED_THREADING" & vbNewLine
        NoCodeSectionName(23) = "*" & vbNewLine & "*:SECTION=FIRST_SYS_DRILLING" & vbNewLine
        NoCodeSectionName(24) = "*" & vbNewLine & "*:SECTION=SYS_DRILLING" & vbNewLine
        NoCodeSectionName(25) = "*" & vbNewLine & "*:SECTION=CANNED_DRILLING_SINGLE" & vbNewLine
        NoCodeSectionName(26) = "*" & vbNewLine & "*:SECTION=CANNED_DRILLING_MULTIPLE" & vbNewLine
        NoCodeSectionName(27) = "*" & vbNewLine & "*:SECTION=BAR_PULLER" & vbNewLine
        NoCodeSectionName(28) = "*" & vbNewLine & "*:SECTION=TAIL_STOCK_IN" & vbNewLine
        NoCodeSectionName(29) = "*" & vbNewLine & "*:SECTION=TAIL_STOCK_OUT" & vbNewLine
        NoCodeSectionName(30) = "*" & vbNewLine & "*:SECTION=CANCEL_TOOL" & vbNewLine
        NoCodeSectionName(31) = "*" & vbNewLine & "*:SECTION=ABSOLUTE_PRESET" & vbNewLine
        NoCodeSectionName(32) = "*" & vbNewLine & "*:SECTION=END_OF_TAPE" & vbNewLine
        NoCodeSectionName(33) = "*" & vbNewLine & "*:SECTION=END_OF_TAPE_FRONT" & vbNewLine
        NoCodeSectionName(34) = "*" & vbNewLine & "*:SECTION=LINE_LEADIN_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(35) = "*" & vbNewLine & "*:SECTION=LINE_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(36) = "*" & vbNewLine & "*:SECTION=LINE_LEADOUT_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(37) = "*" & vbNewLine & "*:SECTION=ARC_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(38) = "*" & vbNewLine & "*:SECTION=RADIUS_MOVE_LATHE" & vbNewLine
        NoCodeSectionName(39) = "*" & vbNewLine & "*:SECTION=CANNED_X_POSITION" & vbNewLine
        NoCodeSectionName(40) = "*" & vbNewLine & "*:SECTION=CANNED_Z_POSITION" & vbNewLine
        NoCodeSectionName(41) = "*" & vbNewLine & "*:SECTION=OUTPUT_OPER_COMMENT" & vbNewLine
        NoCodeSectionName(42) = "*" & vbNewLine & "*:SECTION=BAR_FEEDER" & vbNewLine
        NoCodeSectionName(43) = "*" & vbNewLine & "*:SECTION=TAPPING_CYCLE" & vbNewLine
        NoCodeSectionName(44) = "*" & vbNewLine & "*:SECTION=SYS_TAPPING_CYCLE" & vbNewLine
        NoCodeSectionName(45) = "*" & vbNewLine & "*:SECTION=CANNED_TAPPING_CYCLE" & vbNewLine
        ' Both header arrays end with the same "*START COMMENTS" text, so index 46 reads the same
        ' whichever of the two arrays is used.
        NoCodeSectionName(46) = "*" & vbNewLine & "*START COMMENTS" & vbNewLine

    End Sub
End Class
